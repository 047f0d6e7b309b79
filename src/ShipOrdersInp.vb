Imports System.Data.SqlClient
Imports CustomReports.FastReport
Partial Public Class ShipOrders
    Inherits System.Windows.Forms.Form

#Region "Declare Private Variables"
#End Region

#Region "Dataset Related Code"
    ''' <summary>
    ''' For each live DetailKit row of the given invoice, adds the line subtotal and quantity into
    ''' the matching Inventory row's value and quantity columns for the given period. Period must be
    ''' one of "01" to "13", which picks the column pair.
    ''' </summary>
    Private Sub SubUpdateKitsInvty(ByVal ThisInvNo As String, ByVal ThisPeriod As String)
        Dim DsInvty As DataTable = Me.InventoryDataSet.Inventory
        Dim DsKit As DataTable = Me.OrdersDataSet.DetailKit
        Dim InvNo As String = ThisInvNo
        Dim T_sub As Decimal = 0
        Dim period As String = ThisPeriod
        Dim Frame_oh As Decimal = 0
        Dim Frame_ytd As Decimal = 0
        Dim Aloc As Decimal = 0
        Dim InvtKey As String = ""

        ' Rows marked deleted are skipped because reading their fields would raise an exception.
        For Each Row As DataRow In DsKit.Rows
            If Row.RowState = DataRowState.Deleted Then Continue For
            ' Compares the Object field with the invoice string through late binding.
            If Row("c_invno") = InvNo Then
                InvtKey = CStr(Row("c_invtkeyid"))
                ' TryParse leaves 0 in the target when the text is not a number, so a blank
                ' subtotal or allocation adds nothing.
                Decimal.TryParse(CStr(Row("c_subtotal")), T_sub)
                Decimal.TryParse(CStr(Row("c_aloc")), Aloc)
                ' For Misc class lines, the shipped quantity replaces the allocated quantity as
                ' the amount added.
                If Trim(CStr(Row("c_class"))) = "Misc" Then ' update value of c_usource and add it to QTY aloc
                    Decimal.TryParse(CStr(Row("c_qtyship")), Aloc)
                End If
                If Row("c_type") = "Custom Frame" Then

                End If
                f_SetInvtItemAryUpd("AddCode", "3", InvtKey, period, T_sub.ToString("N2"), Aloc.ToString("N2"), "", "na", "na")
                ' Inventory rows are typed rows reached through Object, so c_keyid and the period
                ' columns resolve by late binding at run time.
                For Each DataRowView_Inv As Object In DsInvty.Rows
                    If DataRowView_Inv.c_keyid = InvtKey Then
                        ' Reads the current value and quantity for the period. Example: period
                        ' "03" with c_curt03 "100.00" and T_sub 25.50 becomes 125.50 after the
                        ' addition below.
                        Select Case period
                            Case "01"
                                Decimal.TryParse(DataRowView_Inv.c_curt01, Frame_oh)
                                Decimal.TryParse(DataRowView_Inv.c_curtq01, Frame_ytd)
                            Case "02"
                                Decimal.TryParse(DataRowView_Inv.c_curt02, Frame_oh)
                                Decimal.TryParse(DataRowView_Inv.c_curtq02, Frame_ytd)
                            Case "03"
                                Decimal.TryParse(DataRowView_Inv.c_curt03, Frame_oh)
                                Decimal.TryParse(DataRowView_Inv.c_curtq03, Frame_ytd)
                            Case "04"
                                Decimal.TryParse(DataRowView_Inv.c_curt04, Frame_oh)
                                Decimal.TryParse(DataRowView_Inv.c_curtq04, Frame_ytd)
                            Case "05"
                                Decimal.TryParse(DataRowView_Inv.c_curt05, Frame_oh)
                                Decimal.TryParse(DataRowView_Inv.c_curtq05, Frame_ytd)
                            Case "06"
                                Decimal.TryParse(DataRowView_Inv.c_curt06, Frame_oh)
                                Decimal.TryParse(DataRowView_Inv.c_curtq06, Frame_ytd)
                            Case "07"
                                Decimal.TryParse(DataRowView_Inv.c_curt07, Frame_oh)
                                Decimal.TryParse(DataRowView_Inv.c_curtq07, Frame_ytd)
                            Case "08"
                                Decimal.TryParse(DataRowView_Inv.c_curt08, Frame_oh)
                                Decimal.TryParse(DataRowView_Inv.c_curtq08, Frame_ytd)
                            Case "09"
                                Decimal.TryParse(DataRowView_Inv.c_curt09, Frame_oh)
                                Decimal.TryParse(DataRowView_Inv.c_curtq09, Frame_ytd)
                            Case "10"
                                Decimal.TryParse(DataRowView_Inv.c_curt10, Frame_oh)
                                Decimal.TryParse(DataRowView_Inv.c_curtq10, Frame_ytd)
                            Case "11"
                                Decimal.TryParse(DataRowView_Inv.c_curt11, Frame_oh)
                                Decimal.TryParse(DataRowView_Inv.c_curtq11, Frame_ytd)
                            Case "12"
                                Decimal.TryParse(DataRowView_Inv.c_curt12, Frame_oh)
                                Decimal.TryParse(DataRowView_Inv.c_curtq12, Frame_ytd)
                            Case "13"
                                Decimal.TryParse(DataRowView_Inv.c_curt13, Frame_oh)
                                Decimal.TryParse(DataRowView_Inv.c_curtq13, Frame_ytd)
                        End Select
                        ' Values are stored back as "N2" text. Decimal.TryParse accepts the group
                        ' separators, so "1,234.50" reads back correctly on the next pass.
                        Frame_oh = Frame_oh + T_sub
                        Frame_ytd = Frame_ytd + Aloc
                        Select Case period
                            Case "01"
                                DataRowView_Inv.c_curt01 = Frame_oh.ToString("N2")
                                DataRowView_Inv.c_curtq01 = Frame_ytd.ToString("N2")
                            Case "02"
                                DataRowView_Inv.c_curt02 = Frame_oh.ToString("N2")
                                DataRowView_Inv.c_curtq02 = Frame_ytd.ToString("N2")
                            Case "03"
                                DataRowView_Inv.c_curt03 = Frame_oh.ToString("N2")
                                DataRowView_Inv.c_curtq03 = Frame_ytd.ToString("N2")
                            Case "04"
                                DataRowView_Inv.c_curt04 = Frame_oh.ToString("N2")
                                DataRowView_Inv.c_curtq04 = Frame_ytd.ToString("N2")
                            Case "05"
                                DataRowView_Inv.c_curt05 = Frame_oh.ToString("N2")
                                DataRowView_Inv.c_curtq05 = Frame_ytd.ToString("N2")
                            Case "06"
                                DataRowView_Inv.c_curt06 = Frame_oh.ToString("N2")
                                DataRowView_Inv.c_curtq06 = Frame_ytd.ToString("N2")
                            Case "07"
                                DataRowView_Inv.c_curt07 = Frame_oh.ToString("N2")
                                DataRowView_Inv.c_curtq07 = Frame_ytd.ToString("N2")
                            Case "08"
                                DataRowView_Inv.c_curt08 = Frame_oh.ToString("N2")
                                DataRowView_Inv.c_curtq08 = Frame_ytd.ToString("N2")
                            Case "09"
                                DataRowView_Inv.c_curt09 = Frame_oh.ToString("N2")
                                DataRowView_Inv.c_curtq09 = Frame_ytd.ToString("N2")
                            Case "10"
                                DataRowView_Inv.c_curt10 = Frame_oh.ToString("N2")
                                DataRowView_Inv.c_curtq10 = Frame_ytd.ToString("N2")
                            Case "11"
                                DataRowView_Inv.c_curt11 = Frame_oh.ToString("N2")
                                DataRowView_Inv.c_curtq11 = Frame_ytd.ToString("N2")
                            Case "12"
                                DataRowView_Inv.c_curt12 = Frame_oh.ToString("N2")
                                DataRowView_Inv.c_curtq12 = Frame_ytd.ToString("N2")
                            Case "13"
                                DataRowView_Inv.c_curt13 = Frame_oh.ToString("N2")
                                DataRowView_Inv.c_curtq13 = Frame_ytd.ToString("N2")
                        End Select
                        ' Stamps the inventory row with the time of this update.
                        DataRowView_Inv.c_lstsync = Date.Now
                        f_SetInvtItemAryUpd("AddCode", "3", InvtKey, period, T_sub.ToString("N2"), Aloc.ToString("N2"), "", "na", "na")
                        ' Only the first Inventory row with this key is updated per kit line.
                        Exit For
                    End If
                Next
            End If
        Next
    End Sub

    Private Sub C_dteshipDateTimePicker_ValueChanged(sender As System.Object, e As System.EventArgs) Handles C_dteshipDateTimePicker.ValueChanged
        If vp_InputHasChg Then
            p_SetApplyMast()
        End If
    End Sub

    Private Sub C_dteconfirmDateTimePicker_ValueChanged(sender As System.Object, e As System.EventArgs) Handles C_dteconfirmDateTimePicker.ValueChanged
        If vp_InputHasChg Then
            p_SetApplyMast()
        End If
    End Sub

    ''' <summary>
    ''' Handles only user-side changes once loading is done; the flag is cleared during
    ''' AnyCellUpdate so its own cell writes do not re-enter this handler.
    ''' </summary>
    Private Sub DetailsDataGridView_CellValueChanged(sender As Object, e As DataGridViewCellEventArgs) Handles DetailsDataGridView.CellValueChanged
        If vp_InputHasChg AndAlso vp_InputHasChgCell Then
            vp_InputHasChgCell = False
            AnyCellUpdate()
            vp_IsApplyOn = True
            vp_UpdTotals = True
            vp_InputHasChgCell = True
        End If
    End Sub

    ''' <summary>
    ''' Recalculates the current grid row from its cells. Column positions are fixed: 0 base
    ''' quantity, 1 ordered, 2 this quantity, 9 back-order, 13 shipped, 14 allocated, 15 unit price,
    ''' 17 price, 18 key, 19 unit of measure, 24 subtotal.
    ''' </summary>
    Private Sub AnyCellUpdate()

        Dim LocN As Decimal = 0
        Dim OrdQtyO As Decimal = 0
        Dim ThisOrdQty As Decimal = 0
        Dim Bk_Qty_ord As Decimal = 0
        Dim Bk_Qty_shp As Decimal = 0
        Dim Bk_Qty_aloc As Decimal = 0
        Dim Bk_Price As Decimal = 0
        Dim Bk_UnitPrice As Decimal = 0
        Dim Bk_Subtotal As Decimal = 0
        Dim LineSubTotal As Decimal = 0
        Dim LineTotalPrice As Decimal = 0
        Dim UnitOfMea As String = ""
        Dim ProdClass As String = ""
        ' Any cell that is empty or not numeric reads as 0.
        Decimal.TryParse(DetailsDataGridView.CurrentRow.Cells(0).Value, LocN)
        Decimal.TryParse(DetailsDataGridView.CurrentRow.Cells(1).Value, OrdQtyO)
        Decimal.TryParse(DetailsDataGridView.CurrentRow.Cells(2).Value, ThisOrdQty)
        Decimal.TryParse(DetailsDataGridView.CurrentRow.Cells(9).Value, Bk_Qty_ord)
        Decimal.TryParse(DetailsDataGridView.CurrentRow.Cells(13).Value, Bk_Qty_shp)
        Decimal.TryParse(DetailsDataGridView.CurrentRow.Cells(14).Value, Bk_Qty_aloc)
        Decimal.TryParse(DetailsDataGridView.CurrentRow.Cells(15).Value, Bk_UnitPrice)
        Decimal.TryParse(DetailsDataGridView.CurrentRow.Cells(17).Value, Bk_Price)
        ProdClass = Trim(DetailsDataGridView.CurrentRow.Cells(18).Value)
        UnitOfMea = Trim(DetailsDataGridView.CurrentRow.Cells(19).Value)

        Decimal.TryParse(ShipC_subtotalTextBox.Text, LineSubTotal)
        ' Subtotals below multiply the ordered quantity by the total price shown in
        ' ShipC_totpriceTextBox.
        Decimal.TryParse(ShipC_totpriceTextBox.Text, LineTotalPrice)
        Dim m_Result As String = ""
        If Not IsDBNull(DetailsDataGridView.CurrentRow.Cells(8).Value) Then
            m_Result = Trim(CStr(DetailsDataGridView.CurrentRow.Cells(8).Value))
            ' Text of up to 65 characters is kept as it is; longer text is cut to its first 60
            ' characters and written back.
            If Len(m_Result) > 65 Then
                m_Result = Mid(m_Result, 1, 60)
            End If
            DetailsDataGridView.CurrentRow.Cells(8).Value = m_Result
        End If

        ' The message text and icon code are set in shared fields before p_GetOkOnly shows them.
        v_Msg = "Invalid Value - You must enter a positive value..."
        If CDbl(OrdQtyO) < 0 Then
            v_MsgIcon = 3
            p_GetOkOnly()
            ' A negative ordered quantity is replaced by the base quantity from cell 0.
            OrdQtyO = LocN
        End If
        ' Example: quantity 3, unit price 2 and price 1.5 give an allocation of 9.
        Bk_Qty_aloc = OrdQtyO * Bk_UnitPrice * Bk_Price


        ' Square items derive allocation from the price ratio instead. Example: price 12, unit
        ' price 4, quantity 3 gives (12 / 4) × 3 = 9. A zero unit price keeps the product above
        ' and avoids dividing by zero.
        If UnitOfMea = "Square" And CDbl(Bk_UnitPrice) > 0 Then Bk_Qty_aloc = (Bk_Price / Bk_UnitPrice) * OrdQtyO

        ' Shipped quantity always follows the allocation.
        Bk_Qty_shp = Bk_Qty_aloc

        ' When the back-order cell itself is selected, the typed value is kept but made positive.
        ' For "R" orders with a positive price it is then negated, so -5 becomes 5, then -5.
        If DetailsDataGridView.CurrentRow.Cells(9).Selected Then 'Bk_Qty_ord
            If CDbl(Bk_Qty_ord) < 0 Then
                Bk_Qty_ord = Bk_Qty_ord * -1
            End If
            If C_typeorderTextBox.Text = "R" And CDbl(Bk_Price) > 0 Then
                Bk_Qty_ord = Bk_Qty_ord * -1
            End If
        Else
            ' Otherwise the back-order is recomputed from the allocation, with wastage for Chop
            ' and Join lines on orders other than "R".
            Bk_Qty_ord = Bk_Qty_aloc
            If (UnitOfMea = "Chop" Or UnitOfMea = "Join") And C_typeorderTextBox.Text <> "R" Then
                'Retrieving the Unit of least measure according to width and length
                Me.InventoryTableAdapter.FillByKeyID(Me.InventoryDataSet.Inventory, ProdClass)
                ' Wastage is used only when ItemC_keyidTextBox shows the same key as cell 18.
                ' Otherwise no wastage is added.
                Me.InventoryBindingSource.Position = Me.InventoryBindingSource.Find("c_keyid", ProdClass)
                If ItemC_keyidTextBox.Text = ProdClass Then
                    Dim K_Waste As Decimal
                    Decimal.TryParse(ItemC_wasteTextBox.Text, K_Waste)
                    If CDbl(K_Waste) > 0 Then
                        ' Example: allocation 10 and wastage 0.1 give a back-order of 11.
                        Bk_Qty_ord = Bk_Qty_ord + (Bk_Qty_ord * K_Waste)
                    End If
                End If
            End If
        End If
        ' Example: ordered 3 at a total price of 40.00 gives 120.00. Cell 24 is written only while
        ' the ordered-quantity cell is selected.
        Bk_Subtotal = OrdQtyO * LineTotalPrice
        If DetailsDataGridView.CurrentRow.Cells(1).Selected Then
            Me.DetailsDataGridView.CurrentRow.Cells(24).Value = Bk_Subtotal
        End If
        ' "R" orders always have their this-quantity cell forced to 0.
        If C_typeorderTextBox.Text = "R" Then
            ThisOrdQty = 0
            Me.DetailsDataGridView.CurrentRow.Cells(2).Value = ThisOrdQty
        End If

        Me.DetailsDataGridView.CurrentRow.Cells(1).Value = OrdQtyO
        Me.DetailsDataGridView.CurrentRow.Cells(9).Value = Bk_Qty_ord
        Me.DetailsDataGridView.CurrentRow.Cells(13).Value = Bk_Qty_shp
        Me.DetailsDataGridView.CurrentRow.Cells(14).Value = Bk_Qty_aloc
        ' When ordered plus this quantity equals the base quantity, cell 3 is reset to 0. Example:
        ' 4 + 1 = 5.
        If (OrdQtyO + ThisOrdQty) = LocN Then
            Me.DetailsDataGridView.CurrentRow.Cells(3).Value = 0
        End If
        ' Commits the cell writes to the underlying details row.
        Me.DetailsBindingSource.EndEdit()
    End Sub

    ''' <summary>
    ''' "Empty" clears slots 500 to 599. "AddCode" stores the current invoice number in the first
    ''' free slot unless a slot already starts with that number. Any other ID does nothing, and when
    ''' all 100 slots are used the number is not stored.
    ''' </summary>
    Private Sub f_SetUpBackOrd(v_SetID As String)
        Dim v_Flag As Boolean
        If v_SetID = "Empty" Then
            For i As Integer = 500 To 599
                vp_DeletedCodes(i) = ""
            Next
        ElseIf v_SetID = "AddCode" Then
            v_Flag = True
            For i As Integer = 500 To 599
                If Not f_IsStringEmpty(vp_DeletedCodes(i)) Then
                    ' Only the first 8 characters of a stored entry are compared with the invoice
                    ' text box.
                    If Mid(vp_DeletedCodes(i), 1, 8) = C_invnoTextBox.Text Then
                        v_Flag = False
                        Exit For
                    End If
                End If
            Next
            If v_Flag Then
                For i As Integer = 500 To 599
                    If f_IsStringEmpty(vp_DeletedCodes(i)) Then
                        vp_DeletedCodes(i) = Trim(C_invnoTextBox.Text)
                        Exit For
                    End If
                Next
            End If
        End If
    End Sub

    Private Sub m_LoadOutCheckBox_Click(sender As System.Object, e As System.EventArgs) Handles m_LoadOutCheckBox.Click
        If vp_InputHasChg Then
            ' Cleared so the per-row writes below do not run AnyCellUpdate for every line.
            vp_InputHasChgCell = False
            Dim j As Integer = Me.DetailsDataGridView.RowCount
            Dim v_Value As Short = 0 '[c_loadout]
            ' Every row's load-out cell (12) gets 1 when the box is checked and 0 when it is not.
            If m_LoadOutCheckBox.CheckState = CheckState.Checked Then v_Value = 1
            For i As Integer = 0 To j - 1
                Me.DetailsDataGridView.Rows(i).Cells(12).Selected = True
                Me.DetailsDataGridView.Rows(i).Cells(12).Value = v_Value
                ' Committing after each row keeps every line's value in the bound data.
                Me.DetailsBindingSource.EndEdit()
            Next
            vp_InputHasChgCell = True
            ' After the flag is restored, p_SetApplyMast is called once for the whole batch of
            ' rows.
            p_SetApplyMast()
        End If
    End Sub

#End Region

End Class
