Imports System.Data.DataRowVersion

Partial Public Class EditOrders
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs the add-item checks in order and stops at the first block or at any "No" answer:
    ''' shipping items, duplicate kits and frames, remote frames and returns, then the
    ''' preferred-vendor, non-stock and hot-note prompts. Only when every check passes does it build
    ''' the new line through SetUpDetailVars(True), record its key and load it with LoadOrdLineItem.
    ''' </summary>
    Private Sub ItemSetApply()
        'Check to see if this item needs to be tracked...
        If ItemC_itemnoTextBox.Text.StartsWith("SHIPPING") Then
            v_Msg = "This type item is used for Shipping AddOns - Select another..."
            v_MsgIcon = 3
            p_GetOkOnly()
            Exit Sub
        End If
        If Trim(ItemC_typeTextBox.Text) = "Custom Frame" Then
            v_Msg = "Use the Retail Order Entry to add Custom Frame items - Select another..."
            v_MsgIcon = 3
        End If
        Dim ThisItemExist As Boolean = False
        If Trim(ItemC_typeTextBox.Text) = "Finish-BOM" Or Trim(ItemC_typeTextBox.Text) = "Custom Kit" Then
            ThisItemExist = False
            For Each RowView As Object In OrdersDataSet.Details.Rows
                ' Scans every row of the Details table, not the filtered view, so a kit or BOM
                ' already on this invoice blocks a second copy wherever it sits in the grid.
                If RowView.c_invno = C_invnoTextBox.Text And RowView.c_itemno = ItemC_itemnoTextBox.Text Then
                    ThisItemExist = True
                    Exit For
                End If
            Next
            If ThisItemExist Then
                v_Msg = "Cannot add more than one Kit or BOM Assembly of the same Item... Select another..."
                v_MsgIcon = 3
                p_GetOkOnly()
                Exit Sub
            End If
        End If
        If Trim(ItemC_typeTextBox.Text) = "Custom Frame" Then
            ThisItemExist = False
            For Each RowView As Object In OrdersDataSet.Details.Rows
                ' Same scan as the kit check, but for Custom Frame items, so each frame item
                ' appears at most once per invoice.
                If RowView.c_invno = C_invnoTextBox.Text And RowView.c_itemno = ItemC_itemnoTextBox.Text Then
                    ThisItemExist = True
                    Exit For
                End If
            Next
            If ThisItemExist Then
                v_Msg = "Cannot add more than one Custom Frame of the same Item... Select another..."
                v_MsgIcon = 3
                p_GetOkOnly()
                Exit Sub
            End If
        End If
        '
        If Trim(ItemC_typeTextBox.Text) = "Custom Frame" And Not Trim(ItemC_warehouseTextBox.Text) = C_warehouseTextBox.Text Then
            v_Msg = "Cannot add a Custom Frame from a Remote Warehouse... Select another..."
            v_MsgIcon = 3
            p_GetOkOnly()
            Exit Sub
        End If
        '
        If Not Trim(ItemC_warehouseTextBox.Text) = C_warehouseTextBox.Text And C_typeorderTextBox.Text = "R" Then
            v_Msg = "You cannot Return a Remote Item, Return this item to your warehouse..."
            v_MsgIcon = 3
            p_GetOkOnly()
            Exit Sub
        End If
        '
        'Check Preferred Vendor, also look for Vendor quantity pricing
        Dim ItemHasPricing As Boolean = False
        ' PriceVendNo holds only the first six characters of the ship-to's preferred vendor for
        ' this product type, because the vendor fields are matched on that prefix. PriceVend keeps
        ' the full trimmed text for the message.
        Dim PriceVendNo As String = ""
        Dim PriceVend As String = ""
        ' Only the four types below have a preferred-vendor field on the ship-to. Any other type
        ' leaves PriceVendNo empty, so the whole vendor check is skipped.
        If Trim(ItemC_typeTextBox.Text) = "Moulding" Then
            If Not f_IsStringEmpty(ShipToC_mdvendorTextBox.Text) Then
                ItemHasPricing = True
                PriceVendNo = Mid(ShipToC_mdvendorTextBox.Text, 1, 6)
                PriceVend = Trim(ShipToC_mdvendorTextBox.Text)
            End If
        End If
        If Trim(ItemC_typeTextBox.Text) = "Mats" Then
            If Not f_IsStringEmpty(ShipToC_mbvendorTextBox.Text) Then
                ItemHasPricing = True
                PriceVendNo = Mid(ShipToC_mbvendorTextBox.Text, 1, 6)
                PriceVend = Trim(ShipToC_mbvendorTextBox.Text)
            End If
        End If
        If Trim(ItemC_typeTextBox.Text) = "Foamboard" Then
            If Not f_IsStringEmpty(ShipToC_fbvendorTextBox.Text) Then
                ItemHasPricing = True
                PriceVendNo = Mid(ShipToC_fbvendorTextBox.Text, 1, 6)
                PriceVend = Trim(ShipToC_fbvendorTextBox.Text)
            End If
        End If
        If Trim(ItemC_typeTextBox.Text) = "Glass" Then
            If Not f_IsStringEmpty(ShipToC_glvendorTextBox.Text) Then
                ItemHasPricing = True
                PriceVendNo = Mid(ShipToC_glvendorTextBox.Text, 1, 6)
                PriceVend = Trim(ShipToC_glvendorTextBox.Text)
            End If
        End If
        '
        If Not f_IsStringEmpty(PriceVendNo) Then
            If Not f_IsStringEmpty(ItemC_vendnoTextBox.Text) Then
                If PriceVendNo = Mid(ItemC_vendnoTextBox.Text, 1, 6) Then
                    ItemHasPricing = False
                End If
            End If
            If Not f_IsStringEmpty(ItemC_altvnd1TextBox.Text) Then
                If PriceVendNo = Mid(ItemC_altvnd1TextBox.Text, 1, 6) Then
                    ItemHasPricing = False
                End If
            End If
            If Not f_IsStringEmpty(ItemC_altvnd2TextBox.Text) Then
                If PriceVendNo = Mid(ItemC_altvnd2TextBox.Text, 1, 6) Then
                    ItemHasPricing = False
                End If
            End If
            If Not f_IsStringEmpty(ItemC_altvnd3TextBox.Text) Then
                If PriceVendNo = Mid(ItemC_altvnd3TextBox.Text, 1, 6) Then
                    ItemHasPricing = False
                End If
            End If
            If ItemHasPricing Then
                v_Msg = "The Preferred Vendor is " + PriceVend + " for this type of product... Do you want to continue to add this item?"
                v_MsgIcon = 2
                p_GetYesNo()
                ' p_GetYesNo leaves the user's answer in v_ans, and only an exact "No" stops the
                ' add.
                If v_ans = "No" Then
                    Exit Sub
                End If
            End If
        End If
        '
        'Check to see if this is a non-stock or discontinued item... 
        If Mid(v_UserDefaults, 15, 1) = "Y" Then
            If ItemC_nonstockCheckBox.CheckState = CheckState.Checked Or ItemC_discontinuedCheckBox.CheckState = CheckState.Checked Then
                v_Msg = "This Item is NON-STOCK... Do you want to continue to add this item?"
                ' When both boxes are checked, the discontinued message replaces the non-stock
                ' one, so the user sees a single prompt.
                If ItemC_discontinuedCheckBox.CheckState = CheckState.Checked Then
                    v_Msg = "This Item is DISCONTINUED... Do you want to continue to add this item?"
                End If
                v_MsgIcon = 2
                p_GetYesNo()
                If v_ans = "No" Then
                    Exit Sub
                End If
            End If
        End If
        'Check to see if this is a HOT NOTE on this item
        If Mid(v_UserDefaults, 16, 1) = "Y" Then
            ' "ZNULL" in misc05 marks an item with no hot note. Any other trimmed text, including
            ' an empty one, is shown to the user.
            If Not Trim(ItemC_misc05TextBox.Text) = "ZNULL" Then
                v_Msg = "HOT NOTE: " + Trim(ItemC_misc05TextBox.Text) + " - Do you want to continue to add this item?"
                v_MsgIcon = 2
                p_GetYesNo()
                If v_ans = "No" Then
                    Exit Sub
                End If
            End If
        End If
        '
        SetUpDetailVars(True)
        f_SetNewItemKeyID("AddCode")
        Dim cThisItem As String = Trim(DetailC_keyidTextBox.Text)
        'Tell the program to update the subform of items...
        CmdsForPanel(True)
        LoadOrdLineItem(cThisItem, "A")
    End Sub

    Private Sub m_GetNewItemPanelCmdCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles m_GetNewItemPanelCmdCancel.Click
        CmdsForPanel(True)
    End Sub

    Private Sub InventoryDataGridView_RowHeaderMouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellMouseEventArgs) Handles InventoryDataGridView.RowHeaderMouseDoubleClick
        SetUpDetailVars(False)
    End Sub

    Private Sub SubInvtListDataGridView_RowHeaderMouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellMouseEventArgs) Handles SubInvtListDataGridView.RowHeaderMouseDoubleClick
        ' The third cell of the current row holds the sub-item number. That number drives the
        ' inventory reload before the available figure and buttons are refreshed.
        Dim cSubItemNo As String = Trim(SubInvtListDataGridView.CurrentRow.Cells(2).Value)
        LoadInvtItems(cSubItemNo)
        SetUpDetailVars(False)
    End Sub

    ''' <summary>
    ''' Reloads the Inventory table with the rows matched by FillBySubItemNo and then reapplies the
    ''' inventory filter. The Set Item and Apply buttons stay disabled until a later SetUpDetailVars
    ''' call enables them again.
    ''' </summary>
    Private Sub LoadInvtItems(ByVal cItemNo As String)

        'Set the progress bar
        p_ProGressBar(True, "Retrieving Inventory Items...", 2)

        Dim cSubItemNo As String = cItemNo

        m_GetNewItemPanelCmdSetItem.Enabled = False
        m_GetNewItemPanelCmdApply.Enabled = False

        ' The table is cleared first because the fill would otherwise add its rows on top of the
        ' previous search.
        InventoryDataSet.Inventory.Clear()

        'Set the progress bar
        p_ProGressBar(False, "Retrieving Inventory Items...", 1)

        '
        InventoryTableAdapter.FillBySubItemNo(InventoryDataSet.Inventory, cSubItemNo)

        'Reset the progress bar
        p_ProGressBar(False, "Finalizing Load...", 0)
        ' The progress bar is hidden before the filter runs, so filtering happens without a
        ' visible progress indicator.
        v_WorkProGressBar.Hide()
        '
        SetFilterInvtItem()

    End Sub

    ''' <summary>
    ''' Normalizes the selected item's text fields, shows its available quantity and enables the add
    ''' buttons. When DoWhat is True it also appends a new Details row and fills it from the header
    ''' and the item; with False it only refreshes the panel.
    ''' </summary>
    Private Sub SetUpDetailVars(ByVal DoWhat As Boolean)
        ' Each field that f_IsEnull flags is reset the same way. Later copies into the detail row,
        ' and the vendor-prefix comparisons in ItemSetApply, then see a uniform value instead of
        ' whatever placeholder was loaded.
        If f_IsEnull(ItemC_descripTextBox.Text) Then
            ItemC_descripTextBox.Text = System.DBNull.Value.ToString
        End If
        If f_IsEnull(ItemC_vpartnoTextBox.Text) Then
            ItemC_vpartnoTextBox.Text = System.DBNull.Value.ToString
        End If
        If f_IsEnull(ItemC_auxitemnoTextBox.Text) Then
            ItemC_auxitemnoTextBox.Text = System.DBNull.Value.ToString
        End If
        If f_IsEnull(ItemC_locationTextBox.Text) Then
            ItemC_locationTextBox.Text = System.DBNull.Value.ToString
        End If
        If f_IsEnull(ItemC_vendnoTextBox.Text) Then
            ItemC_vendnoTextBox.Text = System.DBNull.Value.ToString
        End If
        If f_IsEnull(ItemC_catalogTextBox.Text) Then
            ItemC_catalogTextBox.Text = System.DBNull.Value.ToString
        End If
        If f_IsEnull(ItemC_altitemsTextBox.Text) Then
            ItemC_altitemsTextBox.Text = System.DBNull.Value.ToString
        End If
        If f_IsEnull(ItemC_mcwidthTextBox.Text) Then
            ItemC_mcwidthTextBox.Text = System.DBNull.Value.ToString
        End If

        If f_IsEnull(ItemC_mcheightTextBox.Text) Then
            ItemC_mcheightTextBox.Text = System.DBNull.Value.ToString
        End If

        If f_IsEnull(ItemC_mcrabbetTextBox.Text) Then
            ItemC_mcrabbetTextBox.Text = System.DBNull.Value.ToString
        End If
        '
        If f_IsEnull(ItemC_popcodeTextBox.Text) Then
            ItemC_popcodeTextBox.Text = System.DBNull.Value.ToString
        End If
        '
        'Check the AltVndX TextBoxes... they may be set to empty... Set to Null...
        '
        If f_IsEnull(ItemC_altvnd1TextBox.Text) Then
            ItemC_altvnd1TextBox.Text = System.DBNull.Value.ToString
        End If
        If f_IsEnull(ItemC_altvnd2TextBox.Text) Then
            ItemC_altvnd2TextBox.Text = System.DBNull.Value.ToString
        End If
        If f_IsEnull(ItemC_altvnd3TextBox.Text) Then
            ItemC_altvnd3TextBox.Text = System.DBNull.Value.ToString
        End If


        'Set the Value of Available for the panel...
        Dim Diff As Decimal = 0.0
        Dim Onhand As Decimal = 0.0
        Dim Aloc As Decimal = 0.0
        Dim Prio As Decimal = 0.0
        Dim Cost As Decimal = 0.0
        Dim CostShip As Decimal = 0.0

        ' TryParse leaves the value at zero when the text does not parse, so a blank onhand or
        ' aloc field counts as 0. For example, onhand "12.5" and aloc "4" give an available figure
        ' of 8.50.
        Decimal.TryParse(ItemC_onhandTextBox.Text, Onhand)
        Decimal.TryParse(ItemC_alocTextBox.Text, Aloc)
        Diff = Onhand + Prio - Aloc
        If C_typeorderTextBox.Text = "R" Then 'Means this is a Return...
            Diff = Onhand - Aloc
        End If

        m_AvailableTextBox.Text = Diff.ToString("N2")

        '
        '
        m_GetNewItemPanelCmdSetItem.Enabled = True
        m_GetNewItemPanelCmdApply.Enabled = True

        'We can now add detail data into the line item...
        If DoWhat Then
            ' AddNew must come before the defaults are written, so that the bound Detail controls
            ' write into the new row rather than the current one.
            DetailsBindingSource.AddNew()
            f_SetNewItemKeyID("SetCode")
            ' The key is captured now, because the row is found again by this value after EndEdit.
            Dim cThisItem As String = Trim(DetailC_keyidTextBox.Text)

            'Lets set up the items...
            f_SetUpDefaultLineItem()

            DetailC_itemnoTextBox.Text = ItemC_itemnoTextBox.Text

            ' For a remote item, the first 50 entries of v_cWarehouseCodes are searched for one
            ' whose first three characters equal the item's warehouse. If none matches, shipfrom
            ' keeps the home-warehouse value set by the defaults.
            If Not ItemC_warehouseTextBox.Text = C_warehouseTextBox.Text Then 'We need a remote code in shipfrom
                For x As Int16 = 0 To 49
                    If Mid(v_cWarehouseCodes(x), 1, 3) = ItemC_warehouseTextBox.Text Then
                        DetailC_shipfromTextBox.Text = v_cWarehouseCodes(x)
                        'Put the Remote location code into comment 1...
                        DetailC_comt1TextBox.Text = "ShipFrom-" + Trim(DetailC_shipfromTextBox.Text)
                        Exit For
                    End If
                Next
            End If
            DetailC_descripTextBox.Text = ItemC_descripTextBox.Text
            DetailC_locationTextBox.Text = ItemC_locationTextBox.Text
            DetailC_uomTextBox.Text = ItemC_uomTextBox.Text
            DetailC_classTextBox.Text = ItemC_classTextBox.Text
            DetailC_typeTextBox.Text = ItemC_typeTextBox.Text
            '
            If Trim(DetailC_classTextBox.Text) = "Misc" And Trim(DetailC_uomTextBox.Text) = "Rebate" Then
                Dim ordQty As Decimal = 0.0
                Decimal.TryParse(DetailC_qtyordTextBox.Text, ordQty)
                ordQty = ordQty * -1
                DetailC_qtyordTextBox.Text = ordQty.ToString("N2")
            End If
            ' Sales tax is switched on if either the item is taxable or the billing record taxes
            ' items. Neither check ever clears it, so it stays unchecked only when both are off.
            If ItemC_taxableCheckBox.CheckState = CheckState.Checked Then
                DetailC_salestaxCheckBox.CheckState = CheckState.Checked
            End If
            If BillingC_taxitemCheckBox.CheckState = CheckState.Checked Then
                DetailC_salestaxCheckBox.CheckState = CheckState.Checked
            End If

            ' Line cost is item cost plus shipping cost, shown to four places. For example, 2.5
            ' plus 0.35 gives "2.8500".
            Decimal.TryParse(ItemC_costTextBox.Text, Cost)
            Decimal.TryParse(ItemC_costshpTextBox.Text, CostShip)
            Cost = Cost + CostShip
            DetailC_costTextBox.Text = Cost.ToString("N4")
            DetailC_itemkeyTextBox.Text = "NOKEY"
            DetailC_invtkeyidTextBox.Text = ItemC_keyidTextBox.Text
            DetailC_altidTextBox.Text = "0"
            'Save the Row and Reset the Binding
            DetailsBindingSource.EndEdit()
            DetailsBindingSource.Position = DetailsBindingSource.Find("c_keyid", cThisItem)
        End If

    End Sub

    ''' <summary>
    ''' Resets every bound Detail control to the defaults for a new line. Invoice, warehouse,
    ''' customer, ship-to, order type, status, add-on and dates are copied from the order header.
    ''' Item-specific fields are left blank for SetUpDetailVars to fill, and the key field is left
    ''' untouched.
    ''' </summary>
    Private Sub f_SetUpDefaultLineItem()
        DetailC_invnoTextBox.Text = C_invnoTextBox.Text

        DetailC_warehouseTextBox.Text = C_warehouseTextBox.Text
        DetailC_custnoTextBox.Text = C_custnoTextBox.Text
        DetailC_shipnoTextBox.Text = C_shipnoTextBox.Text

        DetailC_itemnoTextBox.Text = ""
        DetailC_descripTextBox.Text = ""
        DetailC_qtyordTextBox.Text = "1.00"
        DetailC_qtyshipTextBox.Text = "0.00"
        DetailC_qtybackTextBox.Text = "0.00"
        DetailC_chopsizeTextBox.Text = ""

        DetailC_alocTextBox.Text = "0.00"
        DetailC_aloc2TextBox.Text = "0.00"
        DetailC_aloc3TextBox.Text = "0.00"
        DetailC_locationTextBox.Text = ""
        DetailC_usageTextBox.Text = "0.00"
        DetailC_shipCheckBox.CheckState = CheckState.Unchecked 'Considered as Loaded Out when checked...
        DetailC_footageTextBox.Text = "0.00"
        DetailC_footage2TextBox.Text = "0.00"

        DetailC_discamtTextBox.Text = "0.00"
        DetailC_discTextBox.Text = "0.00000"

        DetailC_uomTextBox.Text = ""
        DetailC_classTextBox.Text = ""
        DetailC_typeTextBox.Text = ""
        DetailC_typesaleTextBox.Text = "Unit"
        DetailC_typeorderTextBox.Text = C_typeorderTextBox.Text
        DetailC_statcodeTextBox.Text = C_statcodeTextBox.Text

        DetailC_left1TextBox.Text = "0"
        DetailC_left2TextBox.Text = "0"
        DetailC_left3TextBox.Text = "0"
        DetailC_right1TextBox.Text = "0"
        DetailC_right2TextBox.Text = "0"
        DetailC_right3TextBox.Text = "0"

        DetailC_runitpriceTextBox.Text = "0.00"
        DetailC_funitpriceTextBox.Text = "0.00"
        DetailC_totpriceTextBox.Text = "0.00"
        DetailC_subtotalTextBox.Text = "0.00"
        DetailC_sltaxTextBox.Text = "0.00"
        DetailC_totsaleTextBox.Text = "0.00"

        DetailC_salestaxCheckBox.CheckState = CheckState.Unchecked
        DetailC_sttaxTextBox.Text = "0.00"
        DetailC_cttaxTextBox.Text = "0.00"
        DetailC_cytaxTextBox.Text = "0.00"
        DetailC_taxableTextBox.Text = "0.00"
        DetailC_wholesaleTextBox.Text = "0.00"
        'Dates default to the Batch dates...
        DetailC_dterequireTextBox.Text = C_dteshipDateTimePicker.Value
        DetailC_dterequireTextBox.Text = C_dterequireDateTimePicker.Value
        DetailC_dteshipTextBox.Text = C_dteshipDateTimePicker.Value
        DetailC_discdepTextBox.Text = "Item"
        DetailC_comt1TextBox.Text = ""
        DetailC_comt2TextBox.Text = ""
        DetailC_comt3TextBox.Text = ""

        ' Shipfrom starts as the bare warehouse code. It is replaced by the full entry from
        ' v_cWarehouseCodes whose first three characters match the warehouse, if one exists among
        ' the first 50.
        DetailC_shipfromTextBox.Text = C_warehouseTextBox.Text
        For x As Int16 = 0 To 49
            If Mid(v_cWarehouseCodes(x), 1, 3) = C_warehouseTextBox.Text Then
                DetailC_shipfromTextBox.Text = v_cWarehouseCodes(x)
                Exit For
            End If
        Next
        DetailC_costTextBox.Text = "0.00"
        DetailC_discountonCheckBox.CheckState = CheckState.Checked
        DetailC_discid1TextBox.Text = "N"
        DetailC_discid2TextBox.Text = "N"
        DetailC_discid3TextBox.Text = "N"
        DetailC_discid4TextBox.Text = "N" 'Added Dep
        DetailC_discid5CheckBox.CheckState = CheckState.Unchecked
        DetailC_discid6TextBox.Text = "Y" 'AddOn
        DetailC_aprice1TextBox.Text = "0.00"
        DetailC_aprice2TextBox.Text = "0.00"
        DetailC_aprice3TextBox.Text = "0.00"
        DetailC_aprice4TextBox.Text = "0.00"
        DetailC_aprice5TextBox.Text = "0.00"
        DetailC_aqty1TextBox.Text = "0"
        DetailC_aqty2TextBox.Text = "0"
        DetailC_aqty3TextBox.Text = "0"
        DetailC_aqty4TextBox.Text = "0"
        DetailC_aqty5TextBox.Text = "0"
        DetailC_altqtyTextBox.Text = "1"
        DetailC_altidTextBox.Text = "0"
        DetailC_outsidecutCheckBox.CheckState = CheckState.Unchecked
        DetailC_sortlockCheckBox.CheckState = CheckState.Unchecked
        DetailC_sortkeyTextBox.Text = ""
        DetailC_itemkeyTextBox.Text = "NOKEY"
        DetailC_doneCheckBox.CheckState = CheckState.Unchecked
        DetailC_addonTextBox.Text = C_addonTextBox.Text
        DetailC_invtkeyidTextBox.Text = ""
        DetailC_done2CheckBox.CheckState = CheckState.Unchecked
        DetailC_spare1TextBox.Text = "None"
        DetailC_spare2CheckBox.CheckState = CheckState.Unchecked
        DetailC_spare3TextBox.Text = "0.00"
        DetailC_spare4TextBox.Text = "0"
        DetailC_discid6TextBox.Text = "Y" 'Marks this Item as an AddOn or line Item.
        DetailC_doneCheckBox.CheckState = CheckState.Unchecked
        ' When Load Out is checked on the form, new lines start already marked as loaded out.
        If m_LoadOutCheckBox.CheckState = CheckState.Checked Then
            DetailC_shipCheckBox.CheckState = CheckState.Checked
        End If
    End Sub

    Private Sub m_WarehouseCheckBox_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles m_WarehouseCheckBox.Click
        Dim lastRecord As String
        ' The current item's key is saved before refiltering, so the same item can be selected
        ' again after the list changes.
        lastRecord = ItemC_keyidTextBox.Text
        SetFilterInvtItem()
        'Force a Find on the last item...
        InventoryBindingSource.Position = InventoryBindingSource.Find("c_keyid", lastRecord)
    End Sub

    ''' <summary>
    ''' Builds a key from the invoice number plus the last four digits of vp_KeyIDCount + 1, padded
    ''' with zeros. A count of 7 gives "0008", and a count of 12344 gives "2345". The counter is
    ''' read here but not changed.
    ''' </summary>
    Private Sub f_SetNewKeyIDnow()
        'Now create a new keyid for this detail line
        Dim x As String = vp_KeyIDCount + 1
        x = "0000" + Trim(x)
        Dim y As Int16 = Len(Trim(x))
        DetailC_keyidTextBox.Text = C_invnoTextBox.Text + Mid(x, y - 3, 4)
    End Sub

    ''' <summary>
    ''' "SetCode" makes a key and regenerates it while the key appears in vp_DeletedCodes slots
    ''' 100–499. "AddCode" stores the current key in the first empty slot and does nothing if all
    ''' are full. "Empty" clears every slot.
    ''' </summary>
    Private Sub f_SetNewItemKeyID(ByVal v_SetID As String)
        'Creates a new code for line items, inserting it into the proper slot in the array
        If v_SetID = "SetCode" Then
            Dim IDFound As Boolean = False
            While Not IDFound
                'Create a new code
                f_SetNewKeyIDnow()
                For x As Int32 = 100 To 499 'First 100 reserved for future use...
                    ' IDFound is set True at each step, so it ends True only when the loop
                    ' finishes without a match. A match advances vp_KeyIDCount and forces another
                    ' try with the next number.
                    IDFound = True
                    If vp_DeletedCodes(x) = DetailC_keyidTextBox.Text Then 'If found, a problem... Create another ID
                        vp_KeyIDCount += 1
                        IDFound = False
                        Exit For
                    End If
                Next
            End While
        End If
        If v_SetID = "Empty" Then
            For x As Int32 = 100 To 499 'First 100 reserved for future use...
                vp_DeletedCodes(x) = ""
            Next
        End If
        If v_SetID = "AddCode" Then
            For x As Int32 = 100 To 499 'First 100 reserved for future use...
                If f_IsStringEmpty(vp_DeletedCodes(x)) Then
                    vp_DeletedCodes(x) = DetailC_keyidTextBox.Text
                    Exit Sub
                End If
            Next
        End If
    End Sub

    Private Sub AnyRadio_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles m_ItemNoRadio.Click, _
        m_DescripRadio.Click, m_VPNRadio.Click, m_AuxRadio.Click
        ' Clicks are ignored while the sub-inventory grid is disabled, so neither the radio
        ' exclusion nor the refilter runs in that state.
        If Not SubInvtListDataGridView.Enabled Then Exit Sub
        Dim Selection As String = CType(sender, RadioButton).Name
        ' The search-mode radios are unchecked by hand so that exactly one mode stays selected
        ' before SetFilterItem rebuilds the list.
        If Selection.StartsWith("m_ItemNoRadio") Then
            m_DescripRadio.Checked = False
            m_VPNRadio.Checked = False
            m_AuxRadio.Checked = False
        End If
        If Selection.StartsWith("m_DescripRadio") Then
            m_ItemNoRadio.Checked = False
            m_VPNRadio.Checked = False
            m_AuxRadio.Checked = False
        End If
        If Selection.StartsWith("m_VPNRadio") Then
            m_ItemNoRadio.Checked = False
            m_DescripRadio.Checked = False
            m_AuxRadio.Checked = False
        End If
        If Selection.StartsWith("m_AuxRadio") Then
            m_ItemNoRadio.Checked = False
            m_DescripRadio.Checked = False
            m_VPNRadio.Checked = False
        End If
        If Selection.StartsWith("m_CatalogRadio") Then
            m_ItemNoRadio.Checked = False
            m_DescripRadio.Checked = False
            m_VPNRadio.Checked = False
            m_AuxRadio.Checked = False
        End If
        SetFilterItem()
    End Sub

    Private Sub m_TypeIDFilter_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles m_TypeIDFilter.TextChanged
        ' In description mode, a trailing space does not trigger a refilter. The list is filtered
        ' again only when the next word character is typed.
        If m_DescripRadio.Checked Then
            Dim j As Int16 = 0
            j = Len(m_TypeIDFilter.Text)
            If j > 0 AndAlso Mid(m_TypeIDFilter.Text, j, 1) = " " Then
                Exit Sub
            End If
        End If
        ' vp_ItemAccessSet is cleared on every accepted keystroke, before the item filter is
        ' rebuilt.
        vp_ItemAccessSet = False
        SetFilterItem()
    End Sub

End Class
