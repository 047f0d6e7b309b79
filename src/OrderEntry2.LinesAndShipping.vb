Option Explicit On
Imports System.Data
Imports System.Math
Partial Public Class OrderEntry2
    Inherits System.Windows.Forms.Form

#Region " Procedures Related to Line Item Detail "

    ''' <summary>
    ''' Two modes drive this routine. With DoWhat "S" it takes a snapshot of the invoice's rows into
    ''' the clone table and resets vp_HasDetailsChg. With any other value it clears the clone and
    ''' resets the flag. Only "R" with vp_HasDetailsChg set first writes the clone back into
    ''' Details, so any other value, or "R" with no flagged change, throws away whatever was edited
    ''' in the clone.
    ''' </summary>
    Private Sub CloneDetails(ByVal DoWhat As String, ByVal InvNo As String)
        'Called at the Start and At the end of any Merge/UnMerge
        Dim lv_invno As String, rowCloneC As Object, rowC As Object
        ' Rows are matched on exact equality between c_invno and this trimmed number, both when
        ' copying out and when writing back.
        lv_invno = Trim(InvNo)
        'Merge is only needed when an Existing Invoice has to be Modified 
        Dim ordertab As DataTable = OrdersDataSet.Tables("Details")
        Dim ordertabclone As DataTable = OrdersDataSetClone.Tables("Details")
        If DoWhat = "S" Then 'When Start of modification
            vp_HasDetailsChg = False
            ' The clone is cleared before importing so that it holds only this invoice's rows and
            ' none left from an earlier edit.
            OrdersDataSetClone.Tables("Details").Clear()
            For Each rowC In ordertab.Rows
                If rowC.c_invno = lv_invno Then
                    ' ImportRow copies the row with its values and row state into the clone; the
                    ' Details row itself is untouched until the merge.
                    ordertabclone.ImportRow(rowC)
                End If
            Next
        Else
            If DoWhat = "R" And vp_HasDetailsChg Then 'When the End of PickList is Successful
                Dim lv_keyid1 As String = ""
                ' Merge carries the clone's edited and added rows back into Details. It does not
                ' remove target rows that are simply absent from the clone, which is why the loop
                ' below looks for them.
                ordertab.Merge(ordertabclone)
                Dim lv_DelEachRow As Boolean = False
                ' Any row of this invoice whose c_keyid no longer appears in the clone is flagged
                ' with c_statcode "D" instead of being removed. For example, if the invoice held
                ' keys A, B and C and the clone ends with A and C, only B is flagged.
                For Each rowC In ordertab.Rows
                    If rowC.c_invno = lv_invno Then
                        lv_DelEachRow = True
                        lv_keyid1 = rowC.c_keyid
                        ' A linear scan of the clone runs for each invoice row, so the cost grows
                        ' with the product of the two row counts.
                        For Each rowCloneC In ordertabclone.Rows
                            If rowCloneC.c_keyid = lv_keyid1 Then
                                lv_DelEachRow = False
                                Exit For
                            End If
                        Next
                        If lv_DelEachRow Then
                            rowC.c_statcode = "D"
                        End If 'This Rowc is being Deleted in ClonerowC
                    End If
                Next
                ' This runs only after the merge and the "D" flags, so the lost-sales update sees
                ' the final state of the invoice's rows.
                f_SetLostSalesAryUpd("UnDoCode", lv_invno)
            End If
            ' Clearing here also covers the "R" call with no change flagged, so the next "S"
            ' always starts from an empty clone.
            ordertabclone.Clear()
            vp_HasDetailsChg = False
        End If
    End Sub

    ''' <summary>
    ''' Every click, checked or unchecked, first resets vp_InputHasChg2 and zeroes all six
    ''' left/right fields, so those entries are lost whenever the box is toggled.
    ''' </summary>
    Private Sub DetailC_outsidecutCheckBox_Click(sender As Object, e As EventArgs) Handles DetailC_outsidecutCheckBox.Click
        vp_InputHasChg2 = False
        DetailC_left1TextBox.Text = "0"
        DetailC_left2TextBox.Text = "0"
        DetailC_left3TextBox.Text = "0"
        DetailC_right1TextBox.Text = "0"
        DetailC_right2TextBox.Text = "0"
        DetailC_right3TextBox.Text = "0"

        If DetailC_outsidecutCheckBox.CheckState = CheckState.Checked Then
            DetailC_chopsizeTextBox.Text = "** OutSide Cut **"
            ' The values must be placed in Main's slots 22, 23 and 26 to 28 before the dialog
            ' opens, because the OutSideCut dialog works from them. Its results are read back from
            ' slots 20 to 23 only after ShowDialog returns.
            Main.p_PassValuesC(22, vp_LastUSuInches)
            Main.p_PassValuesC(23, vp_LastMTuInches)
            Main.p_PassValuesC(26, ItemC_frmtypeTextBox.Text)
            Main.p_PassValuesC(27, ItemC_iwidthTextBox.Text)
            Main.p_PassValuesC(28, DetailC_typesaleComboBox.Text)
            Using OrderUpdates = New OrderUpdates()
                OrderUpdates.ReceiveVars("OutSideCut", C_dteaddedTextBox.Text, NoAry)
                OrderUpdates.TopLevel = True
                OrderUpdates.ShowDialog()
            End Using
            DetailC_footageTextBox.Text = Main.f_ReturnValuesC(20, 1) 'txtUpSup_percust_uprice.Text from OutSideCut
            vp_LastUSuInches2 = Main.f_ReturnValuesC(22, 1) 'LastUSuInches2 from OutSideCut Used in CellLeave()
            vp_LastMTuInches2 = Main.f_ReturnValuesC(23, 1) 'LastMTuInches2 from OutSideCut Used in CellLeave()
            ' The price from slot 21 is applied only when the sale type is not "Square" and the
            ' frame type is not "000". In those two cases the run unit price stays as it was, and
            ' no discount is recomputed.
            If Trim(DetailC_typesaleComboBox.Text) <> "Square" And Trim(ItemC_frmtypeTextBox.Text) <> "000" Then
                DetailC_runitpriceTextBox.Text = Main.f_ReturnValuesC(21, 1) 'uuDisc_discprice from OutSideCut
                SetDiscountPrice()
            End If
            ItemInputOnOff(False, False, True, False)
        Else
            ' Unchecking returns the line to a normal cut: the chop-size marker text is removed
            ' and the footage is reset to "0.0".
            DetailC_chopsizeTextBox.Text = ""
            DetailC_footageTextBox.Text = "0.0"
            ItemInputOnOff(False, True, False, False)
        End If
    End Sub
    ''' <summary>
    ''' The prefix of the clicked button's name chooses one of five package fields. "+" adds that
    ''' package's default from m_DefUPSn, and "-" subtracts it; package 5 has no default box and
    ''' steps by a fixed 2.50. The result is clamped at zero unless the order type is "R", and then
    ''' the totals are recomputed.
    ''' </summary>
    Private Sub AnyCmdShipping_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim lv_name As String = CType(sender, Button).Name
        Dim lv_DecAmt As Decimal = 0
        Dim lv_DefAmt, lv_ShipAmt As Decimal
        lv_ShipAmt = 0
        Decimal.TryParse(C_shipamtTextBox.Text, lv_ShipAmt)
        If lv_name.StartsWith("CmdAdd1") Then 'When "+" Button is clicked
            Decimal.TryParse(C_ups1TextBox.Text, lv_DecAmt)
            ' If either text fails to parse, TryParse leaves it at 0. With an unparseable default
            ' the click changes nothing apart from clamping and reformatting to two decimals.
            Decimal.TryParse(m_DefUPS1.Text, lv_DefAmt)
            lv_DecAmt += lv_DefAmt
            ' A worked case: the field holds 3.00 and the default is 5.00, so "-" gives 3 + (-5) =
            ' -2. For a normal order this becomes 0.00. For a return order ("R") it stays -2.00.
            If (lv_DecAmt < 0 And C_typeorderTextBox.Text <> "R") Then lv_DecAmt = 0
            C_ups1TextBox.Text = lv_DecAmt.ToString("N2")
        End If
        If lv_name.StartsWith("CmdAdd2") Then 'When "+" Button is clicked
            Decimal.TryParse(C_ups2TextBox.Text, lv_DecAmt)
            Decimal.TryParse(m_DefUPS2.Text, lv_DefAmt)
            lv_DecAmt += lv_DefAmt
            If (lv_DecAmt < 0 And C_typeorderTextBox.Text <> "R") Then lv_DecAmt = 0
            C_ups2TextBox.Text = lv_DecAmt.ToString("N2")
        End If
        If lv_name.StartsWith("CmdAdd3") Then 'When "+" Button is clicked
            Decimal.TryParse(C_ups3TextBox.Text, lv_DecAmt)
            Decimal.TryParse(m_DefUPS3.Text, lv_DefAmt)
            lv_DecAmt += lv_DefAmt
            If (lv_DecAmt < 0 And C_typeorderTextBox.Text <> "R") Then lv_DecAmt = 0
            C_ups3TextBox.Text = lv_DecAmt.ToString("N2")
        End If
        If lv_name.StartsWith("CmdAdd4") Then 'When "+" Button is clicked
            Decimal.TryParse(C_ups4TextBox.Text, lv_DecAmt)
            Decimal.TryParse(m_DefUPS4.Text, lv_DefAmt)
            lv_DecAmt += lv_DefAmt
            If (lv_DecAmt < 0 And C_typeorderTextBox.Text <> "R") Then lv_DecAmt = 0
            C_ups4TextBox.Text = lv_DecAmt.ToString("N2")
        End If
        If lv_name.StartsWith("CmdAdd5") Then 'When "+" Button is clicked
            Decimal.TryParse(C_ups5TextBox.Text, lv_DecAmt)
            ' Package 5 always steps by 2.50, whatever the default boxes hold.
            lv_DefAmt = 2.5
            lv_DecAmt += lv_DefAmt
            If (lv_DecAmt < 0 And C_typeorderTextBox.Text <> "R") Then lv_DecAmt = 0
            C_ups5TextBox.Text = lv_DecAmt.ToString("N2")
        End If
        If lv_name.StartsWith("CmdSubstract1") Then 'When "-" Button is clicked
            Decimal.TryParse(C_ups1TextBox.Text, lv_DecAmt)
            Decimal.TryParse(m_DefUPS1.Text, lv_DefAmt)
            ' The sign is forced negative, so a default entered as 5 or as -5 both subtract 5. The
            ' "+" buttons do no such forcing and add a negative default as it is.
            If lv_DefAmt > 0 Then lv_DefAmt *= -1
            lv_DecAmt += lv_DefAmt
            If (lv_DecAmt < 0 And C_typeorderTextBox.Text <> "R") Then lv_DecAmt = 0
            C_ups1TextBox.Text = lv_DecAmt.ToString("N2")
        End If
        If lv_name.StartsWith("CmdSubstract2") Then 'When "-" Button is clicked
            Decimal.TryParse(C_ups2TextBox.Text, lv_DecAmt)
            Decimal.TryParse(m_DefUPS2.Text, lv_DefAmt)
            If lv_DefAmt > 0 Then lv_DefAmt *= -1
            lv_DecAmt += lv_DefAmt
            If (lv_DecAmt < 0 And C_typeorderTextBox.Text <> "R") Then lv_DecAmt = 0
            C_ups2TextBox.Text = lv_DecAmt.ToString("N2")
        End If
        If lv_name.StartsWith("CmdSubstract3") Then 'When "-" Button is clicked
            Decimal.TryParse(C_ups3TextBox.Text, lv_DecAmt)
            Decimal.TryParse(m_DefUPS3.Text, lv_DefAmt)
            If lv_DefAmt > 0 Then lv_DefAmt *= -1
            lv_DecAmt += lv_DefAmt
            If (lv_DecAmt < 0 And C_typeorderTextBox.Text <> "R") Then lv_DecAmt = 0
            C_ups3TextBox.Text = lv_DecAmt.ToString("N2")
        End If
        If lv_name.StartsWith("CmdSubstract4") Then 'When "-" Button is clicked
            Decimal.TryParse(C_ups4TextBox.Text, lv_DecAmt)
            Decimal.TryParse(m_DefUPS4.Text, lv_DefAmt)
            If lv_DefAmt > 0 Then lv_DefAmt *= -1
            lv_DecAmt += lv_DefAmt
            If (lv_DecAmt < 0 And C_typeorderTextBox.Text <> "R") Then lv_DecAmt = 0
            C_ups4TextBox.Text = lv_DecAmt.ToString("N2")
        End If
        If lv_name.StartsWith("CmdSubstract5") Then 'When "-" Button is clicked
            Decimal.TryParse(C_ups5TextBox.Text, lv_DecAmt)
            lv_DefAmt = 2.5
            If lv_DefAmt > 0 Then lv_DefAmt *= -1
            lv_DecAmt += lv_DefAmt
            If (lv_DecAmt < 0 And C_typeorderTextBox.Text <> "R") Then lv_DecAmt = 0
            C_ups5TextBox.Text = lv_DecAmt.ToString("N2")
        End If
        ' m_TotalShipAmt is copied from C_shipamtTextBox only after CalShippingAmt has run, so it
        ' shows whatever that call leaves in the field.
        CalShippingAmt()
        vp_IsApplyOn = True
        m_TotalShipAmt.Text = C_shipamtTextBox.Text
    End Sub

    ''' <summary>
    ''' On leaving any shipping field, all five package fields are checked, not just the one that
    ''' was left. Only negative values are rewritten to 0.00. Non-negative or unparseable text is
    ''' left exactly as typed, because TryParse yields 0 for it and that is not below zero.
    ''' </summary>
    Private Sub AnyShipAmt_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim lv_DecAmt As Decimal = 0
        Decimal.TryParse(C_ups1TextBox.Text, lv_DecAmt)
        If (lv_DecAmt < 0 And C_typeorderTextBox.Text <> "R") Then
            lv_DecAmt = 0
            C_ups1TextBox.Text = lv_DecAmt.ToString("N2")
        End If
        Decimal.TryParse(C_ups2TextBox.Text, lv_DecAmt)
        If (lv_DecAmt < 0 And C_typeorderTextBox.Text <> "R") Then
            lv_DecAmt = 0
            C_ups2TextBox.Text = lv_DecAmt.ToString("N2")
        End If
        Decimal.TryParse(C_ups3TextBox.Text, lv_DecAmt)
        If (lv_DecAmt < 0 And C_typeorderTextBox.Text <> "R") Then
            lv_DecAmt = 0
            C_ups3TextBox.Text = lv_DecAmt.ToString("N2")
        End If
        Decimal.TryParse(C_ups4TextBox.Text, lv_DecAmt)
        If (lv_DecAmt < 0 And C_typeorderTextBox.Text <> "R") Then
            lv_DecAmt = 0
            C_ups4TextBox.Text = lv_DecAmt.ToString("N2")
        End If
        Decimal.TryParse(C_ups5TextBox.Text, lv_DecAmt)
        If (lv_DecAmt < 0 And C_typeorderTextBox.Text <> "R") Then
            lv_DecAmt = 0
            C_ups5TextBox.Text = lv_DecAmt.ToString("N2")
        End If
        CalShippingAmt()
        vp_IsApplyOn = True
        m_TotalShipAmt.Text = C_shipamtTextBox.Text
    End Sub
    ''' <summary>
    ''' The checks run in a fixed order and the first one that fails shows its message and stops.
    ''' They are: shipping add-on items, custom frames, a second Finish-BOM or Custom Kit of the
    ''' same item on this invoice, a return from another warehouse, and a preferred vendor that does
    ''' not match. Only when all pass are the detail fields filled and the Details tab shown.
    ''' </summary>
    Private Sub CmdSetItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CmdSetItem.Click
        Dim rowC As Object
        If ItemC_itemnoTextBox.Text.StartsWith("SHIPPING") Then
            v_Msg = "This type item is used for Shipping AddOns - Select another..."
            v_MsgIcon = 3
            Main.p_GetOkOnly()
            Return
        End If
        If Trim(ItemC_typeTextBox.Text) = "Custom Frame" Then
            v_Msg = "Use the Retail Order Entry to add Custom Frame items - Select another..."
            v_MsgIcon = 3
            Main.p_GetOkOnly()
            Return
        End If
        ' The duplicate check scans every Details row for this invoice number and item number. Any
        ' existing row blocks a second kit or BOM, whatever its status code.
        If Trim(ItemC_typeTextBox.Text) = "Finish-BOM" Or Trim(ItemC_typeTextBox.Text) = "Custom Kit" Then
            Dim lv_BOMKITExists As Boolean = False
            Dim ordertab As DataTable = OrdersDataSet.Tables("Details")
            For Each rowC In ordertab.Rows
                If (rowC.c_invno = C_invnoTextBox.Text And rowC.c_itemno = ItemC_itemnoTextBox.Text) Then
                    lv_BOMKITExists = True
                    Exit For
                End If
            Next
            If lv_BOMKITExists Then
                v_Msg = "Cannot add more than one Kit or BOM Assembly of the same Item... Select another..."
                v_MsgIcon = 3
                Main.p_GetOkOnly()
                Return
            End If
        End If

        'Loading an Item on Other Side of Warehouse
        If Trim(ItemC_warehouseTextBox.Text) <> C_warehouseTextBox.Text And C_typeorderTextBox.Text = "R" Then
            ' The block applies only to return orders whose item warehouse, trimmed, differs from
            ' the order's warehouse.
            v_Msg = "You cannot Return a Remote Item, Return this item to your warehouse..."
            v_MsgIcon = 3
            Main.p_GetOkOnly()
            Return
        End If
        'Identify a Preferred Vendor was selected for those items User order a particular Vendor
        Dim lv_ShadeBMat As Boolean = False
        ' The item type picks at most one of the four preferred vendor fields on the ship-to. When
        ' that field is empty, lv_Vendor6 stays empty and the vendor check below is skipped
        ' entirely.
        Dim lv_Vendor6, lv_VendorOrigin As String
        lv_Vendor6 = ""
        lv_VendorOrigin = ""
        If Trim(ItemC_typeTextBox.Text) = "Moulding" AndAlso Not f_IsStringEmpty(ShipToC_mdvendorTextBox.Text) Then
            lv_ShadeBMat = True
            lv_Vendor6 = Mid(ShipToC_mdvendorTextBox.Text, 1, 6)
            lv_VendorOrigin = Trim(ShipToC_mdvendorTextBox.Text)
        End If
        If Trim(ItemC_typeTextBox.Text) = "Mats" AndAlso Not f_IsStringEmpty(ShipToC_mbvendorTextBox.Text) Then
            lv_ShadeBMat = True
            lv_Vendor6 = Mid(ShipToC_mbvendorTextBox.Text, 1, 6)
            lv_VendorOrigin = Trim(ShipToC_mbvendorTextBox.Text)
        End If
        If Trim(ItemC_typeTextBox.Text) = "Foamboard" AndAlso Not f_IsStringEmpty(ShipToC_fbvendorTextBox.Text) Then
            lv_ShadeBMat = True
            lv_Vendor6 = Mid(ShipToC_fbvendorTextBox.Text, 1, 6)
            lv_VendorOrigin = Trim(ShipToC_fbvendorTextBox.Text)
        End If
        If Trim(ItemC_typeTextBox.Text) = "Glass" AndAlso Not f_IsStringEmpty(ShipToC_glvendorTextBox.Text) Then
            lv_ShadeBMat = True
            lv_Vendor6 = Mid(ShipToC_glvendorTextBox.Text, 1, 6)
            lv_VendorOrigin = Trim(ShipToC_glvendorTextBox.Text)
        End If
        ' Only the first six characters are compared against the item's main vendor and its three
        ' alternates, and any one match clears the prompt. For example, a preferred vendor
        ' "ABCDEF-West" and an alternate vendor "ABCDEFG" both cut to "ABCDEF", so no question is
        ' asked.
        If Not f_IsStringEmpty(lv_Vendor6) Then
            If Not f_IsStringEmpty(ItemC_vendnoTextBox.Text) Then
                If lv_Vendor6 = Mid(ItemC_vendnoTextBox.Text, 1, 6) Then lv_ShadeBMat = False
            End If
            If Not f_IsStringEmpty(ItemC_altvnd1TextBox.Text) Then
                If lv_Vendor6 = Mid(ItemC_altvnd1TextBox.Text, 1, 6) Then lv_ShadeBMat = False
            End If
            If Not f_IsStringEmpty(ItemC_altvnd2TextBox.Text) Then
                If lv_Vendor6 = Mid(ItemC_altvnd2TextBox.Text, 1, 6) Then lv_ShadeBMat = False
            End If
            If Not f_IsStringEmpty(ItemC_altvnd3TextBox.Text) Then
                If lv_Vendor6 = Mid(ItemC_altvnd3TextBox.Text, 1, 6) Then lv_ShadeBMat = False
            End If
            If lv_ShadeBMat Then
                v_Msg = "The Preferred Vendor is " & lv_VendorOrigin & " for this type of product... Do you want to continue to add this item?"
                v_MsgIcon = 2
                Main.p_GetYesNo()
                ' Only the answer "No" stops the add; any other value of v_ans after the prompt
                ' goes on to fill the line.
                If v_ans = "No" Then Return
            End If
        End If
        ' True makes SetUpDetailVars copy the item into the detail fields as well as compute
        ' availability. The tab is switched and input is enabled only after that.
        SetUpDetailVars(True)
        TabControl1.SelectedTab = Details
        ItemInputOnOff(True, False, False, False)

    End Sub
    Private Sub InventoryDataGridView_RowHeaderMouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellMouseEventArgs) Handles InventoryDataGridView.RowHeaderMouseDoubleClick
        ' Double-clicking a row header only refreshes the availability figures and does not copy
        ' the item into the detail line.
        SetUpDetailVars(False)
    End Sub

    Private Sub SetUpDetailVars(ByVal DoWhat As Boolean) 'True is Adding, False is only Setup Availables
        ' Each item field that f_IsEnull flags is replaced with DBNull.Value.ToString(), so the
        ' later copies into the detail fields and the vendor comparisons read text rather than a
        ' null marker.
        If f_IsEnull(ItemC_descripTextBox.Text) Then ItemC_descripTextBox.Text = DBNull.Value.ToString()
        If f_IsEnull(ItemC_vpartnoTextBox.Text) Then ItemC_vpartnoTextBox.Text = DBNull.Value.ToString()
        If f_IsEnull(ItemC_auxitemnoTextBox.Text) Then ItemC_auxitemnoTextBox.Text = DBNull.Value.ToString()
        If f_IsEnull(ItemC_locationTextBox.Text) Then ItemC_locationTextBox.Text = DBNull.Value.ToString()
        If f_IsEnull(ItemC_vendnoTextBox.Text) Then ItemC_vendnoTextBox.Text = DBNull.Value.ToString()
        If f_IsEnull(ItemC_catalogTextBox.Text) Then ItemC_catalogTextBox.Text = DBNull.Value.ToString()
        If f_IsEnull(ItemC_altitemsTextBox.Text) Then ItemC_altitemsTextBox.Text = DBNull.Value.ToString()
        If f_IsEnull(ItemC_mcwidthTextBox.Text) Then ItemC_mcwidthTextBox.Text = DBNull.Value.ToString()
        If f_IsEnull(ItemC_mcheightTextBox.Text) Then ItemC_mcheightTextBox.Text = DBNull.Value.ToString()
        If f_IsEnull(ItemC_mcrabbetTextBox.Text) Then ItemC_mcrabbetTextBox.Text = DBNull.Value.ToString()
        If f_IsEnull(ItemC_popcodeTextBox.Text) Then ItemC_popcodeTextBox.Text = DBNull.Value.ToString()
        If f_IsEnull(ItemC_altvnd1TextBox.Text) Then ItemC_altvnd1TextBox.Text = DBNull.Value.ToString()
        If f_IsEnull(ItemC_altvnd2TextBox.Text) Then ItemC_altvnd2TextBox.Text = DBNull.Value.ToString()
        If f_IsEnull(ItemC_altvnd3TextBox.Text) Then ItemC_altvnd3TextBox.Text = DBNull.Value.ToString()
        Dim lv_available_dec As Decimal = 0
        Dim lv_onhand_dec As Decimal = 0
        Dim lv_aloc_dec As Decimal = 0
        Dim lv_aloc2_dec As Decimal = 0
        Dim lvAllOtherAloc_dec As Decimal = 0
        Dim lv_DecAmt As Decimal
        ' If any of these texts fails to parse, TryParse sets that figure to 0.
        Decimal.TryParse(ItemC_onhandTextBox.Text, lv_onhand_dec)
        Decimal.TryParse(ItemC_alocTextBox.Text, lv_aloc_dec) 'Holds items we have Taken From Stock to Other Co. etc.
        Decimal.TryParse(DetailC_aloc2TextBox.Text, lv_aloc2_dec)
        'For Reasons where the Items on the same Order but Different Line Items is allocating the new item from stock
        Dim ordertab As DataTable = OrdersDataSet.Tables("Details")
        ' The scan covers every row in Details, whatever its invoice. It adds c_aloc3 from each
        ' other line that uses the same inventory key, but skips quotes ("Q") and returns ("R")
        ' and excludes the line being edited, which is matched by c_keyid.
        For Each rowC As Object In ordertab.Rows
            If rowC.c_typeorder <> "Q" And rowC.c_typeorder <> "R" Then
                If (rowC.c_invtkeyid = ItemC_keyidTextBox.Text And rowC.c_keyid <> DetailC_keyidTextBox.Text) Then
                    ' If c_aloc3 does not parse, that line contributes 0 to the sum.
                    Decimal.TryParse(rowC.c_aloc3, lv_DecAmt)
                    lvAllOtherAloc_dec += lv_DecAmt 'All Orders that already use this item from stock
                End If
            End If
        Next
        lv_aloc_dec += lvAllOtherAloc_dec
        lv_available_dec = lv_onhand_dec + lv_aloc2_dec - lv_aloc_dec
        If C_typeorderTextBox.Text = "R" Then lv_available_dec = lv_onhand_dec - lv_aloc_dec
        m_AvailableTextBox.Text = lv_available_dec.ToString("N2")
        m_Available2TextBox.Text = lv_available_dec.ToString("N2")
        If DoWhat Then
            DetailC_itemnoTextBox.Text = ItemC_itemnoTextBox.Text
            'Will always be the Company in the first two slots
            If ItemC_warehouseTextBox.Text <> C_warehouseTextBox.Text Then
                ' The first of the 50 warehouse codes whose first three characters equal the
                ' item's warehouse becomes the ship-from, and it is also noted in comment 1. If no
                ' code matches, both fields keep their earlier values.
                For I As Short = 0 To 49
                    If Mid(v_cWarehouseCodes(I), 1, 3) = ItemC_warehouseTextBox.Text Then
                        DetailC_shipfromTextBox.Text = v_cWarehouseCodes(I)
                        DetailC_comt1TextBox.Text = "ShipFrom-" & Trim(DetailC_shipfromTextBox.Text)
                        Exit For
                    End If
                Next
            End If
            DetailC_descripTextBox.Text = ItemC_descripTextBox.Text
            DetailC_locationTextBox.Text = ItemC_locationTextBox.Text
            DetailC_uomTextBox.Text = ItemC_uomTextBox.Text
            DetailC_classTextBox.Text = ItemC_classTextBox.Text
            DetailC_typeTextBox.Text = ItemC_typeTextBox.Text
            'If Item is TAXABLE then Check the Item Maintenance GridView for Actual Tax
            If ItemC_taxableCheckBox.CheckState = CheckState.Checked Then
                ' Tax is only ever switched on here, either for a taxable item or for a customer
                ' flagged with the tax item, and it is never cleared. A box already checked
                ' therefore stays checked.
                DetailC_salestaxCheckBox.CheckState = CheckState.Checked
            End If
            'If Customer is taxable then Charge all items taxed on Taxes.vb tax item
            If BillingC_taxitemCheckBox.CheckState = CheckState.Checked Then
                DetailC_salestaxCheckBox.CheckState = CheckState.Checked
            End If
            ' The line cost is the item cost plus its shipping cost, kept to four decimals. For
            ' example, 2.50 + 0.35 gives "2.8500".
            Dim lvCost_dec, lvCoSoHa_dec As Decimal
            Decimal.TryParse(ItemC_costTextBox.Text, lvCost_dec)
            Decimal.TryParse(ItemC_costshpTextBox.Text, lvCoSoHa_dec)
            lvCost_dec += lvCoSoHa_dec
            DetailC_costTextBox.Text = lvCost_dec.ToString("N4")
            DetailC_itemkeyTextBox.Text = "NOKEY"
            DetailC_invtkeyidTextBox.Text = ItemC_keyidTextBox.Text
            DetailC_altidTextBox.Text = "0"
            ' Only "Standard Unit" items take an alternate unit index from 1 to 4, matching unit
            ' buttons 2 to 5; other classes keep "0". If several buttons are checked, the later
            ' test wins, so the highest checked unit is used.
            If Trim(DetailC_classTextBox.Text) = "Standard Unit" Then
                If CmdItemUnit2.CheckState = CheckState.Checked Then DetailC_altidTextBox.Text = "1"
                If CmdItemUnit3.CheckState = CheckState.Checked Then DetailC_altidTextBox.Text = "2"
                If CmdItemUnit4.CheckState = CheckState.Checked Then DetailC_altidTextBox.Text = "3"
                If CmdItemUnit5.CheckState = CheckState.Checked Then DetailC_altidTextBox.Text = "4"
            End If
        End If
    End Sub

#End Region

#Region " Code to have the Menu Buttons affect Grid without be an AddOn Button "

    ''' <summary>
    ''' The current key is saved before the filter is changed, so that the grid can go back to the
    ''' same inventory item by c_keyid once the new filter is applied.
    ''' </summary>
    Private Sub m_WarehouseCheckBox_Click(sender As Object, e As EventArgs) Handles m_WarehouseCheckBox.Click
        Dim lvKeyid As String = ItemC_keyidTextBox.Text
        SetFilterItem()
        InventoryBindingSource.Position = InventoryBindingSource.Find("c_keyid", lvKeyid)
    End Sub

#End Region

End Class
