Partial Public Class OrderEntry2
    Inherits System.Windows.Forms.Form

#Region "Filtering"

    ''' <summary>
    ''' Keeps exactly one search-column radio checked by clearing the other four, matched on the
    ''' sender's control name, and then reapplies the inventory filter for the newly chosen column.
    ''' </summary>
    Private Sub AnyRadio_Click(ByVal sender As Object, ByVal e As System.EventArgs) _
    Handles m_ItemNoRadio.Click, m_DescripRadio.Click, m_VPNRadio.Click, _
    m_AuxRadio.Click, m_CatalogRadio.Click

        ' Clicks are ignored while the inventory grid is disabled, so the radios can change then
        ' without clearing each other or refiltering.
        If Not InventoryDataGridView.Enabled Then Exit Sub

        Dim v_tag As String = ""
        v_tag = CType(sender, RadioButton).Name

        If v_tag.StartsWith("m_ItemNoRadio") Then
            m_DescripRadio.Checked = False
            m_VPNRadio.Checked = False
            m_AuxRadio.Checked = False
            m_CatalogRadio.Checked = False
        End If

        If v_tag.StartsWith("m_DescripRadio") Then
            m_ItemNoRadio.Checked = False
            m_VPNRadio.Checked = False
            m_AuxRadio.Checked = False
            m_CatalogRadio.Checked = False
        End If

        If v_tag.StartsWith("m_VPNRadio") Then
            m_ItemNoRadio.Checked = False
            m_DescripRadio.Checked = False
            m_AuxRadio.Checked = False
            m_CatalogRadio.Checked = False
        End If

        If v_tag.StartsWith("m_AuxRadio") Then
            m_ItemNoRadio.Checked = False
            m_DescripRadio.Checked = False
            m_VPNRadio.Checked = False
            m_CatalogRadio.Checked = False
        End If

        If v_tag.StartsWith("m_CatalogRadio") Then
            m_ItemNoRadio.Checked = False
            m_DescripRadio.Checked = False
            m_VPNRadio.Checked = False
            m_AuxRadio.Checked = False
        End If

        SetFilterItem()
    End Sub

    ''' <summary>
    ''' Refilters on every change of the search text, so the grid narrows as the user types.
    ''' </summary>
    Private Sub m_TypeIDFilter_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) _
    Handles m_TypeIDFilter.TextChanged
        SetFilterItem()
    End Sub

    ''' <summary>
    ''' Builds two DataView filter expressions for the checked search column and applies one of them
    ''' to InventoryBindingSource. The first matches rows whose column starts with the search text;
    ''' the second drops the text match and keeps only the warehouse condition.
    ''' </summary>
    Private Sub SetFilterItem()
        If Not InventoryDataGridView.Enabled Then Exit Sub

        Try
            ' The trimmed text is kept in a local so the box itself is left as typed and the
            ' caret does not move.
            Dim v_Text As String = Trim(m_TypeIDFilter.Text)

            ' Single quotes are doubled so the text can sit inside a quoted filter literal, and
            ' the trailing % makes it a prefix match, e.g. O'Neil becomes O''Neil% and matches
            ' O'Neil123.
            Dim v_SearchField As String = v_Text.Replace("'", "''") + "%"
            Dim v_DefaultWhse As String = C_warehouseTextBox.Text.Replace("'", "''")

            Dim v_Filter1 As String = ""
            Dim v_Filter2 As String = ""

            ' If no search radio is checked, both filters stay empty and the binding source filter
            ' is set to an empty string, which shows every row.
            If m_ItemNoRadio.Checked Then
                ' With the warehouse box checked, rows are limited to the warehouse typed in
                ' C_warehouseTextBox; otherwise the warehouse clause is a NOT LIKE test.
                If m_WarehouseCheckBox.Checked Then
                    v_Filter1 = "(c_itemno LIKE '" + v_SearchField + "' AND c_warehouse LIKE '" + v_DefaultWhse + "')"
                    v_Filter2 = "(c_itemno NOT LIKE 'XXZXZXZX' AND c_warehouse LIKE '" + v_DefaultWhse + "')"
                Else
                    v_Filter1 = "(c_itemno LIKE '" + v_SearchField + "' AND c_warehouse NOT LIKE 'XYZ')"
                    v_Filter2 = "(c_itemno NOT LIKE 'XXZXZXZX' AND c_warehouse NOT LIKE 'XYZ')"
                End If
            End If

            If m_VPNRadio.Checked Then
                If m_WarehouseCheckBox.Checked Then
                    v_Filter1 = "(c_vpartno LIKE '" + v_SearchField + "' AND c_warehouse LIKE '" + v_DefaultWhse + "')"
                    v_Filter2 = "(c_vpartno NOT LIKE 'XXZXZXZX' AND c_warehouse LIKE '" + v_DefaultWhse + "')"
                Else
                    v_Filter1 = "(c_vpartno LIKE '" + v_SearchField + "' AND c_warehouse NOT LIKE 'XYZ')"
                    v_Filter2 = "(c_vpartno NOT LIKE 'XXZXZXZX' AND c_warehouse NOT LIKE 'XYZ')"
                End If
            End If

            If m_AuxRadio.Checked Then
                If m_WarehouseCheckBox.Checked Then
                    v_Filter1 = "(c_auxitemno LIKE '" + v_SearchField + "' AND c_warehouse LIKE '" + v_DefaultWhse + "')"
                    v_Filter2 = "(c_auxitemno NOT LIKE 'XXZXZXZX' AND c_warehouse LIKE '" + v_DefaultWhse + "')"
                Else
                    v_Filter1 = "(c_auxitemno LIKE '" + v_SearchField + "' AND c_warehouse NOT LIKE 'XYZ')"
                    v_Filter2 = "(c_auxitemno NOT LIKE 'XXZXZXZX' AND c_warehouse NOT LIKE 'XYZ')"
                End If
            End If

            If m_DescripRadio.Checked Then
                If m_WarehouseCheckBox.Checked Then
                    v_Filter1 = "(c_descrip LIKE '" + v_SearchField + "' AND c_warehouse LIKE '" + v_DefaultWhse + "')"
                    v_Filter2 = "(c_descrip NOT LIKE 'XXZXZXZX' AND c_warehouse LIKE '" + v_DefaultWhse + "')"
                Else
                    v_Filter1 = "(c_descrip LIKE '" + v_SearchField + "' AND c_warehouse NOT LIKE 'XYZ')"
                    v_Filter2 = "(c_descrip NOT LIKE 'XXZXZXZX' AND c_warehouse NOT LIKE 'XYZ')"
                End If
            End If

            If m_CatalogRadio.Checked Then
                If m_WarehouseCheckBox.Checked Then
                    v_Filter1 = "(c_catalog LIKE '" + v_SearchField + "' AND c_warehouse LIKE '" + v_DefaultWhse + "')"
                    v_Filter2 = "(c_catalog NOT LIKE 'XXZXZXZX' AND c_warehouse LIKE '" + v_DefaultWhse + "')"
                Else
                    v_Filter1 = "(c_catalog LIKE '" + v_SearchField + "' AND c_warehouse NOT LIKE 'XYZ')"
                    v_Filter2 = "(c_catalog NOT LIKE 'XXZXZXZX' AND c_warehouse NOT LIKE 'XYZ')"
                End If
            End If

            ' An empty search box uses the second filter, so clearing the text still keeps the
            ' warehouse restriction instead of showing nothing.
            If v_Text = "" Then
                InventoryBindingSource.Filter = v_Filter2
            Else
                InventoryBindingSource.Filter = v_Filter1
            End If

        Catch ex As Exception
            ' A bad filter expression or other error is shown to the user rather than raised from
            ' the event handler.
            MessageBox.Show(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Makes the five unit checkboxes behave as a single choice. Only items of class "Standard
    ''' Unit" may use units 2 to 5, and only when the matching alternate price is above zero. Unit 2
    ''' checks ItemC_altprice1, unit 3 checks altprice2, and so on.
    ''' </summary>
    Private Sub AnyCmdItemUnit_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CmdItemUnit1.Click, _
    CmdItemUnit2.Click, CmdItemUnit3.Click, CmdItemUnit4.Click, CmdItemUnit5.Click

        Dim v_tag As String = CType(sender, CheckBox).Name
        ' Clearing all five first means exactly one box is checked at the end, whatever the click
        ' toggled.
        CmdItemUnit1.CheckState = CheckState.Unchecked
        CmdItemUnit2.CheckState = CheckState.Unchecked
        CmdItemUnit3.CheckState = CheckState.Unchecked
        CmdItemUnit4.CheckState = CheckState.Unchecked
        CmdItemUnit5.CheckState = CheckState.Unchecked

        If Trim(ItemC_classTextBox.Text) = "Standard Unit" Then
            If v_tag.StartsWith("CmdItemUnit1") Then CmdItemUnit1.CheckState = CheckState.Checked
            If v_tag.StartsWith("CmdItemUnit2") Then
                CmdItemUnit2.CheckState = CheckState.Checked
                ' Falls back to unit 1 when the alternate price is not positive, e.g. clicking
                ' unit 2 with altprice1 at 0.00 leaves unit 1 checked.
                If Not f_IsGreaterThanZeroDec(ItemC_altprice1TextBox.Text) Then
                    CmdItemUnit2.CheckState = CheckState.Unchecked
                    CmdItemUnit1.CheckState = CheckState.Checked
                End If
            End If
            If v_tag.StartsWith("CmdItemUnit3") Then
                CmdItemUnit3.CheckState = CheckState.Checked
                If Not f_IsGreaterThanZeroDec(ItemC_altprice2TextBox.Text) Then
                    CmdItemUnit3.CheckState = CheckState.Unchecked
                    CmdItemUnit1.CheckState = CheckState.Checked
                End If
            End If
            If v_tag.StartsWith("CmdItemUnit4") Then
                CmdItemUnit4.CheckState = CheckState.Checked
                If Not f_IsGreaterThanZeroDec(ItemC_altprice3TextBox.Text) Then
                    CmdItemUnit4.CheckState = CheckState.Unchecked
                    CmdItemUnit1.CheckState = CheckState.Checked
                End If
            End If
            If v_tag.StartsWith("CmdItemUnit5") Then
                CmdItemUnit5.CheckState = CheckState.Checked
                If Not f_IsGreaterThanZeroDec(ItemC_altprice4TextBox.Text) Then
                    CmdItemUnit5.CheckState = CheckState.Unchecked
                    CmdItemUnit1.CheckState = CheckState.Checked
                End If
            End If
        Else
            ' Items of any other class are always forced to unit 1, whichever box was clicked.
            CmdItemUnit1.CheckState = CheckState.Checked
        End If

    End Sub

#End Region

#Region "Apply Dates"

    ''' <summary>
    ''' Ignored unless vp_InputHasChg is set, so picker changes made while it is off do not rewrite
    ''' text boxes or call p_SetApplyMast.
    ''' </summary>
    Private Sub C_dteshipDateTimePicker_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles C_dteshipDateTimePicker.ValueChanged

        If Not vp_InputHasChg Then Exit Sub

        ' f_ReturnStrDate's result is not used here; the shared v_StrToDayDate is read right
        ' after, so this call must come first.
        f_ReturnStrDate(False, C_dteshipDateTimePicker.Value)

        C_dteshipTextBox.Text = v_StrToDayDate
        ' For every order type except "C", the confirm date follows the ship date. Setting the
        ' confirm picker raises its own ValueChanged when the value differs, which rewrites the
        ' confirm text box and calls p_SetApplyMast a second time.
        If C_typeorderTextBox.Text <> "C" Then
            C_dteconfirmTextBox.Text = C_dteshipTextBox.Text
            C_dteconfirmDateTimePicker.Value = C_dteshipDateTimePicker.Value
        End If

        p_SetApplyMast()

    End Sub

    ''' <summary>
    ''' Checks a typed ship date when focus leaves the box. An invalid date shows a message and puts
    ''' focus back, leaving the picker unchanged.
    ''' </summary>
    Private Sub C_dteshipTextBox_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles C_dteshipTextBox.Leave

        If Not vp_InputHasChg Then Exit Sub

        v_Msg = "Invalid Date - Please reenter the Date..."

        If Not f_IsValidDate(C_dteshipTextBox.Text) Then
            v_MsgIcon = 3
            p_GetOkOnly()
            C_dteshipTextBox.Focus()
            Exit Sub
        End If

        ' Turns the picker's current value into text so the typed date is pushed to the picker
        ' only when it actually differs.
        f_ReturnStrDate(False, C_dteshipDateTimePicker.Value)

        If C_dteshipTextBox.Text <> v_StrToDayDate Then
            ' The text is converted to a date implicitly. The assignment fires the picker's
            ' ValueChanged, which already reformats the text box, copies the confirm date and
            ' calls p_SetApplyMast. The statements that follow run those steps again on the
            ' adjusted value.
            C_dteshipDateTimePicker.Value = C_dteshipTextBox.Text

            C_dteshipDateTimePicker.Value = f_ReturnMidNightOrDay(False, C_dteshipDateTimePicker.Value)

            If C_typeorderTextBox.Text <> "C" Then
                C_dteconfirmTextBox.Text = C_dteshipTextBox.Text
                C_dteconfirmDateTimePicker.Value = C_dteshipDateTimePicker.Value
            End If

            p_SetApplyMast()

        End If

    End Sub

    ''' <summary>
    ''' Same gate and the same shared-string step as the ship picker, but the confirm date is never
    ''' copied back to the ship date.
    ''' </summary>
    Private Sub C_dteconfirmDateTimePicker_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles C_dteconfirmDateTimePicker.ValueChanged

        If Not vp_InputHasChg Then Exit Sub

        f_ReturnStrDate(False, C_dteconfirmDateTimePicker.Value)

        C_dteconfirmTextBox.Text = v_StrToDayDate

        p_SetApplyMast()

    End Sub

    ''' <summary>
    ''' Validates a typed confirm date the way the ship date is checked, then syncs the picker only
    ''' when the text differs from the picker's current value.
    ''' </summary>
    Private Sub C_dteconfirmTextBox_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles C_dteconfirmTextBox.Leave

        If Not vp_InputHasChg Then Exit Sub

        v_Msg = "Invalid Date - Please reenter the Date..."

        If Not f_IsValidDate(C_dteconfirmTextBox.Text) Then
            v_MsgIcon = 3
            p_GetOkOnly()
            C_dteconfirmTextBox.Focus()
            Exit Sub
        End If

        f_ReturnStrDate(False, C_dteconfirmDateTimePicker.Value)

        If C_dteconfirmTextBox.Text <> v_StrToDayDate Then
            C_dteconfirmDateTimePicker.Value = C_dteconfirmTextBox.Text

            C_dteconfirmDateTimePicker.Value = f_ReturnMidNightOrDay(False, C_dteconfirmDateTimePicker.Value)

            p_SetApplyMast()

        End If

    End Sub

#End Region

#Region "Details"

    ''' <summary>
    ''' vp_InputHasChgCell guards against re-entry. AnyCellUpdate writes cells of the current row,
    ''' and each write raises CellValueChanged again; with the flag cleared, those nested events
    ''' stop at the second check. The flag is set again only after the update has finished.
    ''' </summary>
    Private Sub ShipMentDataGridView_CellValueChanged(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles ShipMentDataGridView.CellValueChanged

        If Not vp_InputHasChg Then Exit Sub
        If Not vp_InputHasChgCell Then Exit Sub

        vp_InputHasChgCell = False

        AnyCellUpdate()

        ' These flags are set after every accepted cell edit, even when the recalculation changed
        ' nothing.
        vp_IsApplyOn = True
        vp_UpdTotals = True
        vp_InputHasChgCell = True

    End Sub

    ''' <summary>
    ''' Recalculates the current shipment row from its cells. Columns used: 0 ordered, 1 quantity, 2
    ''' back order, 8 discount, 12 total discount, 13 units, 14 square feet per unit, 16 gross
    ''' price, 17 item key and 18 sales unit. Cells that do not parse leave their value at 0.
    ''' </summary>
    Private Sub AnyCellUpdate()

        Dim v_Ordered As Decimal = 0D
        Dim v_Qty As Decimal = 0D
        Dim v_BackOrd As Decimal = 0D
        Dim v_Discount As Decimal = 0D
        Dim v_TotDiscount As Decimal = 0D
        Dim v_Units As Decimal = 0D
        Dim v_UnitsSqrFt As Decimal = 0D
        Dim v_GrsPrice As Decimal = 0D
        Dim v_TotalMerch As Decimal = 0D
        Dim v_TotalMerchLine As Decimal = 0D
        Dim v_Waste As Decimal = 0D
        Dim v_SalesUnit As String = ""
        Dim v_ItemKeyID As String = ""

        Decimal.TryParse(ShipMentDataGridView.CurrentRow.Cells(0).Value, v_Ordered)
        Decimal.TryParse(ShipMentDataGridView.CurrentRow.Cells(1).Value, v_Qty)
        Decimal.TryParse(ShipMentDataGridView.CurrentRow.Cells(2).Value, v_BackOrd)
        Decimal.TryParse(ShipMentDataGridView.CurrentRow.Cells(8).Value, v_Discount)
        Decimal.TryParse(ShipMentDataGridView.CurrentRow.Cells(12).Value, v_TotDiscount)
        Decimal.TryParse(ShipMentDataGridView.CurrentRow.Cells(13).Value, v_Units)
        Decimal.TryParse(ShipMentDataGridView.CurrentRow.Cells(14).Value, v_UnitsSqrFt)
        Decimal.TryParse(ShipMentDataGridView.CurrentRow.Cells(16).Value, v_GrsPrice)
        v_ItemKeyID = Trim(CType(ShipMentDataGridView.CurrentRow.Cells(17).Value, String))
        v_SalesUnit = Trim(CType(ShipMentDataGridView.CurrentRow.Cells(18).Value, String))
        ' The subtotal parse is overwritten further down; only the total-price parse feeds the
        ' line total.
        Decimal.TryParse(ShipC_subtotalTextBox.Text, v_TotalMerchLine)
        Decimal.TryParse(ShipC_totpriceTextBox.Text, v_TotalMerch)

        v_Msg = "Invalid Value - You must enter a positive value..."

        ' A negative quantity is rejected with a message and replaced by the ordered amount, e.g.
        ' ordered 10 and typed -3 becomes 10.
        If v_Qty < 0 Then
            v_MsgIcon = 3
            p_GetOkOnly()
            v_Qty = v_Ordered
        End If

        ' By default the line value is quantity × square feet × price. For "Square" units it
        ' becomes price ÷ square feet × quantity. Example: qty 4, sqft 2, price 10 gives 80 by
        ' default and 20 for Square. With zero square feet the default gives 0 and the Square
        ' branch is skipped.
        v_Units = v_Qty * v_UnitsSqrFt * v_GrsPrice
        If v_SalesUnit = "Square" And v_UnitsSqrFt > 0 Then
            v_Units = v_GrsPrice / v_UnitsSqrFt * v_Qty
        End If

        ' The total-discount column always receives the computed line value.
        v_TotDiscount = v_Units

        'SetUp the Discount Field
        If ShipMentDataGridView.CurrentRow.Cells(8).Selected Then
            If v_Discount < 0 Then v_Discount = v_Discount * -1D
            ' While the discount cell itself is being edited, the typed value is kept. For order
            ' type "R" with a positive gross price its sign is flipped, e.g. 15 becomes -15.
            If C_typeorderTextBox.Text = "R" And v_GrsPrice > 0 Then
                v_Discount = v_Discount * -1D
            End If
        Else
            ' When any other cell changed, the discount column is recomputed from the line value,
            ' discarding any typed discount.
            v_Discount = v_Units

            ' Chop and Join lines on orders other than type "R" add the item's waste fraction.
            ' This moves the inventory binding to that item as a side effect, which changes the
            ' inventory grid's current row.
            If (v_SalesUnit = "Chop" Or v_SalesUnit = "Join") And C_typeorderTextBox.Text <> "R" Then
                Dim v_SavedFilter As String = InventoryBindingSource.Filter
                InventoryBindingSource.RemoveFilter()
                InventoryBindingSource.Position = InventoryBindingSource.Find("c_keyid", v_ItemKeyID)
                ' The key comparison confirms that the bound item text box now shows this line's
                ' item before its waste is read. If it does not, no waste is added. Example: value
                ' 80 with waste 0.1 adds 8, giving 88.
                If ItemC_keyidTextBox.Text = v_ItemKeyID Then
                    Decimal.TryParse(ItemC_wasteTextBox.Text, v_Waste)
                    If v_Waste > 0 Then
                        Dim v_WasteUnits As Decimal = v_Discount * v_Waste
                        v_Discount = v_Discount + v_WasteUnits
                    End If
                End If
                InventoryBindingSource.Filter = v_SavedFilter
            End If
        End If

        ' The line total is quantity × ShipC_totpriceTextBox. It is written to the subtotal box
        ' only when the quantity cell was the one edited.
        v_TotalMerchLine = v_Qty * v_TotalMerch

        If ShipMentDataGridView.CurrentRow.Cells(1).Selected Then
            ShipC_subtotalTextBox.Text = v_TotalMerchLine.ToString("N2")
        End If

        ' Orders of type "R" never carry a back order, so column 2 is zeroed on every
        ' recalculation.
        If C_typeorderTextBox.Text = "R" Then
            v_BackOrd = 0D
            ShipMentDataGridView.CurrentRow.Cells(2).Value = v_BackOrd
        End If

        ' These writes raise CellValueChanged, but the cleared vp_InputHasChgCell flag makes those
        ' events return at once.
        ShipMentDataGridView.CurrentRow.Cells(1).Value = v_Qty
        ShipMentDataGridView.CurrentRow.Cells(8).Value = v_Discount
        ShipMentDataGridView.CurrentRow.Cells(12).Value = v_TotDiscount
        ShipMentDataGridView.CurrentRow.Cells(13).Value = v_Units

        ' Column 3 is cleared only when shipped plus back order equals ordered, e.g. 6 + 4 = 10.
        ' Otherwise column 3 keeps its value.
        If v_Qty + v_BackOrd = v_Ordered Then
            ShipMentDataGridView.CurrentRow.Cells(3).Value = 0
        End If

        ' Commits the row edit to DetailsBindingSource and marks the details as changed.
        DetailsBindingSource.EndEdit()
        vp_HasDetailsChg = True

    End Sub

#End Region

#Region "BackOrders"

    ''' <summary>
    ''' Keeps a list of invoice numbers in slots 500 to 599 of vp_DeletedCodes. "Empty" clears those
    ''' slots. "AddCode" stores the trimmed invoice number once, and any other argument does
    ''' nothing.
    ''' </summary>
    Private Sub f_SetUpBackOrd(ByVal v_SetID As String)

        If v_SetID = "Empty" Then
            For I As Integer = 500 To 599
                vp_DeletedCodes(I) = ""
            Next
            Exit Sub
        End If

        If v_SetID = "AddCode" Then
            Dim vl_Exit As Boolean = True
            For I As Integer = 500 To 599
                ' A slot counts as a duplicate when its first 8 characters equal the invoice text
                ' box exactly.
                If Not f_IsStringEmpty(vp_DeletedCodes(I)) AndAlso Mid(vp_DeletedCodes(I), 1, 8) = C_invnoTextBox.Text Then
                    vl_Exit = False
                    Exit For
                End If
            Next

            If vl_Exit Then
                ' The number goes into the first empty slot. When all 100 slots are filled,
                ' nothing is stored and no message is given.
                For I As Integer = 500 To 599
                    If f_IsStringEmpty(vp_DeletedCodes(I)) Then
                        vp_DeletedCodes(I) = Trim(C_invnoTextBox.Text)
                        Exit For
                    End If
                Next
            End If

        End If

    End Sub

#End Region

    ''' <summary>
    ''' Sets column 11 of every shipment row to 1 or 0 to match the load-out box. The cell-change
    ''' flag is cleared for the loop so these writes do not start AnyCellUpdate, and EndEdit commits
    ''' each row as it goes.
    ''' </summary>
    Private Sub m_LoadOutCheckBox_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles m_LoadOutCheckBox.Click

        If vp_InputHasChg Then

            vp_InputHasChgCell = False

            Dim v_GridSize As Integer = ShipMentDataGridView.RowCount
            Dim v_SetCheck As Short = 0

            If m_LoadOutCheckBox.CheckState = CheckState.Checked Then v_SetCheck = 1

            For I As Integer = 0 To v_GridSize - 1
                ShipMentDataGridView.Rows(I).Cells(11).Selected = True
                ShipMentDataGridView.Rows(I).Cells(11).Value = v_SetCheck
                DetailsBindingSource.EndEdit()
            Next

            vp_InputHasChgCell = True
            vp_HasDetailsChg = True

        End If

    End Sub

    ''' <summary>
    ''' Runs only while vp_InputHasChg2 is set. After the lookup dialog closes, a non-empty slot 30
    ''' of f_ReturnValuesC is taken as a chosen card, and slots 30 to 33 fill the name, number,
    ''' expiry and code boxes.
    ''' </summary>
    Private Sub CmdSchCrdCard_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CmdSchCrdCard.Click
        If vp_InputHasChg2 Then

            ' Slot 30 is passed an empty value before the dialog opens, and the emptiness test
            ' afterwards reads that same slot.
            p_PassValuesC(30, "")
            Using F = New LookUpCrdCard()
                F.ReceiveVars(C_custnoTextBox.Text)
                F.TopLevel = True
                F.ShowDialog()
            End Using

            If Not f_IsStringEmpty(f_ReturnValuesC(30, 1)) Then
                CashC_cardnameTextBox.Text = f_ReturnValuesC(30, 1)
                CashC_cardnumberTextBox.Text = f_ReturnValuesC(31, 1)
                CashC_cardexpdteTextBox.Text = f_ReturnValuesC(32, 1)
                CashC_cardvcodeTextBox.Text = f_ReturnValuesC(33, 1)
            End If

            ' Whether or not a card was chosen, the apply button ends up disabled after a lookup.
            If CashCmdApply.Enabled Then CashCmdApply.Enabled = False

        End If
    End Sub

    ''' <summary>
    ''' Acts on the payment type by its first three characters. Types 005 to 007 are refused and the
    ''' box is reset to its first entry. Types 001 and 002 clear the card fields, and 003 and 004
    ''' enable the card search. Any accepted type then locks the combo box.
    ''' </summary>
    Private Sub CashC_typeComboBox_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles CashC_typeComboBox.Leave
        If vp_InputHasChg2 Then

            If Mid(CashC_typeComboBox.Text, 1, 3) = "005" Or Mid(CashC_typeComboBox.Text, 1, 3) = "006" Or _
            Mid(CashC_typeComboBox.Text, 1, 3) = "007" Then
                v_Msg = "Payment Type is not allowed for this type of transaction..."
                v_MsgIcon = 1
                p_GetOkOnly()
                CashC_typeComboBox.SelectedIndex = 0
                CashC_typeComboBox.Focus()
                Exit Sub
            End If

            If Mid(CashC_typeComboBox.Text, 1, 3) = "001" Or Mid(CashC_typeComboBox.Text, 1, 3) = "002" Then
                CashC_cardnameTextBox.Text = ""
                CashC_cardexpdteTextBox.Text = ""
                CashC_cardnumberTextBox.Text = ""
                CashC_cardvcodeTextBox.Text = ""
            End If
            If Mid(CashC_typeComboBox.Text, 1, 3) = "003" Or Mid(CashC_typeComboBox.Text, 1, 3) = "004" Then
                CmdSchCrdCard.Enabled = True
            End If

            CashC_typeComboBox.Enabled = False

            ' The 40th character of v_UsersOptions (counted from 1) enables a new batch, so the
            ' string must be at least 40 long; GetChar raises an error otherwise.
            If GetChar(v_UsersOptions, 40) = "Y" Then CmdNewBatch.Enabled = True

            C_DistdtepaidTextBox.Text = CashC_dtepaidDateTimePicker.Value
            C_DistrefnoTextBox.Text = CashC_refnoTextBox.Text

            Dim v_AmtPaid As Decimal = 0D : Dim v_GrsPrice As Decimal = 0D : Dim v_Difference As Decimal = 0D
            Decimal.TryParse(CashC_amtpaidTextBox.Text, v_AmtPaid)
            Decimal.TryParse(m_Payibal.Text, v_GrsPrice)
            C_DistamtpaidTextBox.Text = v_AmtPaid.ToString("N2")

            ' Splits the payment against the invoice balance in m_Payibal. An overpayment is
            ' capped at the balance with no discount. An underpayment leaves the shortfall as
            ' discount, e.g. balance 100 and payment 90 give 90 paid and 10 discount. Either way
            ' the shown invoice balance becomes 0.00.
            If v_AmtPaid > v_GrsPrice Then
                C_DistamtpaidTextBox.Text = v_GrsPrice.ToString("N2")
                C_DistdiscamtTextBox.Text = "0.00"
                m_PayInvBalance.Text = "0.00"
            Else
                v_Difference = v_GrsPrice - v_AmtPaid
                C_DistdiscamtTextBox.Text = v_Difference.ToString("N2")
                m_PayInvBalance.Text = "0.00"
            End If

            C_DistamtpaidTextBox.Enabled = True
            C_DistdiscamtTextBox.Enabled = True
            CashC_noteTextBox.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Posts the payment. It first obtains a cash ID from the MiscUpdates dialog through slot 9 of
    ''' f_ReturnValuesC. A result starting with "NOGOOD" discards the pending payment and
    ''' distribution rows and returns the screen to the Header tab.
    ''' </summary>
    Private Sub CashCmdApply_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CashCmdApply.Click

        'Get The ID Number First
        Using F = New MiscUpdates()
            F.ReceiveVars("CashID")
            F.TopLevel = True
            F.ShowDialog()
        End Using

        If Mid(f_ReturnValuesC(9, 1), 1, 6) = "NOGOOD" Then
            v_Msg = "Counter not found... Check with administrator..."
            v_MsgIcon = 1
            p_GetOkOnly()
            PaymentBindingSource.RemoveCurrent()
            DistributionBindingSource.RemoveCurrent()
            vp_InputHasChg2 = False
            CmdsOnOff(True, True, False, False)
            SetTabsOnOff(True, False, False, False, False, False, False)
            SetActiveTabsOff()
            vp_TabsOnOff(2, 0) = True
            TabControl1.SelectedTab = Header
            If vp_ReSetFilter Then SetFilter()
            Exit Sub
        End If

        ' Clearing vp_InputHasChg2 makes the card lookup and payment-type handlers inactive from
        ' here on.
        vp_InputHasChg2 = False
        vp_PaymentPosted = True
        CashC_cashidTextBox.Text = f_ReturnValuesC(9, 1)

        Dim v_AmtPaid As Decimal = 0D
        Dim v_AmtBalance As Decimal = 0D
        Dim v_TmpAmount As Decimal = 0D
        Dim v_DiscAmt As Decimal = 0D
        Dim v_DiscAmtBal As Decimal = 0D

        Decimal.TryParse(CashC_amtpaidTextBox.Text, v_AmtPaid)
        Decimal.TryParse(C_DistamtpaidTextBox.Text, v_TmpAmount)

        ' Open balance is the cash received minus the amount distributed to this invoice, e.g. 120
        ' received and 100 distributed leave 20.
        v_AmtBalance = v_AmtPaid - v_TmpAmount

        CashC_openbalTextBox.Text = v_AmtBalance.ToString("N2")
        PaymentBindingSource.EndEdit()

        C_DistcashidTextBox.Text = CashC_cashidTextBox.Text
        ' The first distribution row's key is the trimmed cash ID followed by "0001".
        C_DistkeyidTextBox.Text = Trim(CashC_cashidTextBox.Text) + "0001"
        DistributionBindingSource.EndEdit()

        'Update The SalesMast Fields...
        Dim v_CashAplpd As Decimal = 0D

        Decimal.TryParse(C_DistdiscamtTextBox.Text, v_DiscAmt)
        Decimal.TryParse(C_DistamtpaidTextBox.Text, v_TmpAmount)
        Decimal.TryParse(C_ibalTextBox.Text, v_AmtBalance)
        Decimal.TryParse(C_discbalTextBox.Text, v_DiscAmtBal)
        Decimal.TryParse(CashC_amtpaidTextBox.Text, v_CashAplpd)

        ' The invoice balance falls by amount plus discount, while the discount balance falls by
        ' the amount alone and stops at zero. Example: balance 100, amount 90 and discount 10 give
        ' 0.
        v_AmtBalance = v_AmtBalance - (v_TmpAmount + v_DiscAmt)
        v_DiscAmtBal = v_DiscAmtBal - (v_TmpAmount)
        If v_DiscAmtBal < 0 Then v_DiscAmtBal = 0D

        C_ibalTextBox.Text = v_AmtBalance.ToString("N2")
        C_discbalTextBox.Text = v_DiscAmtBal.ToString("N2")

        ' Only an exact zero balance closes the invoice, setting status "C" and the closed date
        ' from the payment date.
        If v_AmtBalance = 0D Then
            C_statcodeTextBox.Text = "C"
            C_dteclosedTextBox.Text = CashC_dtepaidDateTimePicker.Value
        End If

        ' This running total falls by the full cash received plus the discount, not by the
        ' distributed amount, and stops at zero, e.g. 150 − 120 = 30.
        Decimal.TryParse(C_totbalpluscolTextBox.Text, v_AmtBalance)
        v_AmtBalance = v_AmtBalance - (v_CashAplpd + v_DiscAmt)
        If v_AmtBalance < 0 Then v_AmtBalance = 0D
        C_totbalpluscolTextBox.Text = v_AmtBalance.ToString("N2")

        MasterBindingSource.EndEdit()
        ' vp_6252Amt is reset here, so it is non-zero only when the second distribution row below
        ' is added.
        vp_6252Amt = 0D

        'See if they want to pay the 6250
        If m_Pay6250CheckBox.CheckState = CheckState.Checked And f_IsGreaterThanZeroDec(CashC_openbalTextBox.Text) Then
            ' Adds a second distribution row with key suffix "0002" that takes the remaining open
            ' balance, then zeroes the open balance.
            DistributionBindingSource.AddNew()
            C_DistcashidTextBox.Text = CashC_cashidTextBox.Text
            C_DistkeyidTextBox.Text = Trim(CashC_cashidTextBox.Text) + "0002"
            C_DistcustnoTextBox.Text = C_custnoTextBox.Text
            C_DistdtepaidTextBox.Text = CashC_dtepaidDateTimePicker.Value
            C_DistrefnoTextBox.Text = CashC_refnoTextBox.Text
            C_DistamtpaidTextBox.Text = CashC_openbalTextBox.Text
            Decimal.TryParse(CashC_openbalTextBox.Text, vp_6252Amt)
            C_DistdiscamtTextBox.Text = "0.00"
            m_PayInvNo.Text = "001-4250"
            CashC_openbalTextBox.Text = "0.00"
            DistributionBindingSource.EndEdit()
            PaymentBindingSource.EndEdit()
        End If

        ' Invoice history is posted only after the payment, distribution and master rows have all
        ' been committed; the screen is then reset the same way as the failure path, with inputs
        ' also turned off.
        PostInvHistory("Payment")
        CmdsOnOff(True, True, False, False)
        InputsOnOff(False)
        SetTabsOnOff(True, False, False, False, False, False, False)
        SetActiveTabsOff()
        vp_TabsOnOff(2, 0) = True
        TabControl1.SelectedTab = Header
        If vp_ReSetFilter Then SetFilter()

    End Sub

End Class
