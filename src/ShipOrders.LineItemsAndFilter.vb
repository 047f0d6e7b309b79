Partial Public Class ShipOrders
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Only when DoWhat is True is a new detail row added; with False it only refreshes the item
    ''' fields, the available quantity and the two panel buttons. Each blank check below uses the
    ''' ValidationUtilities helper, and a box it reports as null-like is reset to
    ''' DBNull.Value.ToString so that later copies into the detail row carry that form.
    ''' </summary>
    Private Sub SetUpDetailVars(ByVal DoWhat As Boolean)

        If ValidationUtilities.f_IsEnull(ItemC_descripTextBox.Text) Then
            ItemC_descripTextBox.Text = DBNull.Value.ToString
        End If
        If ValidationUtilities.f_IsEnull(ItemC_vpartnoTextBox.Text) Then
            ItemC_vpartnoTextBox.Text = DBNull.Value.ToString
        End If
        If ValidationUtilities.f_IsEnull(ItemC_auxitemnoTextBox.Text) Then
            ItemC_auxitemnoTextBox.Text = DBNull.Value.ToString
        End If

        If ValidationUtilities.f_IsEnull(ItemC_locationTextBox.Text) Then
            ItemC_locationTextBox.Text = DBNull.Value.ToString
        End If

        If ValidationUtilities.f_IsEnull(ItemC_vendnoTextBox.Text) Then
            ItemC_vendnoTextBox.Text = DBNull.Value.ToString
        End If
        If ValidationUtilities.f_IsEnull(ItemC_catalogTextBox.Text) Then
            ItemC_catalogTextBox.Text = DBNull.Value.ToString
        End If
        If ValidationUtilities.f_IsEnull(ItemC_altitemsTextBox.Text) Then
            ItemC_altitemsTextBox.Text = DBNull.Value.ToString
        End If
        If ValidationUtilities.f_IsEnull(ItemC_mcwidthTextBox.Text) Then
            ItemC_mcwidthTextBox.Text = DBNull.Value.ToString
        End If
        If ValidationUtilities.f_IsEnull(ItemC_mcheightTextBox.Text) Then
            ItemC_mcheightTextBox.Text = DBNull.Value.ToString
        End If
        If ValidationUtilities.f_IsEnull(ItemC_mcrabbetTextBox.Text) Then
            ItemC_mcrabbetTextBox.Text = DBNull.Value.ToString
        End If
        If ValidationUtilities.f_IsEnull(ItemC_popcodeTextBox.Text) Then
            ItemC_popcodeTextBox.Text = DBNull.Value.ToString
        End If
        If ValidationUtilities.f_IsEnull(ItemC_altvnd1TextBox.Text) Then
            ItemC_altvnd1TextBox.Text = DBNull.Value.ToString
        End If
        If ValidationUtilities.f_IsEnull(ItemC_altvnd2TextBox.Text) Then
            ItemC_altvnd2TextBox.Text = DBNull.Value.ToString
        End If
        If ValidationUtilities.f_IsEnull(ItemC_altvnd3TextBox.Text) Then
            ItemC_altvnd3TextBox.Text = DBNull.Value.ToString
        End If

        'Need to determine item available qty
        'Case: No order returned item
        'Available qty = onhand+sou-alocbo-aloc
        'Case: Order returned item
        'Available qty = onhand-alocbo-aloc
        Dim v_DAvail As Decimal
        v_DAvail = 0
        Dim v_DOnHand As Decimal
        v_DOnHand = 0
        Dim v_DAloc As Decimal
        v_DAloc = 0
        Dim v_DSou As Decimal
        v_DSou = 0
        Dim v_DAlocbo As Decimal
        v_DAlocbo = 0
        Dim v_DLineAloc As Decimal
        v_DLineAloc = 0
        Dim v_DCost As Decimal
        v_DCost = 0
        Dim v_DCostship As Decimal
        v_DCostship = 0

        ' TryParse leaves a total at 0 when its box can't be parsed. For example, on-hand "10",
        ' allocated "3", this line's aloc2 "2" and no other line give 9, shown as "9.00" because
        ' of the N2 format.
        Decimal.TryParse(ItemC_onhandTextBox.Text, v_DOnHand)
        Decimal.TryParse(ItemC_alocTextBox.Text, v_DAloc)
        Decimal.TryParse(DetailC_aloc2TextBox.Text, v_DSou)
        ' The back-order term is the aloc3 of the other live lines for this item; quote and
        ' return lines are left out.
        For Each v_DRow As Object In OrdersDataSet.Details.Rows
            If v_DRow.RowState = DataRowState.Deleted Then Continue For
            If v_DRow.c_typeorder <> "Q" And v_DRow.c_typeorder <> "R" And v_DRow.c_invtkeyid = ItemC_keyidTextBox.Text And v_DRow.c_keyid <> DetailC_keyidTextBox.Text Then
                Decimal.TryParse(v_DRow.c_aloc3, v_DLineAloc)
                v_DAlocbo += v_DLineAloc
            End If
        Next
        v_DAloc = v_DAloc + v_DAlocbo
        v_DAvail = v_DOnHand + v_DSou - v_DAloc
        ' For returned ("R") orders the sou term is left out of the total.
        If C_typeorderTextBox.Text = "R" Then
            v_DAvail = v_DOnHand - v_DAloc
        End If

        m_AvailableTextBox.Text = v_DAvail.ToString("N2")

        ' The panel buttons come back on here, after SetFilterItem or SetFilterInvtItem turned
        ' them off, because an item has now been loaded.
        m_GetNewItemPanelCmdSetItem.Enabled = True
        m_GetNewItemPanelCmdApply.Enabled = True

        If DoWhat Then
            ' AddNew must come before any detail box is written, so that the values that follow
            ' land in the new row and not in the current one.
            DetailsBindingSource.AddNew()
            Dim v_CurrentKeyID As String
            ' The key is made before the defaults are applied, and f_SetUpDefaultLineItem never
            ' touches DetailC_keyidTextBox. v_CurrentKeyID can then find this row again after
            ' EndEdit.
            f_SetNewItemKeyID("SetCode")
            v_CurrentKeyID = Trim(DetailC_keyidTextBox.Text)

            ' The defaults wipe item number, description, location, UOM, class, type, cost and
            ' inventory key. For that reason the item values are copied in only after this call.
            f_SetUpDefaultLineItem()

            DetailC_itemnoTextBox.Text = ItemC_itemnoTextBox.Text

            ' The defaults already set ship-from to the order's own warehouse code. This block
            ' changes it only when the item is stocked elsewhere and one of the 50 warehouse codes
            ' starts with the item's three-character warehouse. With no match, ship-from and
            ' comment 1 keep their default values.
            If Not ItemC_warehouseTextBox.Text = C_warehouseTextBox.Text Then
                'Try to find warehouse code among available warehouses...
                For i As Int16 = 0 To 49
                    If Mid(DeclareSystemVar.v_cWarehouseCodes(i), 1, 3) = ItemC_warehouseTextBox.Text Then
                        DetailC_shipfromTextBox.Text = DeclareSystemVar.v_cWarehouseCodes(i)
                        ' The comment carries the full matched warehouse code, for example
                        ' "ShipFrom-" followed by the trimmed entry.
                        DetailC_comt1TextBox.Text = ("ShipFrom-" & Trim(DetailC_shipfromTextBox.Text))
                        Exit For
                    End If
                Next
            End If

            DetailC_descripTextBox.Text = ItemC_descripTextBox.Text
            DetailC_locationTextBox.Text = ItemC_locationTextBox.Text
            DetailC_uomTextBox.Text = ItemC_uomTextBox.Text
            DetailC_classTextBox.Text = ItemC_classTextBox.Text
            DetailC_typeTextBox.Text = ItemC_typeTextBox.Text
            ' A Misc item with UOM Rebate turns the default quantity negative, so "1.00" becomes
            ' "-1.00".
            If Trim(DetailC_classTextBox.Text) = "Misc" Then
                If Trim(DetailC_uomTextBox.Text) = "Rebate" Then
                    Dim vz_Qty As Decimal
                    vz_Qty = 0
                    Decimal.TryParse(DetailC_qtyordTextBox.Text, vz_Qty)
                    vz_Qty = vz_Qty * -1
                    DetailC_qtyordTextBox.Text = vz_Qty.ToString("N2")
                End If
            End If
            ' These two checks can only turn sales tax on. The defaults left it unchecked, so it
            ' stays off unless the item is taxable or the billing marks tax items.
            If ItemC_taxableCheckBox.CheckState = CheckState.Checked Then
                DetailC_salestaxCheckBox.CheckState = CheckState.Checked
            End If
            If BillingC_taxitemCheckBox.CheckState = CheckState.Checked Then
                DetailC_salestaxCheckBox.CheckState = CheckState.Checked
            End If

            ' Line cost is item cost plus shipping cost at four decimals, so 12.5 and 1.25 give
            ' "13.7500".
            Decimal.TryParse(ItemC_costTextBox.Text, v_DCost)
            Decimal.TryParse(ItemC_costshpTextBox.Text, v_DCostship)
            v_DCost = v_DCost + v_DCostship
            DetailC_costTextBox.Text = v_DCost.ToString("N4")

            DetailC_itemkeyTextBox.Text = "NOKEY"

            DetailC_invtkeyidTextBox.Text = ItemC_keyidTextBox.Text

            DetailC_altidTextBox.Text = "0"

            ' EndEdit commits the new row. Find then moves the position back to it by key, because
            ' the committed row may not stay at the position it was added at.
            DetailsBindingSource.EndEdit()

            DetailsBindingSource.Position = DetailsBindingSource.Find("c_keyid", v_CurrentKeyID)

        End If

    End Sub

    ''' <summary>
    ''' Fills every detail box of the row just added with order-level values or fixed starting
    ''' values. SetUpDetailVars then overwrites the item-specific boxes.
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

        DetailC_shipCheckBox.CheckState = CheckState.Unchecked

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

        ' Both the required date and the ship date start from the order's required-date picker.
        DetailC_dterequireTextBox.Text = C_dterequireDateTimePicker.Value
        DetailC_dteshipTextBox.Text = C_dterequireDateTimePicker.Value
        DetailC_discdepTextBox.Text = "Item"
        DetailC_comt1TextBox.Text = ""
        DetailC_comt2TextBox.Text = ""
        DetailC_comt3TextBox.Text = ""

        ' Ship-from starts as the bare order warehouse. The loop then replaces it with the first
        ' of the 50 warehouse codes whose first three characters equal it, and keeps the bare
        ' value if none match.
        DetailC_shipfromTextBox.Text = C_warehouseTextBox.Text
        For i As Int16 = 0 To 49
            If Mid(DeclareSystemVar.v_cWarehouseCodes(i), 1, 3) = C_warehouseTextBox.Text Then
                DetailC_shipfromTextBox.Text = DeclareSystemVar.v_cWarehouseCodes(i)
                Exit For
            End If
        Next
        DetailC_costTextBox.Text = "0.00"

        DetailC_discountonCheckBox.CheckState = CheckState.Checked
        DetailC_discid1TextBox.Text = "N"
        DetailC_discid2TextBox.Text = "N"
        DetailC_discid3TextBox.Text = "N"
        DetailC_discid4TextBox.Text = "N"
        DetailC_discid5CheckBox.CheckState = CheckState.Unchecked
        DetailC_discid6TextBox.Text = "Y"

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
        DetailC_discid6TextBox.Text = "N"
        DetailC_doneCheckBox.CheckState = CheckState.Checked

        ' A new line starts marked as shipped only while the load-out box is checked.
        If m_LoadOutCheckBox.CheckState = CheckState.Checked Then
            DetailC_shipCheckBox.CheckState = CheckState.Checked
        End If

    End Sub
    Private Sub m_WarehouseCheckBox_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles m_WarehouseCheckBox.Click
        ' The current item's key is kept before refiltering, and the same row is then looked up
        ' again by c_keyid.
        Dim v_CurrentKeyID As String = ItemC_keyidTextBox.Text
        SetFilterInvtItem()
        Me.InventoryBindingSource.Position = Me.InventoryBindingSource.Find("c_keyid", v_CurrentKeyID)
    End Sub
    ''' <summary>
    ''' Builds the line key as the invoice number plus the last four digits of vp_KeyIDCount + 1.
    ''' With a count of 6, "7" becomes "00007", whose length is 5, so Mid from 2 gives "0007". With
    ''' 12344 the result is "2345". The count itself is not changed here.
    ''' </summary>
    Private Sub f_SetNewKeyIDnow()

        Dim vp_NoQty As String = vp_KeyIDCount + 1
        vp_NoQty = "0000" & Trim(vp_NoQty)
        Dim vp_LenQty As Int16 = Len(Trim(vp_NoQty))
        DetailC_keyidTextBox.Text = C_invnoTextBox.Text & Mid(vp_NoQty, vp_LenQty - 3, 4)

    End Sub
    ''' <summary>
    ''' Keeps a table of used line keys in vp_DeletedCodes slots 100 to 499. "SetCode" makes a key
    ''' that is not in the table, "Empty" clears the table, and "AddCode" records the current key.
    ''' </summary>
    Private Sub f_SetNewItemKeyID(ByVal v_SetID As String)

        If v_SetID = "SetCode" Then
            Dim vp_IDSet As Boolean = False
            ' vp_IDSet is set to True again for each slot checked, so the loop stops only after a
            ' full pass over all 400 slots finds no match. On a match the count is raised and a
            ' fresh key is built.
            Do Until vp_IDSet = True

                f_SetNewKeyIDnow()
                For i As Integer = 100 To 499
                    vp_IDSet = True
                    If vp_DeletedCodes(i) = DetailC_keyidTextBox.Text Then
                        vp_KeyIDCount = vp_KeyIDCount + 1
                        vp_IDSet = False
                        Exit For
                    End If
                Next 'deleted codes
            Loop
        ElseIf v_SetID = "Empty" Then
            For i As Integer = 100 To 499
                vp_DeletedCodes(i) = ""
            Next
        ElseIf v_SetID = "AddCode" Then
            ' The key goes into the first empty slot only. When all 400 slots are full, the key is
            ' not recorded.
            For i As Integer = 100 To 499
                If ValidationUtilities.f_IsStringEmpty(vp_DeletedCodes(i)) Then
                    vp_DeletedCodes(i) = DetailC_keyidTextBox.Text
                    Exit For
                End If
            Next
        End If

    End Sub
    ''' <summary>
    ''' The four radio handlers clear the other buttons in code, so that exactly one search column
    ''' stays selected, and then refilter the list. While the item list grid is disabled, nothing
    ''' changes.
    ''' </summary>
    Private Sub AnyRadio_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles m_AuxRadio.Click, m_VPNRadio.Click, m_DescripRadio.Click, m_ItemNoRadio.Click

        If SubInvtListDataGridView.Enabled = False Then Return

        Dim whichTB1 As String = CType(sender, RadioButton).Name
        If whichTB1.StartsWith("m_ItemNoRadio") Then
            m_DescripRadio.Checked = False
            m_VPNRadio.Checked = False
            m_AuxRadio.Checked = False
        End If
        If whichTB1.StartsWith("m_DescripRadio") Then
            m_ItemNoRadio.Checked = False
            m_VPNRadio.Checked = False
            m_AuxRadio.Checked = False
        End If
        If whichTB1.StartsWith("m_VPNRadio") Then
            m_ItemNoRadio.Checked = False
            m_DescripRadio.Checked = False
            m_AuxRadio.Checked = False
        End If
        If whichTB1.StartsWith("m_AuxRadio") Then
            m_ItemNoRadio.Checked = False
            m_DescripRadio.Checked = False
            m_VPNRadio.Checked = False
        End If
        If whichTB1.StartsWith("m_CatalogRadio") Then
            m_ItemNoRadio.Checked = False
            m_DescripRadio.Checked = False
            m_VPNRadio.Checked = False
            m_AuxRadio.Checked = False
        End If

        SetFilterItem()

    End Sub
    Private Sub m_TypeIDFilter_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles m_TypeIDFilter.TextChanged

        ' In description mode a trailing space does not refilter, so multi-word text is applied
        ' only when the next character arrives. In the other modes the Trim in SetFilterItem
        ' removes the space at once.
        If m_DescripRadio.Checked = True Then
            Dim v_LenField As Int16 = 0
            v_LenField = Len(m_TypeIDFilter.Text)
            If v_LenField > 0 Then
                If Mid(m_TypeIDFilter.Text, v_LenField, 1) = " " Then
                    Return
                End If
            End If
        End If
        ' Clearing the flag stops Validated from choosing an item just because the text was
        ' edited. Enter, in the KeyPress handler, sets it again.
        vp_ItemAccessSet = False
        SetFilterItem()

    End Sub
    ''' <summary>
    ''' Rebuilds the item list filter from the search text, the selected column radio and the
    ''' warehouse box. Emptying the Inventory table and turning the panel buttons off means no item
    ''' stays loaded until one is chosen again.
    ''' </summary>
    Private Sub SetFilterItem()

        If SubInvtListDataGridView.Enabled = False Then Return
        Me.InventoryDataSet.Inventory.Clear()
        m_GetNewItemPanelCmdSetItem.Enabled = False
        m_GetNewItemPanelCmdApply.Enabled = False

        Try
            m_TypeIDFilter.Text = Trim(m_TypeIDFilter.Text)
            ' The search text is wrapped in % wildcards, and its single quotes are doubled for the
            ' filter expression. For example, ab'c becomes %ab''c%.
            Dim v_cTypeId As String = "%" & m_TypeIDFilter.Text.Replace("'", "''") & "%"
            Dim v_WhseCode As String = "001"
            ' The "001" start value is always replaced with the first three characters of the
            ' company number.
            v_WhseCode = Mid(DeclareSystemVar.v_CompNo, 1, 3).Replace("'", "''")
            Dim vp_FilterInvtItem As String = ""
            Dim vp_BlankFilter As String = ""

            ' Only one radio is meant to be checked, so only one block sets the filters. If none
            ' is checked, both strings stay empty and the filter is cleared.
            If m_ItemNoRadio.Checked Then
                If m_WarehouseCheckBox.Checked Then
                    vp_FilterInvtItem = "(c_active = True AND c_itemno LIKE '" & v_cTypeId & "' AND c_warehouse LIKE '" & v_WhseCode & "')"
                    vp_BlankFilter = "(c_active = True AND c_itemno NOT LIKE 'XXZXZXZX' AND c_warehouse LIKE '" & v_WhseCode & "')"
                Else
                    vp_FilterInvtItem = "(c_active = True AND c_itemno LIKE '" & v_cTypeId & "' AND c_warehouse NOT LIKE '" & "XYZ" & "')"
                    vp_BlankFilter = "(c_active = True AND c_itemno NOT LIKE 'XXZXZXZX' AND c_warehouse NOT LIKE '" & "XYZ" & "')"
                End If
            End If
            If m_VPNRadio.Checked Then
                If m_WarehouseCheckBox.Checked Then
                    vp_FilterInvtItem = "(c_active = True AND c_vpartno LIKE '" & v_cTypeId & "' AND c_warehouse LIKE '" & v_WhseCode & "')"
                    vp_BlankFilter = "(c_active = True AND c_vpartno NOT LIKE 'XXZXZXZX' AND c_warehouse LIKE '" & v_WhseCode & "')"
                Else
                    vp_FilterInvtItem = "(c_active = True AND c_vpartno LIKE '" & v_cTypeId & "' AND c_warehouse NOT LIKE '" & "XYZ" & "')"
                    vp_BlankFilter = "(c_active = True AND c_vpartno NOT LIKE 'XXZXZXZX' AND c_warehouse NOT LIKE '" & "XYZ" & "')"
                End If
            End If
            If m_AuxRadio.Checked Then
                If m_WarehouseCheckBox.Checked Then
                    vp_FilterInvtItem = "(c_active = True AND c_auxitemno LIKE '" & v_cTypeId & "' AND c_warehouse LIKE '" & v_WhseCode & "')"
                    vp_BlankFilter = "(c_active = True AND c_auxitemno NOT LIKE 'XXZXZXZX' AND c_warehouse LIKE '" & v_WhseCode & "')"
                Else
                    vp_FilterInvtItem = "(c_active = True AND c_auxitemno LIKE '" & v_cTypeId & "' AND c_warehouse NOT LIKE '" & "XYZ" & "')"
                    vp_BlankFilter = "(c_active = True AND c_auxitemno NOT LIKE 'XXZXZXZX' AND c_warehouse NOT LIKE '" & "XYZ" & "')"
                End If
            End If

            If m_DescripRadio.Checked Then
                If m_WarehouseCheckBox.Checked Then
                    vp_FilterInvtItem = "(c_active = True AND c_descrip LIKE '" & v_cTypeId & "' AND c_warehouse LIKE '" & v_WhseCode & "')"
                    vp_BlankFilter = "(c_active = True AND c_descrip NOT LIKE 'XXZXZXZX' AND c_warehouse LIKE '" & v_WhseCode & "')"
                Else
                    vp_FilterInvtItem = "(c_active = True AND c_descrip LIKE '" & v_cTypeId & "' AND c_warehouse NOT LIKE '" & "XYZ" & "')"
                    vp_BlankFilter = "(c_active = True AND c_descrip NOT LIKE 'XXZXZXZX' AND c_warehouse NOT LIKE '" & "XYZ" & "')"
                End If
            End If

            ' Empty search text uses the blank filter, which leaves out the search column and
            ' keeps only the active and warehouse conditions.
            If m_TypeIDFilter.Text = "" Then
                SubInvtListBindingSource.Filter = vp_BlankFilter
            Else
                SubInvtListBindingSource.Filter = vp_FilterInvtItem
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try

    End Sub
    ''' <summary>
    ''' Filters the inventory grid by the order's warehouse, or by every warehouse when the box is
    ''' clear. The panel buttons come back on only if an item number is already loaded.
    ''' </summary>
    Private Sub SetFilterInvtItem()

        If InventoryDataGridView.Enabled = False Then Return

        m_GetNewItemPanelCmdSetItem.Enabled = False
        m_GetNewItemPanelCmdApply.Enabled = False

        Try
            Dim v_CWarehouse As String = C_warehouseTextBox.Text.Replace("'", "''")
            Dim vp_FilterInvtItem As String = ""

            If m_WarehouseCheckBox.Checked Then
                vp_FilterInvtItem = "(c_active = True AND c_warehouse LIKE '" & v_CWarehouse & "')"
            Else
                vp_FilterInvtItem = "(c_active = True AND c_warehouse NOT LIKE '" & "XYZ" & "')"
            End If

            InventoryBindingSource.Filter = vp_FilterInvtItem
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try

        If Not ValidationUtilities.f_IsStringEmpty(ItemC_itemnoTextBox.Text) Then
            m_GetNewItemPanelCmdSetItem.Enabled = True
            m_GetNewItemPanelCmdApply.Enabled = True
        End If

    End Sub
    Private Sub m_TypeIDFilter_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles m_TypeIDFilter.KeyPress

        ' Enter sets the flag and then sends a Tab. The filter box loses focus, its Validated
        ' handler sees the flag and loads the highlighted item.
        If e.KeyChar = Chr(13) Then
            e.Handled = True
            vp_ItemAccessSet = True
            Dim CharCode As String = "{TAB}"
            Main.SendTabKey(CharCode)
        End If

    End Sub
    Private Sub m_TypeIDFilter_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles m_TypeIDFilter.KeyDown

        ' Up arrow moves focus from the filter box into the item list at column 2 of the current
        ' row. The flag is cleared so that leaving the box does not also pick an item.
        If e.KeyCode = Keys.Up Then
            e.Handled = True
            vp_ItemAccessSet = False
            If SubInvtListBindingSource.Count >= 1 Then
                SubInvtListDataGridView.CurrentRow.Cells(2).Selected = True
                SubInvtListDataGridView.Focus()
            End If
        End If
    End Sub
    Private Sub SubInvtListDataGridView_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles SubInvtListDataGridView.KeyDown

        ' End in the item list loads the highlighted row, just as Enter does in the filter box.
        If e.KeyCode = Keys.End Then
            e.Handled = True
            vp_ItemAccessSet = False
            SetSelection()
        End If
    End Sub
    Private Sub m_TypeIDFilter_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles m_TypeIDFilter.Validated

        If vp_ItemAccessSet = True Then
            SetSelection()
        End If

    End Sub
    ''' <summary>
    ''' Loads the item whose key is in column 2 of the highlighted list row and refreshes the
    ''' available quantity without adding a line. An empty warehouse code in slot 1 means a single
    ''' warehouse, and focus then goes to Apply. With more warehouses this happens only while the
    ''' warehouse box is checked, and focus goes to Set Item.
    ''' </summary>
    Private Sub SetSelection()
        'Note: If multiple locations, setting is based on single warehouse...

        If ValidationUtilities.f_IsStringEmpty(DeclareSystemVar.v_cWarehouseCodes(1)) Then
            If SubInvtListBindingSource.Count >= 1 Then
                Dim vp_keyid As String = Trim(SubInvtListDataGridView.CurrentRow.Cells(2).Value)
                LoadInvtItems(vp_keyid)
                SetUpDetailVars(False)
            End If
            If m_GetNewItemPanelCmdApply.Enabled = True Then
                m_GetNewItemPanelCmdApply.Focus()
            End If
        Else

            If m_WarehouseCheckBox.Checked = True Then
                If SubInvtListBindingSource.Count >= 1 Then
                    Dim vp_keyid As String = Trim(SubInvtListDataGridView.CurrentRow.Cells(2).Value)
                    LoadInvtItems(vp_keyid)
                    SetUpDetailVars(False)
                End If
                If m_GetNewItemPanelCmdSetItem.Enabled = True Then
                    m_GetNewItemPanelCmdSetItem.Focus()
                End If
            End If
        End If
    End Sub

    Private Sub DetailsDataGridView_RowHeaderMouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellMouseEventArgs) Handles DetailsDataGridView.RowHeaderMouseDoubleClick

        ' Column 18 of the detail grid holds the line key. Double-clicking a row header opens that
        ' line with mode "E".
        Dim vp_keyid As String = Trim(DetailsDataGridView.CurrentRow.Cells(18).Value)
        LoadOrdLineItem(vp_keyid, "E")

    End Sub
End Class
