Partial Public Class OrdItemSubKit
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Recomputes the kit total from the DetailKit rows that belong to this kit, meaning c_itemkey
    ''' equals vp_CallItemNo and c_invno equals vp_CallInvNo. Every counted line is forced tax-free,
    ''' and its stored tax, taxable, wholesale and total-sale fields are rewritten. Only the net sum
    ''' reaches the screen. Example: two live lines with subtotals 12.50 and 7.25 show 19.75.
    ''' </summary>
    Private Sub ReCalTotal(ByVal ReCalTax As Boolean) 'IGNORE: ReCalTax
        vp_UpdTotals = False
        Dim LSameTotal As Decimal = 0
        Dim LNetTotal As Decimal = 0

        Dim LTotlTax As Decimal = 0
        Dim LTotSTTax As Decimal = 0
        Dim LTotCTTax As Decimal = 0
        Dim LTotCYTax As Decimal = 0

        Dim LTotTaxable As Decimal = 0
        Dim LTotWholeSale As Decimal = 0
        Dim LTotOrgCost As Decimal = 0

        Dim LSTax As Decimal = 0
        Dim LSTTax As Decimal = 0
        Dim LCTTax As Decimal = 0
        Dim LCYTax As Decimal = 0
        Dim LSubTotl As Decimal = 0
        Dim LTotSale As Decimal = 0

        Dim LTaxble As Decimal = 0
        Dim LWholesale As Decimal = 0
        Dim LCost As Decimal = 0
        Dim LUsage As Decimal = 0
        Dim LSubCost As Decimal = 0

        Dim vpRows As DataTable
        vpRows = Me.OrdersDataSet.DetailKit

        ' TRow is typed Object, so the c_ column names are resolved by late binding at run time
        ' against the row.
        For Each TRow As Object In vpRows.Rows
            If TRow.c_itemkey = vp_CallItemNo And TRow.c_invno = vp_CallInvNo Then
                ' Lines with status "D" are left untouched and add nothing to any sum.
                If TRow.c_statcode <> "D" Then
                    ' TryParse leaves the target at 0 when the text does not parse, so blank or
                    ' bad cells count as zero instead of throwing.
                    Decimal.TryParse(TRow.c_subtotal, LSubTotl)
                    Decimal.TryParse(TRow.c_totsale, LTotSale)

                    Decimal.TryParse(TRow.c_sltax, LSTax)
                    Decimal.TryParse(TRow.c_sttax, LSTTax)
                    Decimal.TryParse(TRow.c_cttax, LCTTax)
                    Decimal.TryParse(TRow.c_cytax, LCYTax)

                    Decimal.TryParse(TRow.c_taxable, LTaxble)
                    Decimal.TryParse(TRow.c_wholesale, LWholesale)
                    Decimal.TryParse(TRow.c_cost, LCost)
                    Decimal.TryParse(TRow.c_usage, LUsage)

                    ' Example: usage 2.5 at cost 4.00 gives a sub cost of 10.00, which is added to
                    ' LTotOrgCost.
                    LSubCost = LUsage * LCost
                    ' The tax flag and all four tax amounts are cleared whatever the row held
                    ' before. Total sale and wholesale are then set equal to the subtotal, so
                    ' after this pass each counted line's total sale matches its subtotal.
                    TRow.c_salestax = False
                    LSTax = 0
                    LSTTax = 0
                    LCTTax = 0
                    LCYTax = 0
                    LTaxble = 0
                    LWholesale = LSubTotl
                    LTotSale = LSubTotl
                    ' Values are written back as N2 text, for example 1234.5 becomes "1,234.50"
                    ' under a culture that groups thousands with commas. TryParse accepts that
                    ' grouping, so the next recompute reads the same number back.
                    TRow.c_sltax = LSTax.ToString("N2")
                    TRow.c_sttax = LSTTax.ToString("N2")
                    TRow.c_cttax = LCTTax.ToString("N2")
                    TRow.c_cytax = LCYTax.ToString("N2")
                    TRow.c_totsale = LTotSale.ToString("N2")
                    TRow.c_taxable = LTaxble.ToString("N2")
                    TRow.c_wholesale = LWholesale.ToString("N2")

                    LTotlTax = LTotlTax + LSTax
                    LTotSTTax = LTotSTTax + LSTTax
                    LTotCTTax = LTotCTTax + LCTTax
                    LTotCYTax = LTotCYTax + LCYTax

                    LSameTotal = LSameTotal + LSubTotl
                    LNetTotal = LNetTotal + LTotSale
                    LTotTaxable = LTotTaxable + LTaxble

                    LTotWholeSale = LTotWholeSale + LWholesale
                    LTotOrgCost = LTotOrgCost + LSubCost
                End If
            End If
        Next TRow

        ' The displayed total is the sum of the rewritten total-sale values, which equals the sum
        ' of the subtotals of the counted lines.
        Me.m_TotSaleTextBox.Text = LNetTotal.ToString("N2")

    End Sub

    ''' <summary>
    ''' When OnOff is True, this clears both input-changed flags and replaces the filters on the
    ''' inventory, detail-kit, billing and ship-to sources. Each new filter is a NOT LIKE against a
    ''' fixed pattern, so any row whose key does not match that pattern passes. When OnOff is False,
    ''' nothing changes.
    ''' </summary>
    Private Sub UnFilterAll(ByVal OnOff As Boolean)
        If OnOff Then
            vp_InputHasChg = False
            vp_InputHasChgCell = False
            Dim mStrFilter As String

            mStrFilter = "(c_itemno NOT LIKE 'XXZXZXZXDXZZDFX')"
            Me.InventoryBindingSource.Filter = mStrFilter

            mStrFilter = "(c_invno NOT LIKE 'XXZXZXZX')"
            Me.DetailKitBindingSource.Filter = mStrFilter

            mStrFilter = "(c_custno NOT LIKE 'XXZXZX')"
            Me.BillingBindingSource.Filter = mStrFilter

            mStrFilter = "(c_custno NOT LIKE 'XXZXZX')"
            Me.ShipToBindingSource.Filter = mStrFilter
        End If
    End Sub
    
    ''' <summary>
    ''' Keeps invoice numbers in slots 0 to 49 of vp_DeletedCodes. The line-key list in
    ''' f_SetNewItemKeyID uses slots 100 to 499 of the same array, so the two sets never overlap.
    ''' </summary>
    Private Sub f_SetUpDelete(ByVal v_SetID As String)
        Dim mIntCnt As Integer

        If v_SetID = "Empty" Then
            For mIntCnt = 0 To 49
                vp_DeletedCodes(mIntCnt) = ""
            Next mIntCnt
            Exit Sub
        End If

        ' "AddCode" stores the current invoice number in the first empty slot. If all 50 slots are
        ' filled, nothing is stored.
        If v_SetID = "AddCode" Then
            For mIntCnt = 0 To 49
                If f_IsStringEmpty(vp_DeletedCodes(mIntCnt)) Then
                    vp_DeletedCodes(mIntCnt) = m_InvNoTextBox.Text
                    Exit Sub
                End If
            Next mIntCnt
        End If
    End Sub
    
    ''' <summary>
    ''' This only ever turns save-all on; it never disables the button or clears vp_AllowSaveAll.
    ''' </summary>
    Private Sub p_SetApplyMast()
        If vp_InputHasChg Then
            vp_AllowSaveAll = True
            If CmdSaveAll.Enabled = False Then CmdSaveAll.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' The Set and Apply buttons on the new-item panel take the same path.
    ''' </summary>
    Private Sub CmdSetItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles m_GetNewItemPanelCmdSetItem.Click, m_GetNewItemPanelCmdApply.Click
        ItemSetApply()
    End Sub

    ''' <summary>
    ''' First rejects stock that cannot go into a kit, showing a warning and adding nothing.
    ''' Otherwise it adds and fills a detail row, then records that row's key in the key list. The
    ''' key must be recorded after SetUpDetailVars has written it to DetailC_keyidTextBox. The next
    ''' key request then sees it as taken and moves past it.
    ''' </summary>
    Private Sub ItemSetApply()
        ' The check is case-sensitive and matches only item numbers that begin with "SHIPPING".
        If Me.ItemC_itemnoTextBox.Text.StartsWith("SHIPPING") Then
            v_Msg = "This type item is used for Shipping AddOns - Select another..."
            v_MsgIcon = 3
            p_GetOkOnly()
            Exit Sub
        End If
        ' Trim lets a padded type value still match the blocked type names.
        If Trim(Me.ItemC_typeTextBox.Text) = "Custom Frame" Then
            v_Msg = "Cannot add Custom Frame items - Select another..."
            v_MsgIcon = 3
            p_GetOkOnly()
            Exit Sub
        End If

        'added 7/1/2013
        If Trim(Me.ItemC_typeTextBox.Text) = "Finish-BOM" Or
           Trim(Me.ItemC_typeTextBox.Text) = "Custom Kit" Then
            v_Msg = "Cannot add Custom Kit or BOM items - Select another..."
            v_MsgIcon = 3
            p_GetOkOnly()

            Exit Sub
        End If

        ' True makes SetUpDetailVars add the new detail row as well as refresh the availability
        ' figure.
        SetUpDetailVars(True)

        f_SetNewItemKeyID("AddCode")

        Dim mKeyID As String
        mKeyID = Trim(Me.DetailC_keyidTextBox.Text)
        ' The panel is reset before the line is loaded in "A" mode, using the key captured just
        ' above.
        CmdsForPanel(True)
        LoadOrdLineItem(mKeyID, "A")   'Add the new detail item.
    End Sub

    ''' <summary>
    ''' Cancel only resets the panel; no detail row has been added at this point.
    ''' </summary>
    Private Sub m_GetNewItemPanelCmdCancel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles m_GetNewItemPanelCmdCancel.Click
        CmdsForPanel(True)
    End Sub

    ''' <summary>
    ''' A header double-click refreshes the availability figure and enables Set and Apply, but adds
    ''' no line.
    ''' </summary>
    Private Sub InventoryDataGridView_RowHeaderMouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellMouseEventArgs) Handles InventoryDataGridView.RowHeaderMouseDoubleClick
        SetUpDetailVars(False)
    End Sub

    ''' <summary>
    ''' The third cell (index 2) of the selected sub-list row supplies the code used to reload the
    ''' inventory grid.
    ''' </summary>
    Private Sub SubInvtListDataGridView_RowHeaderMouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellMouseEventArgs) Handles SubInvtListDataGridView.RowHeaderMouseDoubleClick
        Dim mCode As String
        mCode = Trim(SubInvtListDataGridView.CurrentRow.Cells(2).Value)
        LoadInvtItems(mCode)
        SetUpDetailVars(False)

    End Sub

    ''' <summary>
    ''' Set and Apply are disabled while the inventory table is cleared and refilled for the given
    ''' item number. They come back on only through SetUpDetailVars. After the fill, the progress
    ''' bar is hidden and the stock filter is applied again.
    ''' </summary>
    Private Sub LoadInvtItems(ByVal cItemNo As String)
        p_ProGressBar(True, "Retrieving Inventory Items...", 2)
        Dim mItemNo As String = cItemNo

        Me.m_GetNewItemPanelCmdSetItem.Enabled = False
        Me.m_GetNewItemPanelCmdApply.Enabled = False

        Me.InventoryDataSet.Inventory.Clear()

        p_ProGressBar(False, "Retrieving Inventory Items...", 1)

        Me.InventoryTableAdapter.FillBySubItemNo(Me.InventoryDataSet.Inventory, mItemNo)
        p_ProGressBar(False, "Finalizing Load...", 0)
        v_WorkProGressBar.Hide()
        SetFilterInvtItem()
    End Sub

    ''' <summary>
    ''' Blank-like item fields are first rewritten through f_IsEnull. Available stock is then on
    ''' hand plus PO quantity minus allocated plus back-order quantity. The PO and back-order values
    ''' stay 0 here, so on hand 10 with 3 allocated shows 7.00. With DoWhat True, a new kit line is
    ''' also built from the selected item.
    ''' </summary>
    Private Sub SetUpDetailVars(ByVal DoWhat As Boolean)
        Dim mKeyID As String

        If f_IsEnull(Me.ItemC_descripTextBox.Text) Then ItemC_descripTextBox.Text = DBNull.Value.ToString
        If f_IsEnull(Me.ItemC_vpartnoTextBox.Text) Then ItemC_vpartnoTextBox.Text = DBNull.Value.ToString
        If f_IsEnull(Me.ItemC_auxitemnoTextBox.Text) Then ItemC_auxitemnoTextBox.Text = DBNull.Value.ToString
        If f_IsEnull(Me.ItemC_locationTextBox.Text) Then ItemC_locationTextBox.Text = DBNull.Value.ToString
        If f_IsEnull(Me.ItemC_vendnoTextBox.Text) Then ItemC_vendnoTextBox.Text = DBNull.Value.ToString
        If f_IsEnull(Me.ItemC_catalogTextBox.Text) Then ItemC_catalogTextBox.Text = DBNull.Value.ToString
        If f_IsEnull(Me.ItemC_altitemsTextBox.Text) Then ItemC_altitemsTextBox.Text = DBNull.Value.ToString
        If f_IsEnull(Me.ItemC_mcwidthTextBox.Text) Then ItemC_mcwidthTextBox.Text = DBNull.Value.ToString
        If f_IsEnull(Me.ItemC_mcheightTextBox.Text) Then ItemC_mcheightTextBox.Text = DBNull.Value.ToString
        If f_IsEnull(Me.ItemC_mcrabbetTextBox.Text) Then ItemC_mcrabbetTextBox.Text = DBNull.Value.ToString
        If f_IsEnull(Me.ItemC_popcodeTextBox.Text) Then ItemC_popcodeTextBox.Text = DBNull.Value.ToString
        If f_IsEnull(Me.ItemC_altvnd1TextBox.Text) Then ItemC_altvnd1TextBox.Text = DBNull.Value.ToString
        If f_IsEnull(Me.ItemC_altvnd2TextBox.Text) Then ItemC_altvnd2TextBox.Text = DBNull.Value.ToString
        If f_IsEnull(Me.ItemC_altvnd3TextBox.Text) Then ItemC_altvnd3TextBox.Text = DBNull.Value.ToString

        Dim LTotOnHand As Decimal = 0
        Dim LTotAloc As Decimal = 0
        Dim LAvailable As Decimal = 0
        Dim LPOQty As Decimal = 0
        Dim LBOQty As Decimal = 0
        Dim LCost As Decimal = 0
        Dim LShipCost As Decimal = 0

        Decimal.TryParse(Me.ItemC_onhandTextBox.Text, LTotOnHand)
        Decimal.TryParse(Me.ItemC_alocTextBox.Text, LTotAloc)
        LTotAloc = LTotAloc + LBOQty

        LAvailable = LTotOnHand + LPOQty - LTotAloc
        Me.m_AvailableTextBox.Text = LAvailable.ToString("N2")

        Me.m_GetNewItemPanelCmdSetItem.Enabled = True
        Me.m_GetNewItemPanelCmdApply.Enabled = True

        If DoWhat Then
            ' AddNew makes a new DetailKit row current, so the Detail text boxes written below
            ' fill that row.
            Me.DetailKitBindingSource.AddNew()

            ' The key is captured now so the row can be found again after EndEdit commits it.
            f_SetNewItemKeyID("SetCode")
            mKeyID = Trim(Me.DetailC_keyidTextBox.Text)

            ' The defaults blank item number, description, location, unit, class, type, cost, item
            ' key and ship-from. So the item values must be copied after this call, never before.
            f_SetUpDefaultLineItem()

            Me.DetailC_itemnoTextBox.Text = Me.ItemC_itemnoTextBox.Text
            ' When the item ships from the calling warehouse, the default ship-from chosen in
            ' f_SetUpDefaultLineItem is kept.
            If Me.ItemC_warehouseTextBox.Text <> vp_CallWarehouse Then
                Dim mShortCnt As Short
                For mShortCnt = 0 To 49
                    ' The first warehouse code whose first three characters equal the item's
                    ' warehouse wins. If none of the 50 entries match, ship-from and the comment
                    ' keep their defaults.
                    If Mid(v_cWarehouseCodes(mShortCnt), 1, 3) = Me.ItemC_warehouseTextBox.Text Then
                        Me.DetailC_shipfromTextBox.Text = v_cWarehouseCodes(mShortCnt)
                        Me.DetailC_comt1TextBox.Text = "ShipFrom-" & Trim(DetailC_shipfromTextBox.Text)

                        Exit For
                    End If
                Next mShortCnt
            End If

            Me.DetailC_descripTextBox.Text = Me.ItemC_descripTextBox.Text
            Me.DetailC_locationTextBox.Text = Me.ItemC_locationTextBox.Text
            Me.DetailC_uomTextBox.Text = Me.ItemC_uomTextBox.Text
            Me.DetailC_classTextBox.Text = Me.ItemC_classTextBox.Text
            Me.DetailC_typeTextBox.Text = Me.ItemC_typeTextBox.Text

            Me.DetailC_salestaxCheckBox.CheckState = CheckState.Unchecked

            Me.DetailC_salestaxCheckBox.CheckState = CheckState.Unchecked

            ' Line cost is item cost plus item shipping cost, stored to four places. For example,
            ' 2.5 + 0.125 gives "2.6250".
            Decimal.TryParse(Me.ItemC_costTextBox.Text, LCost)
            Decimal.TryParse(Me.ItemC_costshpTextBox.Text, LShipCost)
            LCost = LCost + LShipCost
            Me.DetailC_costTextBox.Text = LCost.ToString("N4")

            ' The item key ties the line to the kit being edited. ReCalTotal counts only rows
            ' whose c_itemkey equals vp_CallItemNo, and the default "NOKEY" would leave the line
            ' out.
            Me.DetailC_itemkeyTextBox.Text = vp_CallItemNo
            Me.DetailC_invtkeyidTextBox.Text = Me.ItemC_keyidTextBox.Text
            Me.DetailC_altidTextBox.Text = "0"

            ' After EndEdit commits the row, Find by c_keyid makes it current again, wherever
            ' sorting or filtering has placed it.
            DetailKitBindingSource.EndEdit()
            DetailKitBindingSource.Position = DetailKitBindingSource.Find("c_keyid", mKeyID)
        End If
    End Sub

    ''' <summary>
    ''' Writes the default values for a new kit line into the current detail row through its bound
    ''' controls. Invoice, warehouse, customer and ship-to come from the vp_Call values. Quantity
    ''' ordered starts at 1.00, amounts and taxes at zero, and both dates at vp_LastPostDte.
    ''' </summary>
    Private Sub f_SetUpDefaultLineItem()
        Me.DetailC_invnoTextBox.Text = vp_CallInvNo
        Me.DetailC_warehouseTextBox.Text = vp_CallWarehouse
        Me.DetailC_custnoTextBox.Text = vp_CallCustNo
        Me.DetailC_shipnoTextBox.Text = vp_CallShipToNo
        Me.DetailC_itemnoTextBox.Text = ""
        Me.DetailC_descripTextBox.Text = ""
        Me.DetailC_qtyordTextBox.Text = "1.00"
        Me.DetailC_qtyshipTextBox.Text = "0.00"
        Me.DetailC_qtybackTextBox.Text = "0.00"
        Me.DetailC_chopsizeTextBox.Text = ""
        Me.DetailC_alocTextBox.Text = "0.00"
        Me.DetailC_aloc2TextBox.Text = "0.00"
        Me.DetailC_aloc3TextBox.Text = "0.00"
        Me.DetailC_locationTextBox.Text = ""
        Me.DetailC_usageTextBox.Text = "0.00"
        Me.DetailC_shipCheckBox.CheckState = CheckState.Unchecked
        Me.DetailC_footageTextBox.Text = "0.00"
        Me.DetailC_footage2TextBox.Text = "0.00"
        Me.DetailC_discamtTextBox.Text = "0.00"
        Me.DetailC_discTextBox.Text = "0.00000"
        Me.DetailC_uomTextBox.Text = ""
        Me.DetailC_classTextBox.Text = ""
        Me.DetailC_typeTextBox.Text = ""
        Me.DetailC_typesaleTextBox.Text = "Unit"
        Me.DetailC_typeorderTextBox.Text = "W"
        ' Status "O" is not "D", so ReCalTotal counts a new line.
        Me.DetailC_statcodeTextBox.Text = "O"
        Me.DetailC_left1TextBox.Text = "0"
        Me.DetailC_left2TextBox.Text = "0"
        Me.DetailC_left3TextBox.Text = "0"
        Me.DetailC_right1TextBox.Text = "0"
        Me.DetailC_right2TextBox.Text = "0"
        Me.DetailC_right3TextBox.Text = "0"
        Me.DetailC_runitpriceTextBox.Text = "0.00"
        Me.DetailC_funitpriceTextBox.Text = "0.00"
        Me.DetailC_totpriceTextBox.Text = "0.00"
        Me.DetailC_subtotalTextBox.Text = "0.00"
        Me.DetailC_sltaxTextBox.Text = "0.00"
        Me.DetailC_totsaleTextBox.Text = "0.00"
        Me.DetailC_salestaxCheckBox.CheckState = CheckState.Unchecked
        Me.DetailC_sttaxTextBox.Text = "0.00"
        Me.DetailC_cttaxTextBox.Text = "0.00"
        Me.DetailC_cytaxTextBox.Text = "0.00"
        Me.DetailC_taxableTextBox.Text = "0.00"
        Me.DetailC_wholesaleTextBox.Text = "0.00"
        Me.DetailC_dterequireTextBox.Text = vp_LastPostDte
        Me.DetailC_dteshipTextBox.Text = vp_LastPostDte
        Me.DetailC_discdepTextBox.Text = "Item"
        Me.DetailC_comt1TextBox.Text = ""
        Me.DetailC_comt2TextBox.Text = ""
        Me.DetailC_comt3TextBox.Text = ""
        ' Ship-from starts as the bare calling warehouse. It is replaced by the first full
        ' warehouse code whose first three characters match.
        Me.DetailC_shipfromTextBox.Text = vp_CallWarehouse

        Dim mShortCnt As Short
        For mShortCnt = 0 To 49
            If Mid(v_cWarehouseCodes(mShortCnt), 1, 3) = vp_CallWarehouse Then
                Me.DetailC_shipfromTextBox.Text = v_cWarehouseCodes(mShortCnt)
                Exit For
            End If
        Next mShortCnt
        Me.DetailC_costTextBox.Text = "0.00"
        Me.DetailC_discountonCheckBox.CheckState = CheckState.Unchecked
        Me.DetailC_discid1TextBox.Text = "N"
        Me.DetailC_discid2TextBox.Text = "N"
        Me.DetailC_discid3TextBox.Text = "N"
        Me.DetailC_discid4TextBox.Text = "N"
        Me.DetailC_discid5CheckBox.CheckState = CheckState.Unchecked
        Me.DetailC_discid6TextBox.Text = "Y"
        Me.DetailC_aprice1TextBox.Text = "0.00"
        Me.DetailC_aprice2TextBox.Text = "0.00"
        Me.DetailC_aprice3TextBox.Text = "0.00"
        Me.DetailC_aprice4TextBox.Text = "0.00"
        Me.DetailC_aprice5TextBox.Text = "0.00"
        Me.DetailC_aqty1TextBox.Text = "0"
        Me.DetailC_aqty2TextBox.Text = "0"
        Me.DetailC_aqty3TextBox.Text = "0"
        Me.DetailC_aqty4TextBox.Text = "0"
        Me.DetailC_aqty5TextBox.Text = "0"
        Me.DetailC_altqtyTextBox.Text = "1"
        Me.DetailC_altidTextBox.Text = "0"
        Me.DetailC_outsidecutCheckBox.CheckState = CheckState.Unchecked
        Me.DetailC_sortlockCheckBox.CheckState = CheckState.Unchecked
        Me.DetailC_sortkeyTextBox.Text = ""

        ' "NOKEY" keeps the line out of this kit's totals until a caller sets the real item key.
        Me.DetailC_itemkeyTextBox.Text = "NOKEY"

        Me.DetailC_doneCheckBox.CheckState = CheckState.Unchecked
        Me.DetailC_addonTextBox.Text = " "
        Me.DetailC_invtkeyidTextBox.Text = ""
        Me.DetailC_done2CheckBox.CheckState = CheckState.Unchecked
        Me.DetailC_spare1TextBox.Text = "None"
        Me.DetailC_spare2CheckBox.CheckState = CheckState.Unchecked
        Me.DetailC_spare3TextBox.Text = "0.00"
        Me.DetailC_spare4TextBox.Text = "0"

        Me.DetailC_discid6TextBox.Text = "Y"

        Me.DetailC_doneCheckBox.CheckState = CheckState.Unchecked
        Me.DetailC_shipCheckBox.CheckState = CheckState.Unchecked
    End Sub

    ''' <summary>
    ''' Builds a candidate key from the invoice number, vp_SubKeyLetter and the last three digits of
    ''' vp_KeyIDCount + 1 padded with zeros. Count 6 gives "0007", then Mid from position 2 gives
    ''' "007". Count 1233 gives "0001234", then Mid from position 5 gives "234". The counter itself
    ''' is not changed here.
    ''' </summary>
    Private Sub f_SetNewKeyIDnow()
        Dim LtmpKeyID As String

        LtmpKeyID = vp_KeyIDCount + 1
        LtmpKeyID = "000" & Trim(LtmpKeyID)

        Dim Lshort As Short

        Lshort = Len(Trim(LtmpKeyID))

        DetailC_keyidTextBox.Text = m_InvNoTextBox.Text & vp_SubKeyLetter & Mid(LtmpKeyID, Lshort - 2, 3)
    End Sub

    ''' <summary>
    ''' Manages line keys in slots 100 to 499 of vp_DeletedCodes. "SetCode" keeps building
    ''' candidates and raises vp_KeyIDCount each time a candidate is already listed, stopping at the
    ''' first one not found. Example: count 6 with "...007" listed gives count 7 and key "...008".
    ''' </summary>
    Private Sub f_SetNewItemKeyID(ByVal v_SetID As String)
        Dim mIntCnt As Integer
        Dim LnoGap As Boolean

        If v_SetID = "SetCode" Then
            LnoGap = False

            Do Until LnoGap = True
                f_SetNewKeyIDnow()
                For mIntCnt = 100 To 499
                    ' LnoGap is set True on every slot checked, so it stays True only when the
                    ' whole range is scanned without a match.
                    LnoGap = True
                    If vp_DeletedCodes(mIntCnt) = Me.DetailC_keyidTextBox.Text Then
                        vp_KeyIDCount = vp_KeyIDCount + 1
                        LnoGap = False
                        Exit For
                    End If
                Next mIntCnt
            Loop

            Exit Sub
        End If

        If v_SetID = "Empty" Then
            For mIntCnt = 100 To 499
                vp_DeletedCodes(mIntCnt) = ""
            Next mIntCnt
            Exit Sub
        End If

        ' "AddCode" stores the current key in the first empty slot. If all 400 slots are filled,
        ' nothing is stored.
        If v_SetID = "AddCode" Then
            For mIntCnt = 100 To 499
                If f_IsStringEmpty(vp_DeletedCodes(mIntCnt)) Then
                    vp_DeletedCodes(mIntCnt) = Me.DetailC_keyidTextBox.Text
                    Exit Sub
                End If
            Next mIntCnt
        End If
    End Sub

    ''' <summary>
    ''' The filter-mode radios only react while the sub-list grid is enabled. The clicked button is
    ''' identified by its Name prefix, the other modes are unchecked so only one stays set, and the
    ''' stock filter is reapplied.
    ''' </summary>
    Private Sub AnyRadio_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles m_AuxRadio.Click, m_VPNRadio.Click, m_DescripRadio.Click, m_ItemNoRadio.Click
        If Me.SubInvtListDataGridView.Enabled = True Then
            Dim myStKy As String
            myStKy = CType(sender, System.Windows.Forms.RadioButton).Name
            If myStKy.StartsWith("m_ItemNoRadio") Then
                Me.m_DescripRadio.Checked = False
                Me.m_VPNRadio.Checked = False
                Me.m_AuxRadio.Checked = False
            End If

            If myStKy.StartsWith("m_DescripRadio") Then
                Me.m_ItemNoRadio.Checked = False
                Me.m_VPNRadio.Checked = False
                Me.m_AuxRadio.Checked = False
            End If

            If myStKy.StartsWith("m_VPNRadio") Then
                Me.m_ItemNoRadio.Checked = False
                Me.m_DescripRadio.Checked = False
                Me.m_AuxRadio.Checked = False
            End If

            If myStKy.StartsWith("m_AuxRadio") Then
                Me.m_ItemNoRadio.Checked = False
                Me.m_DescripRadio.Checked = False
                Me.m_VPNRadio.Checked = False
            End If

            If myStKy.StartsWith("m_CatalogRadio") Then
                Me.m_ItemNoRadio.Checked = False
                Me.m_DescripRadio.Checked = False
                Me.m_VPNRadio.Checked = False
                Me.m_AuxRadio.Checked = False
            End If

            SetFilterItem()
        End If
    End Sub

    ''' <summary>
    ''' In description mode, typing a space does not refilter. Filtering waits for the next word to
    ''' begin, while other modes refilter on every change.
    ''' </summary>
    Private Sub m_TypeIDFilter_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles m_TypeIDFilter.TextChanged
        If m_DescripRadio.Checked Then
            Dim mlgth As Short = 0
            mlgth = CType(Len(m_TypeIDFilter.Text), Short)
            ' The length check comes first because Mid needs a start position of at least 1, so an
            ' empty box would otherwise throw.
            If (mlgth > 0) AndAlso (Mid(m_TypeIDFilter.Text, mlgth, 1) = " ") Then
                Exit Sub
            End If
        End If

        ' vp_ItemAccessSet is cleared before each refilter triggered by typing.
        vp_ItemAccessSet = False
        SetFilterItem()
    End Sub

End Class
