Option Strict Off
Option Explicit On

Imports System.Data.SqlClient
Imports Microsoft.VisualBasic.PowerPacks
Partial Public Class EditOrders
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Adds each live kit detail line of invoice ThisInvNo into the inventory period totals. Value
    ''' and quantity are parsed, the sum is computed in Decimal, and the result is written back as
    ''' N2 text. ThisPeriod must be "01" to "13" to match a column pair. For any other value,
    ''' neither Select matches and only c_lstsync is stamped.
    ''' </summary>
    Private Sub SubUpdateKitsInvty(ByVal ThisInvNo As String, ByVal ThisPeriod As String)

        Dim KitDetTbl As DataTable = OrdersDataSet.DetailKit
        Dim InvtTbl As DataTable = InventoryDataSet.Inventory
        Dim WorkInvtKeyID As String = ""
        Dim WorkSubtotal As Decimal = 0
        Dim WorkCurrVal As Decimal = 0
        Dim WorkCurrQty As Decimal = 0
        Dim WorkAlocQty As Decimal = 0

        ' Rows marked Deleted are skipped because reading their current values would throw. Lines
        ' belonging to other invoices in the same table are ignored.
        For Each rowDet As DataRow In KitDetTbl.Rows
            If rowDet.RowState <> DataRowState.Deleted Then
                If rowDet.Item("c_invno") = ThisInvNo Then
                    WorkInvtKeyID = rowDet.Item("c_invtkeyid")
                    ' Decimal.TryParse leaves 0 when the text does not parse, so a blank subtotal
                    ' or allocation adds nothing rather than failing.
                    Decimal.TryParse(rowDet.Item("c_subtotal"), WorkSubtotal)
                    Decimal.TryParse(rowDet.Item("c_aloc"), WorkAlocQty)
                    ' Lines of class Misc count their shipped quantity instead of the allocated
                    ' quantity. The value parsed from c_aloc just above is replaced.
                    If Trim(rowDet.Item("c_class")) = "Misc" Then
                        Decimal.TryParse(rowDet.Item("c_qtyship"), WorkAlocQty)
                    End If

                    ' Queues the same key, period, value and quantity through f_SetInvtItemAryUpd
                    ' with code "3" before the matching inventory row is searched for.
                    f_SetInvtItemAryUpd("AddCode", "3",
                                            WorkInvtKeyID,
                                            ThisPeriod,
                                            WorkSubtotal.ToString("N2"),
                                            WorkAlocQty.ToString("N2"),
                                            "",
                                            "na",
                                            "na")

                    ' rowInvt is typed Object, so with Option Strict Off the c_curtNN members are
                    ' resolved late, at run time. A linear scan finds the row whose c_keyid equals
                    ' the kit line's key.
                    For Each rowInvt As Object In InvtTbl.Rows
                        If rowInvt.c_keyid = WorkInvtKeyID Then
                            Select Case ThisPeriod
                                Case "01"
                                    Decimal.TryParse(rowInvt.c_curt01, WorkCurrVal)
                                    Decimal.TryParse(rowInvt.c_curtq01, WorkCurrQty)
                                Case "02"
                                    Decimal.TryParse(rowInvt.c_curt02, WorkCurrVal)
                                    Decimal.TryParse(rowInvt.c_curtq02, WorkCurrQty)
                                Case "03"
                                    Decimal.TryParse(rowInvt.c_curt03, WorkCurrVal)
                                    Decimal.TryParse(rowInvt.c_curtq03, WorkCurrQty)
                                Case "04"
                                    Decimal.TryParse(rowInvt.c_curt04, WorkCurrVal)
                                    Decimal.TryParse(rowInvt.c_curtq04, WorkCurrQty)
                                Case "05"
                                    Decimal.TryParse(rowInvt.c_curt05, WorkCurrVal)
                                    Decimal.TryParse(rowInvt.c_curtq05, WorkCurrQty)
                                Case "06"
                                    Decimal.TryParse(rowInvt.c_curt06, WorkCurrVal)
                                    Decimal.TryParse(rowInvt.c_curtq06, WorkCurrQty)
                                Case "07"
                                    Decimal.TryParse(rowInvt.c_curt07, WorkCurrVal)
                                    Decimal.TryParse(rowInvt.c_curtq07, WorkCurrQty)
                                Case "08"
                                    Decimal.TryParse(rowInvt.c_curt08, WorkCurrVal)
                                    Decimal.TryParse(rowInvt.c_curtq08, WorkCurrQty)
                                Case "09"
                                    Decimal.TryParse(rowInvt.c_curt09, WorkCurrVal)
                                    Decimal.TryParse(rowInvt.c_curtq09, WorkCurrQty)
                                Case "10"
                                    Decimal.TryParse(rowInvt.c_curt10, WorkCurrVal)
                                    Decimal.TryParse(rowInvt.c_curtq10, WorkCurrQty)
                                Case "11"
                                    Decimal.TryParse(rowInvt.c_curt11, WorkCurrVal)
                                    Decimal.TryParse(rowInvt.c_curtq11, WorkCurrQty)
                                Case "12"
                                    Decimal.TryParse(rowInvt.c_curt12, WorkCurrVal)
                                    Decimal.TryParse(rowInvt.c_curtq12, WorkCurrQty)
                                Case "13"
                                    Decimal.TryParse(rowInvt.c_curt13, WorkCurrVal)
                                    Decimal.TryParse(rowInvt.c_curtq13, WorkCurrQty)
                            End Select
                            WorkCurrVal += WorkSubtotal
                            WorkCurrQty += WorkAlocQty
                            Select Case ThisPeriod
                                Case "01"
                                    rowInvt.c_curt01 = WorkCurrVal.ToString("N2")
                                    rowInvt.c_curtq01 = WorkCurrQty.ToString("N2")
                                Case "02"
                                    rowInvt.c_curt02 = WorkCurrVal.ToString("N2")
                                    rowInvt.c_curtq02 = WorkCurrQty.ToString("N2")
                                Case "03"
                                    rowInvt.c_curt03 = WorkCurrVal.ToString("N2")
                                    rowInvt.c_curtq03 = WorkCurrQty.ToString("N2")
                                Case "04"
                                    rowInvt.c_curt04 = WorkCurrVal.ToString("N2")
                                    rowInvt.c_curtq04 = WorkCurrQty.ToString("N2")
                                Case "05"
                                    rowInvt.c_curt05 = WorkCurrVal.ToString("N2")
                                    rowInvt.c_curtq05 = WorkCurrQty.ToString("N2")
                                Case "06"
                                    rowInvt.c_curt06 = WorkCurrVal.ToString("N2")
                                    rowInvt.c_curtq06 = WorkCurrQty.ToString("N2")
                                Case "07"
                                    rowInvt.c_curt07 = WorkCurrVal.ToString("N2")
                                    rowInvt.c_curtq07 = WorkCurrQty.ToString("N2")
                                Case "08"
                                    rowInvt.c_curt08 = WorkCurrVal.ToString("N2")
                                    rowInvt.c_curtq08 = WorkCurrQty.ToString("N2")
                                Case "09"
                                    rowInvt.c_curt09 = WorkCurrVal.ToString("N2")
                                    rowInvt.c_curtq09 = WorkCurrQty.ToString("N2")
                                Case "10"
                                    rowInvt.c_curt10 = WorkCurrVal.ToString("N2")
                                    rowInvt.c_curtq10 = WorkCurrQty.ToString("N2")
                                Case "11"
                                    rowInvt.c_curt11 = WorkCurrVal.ToString("N2")
                                    rowInvt.c_curtq11 = WorkCurrQty.ToString("N2")
                                Case "12"
                                    rowInvt.c_curt12 = WorkCurrVal.ToString("N2")
                                    rowInvt.c_curtq12 = WorkCurrQty.ToString("N2")
                                Case "13"
                                    rowInvt.c_curt13 = WorkCurrVal.ToString("N2")
                                    rowInvt.c_curtq13 = WorkCurrQty.ToString("N2")
                            End Select

                            ' Stamps the row with the local time of the update, whatever the
                            ' period.
                            rowInvt.c_lstsync = DateTime.Now

                            'update detail invty totals
                            f_SetInvtItemAryUpd("AddCode", "3",
                                                    WorkInvtKeyID,
                                                    ThisPeriod,
                                                    WorkSubtotal.ToString("N2"),
                                                    WorkAlocQty.ToString("N2"),
                                                    "",
                                                    "na",
                                                    "na")
                            'only one item per invtkeyid; exit for
                            Exit For
                        End If
                    Next
                End If
            End If
        Next
    End Sub

    ''' <summary>
    ''' Recalculates the current row after a user edit and flags the form so totals and Apply are
    ''' refreshed.
    ''' </summary>
    Private Sub DetailsDataGridView_CellValueChanged(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs)

        ' vp_InputHasChg is false until input is allowed; edits arriving before then are ignored.
        If vp_InputHasChg = False Then
            Exit Sub
        End If

        If vp_InputHasChgCell = False Then
            Exit Sub
        End If

        ' The flag is cleared while AnyCellUpdate writes cells 1, 2, 9, 13, 14 and 24. Any
        ' CellValueChanged those writes raise then stops at the check above instead of recursing.
        ' The flag is restored afterwards.
        vp_InputHasChgCell = False
        AnyCellUpdate()
        vp_IsApplyOn = True
        vp_UpdTotals = True
        vp_InputHasChgCell = True
    End Sub

    ''' <summary>
    ''' Recomputes quantity shipped, subtotal, waste total and shipping charge for
    ''' DetailsDataGridView.CurrentRow from cells read by fixed position. Reordering the grid
    ''' columns would change what every index refers to.
    ''' </summary>
    Private Sub AnyCellUpdate()

        Dim v_WasteTot As Decimal = 0
        Dim v_QtyTotal As Decimal = 0
        Dim v_CrtTotal As Decimal = 0
        Dim v_ShipCharge As Decimal = 0
        Dim v_QtyWasT As Decimal = 0
        Dim v_QtyShip As Decimal = 0
        Dim v_UnitPric As Decimal = 0
        Dim v_SubTotal As Decimal = 0
        Dim v_ShipSubtot As Decimal = 0
        Dim v_ShipTotPric As Decimal = 0
        Dim v_keyWaste As Decimal = 0

        Dim v_ItemC_waste As String = ""
        Dim v_ItemKey As String = ""

        'fields changed into memory variables for deduction of sub total
        Decimal.TryParse(DetailsDataGridView.CurrentRow.Cells(0).Value, v_QtyTotal)     'c_qty00 - Qty ordd
        Decimal.TryParse(DetailsDataGridView.CurrentRow.Cells(1).Value, v_QtyWasT)    'c_qty01 - qty ship                  
        Decimal.TryParse(DetailsDataGridView.CurrentRow.Cells(2).Value, v_CrtTotal)    'c_qty02 - qty back order
        Decimal.TryParse(DetailsDataGridView.CurrentRow.Cells(9).Value, v_WasteTot)      'c_wast00 - qty updated in grid May be adj by chop/join (repeated here; generated field)
        Decimal.TryParse(DetailsDataGridView.CurrentRow.Cells(13).Value, v_ShipSubtot)
        Decimal.TryParse(DetailsDataGridView.CurrentRow.Cells(14).Value, v_SubTotal)     'c_subtotal - qty/unit sub-total
        Decimal.TryParse(DetailsDataGridView.CurrentRow.Cells(15).Value, v_QtyShip)     'c_qtyship - generated field
        Decimal.TryParse(DetailsDataGridView.CurrentRow.Cells(17).Value, v_UnitPric)      'c_unitprice - unit price
        v_ItemKey = Trim(DetailsDataGridView.CurrentRow.Cells(18).Value)                'c_invtkeyid
        v_ItemC_waste = Trim(DetailsDataGridView.CurrentRow.Cells(19).Value)            'c_itwast

        'get shipping charges
        Decimal.TryParse(ShipC_subtotalTextBox.Text, v_ShipCharge)
        ' The unit shipping price comes from the header's ShipC_totpriceTextBox, not from the
        ' line.
        Decimal.TryParse(ShipC_totpriceTextBox.Text, v_ShipTotPric)

        ' The message is prepared up front but only shown when the shipped quantity is negative.
        DeclareSystemVar.v_Msg = "Invalid Value - You must enter a positive value..."

        ' A negative quantity shipped is reported and then replaced by the quantity ordered from
        ' cell 0, so the subtotal below never uses a negative quantity.
        If v_QtyWasT < 0 Then
            DeclareSystemVar.v_MsgIcon = 3
            Main.p_GetOkOnly()
            v_QtyWasT = v_QtyTotal
        End If

        'Compute SubTotal
        v_SubTotal = v_QtyWasT * v_QtyShip * v_UnitPric


        ' Square items price per unit of c_qtyship rather than multiplying by it. With price 10,
        ' c_qtyship 4 and quantity 2, the default gives 2*4*10 = 80 while Square gives (10/4)*2 =
        ' 5. The c_qtyship > 0 test keeps the division from dividing by zero.
        If v_ItemC_waste = "Square" And v_QtyShip > 0 Then
            v_SubTotal = (v_UnitPric / v_QtyShip) * v_QtyWasT
        End If

        v_ShipSubtot = v_SubTotal

        ' A selected waste cell means the user typed the waste value, so it is kept instead of
        ' being derived from the subtotal.
        If DetailsDataGridView.CurrentRow.Cells(9).Selected Then
            'user updated qty ship/ value
            If v_WasteTot < 0 Then
                v_WasteTot = (v_WasteTot * -1)
            End If
            ' For order type "R" with a positive unit price, the entered waste is stored with its
            ' sign flipped, so 5 becomes -5.
            If C_typeorderTextBox.Text = "R" And v_UnitPric > 0 Then
                v_WasteTot = (v_WasteTot * -1)
            End If

        Else
            'subot by default updated as per waste - no new qty entered in Qty Ship
            v_WasteTot = v_SubTotal
            ' Only Chop and Join mouldings on orders other than type "R" get the inventory waste
            ' factor added.
            If (v_ItemC_waste = "Chop" Or v_ItemC_waste = "Join") And C_typeorderTextBox.Text <> "R" Then

                'adjust qty ship with invtwaste per 
                'fetch record for val invt fr inventory table
                InventoryTableAdapter.FillByKeyID(Me.InventoryDataSet.Inventory, v_ItemKey)
                InventoryBindingSource.Position = InventoryBindingSource.Find("c_keyid", v_ItemKey)

                ' The waste factor is applied only when the bound key text box really shows this
                ' line's key, so a failed lookup leaves the waste total equal to the subtotal.
                If ItemC_keyidTextBox.Text = v_ItemKey Then

                    Decimal.TryParse(ItemC_wasteTextBox.Text, v_keyWaste)

                    ' The factor is a fraction of the subtotal: subtotal 100 with factor 0.1 gives
                    ' 100 + 10 = 110. A zero or negative factor adds nothing.
                    If v_keyWaste > 0 Then

                        Dim v_Waste As Decimal = (v_WasteTot * v_keyWaste)
                        v_WasteTot = v_WasteTot + v_Waste

                    End If
                End If
            End If
        End If

        ' Shipping charge is quantity shipped times the header shipping price, e.g. 3 * 2.50 =
        ' 7.50. It is written to cell 24 only when the quantity-shipped cell is the selected one.
        v_ShipCharge = v_QtyWasT * v_ShipTotPric

        If DetailsDataGridView.CurrentRow.Cells(1).Selected Then
            DetailsDataGridView.CurrentRow.Cells(24).Value = v_ShipCharge
        End If

        ' Type "R" orders keep no back-order quantity, so cell 2 is forced to 0 before the row is
        ' written back.
        If C_typeorderTextBox.Text = "R" Then
            v_CrtTotal = 0
            DetailsDataGridView.CurrentRow.Cells(2).Value = v_CrtTotal
        End If
        DetailsDataGridView.CurrentRow.Cells(1).Value = v_QtyWasT  'c_qty01 - qty ship
        DetailsDataGridView.CurrentRow.Cells(9).Value = v_WasteTot
        DetailsDataGridView.CurrentRow.Cells(13).Value = v_ShipSubtot
        DetailsDataGridView.CurrentRow.Cells(14).Value = v_SubTotal

        ' When shipped plus back-ordered equals the ordered quantity, for example 6 + 4 = 10, cell
        ' 3 is reset to 0.
        If v_QtyWasT + v_CrtTotal = v_QtyTotal Then
            DetailsDataGridView.CurrentRow.Cells(3).Value = 0
        End If

        ' Commits the cell writes to the bound Details row so later totals and saves see them.
        DetailsBindingSource.EndEdit()

    End Sub

    ''' <summary>
    ''' Maintains a list of back-ordered invoice numbers in slots 500 to 599 of vp_DeletedCodes. The
    ''' array must already be allocated that large. "Empty" clears the slots, "AddCode" adds the
    ''' invoice number in C_invnoTextBox, and any other argument does nothing.
    ''' </summary>
    Private Sub f_SetUpBackOrd(ByVal v_SetID As String)
        Dim v_Ctrl As Integer = 0
        If v_SetID = "Empty" Then
            For v_Ctrl = 500 To 599
                vp_DeletedCodes(v_Ctrl) = ""
            Next v_Ctrl
        ElseIf v_SetID = "AddCode" Then
            Dim v_ePass As Boolean = True
            ' A duplicate check compares the first eight characters of each used slot with the
            ' invoice number, so one invoice is listed only once.
            For v_Ctrl = 500 To 599
                If Not ValidationUtilities.f_IsStringEmpty(vp_DeletedCodes(v_Ctrl)) Then
                    If Mid(vp_DeletedCodes(v_Ctrl), 1, 8) = C_invnoTextBox.Text Then
                        v_ePass = False
                        Exit For
                    End If
                End If
            Next v_Ctrl

            If v_ePass = True Then
                ' The number goes into the first empty slot. When all 100 slots are used, it is
                ' silently not added.
                For v_Ctrl = 500 To 599
                    If ValidationUtilities.f_IsStringEmpty(vp_DeletedCodes(v_Ctrl)) Then
                        vp_DeletedCodes(v_Ctrl) = Trim(C_invnoTextBox.Text)
                        Exit For
                    End If
                Next v_Ctrl
            End If
        End If
    End Sub

    ''' <summary>
    ''' Sets the load-out cell (cell 12) of every grid row to 1 when the box is checked and 0
    ''' otherwise.
    ''' </summary>
    Private Sub m_LoadOutCheckBox_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles m_LoadOutCheckBox.Click
        'EVENT PRCEDURE

        Dim v_Cnt As Integer = 0
        Dim v_DetRCnt As Integer = DetailsDataGridView.RowCount
        Dim v_LoadOut As Int16 = 0

        ' Clicks made before input is enabled change nothing.
        If vp_InputHasChg = False Then
            Exit Sub
        End If

        ' The per-cell recalculation is suppressed while every row is written, then turned back
        ' on.
        vp_InputHasChgCell = False

        If (m_LoadOutCheckBox.CheckState = CheckState.Checked) Then
            v_LoadOut = 1
        End If

        For v_Cnt = 0 To v_DetRCnt - 1
            DetailsDataGridView.Rows(v_Cnt).Cells(12).Selected = True
            DetailsDataGridView.Rows(v_Cnt).Cells(12).Value = v_LoadOut
            ' Each row is committed to the binding source as it is changed.
            DetailsBindingSource.EndEdit()
        Next v_Cnt

        vp_InputHasChgCell = True


        ' After all rows are marked, p_SetApplyMast is called once.
        p_SetApplyMast()
    End Sub

    ''' <summary>
    ''' Pads the typed order number to eight characters before search is allowed.
    ''' </summary>
    Private Sub m_GetNextPanelOrdNo_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles m_GetNextPanelOrdNo.Validated

        Dim v_StrLen As Int16 = 0

        ' Search stays disabled while the box is empty, so only a formatted number can be
        ' searched.
        m_GetNextSearch.Enabled = False

        If ValidationUtilities.f_IsStringEmpty(m_GetNextPanelOrdNo.Text) Then
            m_GetNextPanelOrdNo.Text = ""
            Exit Sub
        End If

        Dim v_OrdNoRH As String = Trim(m_GetNextPanelOrdNo.Text)
        ' Seven zeros are prefixed, and Mid then keeps the rightmost eight characters: "123"
        ' becomes "0000000123", and Mid from 3 gives "00000123". Input longer than eight
        ' characters loses its leftmost digits: "123456789" gives "23456789".
        v_OrdNoRH = "0000000" & v_OrdNoRH

        v_StrLen = Len(v_OrdNoRH)
        m_GetNextPanelOrdNo.Text = Mid(v_OrdNoRH, v_StrLen - 7, 8)

        m_GetNextPanelOrdNo.Refresh()
        m_GetNextSearch.Enabled = True

        ' Focus moves to the search button so Enter runs the search straight away.
        m_GetNextSearch.Focus()
    End Sub

    ''' <summary>
    ''' Clears the web-order and confirm-order flags and sets m_DataTablesUpd before TrdLoadTables
    ''' runs. The flags and the string are set first so TrdLoadTables starts from that state.
    ''' </summary>
    Private Sub m_GetNextSearch_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles m_GetNextSearch.Click

        m_WebOrdersExist = False
        vp_CreateConfirmOrder = False

        m_DataTablesUpd = "123456789012TL"
        TrdLoadTables()

    End Sub

    ''' <summary>
    ''' Prints the queued orders through SubPrtOrders, then clears the not-printed flag.
    ''' </summary>
    Private Sub m_GetNextPrtQueue_Click(sender As Object, e As EventArgs)

        SubPrtOrders()

        vp_HasNotPrintedQue = False

    End Sub

End Class
