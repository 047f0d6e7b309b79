Partial Public Class ShipOrders
    Inherits System.Windows.Forms.Form

#Region "Search or Select Next Orders #  "
    ''' <summary>
    ''' Pads the typed order number to eight characters with leading zeros. Search is disabled first
    ''' and re-enabled only once a non-empty value has been formatted, so blank input clears the box
    ''' and leaves search unavailable.
    ''' </summary>
    Private Sub m_GetNextPanelOrdNo_Validated(sender As Object, e As EventArgs) Handles m_GetNextPanelOrdNo.Validated
        Dim lv_txtlen As Int16 = 0
        m_GetNextSearch.Enabled = False
        If f_IsStringEmpty(m_GetNextPanelOrdNo.Text) Then
            m_GetNextPanelOrdNo.Text = ""
            Exit Sub
        End If
        Dim curOrdNo As String = Trim(m_GetNextPanelOrdNo.Text)
        ' Seven zeros guarantee at least eight characters even for one typed digit, so the start
        ' position given to Mid below is never less than 1.
        curOrdNo = "0000000" & curOrdNo
        lv_txtlen = Len(curOrdNo)
        ' Mid keeps the last eight characters. For example, "123" becomes "0000000123" (length
        ' 10), and Mid from position 3 gives "00000123". Longer input loses its leading digits:
        ' "123456789" becomes "23456789".
        m_GetNextPanelOrdNo.Text = Mid(curOrdNo, lv_txtlen - 7, 8)
        m_GetNextPanelOrdNo.Refresh()
        m_GetNextSearch.Enabled = True
        ' Focus moves to the search button so Enter can run the search immediately.
        m_GetNextSearch.Focus()
    End Sub
    Private Sub m_GetNextSearch_Click(sender As Object, e As EventArgs) Handles m_GetNextSearch.Click
        ' The update string is set before TrdLoadTables runs, because that load reads it to decide
        ' what to refresh.
        m_DataTablesUpd = "123456789012TL"
        TrdLoadTables()
    End Sub
    ''' <summary>
    ''' Printing of the queued orders is left entirely to SubPrtOrders.
    ''' </summary>
    Private Sub m_GetNextPrtQueue_Click(sender As Object, e As EventArgs) Handles m_GetNextPrtQueue.Click
        SubPrtOrders()
    End Sub
    ''' <summary>
    ''' When orders may still be queued, the shared v_Msg and v_MsgIcon fields and p_GetYesNo ask
    ''' the user to confirm. The answer comes back in v_Ans. "No" keeps the form open and focuses
    ''' the print button; any other answer lets the form close.
    ''' </summary>
    Private Sub m_GetNextQuit_Click(sender As Object, e As EventArgs) Handles m_GetNextQuit.Click
        If vp_HasNotPrintedQue Then 'if you have print que
            Dim lv_Msg, lv_Msg2Usr As String
            lv_Msg = "You may have orders in the Print Queue that has not printed..."
            lv_Msg2Usr = "Are you sure? Exit without printing orders..."
            v_Msg = lv_Msg & vbCr & lv_Msg2Usr
            v_MsgIcon = 2
            p_GetYesNo()
            If v_Ans = "No" Then
                m_GetNextPrtQueue.Focus()
                Exit Sub
            End If
        End If

        ' The flag is reset before Close, so no further unprinted-queue state remains once the
        ' user has chosen to leave.
        vp_HasNotPrintedQue = False
        Me.Close()
    End Sub

#End Region

#Region "Shipping Panel - Additional Costs  "
    ''' <summary>
    ''' Opens the surcharge panel. CmdsForPanel is called with False here, and with True by the
    ''' Apply, Cancel and item-apply paths that end panel use. Headers and step amounts come from
    ''' vp_ShippingUPS for carriers 1 to 4. The fifth box has no carrier entry and always steps by a
    ''' fixed 0.25.
    ''' </summary>
    Private Sub RunShippingPanel()
        Dim presetcmdcodes As Boolean = False
        CmdsForPanel(presetcmdcodes)
        m_UPS1Header.Text = Trim(vp_ShippingUPS(1, 0, 0))
        m_UPS2Header.Text = Trim(vp_ShippingUPS(2, 0, 0))
        m_UPS3Header.Text = Trim(vp_ShippingUPS(3, 0, 0))
        m_UPS4Header.Text = Trim(vp_ShippingUPS(4, 0, 0))

        m_DefUPS1.Text = Trim(vp_ShippingUPS(1, 1, 0))
        m_DefUPS2.Text = Trim(vp_ShippingUPS(2, 1, 0))
        m_DefUPS3.Text = Trim(vp_ShippingUPS(3, 1, 0))
        m_DefUPS4.Text = Trim(vp_ShippingUPS(4, 1, 0))
        ' The panel's total starts as a mirror of the order's current shipping amount.
        m_TotalShipAmt.Text = C_shipamtTextBox.Text
        m_ShippingPanel.Visible = True
        m_ShippingPanel.Enabled = True
        C_ups5TextBox.Focus()
    End Sub
    ''' <summary>
    ''' Ten buttons share this handler, which dispatches on the button name prefix. Add puts the
    ''' carrier's step onto its box. Subtract forces the step negative first, so a step of 2.50 or
    ''' -2.50 both subtract 2.50. Text that does not parse is read as 0 by TryParse. A result below
    ''' zero is reset to 0.00 unless the order type is "R", so returns can carry negative
    ''' surcharges.
    ''' </summary>
    Private Sub AnyCmdShipping_Click(sender As Object, e As EventArgs) Handles CmdSubstract5.Click, CmdSubstract4.Click, CmdSubstract3.Click, CmdSubstract2.Click, CmdSubstract1.Click, CmdAdd5.Click, CmdAdd4.Click, CmdAdd3.Click, CmdAdd2.Click, CmdAdd1.Click
        Dim lv_ButtonName As String = DirectCast(sender, Windows.Forms.Button).Name
        Dim lv_ChangeAmount As Decimal = 0
        Dim lv_CurrentAmount As Decimal = 0
        Dim lv_TotalShipAmount As Decimal = 0
        Decimal.TryParse(C_shipamtTextBox.Text, lv_TotalShipAmount)

        If lv_ButtonName.StartsWith("CmdAdd1") Then
            Decimal.TryParse(C_ups1TextBox.Text, lv_CurrentAmount)
            Decimal.TryParse([m_DefUPS1].Text, lv_ChangeAmount)
            lv_CurrentAmount += lv_ChangeAmount
            ' A current value of 1.00 with a step of 2.50 gives 3.50. Only a negative starting box
            ' or a negative step can make the sum drop below zero here.
            If Convert.ToDouble(lv_CurrentAmount) < 0 And C_typeorderTextBox.Text <> "R" Then lv_CurrentAmount = 0
            ' "N2" formats with two decimals and the culture's group separators, for example
            ' 1,234.50.
            C_ups1TextBox.Text = lv_CurrentAmount.ToString("N2")
        End If
        If lv_ButtonName.StartsWith("CmdAdd2") Then
            Decimal.TryParse(C_ups2TextBox.Text, lv_CurrentAmount)
            Decimal.TryParse(Me.m_DefUPS2.Text, lv_ChangeAmount)
            lv_CurrentAmount += lv_ChangeAmount
            If Convert.ToDouble(lv_CurrentAmount) < 0 And C_typeorderTextBox.Text <> "R" Then lv_CurrentAmount = 0
            C_ups2TextBox.Text = lv_CurrentAmount.ToString("N2")
        End If
        If lv_ButtonName.StartsWith("CmdAdd3") Then
            Decimal.TryParse(C_ups3TextBox.Text, lv_CurrentAmount)
            Decimal.TryParse([m_DefUPS3].Text, lv_ChangeAmount)
            lv_CurrentAmount += lv_ChangeAmount
            If Convert.ToDouble(lv_CurrentAmount) < 0 And C_typeorderTextBox.Text <> "R" Then lv_CurrentAmount = 0
            C_ups3TextBox.Text = lv_CurrentAmount.ToString("N2")
        End If
        If lv_ButtonName.StartsWith("CmdAdd4") Then
            Decimal.TryParse(C_ups4TextBox.Text, lv_CurrentAmount)
            Decimal.TryParse(Me.m_DefUPS4.Text, lv_ChangeAmount)
            lv_CurrentAmount += lv_ChangeAmount
            If Convert.ToDouble(lv_CurrentAmount) < 0 And C_typeorderTextBox.Text <> "R" Then lv_CurrentAmount = 0
            C_ups4TextBox.Text = lv_CurrentAmount.ToString("N2")
        End If
        ' The fifth box ignores the default step boxes and always adds 0.25, for example 0.00
        ' becoming 0.25.
        If lv_ButtonName.StartsWith("CmdAdd5") Then
            Decimal.TryParse(C_ups5TextBox.Text, lv_CurrentAmount)
            lv_ChangeAmount = 0.25
            lv_CurrentAmount += lv_ChangeAmount
            If Convert.ToDouble(lv_CurrentAmount) < 0 And C_typeorderTextBox.Text <> "R" Then lv_CurrentAmount = 0
            C_ups5TextBox.Text = lv_CurrentAmount.ToString("N2")
        End If

        ' Subtracting a step of 2.50 from 1.00 gives -1.50. That shows as 0.00 for ordinary orders
        ' and as -1.50 for type "R".
        If lv_ButtonName.StartsWith("CmdSubstract1") Then
            Decimal.TryParse(C_ups1TextBox.Text, lv_CurrentAmount)
            Decimal.TryParse(Me.m_DefUPS1.Text, lv_ChangeAmount)
            ' Only a positive step is negated, so the step's sign never turns a subtract into an
            ' add.
            If (Convert.ToDouble(lv_ChangeAmount) > 0) Then lv_ChangeAmount *= -1
            lv_CurrentAmount += lv_ChangeAmount
            If Convert.ToDouble(lv_CurrentAmount) < 0 And C_typeorderTextBox.Text <> "R" Then lv_CurrentAmount = 0
            C_ups1TextBox.Text = lv_CurrentAmount.ToString("N2")
        End If
        If lv_ButtonName.StartsWith("CmdSubstract2") Then
            Decimal.TryParse(C_ups2TextBox.Text, lv_CurrentAmount)
            Decimal.TryParse(m_DefUPS2.Text, lv_ChangeAmount)
            If (Convert.ToDouble(lv_ChangeAmount) > 0) Then lv_ChangeAmount *= -1
            lv_CurrentAmount += lv_ChangeAmount
            If Convert.ToDouble(lv_CurrentAmount) < 0 And C_typeorderTextBox.Text <> "R" Then lv_CurrentAmount = 0
            C_ups2TextBox.Text = lv_CurrentAmount.ToString("N2")
        End If
        If lv_ButtonName.StartsWith("CmdSubstract3") Then
            Decimal.TryParse(C_ups3TextBox.Text, lv_CurrentAmount)
            Decimal.TryParse(Me.m_DefUPS3.Text, lv_ChangeAmount)
            If (Convert.ToDouble(lv_ChangeAmount) > 0) Then lv_ChangeAmount *= -1
            lv_CurrentAmount += lv_ChangeAmount
            If Convert.ToDouble(lv_CurrentAmount) < 0 And C_typeorderTextBox.Text <> "R" Then lv_CurrentAmount = 0
            C_ups3TextBox.Text = lv_CurrentAmount.ToString("N2")
        End If
        If lv_ButtonName.StartsWith("CmdSubstract4") Then
            Decimal.TryParse(C_ups4TextBox.Text, lv_CurrentAmount)
            Decimal.TryParse(m_DefUPS4.Text, lv_ChangeAmount)
            If (Convert.ToDouble(lv_ChangeAmount) > 0) Then lv_ChangeAmount *= -1
            lv_CurrentAmount += lv_ChangeAmount
            If Convert.ToDouble(lv_CurrentAmount) < 0 And C_typeorderTextBox.Text <> "R" Then lv_CurrentAmount = 0
            C_ups4TextBox.Text = lv_CurrentAmount.ToString("N2")
        End If
        If lv_ButtonName.StartsWith("CmdSubstract5") Then
            Decimal.TryParse(C_ups5TextBox.Text, lv_CurrentAmount)
            ' The fixed 0.25 step is negated by the next line, so each press lowers the fifth box
            ' by 0.25.
            lv_ChangeAmount = 0.25
            If (Convert.ToDouble(lv_ChangeAmount) > 0) Then lv_ChangeAmount *= -1
            lv_CurrentAmount += lv_ChangeAmount
            If Convert.ToDouble(lv_CurrentAmount) < 0 And C_typeorderTextBox.Text <> "R" Then lv_CurrentAmount = 0
            C_ups5TextBox.Text = lv_CurrentAmount.ToString("N2")
        End If

        ' CalShippingAmt runs before the copy, so m_TotalShipAmt shows whatever that call leaves
        ' in C_shipamtTextBox.
        CalShippingAmt()
        vp_IsApplyOn = True
        m_TotalShipAmt.Text = C_shipamtTextBox.Text

    End Sub
    ''' <summary>
    ''' Leaving any of the five amount boxes re-checks all five, not just the one left. Negative
    ''' values are reset to 0.00 for non-return orders, then the total is recalculated. Text that
    ''' does not parse reads as 0, which is not negative, so such text is left in the box as typed.
    ''' </summary>
    Private Sub AnyShipAmt_Leave(sender As Object, e As EventArgs) Handles C_ups1TextBox.Leave, C_ups2TextBox.Leave, C_ups3TextBox.Leave, C_ups4TextBox.Leave, C_ups5TextBox.Leave
        ' Leaving the fifth box while it reads exactly "0.00" skips the clamping, the
        ' recalculation and the apply flag. Other zero spellings such as "0" still go through.
        If DirectCast(sender, Windows.Forms.TextBox).Name.StartsWith("C_ups5TextBox") Then
            If Trim(C_ups5TextBox.Text) = "0.00" Then Exit Sub
        End If
        Dim lv_CurrentAmount As Decimal = 0

        Decimal.TryParse(C_ups1TextBox.Text, lv_CurrentAmount)
        If Convert.ToDouble(lv_CurrentAmount) < 0 And C_typeorderTextBox.Text <> "R" Then
            lv_CurrentAmount = 0
            C_ups1TextBox.Text = lv_CurrentAmount.ToString("N2")
        End If
        Decimal.TryParse(C_ups2TextBox.Text, lv_CurrentAmount)
        If Convert.ToDouble(lv_CurrentAmount) < 0 And C_typeorderTextBox.Text <> "R" Then
            lv_CurrentAmount = 0
            C_ups2TextBox.Text = lv_CurrentAmount.ToString("N2")
        End If
        Decimal.TryParse(C_ups3TextBox.Text, lv_CurrentAmount)
        If Convert.ToDouble(lv_CurrentAmount) < 0 And C_typeorderTextBox.Text <> "R" Then
            lv_CurrentAmount = 0
            C_ups3TextBox.Text = lv_CurrentAmount.ToString("N2")
        End If
        Decimal.TryParse(C_ups4TextBox.Text, lv_CurrentAmount)
        If Convert.ToDouble(lv_CurrentAmount) < 0 And C_typeorderTextBox.Text <> "R" Then
            lv_CurrentAmount = 0
            C_ups4TextBox.Text = lv_CurrentAmount.ToString("N2")
        End If
        Decimal.TryParse(C_ups5TextBox.Text, lv_CurrentAmount)
        If Convert.ToDouble(lv_CurrentAmount) < 0 And C_typeorderTextBox.Text <> "R" Then
            lv_CurrentAmount = 0
            C_ups5TextBox.Text = lv_CurrentAmount.ToString("N2")
        End If

        CalShippingAmt()
        vp_IsApplyOn = True
        m_TotalShipAmt.Text = C_shipamtTextBox.Text
    End Sub
    ''' <summary>
    ''' Apply only calls CmdsForPanel with True; the amounts were already recalculated as each
    ''' change was made.
    ''' </summary>
    Private Sub m_ShippingPanelApply_Click(sender As Object, e As EventArgs) Handles m_ShippingPanelApply.Click
        Dim presetcmdcodes As Boolean = True
        CmdsForPanel(presetcmdcodes)
    End Sub

#End Region

#Region "Get New Item Dialog Panel - Apply or Cancel (Full)  "
    ''' <summary>
    ''' Set Item and Apply both run the same validation and add path.
    ''' </summary>
    Private Sub CmdSetItem_Click(sender As Object, e As EventArgs) Handles m_GetNewItemPanelCmdSetItem.Click, m_GetNewItemPanelCmdApply.Click
        ItemSetApply()
    End Sub
    ''' <summary>
    ''' Runs a fixed sequence of checks before an item is added. Blocking checks show an OK message
    ''' and exit. Warnings ask Yes/No and stop on "No". Only when every check passes does it prepare
    ''' the detail fields, assign a new key id and load the line in mode "A".
    ''' </summary>
    Private Sub ItemSetApply()
        ' Items whose number begins with "SHIPPING" are refused, matching case exactly, so
        ' "SHIPPING-UPS" is refused but "shipping-ups" is not.
        If ItemC_itemnoTextBox.Text.StartsWith("SHIPPING") Then
            v_Msg = "This type item is used for Shipping AddOns - Select another..."
            v_MsgIcon = 3
            p_GetOkOnly()
            Exit Sub
        ElseIf Trim(ItemC_typeTextBox.Text) = "Custom Frame" Then
            v_Msg = "Use the Retail Order Entry to add Custom Frame items - Select another..."
            v_MsgIcon = 3
        End If

        Dim presetonce As Boolean = False
        ' Kits and BOM assemblies may appear only once per order. One existing Details row with
        ' the same invoice number and item number blocks the add. The compared text is used
        ' untrimmed.
        If Trim(ItemC_typeTextBox.Text) = "Finish-BOM" Or Trim(ItemC_typeTextBox.Text) = "Custom Kit" Then
            presetonce = False
            For Each drow In Me.OrdersDataSet.Details.Rows
                If drow.c_invno = C_invnoTextBox.Text And drow.c_itemno = ItemC_itemnoTextBox.Text Then
                    presetonce = True
                    Exit For
                End If
            Next
            If presetonce Then 'just return - do not add item
                v_Msg = "Cannot add more than one Kit or BOM Assembly of the same Item... Select another..."
                v_MsgIcon = 3
                p_GetOkOnly()
                Exit Sub
            End If
        End If

        ' The same single-occurrence rule applies to Custom Frame items, scanning every Details
        ' row for a matching invoice and item pair.
        If Trim(ItemC_typeTextBox.Text) = "Custom Frame" Then
            presetonce = False
            For Each drow In Me.OrdersDataSet.Details.Rows
                If drow.c_invno = C_invnoTextBox.Text And drow.c_itemno = ItemC_itemnoTextBox.Text Then
                    presetonce = True
                    Exit For
                End If
            Next
            If presetonce Then 'just return - do not add item
                v_Msg = "Cannot add more than one Custom Frame of the same Item... Select another..."
                v_MsgIcon = 3
                p_GetOkOnly()
                Exit Sub
            End If
        End If
        ' Custom Frame items must come from the order's own warehouse, compared as text against
        ' C_warehouseTextBox.
        If Trim(ItemC_typeTextBox.Text) = "Custom Frame" And Trim(ItemC_warehouseTextBox.Text) <> C_warehouseTextBox.Text Then
            v_Msg = "Cannot add a Custom Frame from a Remote Warehouse... Select another..."
            v_MsgIcon = 3
            p_GetOkOnly()
            Exit Sub
        End If
        ' On a return order (type "R"), any item whose warehouse differs from the order's
        ' warehouse is refused.
        If Trim(ItemC_warehouseTextBox.Text) <> C_warehouseTextBox.Text And C_typeorderTextBox.Text = "R" Then
            v_Msg = "You cannot Return a Remote Item, Return this item to your warehouse..."
            v_MsgIcon = 3
            p_GetOkOnly()
            Exit Sub
        End If


        'GetPreferredVendorWarning
        Dim showvendorwarning As Boolean = False
        ' The preferred-vendor warning maps item type to a ship-to vendor box: Moulding to md,
        ' Mats to mb, Foamboard to fb and Glass to gl. The first six characters are taken as the
        ' vendor code, and the whole trimmed text is used as the name shown to the user. Other
        ' item types never trigger this warning.
        Dim lv_CurrentVendor As String = ""
        Dim lv_VendorName As String = ""
        If Trim(ItemC_typeTextBox.Text) = "Moulding" AndAlso Not f_IsStringEmpty(ShipToC_mdvendorTextBox.Text) Then
            showvendorwarning = True
            lv_CurrentVendor = Mid(ShipToC_mdvendorTextBox.Text, 1, 6)
            lv_VendorName = Trim(ShipToC_mdvendorTextBox.Text)
        End If
        If Trim(ItemC_typeTextBox.Text) = "Mats" AndAlso Not f_IsStringEmpty(ShipToC_mbvendorTextBox.Text) Then
            showvendorwarning = True
            lv_CurrentVendor = Mid(ShipToC_mbvendorTextBox.Text, 1, 6)
            lv_VendorName = Trim(ShipToC_mbvendorTextBox.Text)
        End If
        If Trim(ItemC_typeTextBox.Text) = "Foamboard" AndAlso Not f_IsStringEmpty(ShipToC_fbvendorTextBox.Text) Then
            showvendorwarning = True
            lv_CurrentVendor = Mid(ShipToC_fbvendorTextBox.Text, 1, 6)
            lv_VendorName = Trim(ShipToC_fbvendorTextBox.Text)
        End If
        If Trim(ItemC_typeTextBox.Text) = "Glass" AndAlso Not f_IsStringEmpty(ShipToC_glvendorTextBox.Text) Then
            showvendorwarning = True
            lv_CurrentVendor = Mid(ShipToC_glvendorTextBox.Text, 1, 6)
            lv_VendorName = Trim(ShipToC_glvendorTextBox.Text)
        End If
        ' The warning is cancelled when the primary vendor or any of the three alternates starts
        ' with the same six characters. For example, a moulding vendor box reading "V00042 ..."
        ' and an altvnd2 starting with "V00042" produce no prompt.
        If Not f_IsStringEmpty(lv_CurrentVendor) Then
            If Not f_IsStringEmpty(Me.ItemC_vendnoTextBox.Text) AndAlso lv_CurrentVendor = Mid(Me.ItemC_vendnoTextBox.Text, 1, 6) Then
                showvendorwarning = False
            End If
            If Not f_IsStringEmpty(Me.ItemC_altvnd1TextBox.Text) AndAlso lv_CurrentVendor = Mid(Me.ItemC_altvnd1TextBox.Text, 1, 6) Then
                showvendorwarning = False
            End If
            If Not f_IsStringEmpty(Me.ItemC_altvnd2TextBox.Text) AndAlso lv_CurrentVendor = Mid(Me.ItemC_altvnd2TextBox.Text, 1, 6) Then
                showvendorwarning = False
            End If
            If Not f_IsStringEmpty(Me.ItemC_altvnd3TextBox.Text) AndAlso lv_CurrentVendor = Mid(Me.ItemC_altvnd3TextBox.Text, 1, 6) Then
                showvendorwarning = False
            End If
            If showvendorwarning Then
                v_Msg = "The Preferred Vendor is " & lv_VendorName & " for this type of product... Do you want to continue to add this item?"
                v_MsgIcon = 2
                p_GetYesNo()
                If v_Ans = "No" Then Exit Sub
            End If
        End If
        ' Character 15 of v_UserDefaults (Mid counts from 1) turns on the stock-status prompt. If
        ' both boxes are checked, the discontinued wording replaces the non-stock one.
        If Mid(v_UserDefaults, 15, 1) = "Y" Then
            If ItemC_nonstockCheckBox.CheckState = CheckState.Checked Or ItemC_discontinuedCheckBox.CheckState = CheckState.Checked Then
                v_Msg = "This Item is NON-STOCK... Do you want to continue to add this item?"
                If ItemC_discontinuedCheckBox.CheckState = CheckState.Checked Then
                    v_Msg = "This Item is DISCONTINUED... Do you want to continue to add this item?"
                End If
                v_MsgIcon = 2
                p_GetYesNo()
                If v_Ans = "No" Then Exit Sub
            End If
        End If
        ' Character 16 of v_UserDefaults turns on the note prompt. Any misc05 value other than
        ' "ZNULL" is shown to the user as a hot note.
        If Mid(v_UserDefaults, 16, 1) = "Y" Then
            If Trim(ItemC_misc05TextBox.Text) <> "ZNULL" Then
                v_Msg = "HOT NOTE: " & Trim(ItemC_misc05TextBox.Text) & " - Do you want to continue to add this item?"
                v_MsgIcon = 2
                p_GetYesNo()
                If v_Ans = "No" Then Exit Sub
            End If
        End If


        ' These steps run only after every check has passed or been accepted. The key id is read
        ' from DetailC_keyidTextBox after f_SetNewItemKeyID, so the new value is the one passed to
        ' LoadOrdLineItem.
        SetUpDetailVars(True)
        f_SetNewItemKeyID("AddCode")
        Dim lv_keyid As String = Trim(DetailC_keyidTextBox.Text)
        Dim presetcmdcodes As Boolean = True
        CmdsForPanel(presetcmdcodes)
        LoadOrdLineItem(lv_keyid, "A")
    End Sub
    ''' <summary>
    ''' Cancel restores the commands through CmdsForPanel with True and adds nothing.
    ''' </summary>
    Private Sub m_GetNewItemPanelCmdCancel_Click(sender As Object, e As EventArgs) Handles m_GetNewItemPanelCmdCancel.Click
        Dim presetcmdcodes As Boolean = True
        CmdsForPanel(presetcmdcodes)
    End Sub

