Imports System.Data.SqlClient
Imports System.Drawing.Printing

Partial Public Class OrderEntry
    Inherits System.Windows.Forms.Form

#Region "  SubUpdatecust  "
    ''' <summary>
    ''' Posts each order named in slots 50 to 99 of vp_DeletedCodes: it adds the order subtotal to
    ''' the customer's sales column for the ship-date period, hands the invoice to SubUpdateInvInvty
    ''' and queues up to four nonzero shipping charges as inventory item updates. A second pass
    ''' applies open payments to the customers' prior balances.
    ''' </summary>
    Private Sub SubUpdateCust()

        'This procedure updates invty
        'when shipping and handling are used

        Dim TableCust217 As DataTable = CustomerDataSet.Billing
        Dim TableMaster As DataTable = OrdersDataSet.Master
        Dim TablePayment As DataTable = OrdersDataSet.Payment

        Dim vp_CustKey As String = ""

        Dim vp_IBalance As Decimal = 0
        Dim vp_Subtotal As Decimal = 0

        'holds the current month balances
        Dim vp_CBalance As Decimal = 0.0
        Dim vp_PBalance As Decimal = 0.0
        Dim vp_Balance As Decimal = 0.0
        Dim vp_SalesCurt As Decimal = 0

        Dim vp_TypeOrder As String = ""
        Dim vp_StatCode As String = ""
        Dim vp_Period As String = ""
        Dim vp_CustNo As String = ""

        ' Starts False and gates both the balance update inside the customer match and the whole
        ' payment pass.
        Dim vp_FoundCustomer As Boolean = False

        Dim vp_WhsItem As String = ""
        Dim vp_StartQty As String = ""

        'get all of the codes to delete
        Dim i As Integer = 0
        ' An empty slot is skipped, so only filled slots are processed.
        For i = 50 To 99
            If Not ValidationUtilities.f_IsStringEmpty(vp_DeletedCodes(i)) Then
                ' Mid returns the whole string when the entry is shorter than 8 characters.
                vp_CustKey = Mid(vp_DeletedCodes(i), 1, 8)

                For Each RowOrd As DataRow In TableMaster.Rows
                    ' Reading fields of a deleted row throws DeletedRowInaccessibleException, so
                    ' deleted orders are passed over.
                    If RowOrd.RowState <> DataRowState.Deleted Then

                        If RowOrd.Item("c_invno") = vp_CustKey Then

                            '11/20/2019 Added indicator to allow final bills
                            'to be paid but keep historical bills from being paid off
                            If RowOrd.Item("c_typeorder") = "S" Or (RowOrd.Item("c_typeorder") = "R" And RowOrd.Item("c_statcode") <> "O" And RowOrd.Item("c_inhouse") = False) Then
                                'found the customer
                            Else
                                ' Only S orders, or R orders whose status is not "O" and which are
                                ' not in-house, go on to be posted; any other order stops the scan
                                ' for this key with nothing changed.
                                Exit For
                            End If

                            'we found the record then just finish looping
                            Decimal.TryParse(RowOrd.Item("c_ibal"), vp_IBalance)
                            Decimal.TryParse(RowOrd.Item("c_subtotal"), vp_Subtotal)

                            vp_TypeOrder = RowOrd.Item("c_typeorder")
                            vp_StatCode = RowOrd.Item("c_statcode")
                            vp_CustNo = RowOrd.Item("c_custno")
                            ' The period string picks one of the thirteen c_curtNN columns; a
                            ' value outside "01" to "13" matches neither Select Case, so no sales
                            ' column is read or written.
                            vp_Period = Main.f_ReturnPeriod(RowOrd.Item("c_dteship"))

                            '11/20/2018 changed find customer name to find customer
                            For Each RowCust In TableCust217.Rows
                                ' Linear scan of Billing; the first row with the same customer
                                ' number is updated and the Exit For below stops the scan.
                                If RowCust.c_custno = vp_CustNo Then
                                    Decimal.TryParse(RowCust.c_balance, vp_Balance)
                                    Decimal.TryParse(RowCust.c_cbalance, vp_CBalance)
                                    Decimal.TryParse(RowCust.c_pbalance, vp_PBalance)

                                    Select Case vp_Period
                                        Case "01"
                                            ' Read-modify-write of one period column: if c_curt03
                                            ' holds "1,200.00" and the subtotal is 150, the sum
                                            ' 1350 is written back as "1,350.00". The default
                                            ' NumberStyles.Number accepts the group separators
                                            ' that N2 writes, so the round trip holds under the
                                            ' current culture.
                                            Decimal.TryParse(RowCust.c_curt01, vp_SalesCurt)
                                        Case "02"
                                            Decimal.TryParse(RowCust.c_curt02, vp_SalesCurt)
                                        Case "03"
                                            Decimal.TryParse(RowCust.c_curt03, vp_SalesCurt)
                                        Case "04"
                                            Decimal.TryParse(RowCust.c_curt04, vp_SalesCurt)
                                        Case "05"
                                            Decimal.TryParse(RowCust.c_curt05, vp_SalesCurt)
                                        Case "06"
                                            Decimal.TryParse(RowCust.c_curt06, vp_SalesCurt)
                                        Case "07"
                                            Decimal.TryParse(RowCust.c_curt07, vp_SalesCurt)
                                        Case "08"
                                            Decimal.TryParse(RowCust.c_curt08, vp_SalesCurt)
                                        Case "09"
                                            Decimal.TryParse(RowCust.c_curt09, vp_SalesCurt)
                                        Case "10"
                                            Decimal.TryParse(RowCust.c_curt10, vp_SalesCurt)
                                        Case "11"
                                            Decimal.TryParse(RowCust.c_curt11, vp_SalesCurt)
                                        Case "12"
                                            Decimal.TryParse(RowCust.c_curt12, vp_SalesCurt)
                                        Case "13"
                                            Decimal.TryParse(RowCust.c_curt13, vp_SalesCurt)
                                    End Select

                                    ' The subtotal is added as stored, so a negative subtotal
                                    ' lowers the period's sales.
                                    vp_SalesCurt += vp_Subtotal

                                    Select Case vp_Period
                                        Case "01"
                                            RowCust.c_curt01 = vp_SalesCurt.ToString("N2")
                                        Case "02"
                                            RowCust.c_curt02 = vp_SalesCurt.ToString("N2")
                                        Case "03"
                                            RowCust.c_curt03 = vp_SalesCurt.ToString("N2")
                                        Case "04"
                                            RowCust.c_curt04 = vp_SalesCurt.ToString("N2")
                                        Case "05"
                                            RowCust.c_curt05 = vp_SalesCurt.ToString("N2")
                                        Case "06"
                                            RowCust.c_curt06 = vp_SalesCurt.ToString("N2")
                                        Case "07"
                                            RowCust.c_curt07 = vp_SalesCurt.ToString("N2")
                                        Case "08"
                                            RowCust.c_curt08 = vp_SalesCurt.ToString("N2")
                                        Case "09"
                                            RowCust.c_curt09 = vp_SalesCurt.ToString("N2")
                                        Case "10"
                                            RowCust.c_curt10 = vp_SalesCurt.ToString("N2")
                                        Case "11"
                                            RowCust.c_curt11 = vp_SalesCurt.ToString("N2")
                                        Case "12"
                                            RowCust.c_curt12 = vp_SalesCurt.ToString("N2")
                                        Case "13"
                                            RowCust.c_curt13 = vp_SalesCurt.ToString("N2")
                                    End Select

                                    If vp_FoundCustomer Then
                                        ' S orders add the invoice balance to c_balance and R
                                        ' orders add it to c_pbalance. c_cbalance is then
                                        ' recomputed as their sum, e.g. balance 100 and prior 40
                                        ' plus an R invoice of 25 gives prior 65 and combined 165.
                                        If vp_TypeOrder = "S" Then
                                            vp_Balance += vp_IBalance
                                        End If

                                        If vp_TypeOrder = "R" Then
                                            vp_PBalance += vp_IBalance
                                        End If

                                        vp_CBalance = vp_Balance + vp_PBalance

                                        RowCust.c_balance = vp_Balance.ToString("N2")
                                        RowCust.c_pbalance = vp_PBalance.ToString("N2")
                                        RowCust.c_cbalance = vp_CBalance.ToString("N2")
                                    End If

                                    ' Stamped whenever the customer row is found, even when only
                                    ' the sales column changed.
                                    RowCust.c_lstsync = Date.Now

                                    Exit For
                                End If
                            Next

                            ' Runs after the customer row is handled, with the same invoice key
                            ' and period.
                            SubUpdateInvInvty(vp_CustKey, vp_Period)

                            ' Shipping updates carry quantity -1.00 for R orders and 1.00 for all
                            ' other orders.
                            vp_StartQty = "1.00"
                            If RowOrd.Item("c_typeorder") = "R" Then
                                vp_StartQty = "-1.00"
                            End If

                            ' vp_Subtotal is reused for the shipping charge, since the order
                            ' subtotal has already been posted.
                            Decimal.TryParse(RowOrd.Item("c_ups1"), vp_Subtotal)

                            'call the subroutine that will add the item
                            vp_WhsItem = "00000000000000000" & Trim(RowOrd.Item("c_warehouse")) & "SHIPPING01"

                            ' A zero or unparseable charge queues no item update.
                            If Convert.ToDouble(vp_Subtotal) <> 0 Then
                                ' Queued with the code "AddCode", type "3", the built item code,
                                ' the period, the charge as N2 text and the signed quantity. The
                                ' same call repeats for c_ups2 to c_ups4 with SHIPPING02 to
                                ' SHIPPING04.
                                f_SetInvtItemAryUpd("AddCode", "3", vp_WhsItem, vp_Period, vp_Subtotal.ToString("N2"), vp_StartQty, "", "na", "na")
                            End If

                            Decimal.TryParse(RowOrd.Item("c_ups2"), vp_Subtotal)

                            'call the subroutine that will add the item
                            vp_WhsItem = "00000000000000000" & Trim(RowOrd.Item("c_warehouse")) & "SHIPPING02"

                            If Convert.ToDouble(vp_Subtotal) <> 0 Then
                                f_SetInvtItemAryUpd("AddCode", "3", vp_WhsItem, vp_Period, vp_Subtotal.ToString("N2"), vp_StartQty, "", "na", "na")
                            End If

                            Decimal.TryParse(RowOrd.Item("c_ups3"), vp_Subtotal)

                            'call the subroutine that will add the item
                            vp_WhsItem = "00000000000000000" & Trim(RowOrd.Item("c_warehouse")) & "SHIPPING03"

                            If Convert.ToDouble(vp_Subtotal) <> 0 Then
                                f_SetInvtItemAryUpd("AddCode", "3", vp_WhsItem, vp_Period, vp_Subtotal.ToString("N2"), vp_StartQty, "", "na", "na")
                            End If

                            Decimal.TryParse(RowOrd.Item("c_ups4"), vp_Subtotal)

                            'call the subroutine that will add the item
                            vp_WhsItem = "00000000000000000" & Trim(RowOrd.Item("c_warehouse")) & "SHIPPING04"

                            If Convert.ToDouble(vp_Subtotal) <> 0 Then
                                f_SetInvtItemAryUpd("AddCode", "3", vp_WhsItem, vp_Period, vp_Subtotal.ToString("N2"), vp_StartQty, "", "na", "na")
                            End If

                            ' After one order matches this key, the Master scan ends and the loop
                            ' moves on to the next slot.
                            Exit For
                        End If
                    End If
                Next
            End If
        Next

        '11/20/2018 Added updating the paid customers
        If vp_FoundCustomer Then

            For Each RowPayment As DataRow In TablePayment.Rows
                If RowPayment.RowState <> DataRowState.Deleted Then
                    ' The open balance is compared as text, so only the exact string "0.00" is
                    ' skipped. A blank value gets past this test but parses to 0, which leaves the
                    ' prior balance unchanged while still rewriting it and the timestamp.
                    If RowPayment.Item("c_arcode") = "P" And RowPayment.Item("c_openbal") <> "0.00" Then

                        Decimal.TryParse(RowPayment.Item("c_openbal"), vp_IBalance)

                        ' The open amount is negated so it reduces the prior balance: an open
                        ' balance of 50.00 becomes -50, and a c_pbalance of 200.00 becomes 150.00.
                        vp_IBalance = vp_IBalance * -1

                        vp_CustNo = RowPayment.Item("c_custno")

                        For Each RowCust In TableCust217.Rows
                            If RowCust.c_custno = vp_CustNo Then

                                'get the balances
                                Decimal.TryParse(RowCust.c_balance, vp_Balance)
                                Decimal.TryParse(RowCust.c_cbalance, vp_CBalance)
                                Decimal.TryParse(RowCust.c_pbalance, vp_PBalance)

                                ' c_balance is read only to recompute the combined total and is
                                ' not written back; only c_pbalance and c_cbalance change.
                                vp_PBalance += vp_IBalance

                                'next create a new Balance
                                vp_CBalance = vp_Balance + vp_PBalance

                                RowCust.c_lstsync = Date.Now
                                RowCust.c_pbalance = vp_PBalance.ToString("N2")

                                RowCust.c_cbalance = vp_CBalance.ToString("N2")

                                ' Only the first matching customer row receives the payment.
                                Exit For
                            End If
                        Next
                    End If
                End If
            Next
        End If
    End Sub
#End Region

End Class
