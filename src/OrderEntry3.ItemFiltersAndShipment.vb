Partial Public Class OrderEntry3
  Inherits System.Windows.Forms.Form

  ''' <summary>
  ''' Fills the item-side fields and works out how much stock is available. When DoWhat is True it
  ''' also copies the selected inventory item into the detail line being built. With DoWhat False,
  ''' as called from m_TypeIDFilter_Validated, only the availability boxes are refreshed and
  ''' CmdSetItem is enabled; the detail fields are left as they are.
  ''' </summary>
  Private Sub SetUpDetailVars(ByVal DoWhat As Boolean)
    'save item nos in temp keys
    'only select Sales Orders (not quotes)
    'must count # of units for quotes
    'if typeorder = Quote or Temp Quote - do not deduct ord units, count All units
    If f_IsEnull(ItemC_descripTextBox.Text) Then ItemC_descripTextBox.Text = DBNull.Value.ToString
    ' Every item field that f_IsEnull flags is overwritten with the text of DBNull.Value. The
    ' copies into the detail fields below then never carry the flagged value forward.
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

    ' These accumulators start at zero. A box that fails Decimal.TryParse leaves its value at
    ' zero, so bad text in a box counts as no stock rather than raising an error.
    Dim decTotalAvl As Decimal = 0D
    Dim decTempOnHand As Decimal = 0D
    Dim decTippleAvail As Decimal = 0D
    Dim decTempOnOrder As Decimal = 0D
    Dim decTempLoc5 As Decimal = 0D
    Dim decTempLoc4 As Decimal = 0D

    Decimal.TryParse(ItemC_onhandTextBox.Text, decTempOnHand)
    Decimal.TryParse(ItemC_alocTextBox.Text, decTempOnOrder)
    Decimal.TryParse(DetailC_aloc2TextBox.Text, decTippleAvail)

    Dim row_emp_ord As Object
    ' Adds up c_aloc3 from the other detail rows that use the same inventory item. Rows whose
    ' c_typeorder is Q or R are skipped, so quotes and R-type lines never reduce what is
    ' available.
    For Each row_emp_ord In Me.OrdersDataSet.Details.Rows
      If row_emp_ord.c_typeorder <> "Q" And row_emp_ord.c_typeorder <> "R" Then
        ' The current detail row is excluded by comparing c_keyid with DetailC_keyidTextBox.
        ' Without this, editing an existing line would count its own allocation twice.
        If row_emp_ord.c_invtkeyid = ItemC_keyidTextBox.Text And row_emp_ord.c_keyid <> DetailC_keyidTextBox.Text Then
          Decimal.TryParse(row_emp_ord.c_aloc3, decTempLoc5)
          decTempLoc4 = decTempLoc4 + decTempLoc5
        End If
      End If
    Next
    ' Example: on hand 100, aloc 20, aloc2 5, and other lines totalling 30 in aloc3. On order
    ' becomes 20 + 30 = 50 and available is 100 + 5 - 50 = 55.
    decTempOnOrder = decTempOnOrder + decTempLoc4
    'Available = OnHand + Allocated(Aloc2);
    decTotalAvl = decTempOnHand + decTippleAvail - decTempOnOrder
    ' R-type orders leave out the aloc2 term. With the same numbers as above, available becomes
    ' 100 - 50 = 50.
    If C_typeorderTextBox.Text = "R" Then decTotalAvl = decTempOnHand - decTempOnOrder
    m_AvailableTextBox.Text = decTotalAvl.ToString("N2") : m_Available2TextBox.Text = decTotalAvl.ToString("N2")

    ' CmdSetItem is enabled here, after SetFilterItem and SetFilterInvtItem disabled it while the
    ' lists were refiltered.
    CmdSetItem.Enabled = True
    'sets new detail record unless Edit
    '--------------------------------------------
    If DoWhat Then
      DetailC_itemnoTextBox.Text = ItemC_itemnoTextBox.Text

      ' The ship-from warehouse is looked up only when the item's warehouse differs from the
      ' order's warehouse. The first of the 50 warehouse codes whose first three characters match
      ' wins; if none match, the ship-from and comment fields keep their old text.
      If ItemC_warehouseTextBox.Text <> C_warehouseTextBox.Text Then
        For intSub As Int16 = 0 To 49
          If Mid(DeclareSystemVar.v_cWarehouseCodes(intSub), 1, 3) = ItemC_warehouseTextBox.Text Then
            DetailC_shipfromTextBox.Text = DeclareSystemVar.v_cWarehouseCodes(intSub)
            DetailC_comt1TextBox.Text = "ShipFrom-" & Trim$(DetailC_shipfromTextBox.Text)
            Exit For
          End If
        Next
      End If
      DetailC_descripTextBox.Text = ItemC_descripTextBox.Text

      DetailC_locationTextBox.Text = ItemC_locationTextBox.Text
      DetailC_uomTextBox.Text = ItemC_uomTextBox.Text
      DetailC_classTextBox.Text = ItemC_classTextBox.Text
      DetailC_typeTextBox.Text = ItemC_typeTextBox.Text

      If ItemC_taxableCheckBox.CheckState = CheckState.Checked Then DetailC_salestaxCheckBox.CheckState = CheckState.Checked
      If BillingC_taxitemCheckBox.CheckState = CheckState.Checked Then DetailC_salestaxCheckBox.CheckState = CheckState.Checked

      Dim decTippleCostAmt As Decimal = 0
      Decimal.TryParse(ItemC_costTextBox.Text, decTippleCostAmt)
      Dim decTippleCostShp As Decimal = 0
      Decimal.TryParse(ItemC_costshpTextBox.Text, decTippleCostShp)
      ' The detail cost is the item cost plus the shipping cost, shown to four decimals. For
      ' example, 12.5 + 1.25 gives 13.7500.
      decTippleCostAmt = decTippleCostAmt + decTippleCostShp

      DetailC_costTextBox.Text = decTippleCostAmt.ToString("N4")
      ' The detail is tied to the inventory record through DetailC_invtkeyidTextBox. That is the
      ' same c_invtkeyid that the availability loop above matches against.
      DetailC_itemkeyTextBox.Text = "NOKEY"
      DetailC_invtkeyidTextBox.Text = ItemC_keyidTextBox.Text

      ' The alternate unit id is 0 for the primary unit and 1 to 4 for CmdItemUnit2 to
      ' CmdItemUnit5. It can only be non-zero for the "Standard Unit" class, matching the rule
      ' AnyCmdItemUnit_Click enforces on the check boxes.
      DetailC_altidTextBox.Text = "0"
      If Trim$(DetailC_classTextBox.Text) = "Standard Unit" Then
        If CmdItemUnit2.CheckState = CheckState.Checked Then DetailC_altidTextBox.Text = "1"
        If CmdItemUnit3.CheckState = CheckState.Checked Then DetailC_altidTextBox.Text = "2"
        If CmdItemUnit4.CheckState = CheckState.Checked Then DetailC_altidTextBox.Text = "3"
        If CmdItemUnit5.CheckState = CheckState.Checked Then DetailC_altidTextBox.Text = "4"
      End If
    End If
  End Sub

  ''' <summary>
  ''' The current item key is saved before refiltering because a new filter can move the binding
  ''' position. Find is then used to return to the same c_keyid.
  ''' </summary>
  Private Sub m_WarehouseCheckBox_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles m_WarehouseCheckBox.Click

    Dim strItem As String = ItemC_keyidTextBox.Text

    SetFilterInvtItem()
    InventoryBindingSource.Position = InventoryBindingSource.Find("c_keyid", strItem)
  End Sub

  Private Sub AnyRadio_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles m_CatalogRadio.Click, m_AuxRadio.Click, m_VPNRadio.Click, m_DescripRadio.Click, m_ItemNoRadio.Click
    ' Radio clicks are ignored while the sub inventory list grid is disabled, so neither the
    ' radios nor the filter change.
    If Not SubInvtListDataGridView.Enabled Then Exit Sub

    Dim strWhich As String = CType(sender, System.Windows.Forms.RadioButton).Name

    ' The five search radios are made mutually exclusive by hand: the clicked one stays checked
    ' and the other four are cleared. SetFilterItem then builds its filter from whichever radio is
    ' left checked.
    If strWhich.StartsWith("m_ItemNoRadio") Then
      m_DescripRadio.Checked = False : m_VPNRadio.Checked = False : m_AuxRadio.Checked = False : m_CatalogRadio.Checked = False
    End If
    If strWhich.StartsWith("m_DescripRadio") Then
      m_ItemNoRadio.Checked = False : m_VPNRadio.Checked = False : m_AuxRadio.Checked = False : m_CatalogRadio.Checked = False
    End If
    If strWhich.StartsWith("m_VPNRadio") Then
      m_ItemNoRadio.Checked = False : m_DescripRadio.Checked = False : m_AuxRadio.Checked = False : m_CatalogRadio.Checked = False
    End If
    If strWhich.StartsWith("m_AuxRadio") Then
      m_ItemNoRadio.Checked = False : m_DescripRadio.Checked = False : m_VPNRadio.Checked = False : m_CatalogRadio.Checked = False
    End If
    If strWhich.StartsWith("m_CatalogRadio") Then
      m_ItemNoRadio.Checked = False : m_DescripRadio.Checked = False : m_VPNRadio.Checked = False : m_AuxRadio.Checked = False
    End If

    SetFilterItem()

  End Sub

  ''' <summary>
  ''' Retyping in the search box refilters the list on every keystroke.
  ''' </summary>
  Private Sub m_TypeIDFilter_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles m_TypeIDFilter.TextChanged
    'Leave the Last Character Alone...
    If m_DescripRadio.Checked Then
      ' In description mode a trailing space skips the refilter. SetFilterItem trims and writes
      ' back the box text, so refiltering at that point would strip the space just typed and block
      ' multi-word descriptions.
      Dim decLen As Int16 = 0
      decLen = Len(m_TypeIDFilter.Text)
      If decLen > 0 Then
        If Mid(m_TypeIDFilter.Text, decLen, 1) = " " Then Exit Sub
      End If
    End If
    'Do if other records and something of or all selected...

    SetFilterItem()
  End Sub

  ''' <summary>
  ''' Rebuilds the BindingSource filter on the sub inventory list from the search text, the checked
  ''' radio and the warehouse check box.
  ''' </summary>
  Private Sub SetFilterItem()
    'Filter the Sub Inv List...
    If Not SubInvtListDataGridView.Enabled Then Exit Sub
    ' The loaded inventory table is emptied and CmdSetItem disabled, so no item from the earlier
    ' list can be set until one is loaded again.
    Me.InventoryDataSet.Inventory.Clear()
    CmdSetItem.Enabled = False

    CmdSetItem.Enabled = False
    Try
      ' Assigning the trimmed text raises TextChanged again. That is why the description-mode
      ' space check in m_TypeIDFilter_TextChanged matters.
      m_TypeIDFilter.Text = Trim(m_TypeIDFilter.Text)

      ' Single quotes are doubled so the text stays a valid literal in the filter expression, and
      ' % makes it a prefix match. For example, O'Ne becomes O''Ne%.
      Dim strFind As String = m_TypeIDFilter.Text.Replace("'", "''") & "%"
      Dim strWarehs As String = "001"
      ' The warehouse used here comes from the first three characters of the company number. This
      ' always replaces the "001" default.
      strWarehs = Mid(DeclareSystemVar.v_CompNo, 1, 3)

      Dim strFilter As String = ""
      Dim strFilter2 As String = ""

      ' Each radio selects the column that LIKE is applied to. The checked warehouse box limits
      ' rows to strWarehs; unchecked, the warehouse term is a NOT LIKE clause on a fixed literal
      ' instead.
      If m_ItemNoRadio.Checked Then
        If m_WarehouseCheckBox.Checked Then
          strFilter = "(c_active = True AND c_itemno LIKE '" & strFind & "' AND c_warehouse LIKE '" & strWarehs & "')"
          ' strFilter2 keeps the active and warehouse conditions but has no match on the typed
          ' text.
          strFilter2 = "(c_active = True AND c_itemno NOT LIKE 'XXZXZXZX' AND c_warehouse LIKE '" & strWarehs & "')"
        Else
          strFilter = "(c_active = True AND c_itemno LIKE '" & strFind & "' AND c_warehouse NOT LIKE 'XYZ')"
          strFilter2 = "(c_active = True AND c_itemno NOT LIKE 'XXZXZXZX' AND c_warehouse NOT LIKE 'XYZ')"
        End If
      End If
      If m_VPNRadio.Checked Then
        If m_WarehouseCheckBox.Checked Then
          strFilter = "(c_active = True AND c_vpartno LIKE '" & strFind & "' AND c_warehouse LIKE '" & strWarehs & "')"
          strFilter2 = "(c_active = True AND c_vpartno NOT LIKE 'XXZXZXZX' AND c_warehouse LIKE '" & strWarehs & "')"
        Else
          strFilter = "(c_active = True AND c_vpartno LIKE '" & strFind & "' AND c_warehouse NOT LIKE 'XYZ')"
          strFilter2 = "(c_active = True AND c_vpartno NOT LIKE 'XXZXZXZX' AND c_warehouse NOT LIKE 'XYZ')"
        End If
      End If
      If m_AuxRadio.Checked Then
        If m_WarehouseCheckBox.Checked Then
          strFilter = "(c_active = True AND c_auxitemno LIKE '" & strFind & "' AND c_warehouse LIKE '" & strWarehs & "')"
          strFilter2 = "(c_active = True AND c_auxitemno NOT LIKE 'XXZXZXZX' AND c_warehouse LIKE '" & strWarehs & "')"
        Else
          strFilter = "(c_active = True AND c_auxitemno LIKE '" & strFind & "' AND c_warehouse NOT LIKE 'XYZ')"
          strFilter2 = "(c_active = True AND c_auxitemno NOT LIKE 'XXZXZXZX' AND c_warehouse NOT LIKE 'XYZ')"
        End If
      End If
      If m_DescripRadio.Checked Then
        If m_WarehouseCheckBox.Checked Then
          strFilter = "(c_active = True AND c_descrip LIKE '" & strFind & "' AND c_warehouse LIKE '" & strWarehs & "')"
          strFilter2 = "(c_active = True AND c_descrip NOT LIKE 'XXZXZXZX' AND c_warehouse LIKE '" & strWarehs & "')"
        Else
          strFilter = "(c_active = True AND c_descrip LIKE '" & strFind & "' AND c_warehouse NOT LIKE 'XYZ')"
          strFilter2 = "(c_active = True AND c_descrip NOT LIKE 'XXZXZXZX' AND c_warehouse NOT LIKE 'XYZ')"
        End If
      End If
      If m_CatalogRadio.Checked Then
        If m_WarehouseCheckBox.Checked Then
          strFilter = "(c_active = True AND c_catalog LIKE '" & strFind & "' AND c_warehouse LIKE '" & strWarehs & "')"
          strFilter2 = "(c_active = True AND c_catalog NOT LIKE 'XXZXZXZX' AND c_warehouse LIKE '" & strWarehs & "')"
        Else
          strFilter = "(c_active = True AND c_catalog LIKE '" & strFind & "' AND c_warehouse NOT LIKE 'XYZ')"
          strFilter2 = "(c_active = True AND c_catalog NOT LIKE 'XXZXZXZX' AND c_warehouse NOT LIKE 'XYZ')"
        End If
      End If

      ' An empty search box uses strFilter2 instead of the prefix filter. If no radio is checked,
      ' both strings are empty and the list filter is cleared.
      If m_TypeIDFilter.Text = "" Then SubInvtListBindingSource.Filter = strFilter2 Else SubInvtListBindingSource.Filter = strFilter

    Catch ex As Exception
      ' Errors such as a rejected filter expression are only shown to the user; the previous
      ' filter stays in place.
      MessageBox.Show(ex.Message)
    End Try
  End Sub

  ''' <summary>
  ''' Filters the inventory grid by active status and, when the warehouse box is checked, by the
  ''' order's own warehouse from C_warehouseTextBox rather than the company number used in
  ''' SetFilterItem.
  ''' </summary>
  Private Sub SetFilterInvtItem()
    CmdSetItem.Enabled = False
    If Not InventoryDataGridView.Enabled Then Exit Sub

    CmdSetItem.Enabled = False

    Try
      Dim strWarehs As String = C_warehouseTextBox.Text

      Dim strFilter2 As String = ""

      If m_WarehouseCheckBox.Checked Then
        strFilter2 = "(c_active = True AND c_warehouse LIKE '" & strWarehs & "')"
      Else
        strFilter2 = "(c_active = True AND c_warehouse NOT LIKE 'XYZ')"
      End If
      Me.InventoryBindingSource.Filter = strFilter2

    Catch ex As Exception
      MessageBox.Show(ex.Message)
    End Try
    ' CmdSetItem is enabled again only when an item number is already loaded in
    ' ItemC_itemnoTextBox.
    If Not f_IsStringEmpty(ItemC_itemnoTextBox.Text) Then CmdSetItem.Enabled = True
  End Sub

  ''' <summary>
  ''' Makes the five unit check boxes behave like one choice: all are cleared and then exactly one
  ''' is checked.
  ''' </summary>
  Private Sub AnyCmdItemUnit_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CmdItemUnit5.Click, CmdItemUnit4.Click, CmdItemUnit3.Click, CmdItemUnit2.Click, CmdItemUnit1.Click
    Dim strWhich As String = CType(sender, System.Windows.Forms.CheckBox).Name

    'First Turn them All Off
    CmdItemUnit1.CheckState = CheckState.Unchecked : CmdItemUnit2.CheckState = CheckState.Unchecked : CmdItemUnit3.CheckState = CheckState.Unchecked
    CmdItemUnit4.CheckState = CheckState.Unchecked : CmdItemUnit5.CheckState = CheckState.Unchecked
    ' Only "Standard Unit" items may use units 2 to 5. Any other class always ends with unit 1
    ' checked.
    If Trim(ItemC_classTextBox.Text) = "Standard Unit" Then
      'Then they have a choice....
      If strWhich.StartsWith("CmdItemUnit1") Then CmdItemUnit1.CheckState = CheckState.Checked
      If strWhich.StartsWith("CmdItemUnit2") Then
        CmdItemUnit2.CheckState = CheckState.Checked
        ' Unit 2 needs a price above zero in altprice1, unit 3 in altprice2, and so on. For
        ' example, clicking unit 3 when altprice2 is 0 falls back to unit 1.
        If Not f_IsGreaterThanZeroDec(ItemC_altprice1TextBox.Text) Then
          CmdItemUnit2.CheckState = CheckState.Unchecked : CmdItemUnit1.CheckState = CheckState.Checked
        End If
      End If
      If strWhich.StartsWith("CmdItemUnit3") Then
        CmdItemUnit3.CheckState = CheckState.Checked
        If Not f_IsGreaterThanZeroDec(ItemC_altprice2TextBox.Text) Then
          CmdItemUnit3.CheckState = CheckState.Unchecked : CmdItemUnit1.CheckState = CheckState.Checked
        End If
      End If
      If strWhich.StartsWith("CmdItemUnit4") Then
        CmdItemUnit4.CheckState = CheckState.Checked
        If Not f_IsGreaterThanZeroDec(ItemC_altprice3TextBox.Text) Then
          CmdItemUnit4.CheckState = CheckState.Unchecked : CmdItemUnit1.CheckState = CheckState.Checked
        End If
      End If
      If strWhich.StartsWith("CmdItemUnit5") Then
        CmdItemUnit5.CheckState = CheckState.Checked
        If Not f_IsGreaterThanZeroDec(ItemC_altprice4TextBox.Text) Then
          CmdItemUnit5.CheckState = CheckState.Unchecked : CmdItemUnit1.CheckState = CheckState.Checked
        End If
      End If
    Else
      CmdItemUnit1.CheckState = CheckState.Checked
    End If
  End Sub

  ''' <summary>
  ''' When the search box is left, the item in the current list row is loaded, using the code in
  ''' cell 2, and availability is recomputed. The detail fields are not overwritten.
  ''' </summary>
  Private Sub m_TypeIDFilter_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles m_TypeIDFilter.Validated
    'When leaving Checking, Unit Primary Unit is on Checked or NOT...
    'If Check and Price Then Fine

    Dim strBook As String
    ' When warehouse code slot 1 is empty, the item is loaded regardless of the warehouse check
    ' box. Otherwise it is loaded only when that box is checked.
    If f_IsStringEmpty(DeclareSystemVar.v_cWarehouseCodes(1)) Then
      ' Both load paths need at least one row in the filtered list before they read CurrentRow.
      If SubInvtListBindingSource.Count >= 1 Then
        strBook = Trim$(CStr(SubInvtListDataGridView.CurrentRow.Cells(2).Value))
        LoadInvtItems(strBook)
        SetUpDetailVars(False)
      End If
      ' Focus moves to CmdSetItem so the loaded item can be confirmed straight away.
      If CmdSetItem.Enabled Then CmdSetItem.Focus()
      Exit Sub
    End If
    If Not m_WarehouseCheckBox.Checked Then Exit Sub
    If SubInvtListBindingSource.Count >= 1 Then
      strBook = Trim$(CStr(SubInvtListDataGridView.CurrentRow.Cells(2).Value))
      LoadInvtItems(strBook)
      SetUpDetailVars(False)
    End If
    If CmdSetItem.Enabled Then CmdSetItem.Focus()
  End Sub

  Private Sub C_dteshipDateTimePicker_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles C_dteshipDateTimePicker.ValueChanged
    ' Changes made while vp_InputHasChg is False neither touch the confirm date nor call
    ' p_SetApplyMast.
    If vp_InputHasChg = False Then Exit Sub
    ' For every order type except C, the confirm date follows the ship date. That assignment
    ' raises the confirm picker's ValueChanged, which calls p_SetApplyMast a second time.
    If C_typeorderTextBox.Text <> "C" Then C_dteconfirmDateTimePicker.Value = C_dteshipDateTimePicker.Value
    p_SetApplyMast()
  End Sub

  Private Sub C_dteconfirmDateTimePicker_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles C_dteconfirmDateTimePicker.ValueChanged
    If vp_InputHasChg = False Then Exit Sub
    p_SetApplyMast()
  End Sub

  Private Sub ShipMentDataGridView_CellValueChanged(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles ShipMentDataGridView.CellValueChanged
    If vp_InputHasChg = False Then Exit Sub
    ' vp_InputHasChgCell is cleared while AnyCellUpdate runs because that method writes cells,
    ' which raises CellValueChanged again. The flag stops the handler from re-entering; it is
    ' restored afterwards, and the apply and totals flags are set.
    If vp_InputHasChgCell = False Then Exit Sub

    vp_InputHasChgCell = False
    Call AnyCellUpdate()
    vp_IsApplyOn = True
    vp_UpdTotals = True
    vp_InputHasChgCell = True

  End Sub

  ''' <summary>
  ''' Recalculates the current shipment row. Cell 0 is ship units, 1 sold units, 2 ordered, 8 sold
  ''' UOM, 12 line price, 13 extended price, 14 multiplier, 16 price, 17 the inventory key and 18
  ''' the method.
  ''' </summary>
  Private Sub AnyCellUpdate()
    'Read the current row values...
    Dim decShipUnts As Decimal = 0D : Dim decOrdUnits As Decimal = 0D : Dim decSoldUnts As Decimal = 0D : Dim decMultply As Decimal = 0D
    Dim decSoldUom As Decimal = 0D : Dim decPriceAmt As Decimal = 0D : Dim decExtenPrice As Decimal = 0D
    Dim decSubTotal As Decimal = 0D : Dim decTotPrice As Decimal = 0D : Dim decLinePrice As Decimal = 0D
    Dim decWasteCalc As Decimal = 0D
    Dim strSQ As String = "" : Dim strBook As String = ""
    Decimal.TryParse(ShipMentDataGridView.CurrentRow.Cells(0).Value, decShipUnts)
    Decimal.TryParse(ShipMentDataGridView.CurrentRow.Cells(1).Value, decSoldUnts)
    Decimal.TryParse(ShipMentDataGridView.CurrentRow.Cells(2).Value, decOrdUnits)
    Decimal.TryParse(ShipMentDataGridView.CurrentRow.Cells(8).Value, decSoldUom)
    Decimal.TryParse(ShipMentDataGridView.CurrentRow.Cells(12).Value, decLinePrice)
    Decimal.TryParse(ShipMentDataGridView.CurrentRow.Cells(13).Value, decExtenPrice)
    Decimal.TryParse(ShipMentDataGridView.CurrentRow.Cells(14).Value, decMultply)
    Decimal.TryParse(ShipMentDataGridView.CurrentRow.Cells(16).Value, decPriceAmt)
    strBook = Trim$(ShipMentDataGridView.CurrentRow.Cells(17).Value)
    strSQ = Trim$(ShipMentDataGridView.CurrentRow.Cells(18).Value)

    Decimal.TryParse(ShipC_subtotalTextBox.Text, decSubTotal)
    Decimal.TryParse(ShipC_totpriceTextBox.Text, decTotPrice)

    v_Msg = "Invalid Value - You must enter a positive value..."
    ' A negative sold quantity shows a warning and is replaced with the ship units from cell 0.
    If CDbl(decSoldUnts) < 0 Then v_MsgIcon = 3 : Call p_GetOkOnly() : decSoldUnts = decShipUnts

    ' Example: 8 sold times multiplier 4 times price 2.5 gives an extended price of 80.
    decExtenPrice = (decSoldUnts * decMultply) * decPriceAmt
    ' The Square method divides the price by the multiplier instead. With the same numbers, (2.5 /
    ' 4) * 8 = 5. A multiplier of zero keeps the first formula.
    If strSQ = "Square" And CDbl(decMultply) > 0 Then decExtenPrice = (decPriceAmt / decMultply) * decSoldUnts

    'price * Multiplier + CostShip
    decLinePrice = decExtenPrice
    ' If the user is editing the sold UOM cell itself, the typed value is kept. On R orders with a
    ' positive price its sign is flipped, so 10 becomes -10.
    If ShipMentDataGridView.CurrentRow.Cells(8).Selected Then
      If CDbl(decSoldUom) < 0 Then decSoldUom = decSoldUom * -1
      If C_typeorderTextBox.Text = "R" And CDbl(decPriceAmt) > 0 Then
        decSoldUom = decSoldUom * -1
      End If
    Else
      'Adjust the Sold Units (Shipment) UOM =================================================
      ' Compute only if this Item is Flagged and selected a CHOP, Joining or Splicing Method
      ' In other words the Bar Code Conversion Process from Order to Shipment...
      'Multply * Soldu = extprice...  8 boards * 4 = 32 square feet (sold quantity)
      decSoldUom = decExtenPrice
      ' Chop and Join lines on non-R orders add waste. Positioning InventoryBindingSource on the
      ' line's key loads the item's waste rate, so this call moves the inventory position as a
      ' side effect.
      If (strSQ = "Chop" Or strSQ = "Join") And C_typeorderTextBox.Text <> "R" Then
        'Get Value from Inventory
        InventoryBindingSource.Position = InventoryBindingSource.Find("c_keyid", strBook)
        ' Waste is applied only if the bound item really is the line's item. For example, 80 with
        ' waste 0.1 becomes 80 + 8 = 88.
        If ItemC_keyidTextBox.Text = strBook Then
          Decimal.TryParse(ItemC_wasteTextBox.Text, decWasteCalc)
          If CDbl(decWasteCalc) > 0 Then
            'wasted = updnew * itewaste
            Dim decWasted As Decimal = decSoldUom * decWasteCalc : decSoldUom = decSoldUom + decWasted
          End If
        End If
      End If
    End If
    ' The shipment subtotal box is updated only while the sold-units cell is the selected one.
    decSubTotal = decSoldUnts * decTotPrice
    If ShipMentDataGridView.CurrentRow.Cells(1).Selected Then ShipC_subtotalTextBox.Text = decSubTotal.ToString("N2")
    ' R-type orders always store zero ordered units.
    If C_typeorderTextBox.Text = "R" Then decOrdUnits = 0 : ShipMentDataGridView.CurrentRow.Cells(2).Value = decOrdUnits

    ShipMentDataGridView.CurrentRow.Cells(1).Value = decSoldUnts
    ShipMentDataGridView.CurrentRow.Cells(8).Value = decSoldUom
    ShipMentDataGridView.CurrentRow.Cells(12).Value = decLinePrice
    ShipMentDataGridView.CurrentRow.Cells(13).Value = decExtenPrice
    ' When sold plus ordered equals shipped, cell 3 is zeroed. For example, 6 sold plus 4 ordered
    ' against 10 shipped.
    If decSoldUnts + decOrdUnits = decShipUnts Then
      ShipMentDataGridView.CurrentRow.Cells(3).Value = 0
    End If
    ' EndEdit commits the written cells to the details source, and vp_HasDetailsChg marks the
    ' details as changed.
    CType(DetailsBindingSource, BindingSource).EndEdit()
    vp_HasDetailsChg = True


  End Sub

  ''' <summary>
  ''' Keeps a list of invoice numbers in vp_DeletedCodes slots 500 to 599. "Empty" clears every
  ''' slot, "AddCode" adds the current invoice number once, and any other value does nothing.
  ''' </summary>
  Private Sub f_SetUpBackOrd(ByVal v_SetID As String)
    'Substitutions are handled differently from All Other Items...  In other words
    'Substitutions must be added or not added to the record and properly "identified" as if they were
    'from the original Order but must display as a Substitution Only
    '========================================================================================================
    'Consider the following:
    'Order Line 1 Order Qth 10 and Line 2 Order Qty 15 and Ship From Line 1 Ship Qty 10
    'User bring them Both down to the Shipment Module and then Posts them
    'Both of these go into the database as a Shipment Header and 2 Shipment Line Items
    'Now User want to process Line 2 some more and Post the Shipment and finally Print the Document
    'Advantage is the Order did NOT have to be deleted from the Order File... Now subtraction of Order Qty
    'Only had to be invoked from the Shipment Module.  Order Qty updated regardless of the difference btween
    'Ordered and Shipped to Reflect what has not been shipped to date...
    'What about BackOrder and Substitutes...
    'A HUGE issue... BackOrder Goes with the Original Order... All Back Order stuff is in the Shipment Module
    'BackOrders and Partially Completed Orders are Automatically Completed and become a New Order to be deleted
    'In the Shipment Module... What to do?  In Here the Underlying Work Must ALSO Be Done...
    'Remember that all orders get a "condition" assigned to them and they are all read and handled separately
    'OrderBrowser Forms are dependent on these
    'Same thing with the substitutes...
    '=========================================================================================================

    If v_SetID = "Empty" Then
      'Remove Substitutions Items ...
      For intSub = 500 To 599
        vp_DeletedCodes(intSub) = ""
      Next
      Exit Sub
    End If
    If v_SetID = "AddCode" Then
      'First up before leaving there be detail vp_DeletedCodes() list
      'make sure the shipments is only posted to the "current invoice/shipping number". This is becuase the array is cumulative in nature...
      Dim blnAdd As Boolean = True
      For intSub = 500 To 599
        If Not f_IsStringEmpty(vp_DeletedCodes(intSub)) Then
          ' A duplicate is detected by comparing the first 8 characters of each used slot with the
          ' invoice text. Once a match is found, nothing is added.
          If Mid$(vp_DeletedCodes(intSub), 1, 8) = C_invnoTextBox.Text Then blnAdd = False : Exit For
        End If
      Next
      If blnAdd Then
        ' The trimmed invoice number goes into the first empty slot. If all 100 slots are in use,
        ' it is silently not stored.
        For intSub = 500 To 599
          If f_IsStringEmpty(vp_DeletedCodes(intSub)) Then
            vp_DeletedCodes(intSub) = Trim$(C_invnoTextBox.Text) : Exit For
          End If
        Next
      End If
    End If

  End Sub
  ''' <summary>
  ''' Sets cell 11 on every shipment row to 1 when the load-out box is checked, or 0 when it is not.
  ''' </summary>
  Private Sub m_LoadOutCheckBox_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles m_LoadOutCheckBox.Click

    If vp_InputHasChg = False Then Exit Sub
    ' vp_InputHasChgCell is turned off during the loop so these writes do not run AnyCellUpdate on
    ' each row.
    vp_InputHasChgCell = False
    Dim nPoint As Integer = ShipMentDataGridView.RowCount
    Dim nBinChg As Int16 = 0
    If Me.m_LoadOutCheckBox.CheckState = CheckState.Checked Then nBinChg = 1 Else nBinChg = 0
    For nCtr As Integer = 0 To nPoint - 1
      ShipMentDataGridView.Rows(nCtr).Cells(11).Selected = True
      ShipMentDataGridView.Rows(nCtr).Cells(11).Value = nBinChg
      ' Each row's change is committed to the details source as it is written.
      CType(DetailsBindingSource, BindingSource).EndEdit()

    Next

    vp_InputHasChgCell = True
    vp_HasDetailsChg = True

  End Sub

  ''' <summary>
  ''' Checks the ship date against the accounting periods after the user leaves the date picker.
  ''' </summary>
  Private Sub C_dteshipDateTimePicker_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles C_dteshipDateTimePicker.Validated
    If vp_InputHasChg = False Then Exit Sub
    'Ship on Date used in costing process... Price file uses 19xx + # months...
    If CType(C_dteshipDateTimePicker.Value, Date) > CType(vp_NextPeriodDate, Date) Then
      vp_IsApplyOn = False
      v_Msg = "You CANNOT Post Shipments Into Next Period... Set The Ship Date Into Current Period..." : v_MsgIcon = 1
      Call p_GetOkOnly()
      C_dteshipDateTimePicker.Focus() : Exit Sub
    End If
    ' The last-period date itself counts as the previous period because the test uses <=. For
    ' example, a ship date equal to vp_LastPeriodDate is rejected.
    If CType(C_dteshipDateTimePicker.Value, Date) <= CType(vp_LastPeriodDate, Date) Then
      v_Msg = "You CANNOT Post Shipments Into Previous Period... Set The Ship Date Into Current Period..." : v_MsgIcon = 1
      Call p_GetOkOnly()
      C_dteshipDateTimePicker.Focus() : Exit Sub
    End If


    ' Dates that pass the period checks but fall after the current time or more than 10 days back
    ' only raise a warning. Answering Yes returns focus to the picker; any other answer keeps the
    ' date.
    If CType(C_dteshipDateTimePicker.Value, Date) > CType(Date.Now.AddDays(0), Date) _
      Or CType(C_dteshipDateTimePicker.Value, Date) < CType(Date.Now.AddDays(-10), Date) Then
      v_Msg = "The Ship Date Seems to be Out-Of-Range... Do you wish to Edit That Date?"
      v_MsgIcon = 3
      Call p_GetYesNo()
      If v_ans = "Yes" Then
        C_dteshipDateTimePicker.Focus() : Exit Sub
      End If
    End If

  End Sub

End Class
