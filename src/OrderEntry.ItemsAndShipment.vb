Imports System.Drawing.Printing

Partial Public Class OrderEntry
    Inherits Form

    ''' <summary>
    ''' Fills the item fields, works out the quantity still available, and writes it to both
    ''' availability boxes. When DoWhat is True it also copies the current inventory item into the
    ''' detail-line fields. Callers pass False when they only need the availability refreshed. Each
    ''' TryParse below leaves its variable at zero when the text does not parse, so a blank box
    ''' counts as zero.
    ''' </summary>
    Private Sub SetUpDetailVars(ByVal DoWhat As Boolean)

        ' Each descriptive item field that f_IsEnull flags is overwritten with
        ' DBNull.Value.ToString. The detail copy further down then takes that text rather than the
        ' raw box content.
        If f_IsEnull(ItemC_descripTextBox.Text) Then ItemC_descripTextBox.Text = DBNull.Value.ToString
        If f_IsEnull(ItemC_vpartnoTextBox.Text) Then ItemC_vpartnoTextBox.Text = DBNull.Value.ToString
        If f_IsEnull(ItemC_auxitemnoTextBox.Text) Then ItemC_auxitemnoTextBox.Text = DBNull.Value.ToString
        If f_IsEnull(ItemC_locationTextBox.Text) Then ItemC_locationTextBox.Text = DBNull.Value.ToString
        If f_IsEnull(ItemC_vendnoTextBox.Text) Then ItemC_vendnoTextBox.Text = DBNull.Value.ToString
        If f_IsEnull(ItemC_catalogTextBox.Text) Then ItemC_catalogTextBox.Text = DBNull.Value.ToString
        If f_IsEnull(ItemC_altitemsTextBox.Text) Then ItemC_altitemsTextBox.Text = DBNull.Value.ToString
        If f_IsEnull(ItemC_mcwidthTextBox.Text) Then ItemC_mcwidthTextBox.Text = DBNull.Value.ToString
        If f_IsEnull(ItemC_mcheightTextBox.Text) Then ItemC_mcheightTextBox.Text = DBNull.Value.ToString
        If f_IsEnull(ItemC_mcrabbetTextBox.Text) Then ItemC_mcrabbetTextBox.Text = DBNull.Value.ToString
        If f_IsEnull(ItemC_popcodeTextBox.Text) Then ItemC_popcodeTextBox.Text = DBNull.Value.ToString
        If f_IsEnull(ItemC_altvnd1TextBox.Text) Then ItemC_altvnd1TextBox.Text = DBNull.Value.ToString
        If f_IsEnull(ItemC_altvnd2TextBox.Text) Then ItemC_altvnd2TextBox.Text = DBNull.Value.ToString
        If f_IsEnull(ItemC_altvnd3TextBox.Text) Then ItemC_altvnd3TextBox.Text = DBNull.Value.ToString
        Dim LnQtyAvl As Decimal = 0
        Dim LnCurQtyOnH As Decimal = 0
        Dim LnCurBackQty As Decimal = 0
        Dim LnPurchases As Decimal = 0
        Dim LnCurCostTotal As Decimal = 0
        Dim LncCurAqty3 As Decimal = 0
        Dim LnCurAqty2 As Decimal = 0
        '
        Decimal.TryParse(ItemC_onhandTextBox.Text, LnCurQtyOnH)
        Decimal.TryParse(ItemC_alocTextBox.Text, LnCurBackQty)
        Decimal.TryParse(DetailC_aloc2TextBox.Text, LnPurchases)

        With OrdersDataSet
            ' Sums the aloc3 quantity of every other detail row that points at this inventory
            ' item, so stock already committed on this order reduces availability. The row being
            ' edited is left out by its c_keyid so it is not counted against itself. Rows typed Q
            ' or R are skipped. The rows are late-bound Objects, so the column names are resolved
            ' at run time.
            For Each dr As Object In .Details.Rows
                If dr.RowState = System.Data.DataRowState.Deleted Then Continue For
                If (dr.c_typeorder <> "Q") And (dr.c_typeorder <> "R") Then
                    If (dr.c_invtkeyid = ItemC_keyidTextBox.Text) And (dr.c_keyid <> DetailC_keyidTextBox.Text) Then
                        Decimal.TryParse(dr.c_aloc3, LncCurAqty3)
                        LnCurCostTotal += LncCurAqty3
                    End If
                End If
            Next dr
        End With
        LnCurBackQty = LnCurBackQty + LnCurCostTotal
        LnQtyAvl = (LnCurQtyOnH + LnPurchases) - LnCurBackQty
        If C_typeorderTextBox.Text = "R" Then LnQtyAvl = LnCurQtyOnH - LnCurBackQty

        m_AvailableTextBox.Text = LnQtyAvl.ToString("N2")
        m_Available2TextBox.Text = LnQtyAvl.ToString("N2")

        If (DoWhat = True) Then
            DetailC_itemnoTextBox.Text = ItemC_itemnoTextBox.Text

            ' The ship-from code is only changed when the item's warehouse differs from the first
            ' three characters of v_CompNo. The scan takes the first of the 50 warehouse-code
            ' slots whose first three characters match. If none match, ship-from and the comment
            ' keep their previous values.
            If ItemC_warehouseTextBox.Text <> Mid$(v_CompNo, 1, 3) Then
                For j As Int16 = 0 To 49
                    If Mid$(v_cWarehouseCodes(j), 1, 3) = ItemC_warehouseTextBox.Text Then
                        DetailC_shipfromTextBox.Text = v_cWarehouseCodes(j)
                        DetailC_comt1TextBox.Text = "ShipFrom-" + Trim$(DetailC_shipfromTextBox.Text)
                        Exit For
                    End If
                Next
            End If

            DetailC_descripTextBox.Text = ItemC_descripTextBox.Text
            DetailC_locationTextBox.Text = ItemC_locationTextBox.Text
            DetailC_uomTextBox.Text = ItemC_uomTextBox.Text
            DetailC_classTextBox.Text = ItemC_classTextBox.Text
            DetailC_typeTextBox.Text = ItemC_typeTextBox.Text

            ' Either the item or the billing customer can switch sales tax on. Nothing here
            ' switches it off, so a box that is already checked stays checked.
            If ItemC_taxableCheckBox.CheckState = CheckState.Checked Then DetailC_salestaxCheckBox.CheckState = CheckState.Checked
            If BillingC_taxitemCheckBox.CheckState = CheckState.Checked Then DetailC_salestaxCheckBox.CheckState = CheckState.Checked

            ' Line cost is item cost plus shipping cost at four decimals, e.g. 2.5 + 0.75 gives
            ' 3.2500. A TryParse failure adds zero.
            Decimal.TryParse(ItemC_costTextBox.Text, LncCurAqty3)
            Decimal.TryParse(ItemC_costshpTextBox.Text, LnCurAqty2)
            LncCurAqty3 += LnCurAqty2
            DetailC_costTextBox.Text = LncCurAqty3.ToString("N4")

            DetailC_itemkeyTextBox.Text = "NOKEY"
            DetailC_invtkeyidTextBox.Text = ItemC_keyidTextBox.Text

            'GET ALTERNATE UNIT FROM COMBOS AND ASSUME 0 (THAT IS "pieces" or STANDARD UNIT)
            DetailC_altidTextBox.Text = "0"
            ' Only Standard Unit items get an alternate unit. When several boxes are checked, the
            ' later If wins, so Unit5 beats Unit4 and so on. AnyCmdItemUnit_Click normally leaves
            ' just one box checked. Unit2..Unit5 map to altid 1..4.
            If Trim$(DetailC_classTextBox.Text) = "Standard Unit" Then
                'check each of the checkboxes here
                If CmdItemUnit2.CheckState = CheckState.Checked Then DetailC_altidTextBox.Text = "1"
                If CmdItemUnit3.CheckState = CheckState.Checked Then DetailC_altidTextBox.Text = "2"
                If CmdItemUnit4.CheckState = CheckState.Checked Then DetailC_altidTextBox.Text = "3"
                If CmdItemUnit5.CheckState = CheckState.Checked Then DetailC_altidTextBox.Text = "4"
            End If

        End If

    End Sub

    Private Sub m_WarehouseCheckBox_Click(sender As Object, e As EventArgs) Handles m_WarehouseCheckBox.Click
        ' Saves the current item key before refiltering so the grid can be put back on the same
        ' item if it is still in the filtered list.
        Dim cCurrent As String = ItemC_keyidTextBox.Text
        SetFilterItem()
        InventoryBindingSource.Position = InventoryBindingSource.Find("c_keyid", cCurrent)
    End Sub

    ''' <summary>
    ''' Only acts while the inventory grid is enabled. It unchecks the other four search radios so
    ''' exactly one stays checked. SetFilterItem depends on that, because when several are checked
    ''' the last matching block there overrides the earlier ones.
    ''' </summary>
    Private Sub AnyRadio_Click(sender As Object, e As EventArgs) Handles m_ItemNoRadio.Click, m_DescripRadio.Click,
        m_VPNRadio.Click, m_AuxRadio.Click, m_CatalogRadio.Click
        If InventoryDataGridView.Enabled = True Then
            Dim cName As String = CType(sender, RadioButton).Name
            If cName.StartsWith("m_ItemNoRadio") Then
                m_DescripRadio.Checked = False
                m_VPNRadio.Checked = False
                m_AuxRadio.Checked = False
                m_CatalogRadio.Checked = False
            End If
            If cName.StartsWith("m_DescripRadio") Then
                m_ItemNoRadio.Checked = False
                m_VPNRadio.Checked = False
                m_AuxRadio.Checked = False
                m_CatalogRadio.Checked = False
            End If
            If cName.StartsWith("m_VPNRadio") Then
                m_ItemNoRadio.Checked = False
                m_DescripRadio.Checked = False
                m_AuxRadio.Checked = False
                m_CatalogRadio.Checked = False
            End If
            If cName.StartsWith("m_AuxRadio") Then
                m_ItemNoRadio.Checked = False
                m_DescripRadio.Checked = False
                m_VPNRadio.Checked = False
                m_CatalogRadio.Checked = False
            End If
            If cName.StartsWith("m_CatalogRadio") Then
                m_ItemNoRadio.Checked = False
                m_DescripRadio.Checked = False
                m_VPNRadio.Checked = False
                m_AuxRadio.Checked = False
            End If
            SetFilterItem()
        End If
    End Sub

    Private Sub m_TypeIDFilter_TextChanged(sender As Object, e As EventArgs) Handles m_TypeIDFilter.TextChanged
        ' In description mode a trailing space typed by the user is not filtered on. SetFilterItem
        ' trims the box and writes it back, which would strip the space as it is typed, so
        ' multiword descriptions could not be entered.
        If m_DescripRadio.Checked = True Then
            Dim cTempLen As Int16 = 0
            cTempLen = CShort(Len(m_TypeIDFilter.Text))
            If (cTempLen) > 0 Then
                If Mid$(m_TypeIDFilter.Text, cTempLen, 1) = " " Then
                    Exit Sub
                End If
            End If
        End If
        SetFilterItem()
    End Sub

    ''' <summary>
    ''' Builds the inventory BindingSource filter from the checked search radio, the typed prefix
    ''' and the warehouse checkbox. CmdSetItem is disabled while the filter changes. It is
    ''' re-enabled only if an item number is showing afterward. Writing the trimmed text back
    ''' re-fires TextChanged when the trim removes anything.
    ''' </summary>
    Private Sub SetFilterItem()
        If InventoryDataGridView.Enabled = True Then
            CmdSetItem.Enabled = False
            Try
                m_TypeIDFilter.Text = Trim$(m_TypeIDFilter.Text)
                ' Quotes are doubled so the text stays inside the filter's string literal, and %
                ' makes it a prefix match. For example, O'Ha becomes O''Ha%.
                Dim v_Search As String = m_TypeIDFilter.Text.Replace("'", "''") + "%"
                Dim v_WarehouseNo As String = Mid$(v_CompNo, 1, 3)
                Dim tt As String = ""
                Dim ttI As String = ""
                If m_ItemNoRadio.Checked = True Then
                    If m_WarehouseCheckBox.Checked = True Then
                        ' tt applies the typed prefix. ttI keeps the same column and warehouse
                        ' shape without the typed prefix and is used when the box is empty. With
                        ' the warehouse box checked, rows are limited to this company's
                        ' three-character warehouse.
                        tt = "(c_itemno LIKE '" + v_Search + "' AND c_warehouse LIKE '" + v_WarehouseNo + "')"
                        ttI = "(c_itemno NOT LIKE 'XXZXZXZX' AND c_warehouse LIKE '" + v_WarehouseNo + "')"
                    Else
                        tt = "(c_itemno LIKE '" + v_Search + "' AND c_warehouse NOT LIKE 'XYZ')"
                        ttI = "(c_itemno NOT LIKE 'XXZXZXZX' AND c_warehouse NOT LIKE 'XYZ')"
                    End If
                End If
                If m_VPNRadio.Checked = True Then
                    If m_WarehouseCheckBox.Checked = True Then
                        tt = "(c_vpartno LIKE '" + v_Search + "' AND c_warehouse LIKE '" + v_WarehouseNo + "')"
                        ttI = "(c_vpartno NOT LIKE 'XXZXZXZX' AND c_warehouse LIKE '" + v_WarehouseNo + "')"
                    Else
                        tt = "(c_vpartno LIKE '" + v_Search + "' AND c_warehouse NOT LIKE 'XYZ')"
                        ttI = "(c_vpartno NOT LIKE 'XXZXZXZX' AND c_warehouse NOT LIKE 'XYZ')"
                    End If
                End If
                If m_AuxRadio.Checked = True Then
                    If m_WarehouseCheckBox.Checked = True Then
                        tt = "(c_auxitemno LIKE '" + v_Search + "' AND c_warehouse LIKE '" + v_WarehouseNo + "')"
                        ttI = "(c_auxitemno NOT LIKE 'XXZXZXZX' AND c_warehouse LIKE '" + v_WarehouseNo + "')"
                    Else
                        tt = "(c_auxitemno LIKE '" + v_Search + "' AND c_warehouse NOT LIKE 'XYZ')"
                        ttI = "(c_auxitemno NOT LIKE 'XXZXZXZX' AND c_warehouse NOT LIKE 'XYZ')"
                    End If
                End If
                If m_DescripRadio.Checked = True Then
                    If m_WarehouseCheckBox.Checked = True Then
                        tt = "(c_descrip LIKE '" + v_Search + "' AND c_warehouse LIKE '" + v_WarehouseNo + "')"
                        ttI = "(c_descrip NOT LIKE 'XXZXZXZX' AND c_warehouse LIKE '" + v_WarehouseNo + "')"
                    Else
                        tt = "(c_descrip LIKE '" + v_Search + "' AND c_warehouse NOT LIKE 'XYZ')"
                        ttI = "(c_descrip NOT LIKE 'XXZXZXZX' AND c_warehouse NOT LIKE 'XYZ')"
                    End If
                End If
                If m_CatalogRadio.Checked = True Then
                    If m_WarehouseCheckBox.Checked = True Then
                        tt = "(c_catalog LIKE '" + v_Search + "' AND c_warehouse LIKE '" + v_WarehouseNo + "')"
                        ttI = "(c_catalog NOT LIKE 'XXZXZXZX' AND c_warehouse LIKE '" + v_WarehouseNo + "')"
                    Else
                        tt = "(c_catalog LIKE '" + v_Search + "' AND c_warehouse NOT LIKE 'XYZ')"
                        ttI = "(c_catalog NOT LIKE 'XXZXZXZX' AND c_warehouse NOT LIKE 'XYZ')"
                    End If
                End If

                ' If no radio is checked, both strings are still empty and the filter is cleared.
                If m_TypeIDFilter.Text = "" Then
                    InventoryBindingSource.Filter = ttI
                Else
                    InventoryBindingSource.Filter = tt
                End If

            Catch ex As Exception
                ' Any failure, such as a filter expression the DataView rejects, is shown to the
                ' user and the previous filter stays in place.
                MessageBox.Show(ex.Message)
            End Try
            If Not f_IsStringEmpty(ItemC_itemnoTextBox.Text) Then CmdSetItem.Enabled = True
        End If

    End Sub

    ''' <summary>
    ''' Makes the five unit checkboxes act as a single choice. All are cleared, then only the
    ''' clicked one is re-checked. Items whose class is not Standard Unit always fall back to Unit1.
    ''' </summary>
    Private Sub AnyCmdItemUnit_Click(sender As Object, e As EventArgs) Handles CmdItemUnit1.Click, CmdItemUnit2.Click, CmdItemUnit3.Click, CmdItemUnit4.Click, CmdItemUnit5.Click

        Dim cWhat As String = CType(sender, CheckBox).Name
        CmdItemUnit1.CheckState = CheckState.Unchecked
        CmdItemUnit2.CheckState = CheckState.Unchecked
        CmdItemUnit3.CheckState = CheckState.Unchecked
        CmdItemUnit4.CheckState = CheckState.Unchecked
        CmdItemUnit5.CheckState = CheckState.Unchecked
        'check each of the checkboxes here
        If Trim$(ItemC_classTextBox.Text) = "Standard Unit" Then
            If cWhat.StartsWith("CmdItemUnit1") Then CmdItemUnit1.CheckState = CheckState.Checked
            If cWhat.StartsWith("CmdItemUnit2") Then
                CmdItemUnit2.CheckState = CheckState.Checked
                ' An alternate unit is only allowed when its matching price is above zero: Unit2
                ' uses altprice1, through Unit5 using altprice4. Otherwise the choice falls back
                ' to Unit1.
                If Not f_IsGreaterThanZeroDec(ItemC_altprice1TextBox.Text) Then
                    CmdItemUnit2.CheckState = CheckState.Unchecked
                    CmdItemUnit1.CheckState = CheckState.Checked
                End If
            End If
            If cWhat.StartsWith("CmdItemUnit3") Then
                CmdItemUnit3.CheckState = CheckState.Checked
                If Not f_IsGreaterThanZeroDec(ItemC_altprice2TextBox.Text) Then
                    CmdItemUnit3.CheckState = CheckState.Unchecked
                    CmdItemUnit1.CheckState = CheckState.Checked
                End If
            End If
            If cWhat.StartsWith("CmdItemUnit4") Then
                CmdItemUnit4.CheckState = CheckState.Checked
                If Not f_IsGreaterThanZeroDec(ItemC_altprice3TextBox.Text) Then
                    CmdItemUnit4.CheckState = CheckState.Unchecked
                    CmdItemUnit1.CheckState = CheckState.Checked
                End If
            End If
            If cWhat.StartsWith("CmdItemUnit5") Then
                CmdItemUnit5.CheckState = CheckState.Checked
                If Not f_IsGreaterThanZeroDec(ItemC_altprice4TextBox.Text) Then
                    CmdItemUnit5.CheckState = CheckState.Unchecked
                    CmdItemUnit1.CheckState = CheckState.Checked
                End If
            End If
        Else
            CmdItemUnit1.CheckState = CheckState.Checked
        End If
    End Sub

    Private Sub m_TypeIDFilter_Validated(sender As Object, e As EventArgs) Handles m_TypeIDFilter.Validated
        ' With no second warehouse code set up, leaving the search box always refreshes
        ' availability for the selected item. With more codes, this happens only when the grid is
        ' limited to this warehouse. Focus then moves to CmdSetItem if an item can be set.
        If f_IsStringEmpty(v_cWarehouseCodes(1)) Then
            If InventoryBindingSource.Count >= 1 Then SetUpDetailVars(False)
            If CmdSetItem.Enabled = True Then CmdSetItem.Focus()
        Else
            If m_WarehouseCheckBox.Checked = True Then
                If InventoryBindingSource.Count >= 1 Then SetUpDetailVars(False)
                If CmdSetItem.Enabled = True Then CmdSetItem.Focus()
            End If
        End If
    End Sub

    Private Sub C_dteshipDateTimePicker_ValueChanged(sender As Object, e As EventArgs) Handles C_dteshipDateTimePicker.ValueChanged
        ' Date changes only mark the master record as needing apply while input is being taken.
        If vp_InputHasChg = True Then p_SetApplyMast()
    End Sub

    Private Sub C_dteconfirmDateTimePicker_ValueChanged(sender As Object, e As EventArgs) Handles C_dteconfirmDateTimePicker.ValueChanged
        If vp_InputHasChg = True Then p_SetApplyMast()
    End Sub

    Private Sub ShipMentDataGridView_CellValueChanged(sender As Object, e As DataGridViewCellEventArgs) Handles ShipMentDataGridView.CellValueChanged
        ' vp_InputHasChgCell is cleared while AnyCellUpdate writes back into the row. Those writes
        ' raise this same event again, and the guard makes the nested calls return at once. It is
        ' restored afterward so the next user edit is handled.
        If vp_InputHasChg = False Then Exit Sub
        If vp_InputHasChgCell = False Then Exit Sub
        vp_InputHasChgCell = False
        AnyCellUpdate()
        vp_IsApplyOn = True
        vp_UpdTotals = True
        vp_InputHasChgCell = True
    End Sub

    ''' <summary>
    ''' Recomputes the current shipment grid row from its cells. Cells used: 0 original qty, 1 good,
    ''' 2 bad, 3 is cleared when the row balances, 8 credit, 11 load-out, 12 qty ship, 13 extension,
    ''' 14 area, 16 unit price, 17 inventory key, 18 price mode. The results are written back and
    ''' committed to the details binding source.
    ''' </summary>
    Private Sub AnyCellUpdate()
        Dim v_Good As Decimal = 0
        Dim v_Bad As Decimal = 0
        Dim v_Credit As Decimal = 0
        Dim v_Unitprice As Decimal = 0
        Dim v_Orig As Decimal = 0
        Dim v_QtyShip As Decimal = 0
        Dim v_Ext As Decimal = 0
        Dim v_Area As Decimal = 0
        Dim v_NewSubTotal As Decimal = 0
        Dim v_SubTotal As Decimal = 0
        Dim v_nWaste As Decimal = 0
        Dim cPricemode As String = ""
        Dim cGotKey As String = ""

        Decimal.TryParse(ShipMentDataGridView.CurrentRow.Cells(0).Value, v_Orig)

        Decimal.TryParse(ShipMentDataGridView.CurrentRow.Cells(1).Value, v_Good)
        Decimal.TryParse(ShipMentDataGridView.CurrentRow.Cells(2).Value, v_Bad)
        Decimal.TryParse(ShipMentDataGridView.CurrentRow.Cells(8).Value, v_Credit)
        Decimal.TryParse(ShipMentDataGridView.CurrentRow.Cells(12).Value, v_QtyShip)
        Decimal.TryParse(ShipMentDataGridView.CurrentRow.Cells(13).Value, v_Ext)
        Decimal.TryParse(ShipMentDataGridView.CurrentRow.Cells(14).Value, v_Area)
        Decimal.TryParse(ShipMentDataGridView.CurrentRow.Cells(16).Value, v_Unitprice)

        cGotKey = Trim$(ShipMentDataGridView.CurrentRow.Cells(17).Value)
        cPricemode = Trim$(ShipMentDataGridView.CurrentRow.Cells(18).Value)

        Decimal.TryParse(ShipC_subtotalTextBox.Text, v_NewSubTotal)
        Decimal.TryParse(ShipC_totpriceTextBox.Text, v_SubTotal)

        ' A negative good quantity is reported and replaced by the row's original quantity. Zero
        ' is accepted.
        v_Msg = "Invalid Value - You must enter a positive value..."
        If v_Good < 0 Then
            v_MsgIcon = 3
            p_GetOkOnly()
            v_Good = v_Orig
        End If

        ' Example: good 4, area 2, unit price 3 gives 24. In Square mode with area above zero it
        ' is (3/2)*4 = 6. With area zero, Square falls back to the first formula, which gives 0.
        v_Ext = (v_Good * v_Area) * v_Unitprice
        If cPricemode = "Square" And v_Area > 0 Then v_Ext = (v_Unitprice / v_Area) * v_Good
        v_QtyShip = v_Ext
        ' If the user is editing the credit cell itself, the typed value is kept, and on R orders
        ' it is negated when the unit price is positive. Otherwise credit is recomputed from the
        ' extension.
        If ShipMentDataGridView.CurrentRow.Cells(8).Selected = True Then
            If v_Credit < 0 Then v_Credit *= -1
            If C_typeorderTextBox.Text = "R" And v_Unitprice > 0 Then
                v_Credit *= -1
            End If
        Else
            v_Credit = v_Ext
            If (cPricemode = "Chop" Or cPricemode = "Join") And C_typeorderTextBox.Text <> "R" Then
                ' Finding the item moves the inventory grid's current row to this line's item as a
                ' side effect. The key comparison confirms the Find landed on it before the waste
                ' is read.
                Dim v_SavedFilter As String = InventoryBindingSource.Filter
                InventoryBindingSource.RemoveFilter()
                InventoryBindingSource.Position = InventoryBindingSource.Find("c_keyid", cGotKey)
                If ItemC_keyidTextBox.Text = cGotKey Then
                    Decimal.TryParse(ItemC_wasteTextBox.Text, v_nWaste)
                    If v_nWaste > 0 Then
                        ' Waste is applied as a fraction: an extension of 100 with waste 0.1 gives
                        ' credit 110.
                        Dim v_AddCredit As Decimal = v_Credit * v_nWaste
                        v_Credit += v_AddCredit
                    End If
                End If
                InventoryBindingSource.Filter = v_SavedFilter
            End If
        End If
        ' The shipment subtotal box is only rewritten when the good-quantity cell is the one being
        ' edited. For example, good 3 times a total price of 12.50 gives 37.50.
        v_NewSubTotal = v_Good * v_SubTotal
        If ShipMentDataGridView.CurrentRow.Cells(1).Selected = True Then
            ShipC_subtotalTextBox.Text = v_NewSubTotal.ToString("N2")
        End If
        If C_typeorderTextBox.Text = "R" Then
            v_Bad = 0
            ShipMentDataGridView.CurrentRow.Cells(2).Value = v_Bad
        End If
        ShipMentDataGridView.CurrentRow.Cells(1).Value = v_Good
        ShipMentDataGridView.CurrentRow.Cells(8).Value = v_Credit
        ShipMentDataGridView.CurrentRow.Cells(12).Value = v_QtyShip
        ShipMentDataGridView.CurrentRow.Cells(13).Value = v_Ext
        ' When good plus bad adds up to the original quantity, nothing is left outstanding, so
        ' cell 3 is set to zero.
        If (v_Good + v_Bad) = v_Orig Then ShipMentDataGridView.CurrentRow.Cells(3).Value = 0

        DetailsBindingSource.EndEdit()
        vp_HasDetailsChg = True
    End Sub

    ''' <summary>
    ''' Keeps a list of invoice numbers in slots 500 to 599 of vp_DeletedCodes. "Empty" clears those
    ''' slots. "AddCode" stores the current invoice number once, in the first free slot. Any other
    ''' value does nothing.
    ''' </summary>
    Private Sub f_SetUpBackOrd(v_SetID As String)
        If v_SetID = "Empty" Then
            For i As Integer = 500 To 599
                vp_DeletedCodes(i) = ""
            Next
            Exit Sub
        End If
        If v_SetID = "AddCode" Then
            Dim v_AddCode As Boolean = True
            For i As Integer = 500 To 599
                If f_IsStringEmpty(vp_DeletedCodes(i)) = False Then
                    ' Duplicates are found by comparing the first eight characters of each stored
                    ' entry with the invoice box text.
                    If Mid$(vp_DeletedCodes(i), 1, 8) = Mid$(Trim$(C_invnoTextBox.Text), 1, 8) Then
                        v_AddCode = False
                        Exit For
                    End If
                End If
            Next
            ' If all 100 slots are taken, the number is not stored and no message is shown.
            If v_AddCode = True Then
                For i As Integer = 500 To 599
                    If f_IsStringEmpty(vp_DeletedCodes(i)) = True Then
                        vp_DeletedCodes(i) = Trim$(C_invnoTextBox.Text)
                        Exit For
                    End If
                Next
            End If
            Exit Sub
        End If
    End Sub

    Private Sub m_LoadOutCheckBox_Click(sender As Object, e As EventArgs) Handles m_LoadOutCheckBox.Click
        If vp_InputHasChg = False Then Exit Sub
        ' The cell guard is dropped so writing the load-out column on every row does not run
        ' AnyCellUpdate for each one.
        vp_InputHasChgCell = False
        '*** NOW FOR SPECIALITY FUNCTION
        Dim cRowA As Int32 = 0
        Dim mmaxrows As Int32 = ShipMentDataGridView.RowCount
        Dim v_mLoadOut As Int16 = 0
        If m_LoadOutCheckBox.CheckState = CheckState.Checked Then v_mLoadOut = 1
        ' Each row's load-out cell is selected, set to 1 or 0 to match the checkbox, and committed
        ' before moving on.
        For cRowA = 0 To mmaxrows - 1
            ShipMentDataGridView.Rows(cRowA).Cells(11).Selected = True
            ShipMentDataGridView.Rows(cRowA).Cells(11).Value = v_mLoadOut
            DetailsBindingSource.EndEdit()
        Next
        vp_InputHasChgCell = True
        vp_HasDetailsChg = True
    End Sub

    Private Sub C_dteshipDateTimePicker_Validated(sender As Object, e As EventArgs) Handles C_dteshipDateTimePicker.Validated
        If vp_InputHasChg = False Then Exit Sub
        ' A date past the next-period boundary also switches off apply, which blocks the shipment
        ' from being posted. A date on or before the last period date only warns and returns
        ' focus.
        If C_dteshipDateTimePicker.Value > vp_NextPeriodDate Then
            vp_IsApplyOn = False
            v_Msg = "You CANNOT Post Shipments Into Next Period... Set The Ship Date Into Current Period..."
            v_MsgIcon = 1
            p_GetOkOnly()
            C_dteshipDateTimePicker.Focus()
            Exit Sub
        End If
        If C_dteshipDateTimePicker.Value <= vp_LastPeriodDate Then
            v_Msg = "You CANNOT Post Shipments Into Previous Period... Set The Ship Date Into Current Period..."
            v_MsgIcon = 1
            p_GetOkOnly()
            C_dteshipDateTimePicker.Focus()
            Exit Sub
        End If
        ' A date later than the current time, or more than ten days back, only asks for
        ' confirmation. Answering Yes returns focus to the picker, and any other answer keeps the
        ' date.
        If C_dteshipDateTimePicker.Value > Now.AddDays(0) Or C_dteshipDateTimePicker.Value < Now.AddDays(-10) Then
            v_Msg = "The Ship Date Seems to be Out-Of-Range... Do you wish to Edit That Date?"
            v_MsgIcon = 3
            p_GetYesNo()
            If v_ans = "Yes" Then C_dteshipDateTimePicker.Focus()
        End If
    End Sub

    Private Sub CmdSchCrdCard_Click(sender As Object, e As EventArgs) Handles CmdSchCrdCard.Click
        If vp_InputHasChg2 = False Then Exit Sub
        ' Slot 30 is reset before the dialog opens, so afterward a non-empty slot 30 means a card
        ' was chosen in this lookup. The dialog is given the customer number. Slots 30 to 33 then
        ' return name, number, expiry and code.
        p_PassValuesC(30, "")
        Using LookUpCrdCardD As New LookUpCrdCard
            LookUpCrdCardD.ReceiveVars(C_custnoTextBox.Text)
            LookUpCrdCardD.TopLevel = True
            LookUpCrdCardD.ShowDialog()
        End Using
        If Not f_IsStringEmpty(f_ReturnValuesC(30, 1)) Then
            CashC_cardnameTextBox.Text = f_ReturnValuesC(30, 1)
            CashC_cardnumberTextBox.Text = f_ReturnValuesC(31, 1)
            CashC_cardexpdteTextBox.Text = f_ReturnValuesC(32, 1)
            CashC_cardvcodeTextBox.Text = f_ReturnValuesC(33, 1)
        End If
        ' Apply is disabled whether or not a card was picked, so the payment must be applied
        ' again.
        If CashCmdApply.Enabled = True Then
            CashCmdApply.Enabled = False
        End If
    End Sub

End Class