#End Region

#Region "Inventory Browse Selections (Same as StockLevel)  "
    ''' <summary>
    ''' The sub-item key is taken from the third column (index 2) of the current row, trimmed. The
    ''' inventory table is reloaded for that key before the detail fields are set from the
    ''' selection.
    ''' </summary>
    Private Sub SubInvtListDataGridView_RowHeaderMouseDoubleClick(sender As Object, e As DataGridViewCellMouseEventArgs) Handles SubInvtListDataGridView.RowHeaderMouseDoubleClick
        Dim lv_CurrentSubPrimKey As String = Trim(SubInvtListDataGridView.CurrentRow.Cells(2).Value)
        LoadInvtItems(lv_CurrentSubPrimKey)
        SetUpDetailVars(False)
    End Sub
    ''' <summary>
    ''' Double-clicking a row in the main inventory grid only refreshes the detail fields, without
    ''' reloading data.
    ''' </summary>
    Private Sub InventoryDataGridView_RowHeaderMouseDoubleClick(sender As Object, e As DataGridViewCellMouseEventArgs) Handles InventoryDataGridView.RowHeaderMouseDoubleClick
        SetUpDetailVars(False)
    End Sub
    ''' <summary>
    ''' Reloads the inventory table for one sub-item key. Set Item and Apply are disabled first so
    ''' nothing can be added while the table is empty or filling; this method does not re-enable
    ''' them. Clearing before the fill leaves only rows for this key. SetFilterInvtItem runs last,
    ''' once the rows are present, after the progress bar has been hidden.
    ''' </summary>
    Private Sub LoadInvtItems(ByVal cItemNo As String)
        Dim p_ItemNo As String
        p_ProGressBar(True, "Retrieving Inventory Items...", 2)
        p_ItemNo = cItemNo
        m_GetNewItemPanelCmdSetItem.Enabled = False
        m_GetNewItemPanelCmdApply.Enabled = False
        Me.InventoryDataSet.Inventory.Clear()
        p_ProGressBar(False, "Retrieving Inventory Items...", 1)
        Me.InventoryTableAdapter.FillBySubItemNo(Me.InventoryDataSet.Inventory, p_ItemNo)
        p_ProGressBar(False, "Finalizing Load...", 0)
        v_WorkProGressBar.Hide()
        SetFilterInvtItem()
    End Sub

#End Region

End Class
