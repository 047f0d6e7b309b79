Partial Public Class ShipOrders
    Inherits System.Windows.Forms.Form

#Region " SubUpdateCust "
    ''' <summary>
    ''' Walks the deleted-code slots and finds each order's Master row. For qualifying orders it
    ''' adds the subtotal back into the customer's Billing total for the ship-date period, calls
    ''' SubUpdateInvInvty, and posts each nonzero shipping charge through f_SetInvtItemAryUpd. All
    ''' changes stay in the in-memory Billing and Master tables; nothing here saves them.
    ''' </summary>
    Private Sub SubUpdateCust()
        ' Billing is loaded only for the customer number in C_custnoTextBox. An order whose
        ' c_custno has no Billing row gets no billing change, but it still gets its inventory and
        ' shipping postings below.
        BillingTableAdapter.FillByCustNo(CustomerDataSet.Billing, C_custnoTextBox.Text)
        Dim i_BillingTable As DataTable = CustomerDataSet.Billing
        Dim MasterDivTable As DataTable = OrdersDataSet.Master
        Dim PaymentDivTable As DataTable = OrdersDataSet.Payment
        Dim vl_Str01 As String = ""
        Dim vl_totvalue As Decimal = 0
        Dim vl_temp As Decimal = 0
        Dim vl_tempBalance As Decimal = 0
        Dim vl_tempCurBal As Decimal = 0
        Dim vl_tempCurAmt As Decimal = 0
        Dim vl_tempPBalance As Decimal = 0
        Dim vl_Str02 As String = ""
        Dim vl_controlnoA As String = ""
        Dim vl_Str06 As String = ""
        Dim vl_reverse_trans As Boolean = False
        Dim vl_xInventory As String = ""
        Dim i As Integer = 0

        ' Only the upper half of the code array is scanned. Empty slots are skipped.
        For i = 50 To 99
            If Not ValidationUtilities.f_IsStringEmpty(vp_DeletedCodes(i)) Then
                ' Mid is 1-based, so a code such as "A1234567X" yields the invoice key "A1234567".
                vl_Str01 = Mid(vp_DeletedCodes(i), 1, 8)
                For Each SelectedRow As DataRow In MasterDivTable.Rows
                    ' Rows marked Deleted throw when their fields are read, so they are passed
                    ' over.
                    If SelectedRow.RowState <> DataRowState.Deleted Then
                        If SelectedRow("c_invno") = vl_Str01 Then
                            ' An "S" order always qualifies. An "R" order qualifies only if its
                            ' status is not "O" and c_inhouse is False. For example, R with status
                            ' "C" and not in-house qualifies, while R with status "O" is skipped.
                            If SelectedRow("c_typeorder") = "S" Or ((SelectedRow("c_typeorder") = "R" And SelectedRow("c_statcode") <> "O") And SelectedRow("c_inhouse") = False) Then
                                ' A failed parse sets the target to 0. So a non-numeric c_ibal or
                                ' c_subtotal adds nothing rather than raising an error.
                                Decimal.TryParse(SelectedRow("c_ibal"), vl_temp)
                                Decimal.TryParse(SelectedRow("c_subtotal"), vl_totvalue)
                                vl_Str02 = SelectedRow("c_typeorder")
                                Dim vl_Str04 As String = SelectedRow("c_statcode")
                                vl_controlnoA = SelectedRow("c_custno")

                                'Get period
                                Dim vl_DTeSHIP As Date = SelectedRow("c_dteship")
                                ' The period string picks one of the thirteen c_curtNN columns.
                                ' Any value other than "01" to "13" matches no case below, so no
                                ' period column is written for that order.
                                Dim vl_Period As String = Main.f_ReturnPeriod(vl_DTeSHIP)
                                SelectedRow("c_dteship") = vl_DTeSHIP
                                vl_Str06 = vl_Period

                                ' The rows are typed as Object, so the c_ fields are bound late at
                                ' run time by name.
                                For Each DRwwBill As Object In i_BillingTable.Rows
                                    ' Only the first Billing row with the order's customer number
                                    ' is changed, because of the Exit For further down.
                                    If DRwwBill.c_custno = vl_controlnoA Then
                                        ' These balances are read on every match but are only used
                                        ' inside the vl_reverse_trans branch.
                                        Decimal.TryParse(DRwwBill.c_balance, vl_tempBalance)
                                        Decimal.TryParse(DRwwBill.c_cbalance, vl_tempCurBal)
                                        Decimal.TryParse(DRwwBill.c_pbalance, vl_tempPBalance)

                                        Select Case vl_Str06
                                            Case "01"
                                                Decimal.TryParse(DRwwBill.c_curt01, vl_tempCurAmt)
                                            Case "02"
                                                Decimal.TryParse(DRwwBill.c_curt02, vl_tempCurAmt)
                                            Case "03"
                                                Decimal.TryParse(DRwwBill.c_curt03, vl_tempCurAmt)
                                            Case "04"
                                                Decimal.TryParse(DRwwBill.c_curt04, vl_tempCurAmt)
                                            Case "05"
                                                Decimal.TryParse(DRwwBill.c_curt05, vl_tempCurAmt)
                                            Case "06"
                                                Decimal.TryParse(DRwwBill.c_curt06, vl_tempCurAmt)
                                            Case "07"
                                                Decimal.TryParse(DRwwBill.c_curt07, vl_tempCurAmt)
                                            Case "08"
                                                Decimal.TryParse(DRwwBill.c_curt08, vl_tempCurAmt)
                                            Case "09"
                                                Decimal.TryParse(DRwwBill.c_curt09, vl_tempCurAmt)
                                            Case "10"
                                                Decimal.TryParse(DRwwBill.c_curt10, vl_tempCurAmt)
                                            Case "11"
                                                Decimal.TryParse(DRwwBill.c_curt11, vl_tempCurAmt)
                                            Case "12"
                                                Decimal.TryParse(DRwwBill.c_curt12, vl_tempCurAmt)
                                            Case "13"
                                                Decimal.TryParse(DRwwBill.c_curt13, vl_tempCurAmt)
                                        End Select
                                        ' Worked example: c_curt03 holds "1,250.00" and the
                                        ' subtotal is 100.00, giving 1350.00. That is stored back
                                        ' as "1,350.00". TryParse accepts the group separators
                                        ' that N2 writes, as long as the culture does not change
                                        ' in between.
                                        vl_tempCurAmt += vl_totvalue
                                        'move the values back to DataRow
                                        Select Case vl_Str06
                                            Case "01"
                                                DRwwBill.c_curt01 = vl_tempCurAmt.ToString("N2")
                                            Case "02"
                                                DRwwBill.c_curt02 = vl_tempCurAmt.ToString("N2")
                                            Case "03"
                                                DRwwBill.c_curt03 = vl_tempCurAmt.ToString("N2")
                                            Case "04"
                                                DRwwBill.c_curt04 = vl_tempCurAmt.ToString("N2")
                                            Case "05"
                                                DRwwBill.c_curt05 = vl_tempCurAmt.ToString("N2")
                                            Case "06"
                                                DRwwBill.c_curt06 = vl_tempCurAmt.ToString("N2")
                                            Case "07"
                                                DRwwBill.c_curt07 = vl_tempCurAmt.ToString("N2")
                                            Case "08"
                                                DRwwBill.c_curt08 = vl_tempCurAmt.ToString("N2")
                                            Case "09"
                                                DRwwBill.c_curt09 = vl_tempCurAmt.ToString("N2")
                                            Case "10"
                                                DRwwBill.c_curt10 = vl_tempCurAmt.ToString("N2")
                                            Case "11"
                                                DRwwBill.c_curt11 = vl_tempCurAmt.ToString("N2")
                                            Case "12"
                                                DRwwBill.c_curt12 = vl_tempCurAmt.ToString("N2")
                                            Case "13"
                                                DRwwBill.c_curt13 = vl_tempCurAmt.ToString("N2")
                                        End Select
                                        ' When the flag is set, an "S" order's c_ibal is added to
                                        ' c_balance and an "R" order's to c_pbalance. c_cbalance
                                        ' is then recomputed as their sum, not adjusted by the
                                        ' amount.
                                        If vl_reverse_trans = True Then
                                            If vl_Str02 = "S" Then
                                                vl_tempBalance += vl_temp
                                            End If
                                            If vl_Str02 = "R" Then
                                                vl_tempPBalance += vl_temp
                                            End If
                                            vl_tempCurBal = vl_tempBalance + vl_tempPBalance
                                            DRwwBill.c_balance = vl_tempBalance.ToString("N2")
                                            DRwwBill.c_pbalance = vl_tempPBalance.ToString("N2")
                                            DRwwBill.c_cbalance = vl_tempCurBal.ToString("N2")
                                        End If
                                        ' The sync time is stamped whenever a Billing row matched,
                                        ' even if the period matched no column.
                                        DRwwBill.c_lstsync = DateTime.Now
                                        Exit For
                                    End If
                                Next
                                ' This call happens once per qualifying order, with the invoice
                                ' key and period, whether or not a Billing row was found.
                                SubUpdateInvInvty(vl_Str01, vl_Str06)

                                ' vl_totvalue is reused here and the subtotal is no longer needed.
                                ' Each of the four c_upsN charges is parsed in turn.
                                Decimal.TryParse(SelectedRow("c_ups1"), vl_totvalue)
                                ' The inventory code is the zero prefix, then the trimmed
                                ' warehouse, then "SHIPPING" and the charge number. A warehouse of
                                ' " W1 " gives "00000000000000000W1SHIPPING01".
                                vl_xInventory = "00000000000000000" & Trim(SelectedRow("c_warehouse")) & "SHIPPING01"
                                ' Zero charges, including ones that failed to parse, are not
                                ' posted at all.
                                If Convert.ToDouble(vl_totvalue) <> 0 Then
                                    ' The amount goes in as an N2 string together with the order's
                                    ' period, so charges land in the same period as the billing
                                    ' change.
                                    f_SetInvtItemAryUpd("AddCode", "3", vl_xInventory, vl_Str06, vl_totvalue.ToString("N2"), "1.00", "", "na", "na")
                                End If

                                Decimal.TryParse(SelectedRow("c_ups2"), vl_totvalue)
                                vl_xInventory = "00000000000000000" & Trim(SelectedRow("c_warehouse")) & "SHIPPING02"
                                If Convert.ToDouble(vl_totvalue) <> 0 Then
                                    f_SetInvtItemAryUpd("AddCode", "3", vl_xInventory, vl_Str06, vl_totvalue.ToString("N2"), "1.00", "", "na", "na")
                                End If

                                Decimal.TryParse(SelectedRow("c_ups3"), vl_totvalue)
                                vl_xInventory = "00000000000000000" & Trim(SelectedRow("c_warehouse")) & "SHIPPING03"
                                If Convert.ToDouble(vl_totvalue) <> 0 Then
                                    f_SetInvtItemAryUpd("AddCode", "3", vl_xInventory, vl_Str06, vl_totvalue.ToString("N2"), "1.00", "", "na", "na")
                                End If

                                Decimal.TryParse(SelectedRow("c_ups4"), vl_totvalue)
                                vl_xInventory = "00000000000000000" & Trim(SelectedRow("c_warehouse")) & "SHIPPING04"
                                If Convert.ToDouble(vl_totvalue) <> 0 Then
                                    f_SetInvtItemAryUpd("AddCode", "3", vl_xInventory, vl_Str06, vl_totvalue.ToString("N2"), "1.00", "", "na", "na")
                                End If
                            End If
                            ' The scan stops at the first non-deleted row whose invoice matches,
                            ' even if that row did not qualify. Later rows with the same invoice
                            ' number are never examined.
                            Exit For
                        End If
                    End If
                Next
            End If
        Next i

        ' This block runs only under the same flag as the balance branch above, after all deleted
        ' orders have been processed.
        If vl_reverse_trans = True Then
            'set criterea in PaymentDiv
            For Each SelectedRow As DataRow In PaymentDivTable.Rows
                If SelectedRow.RowState <> DataRowState.Deleted Then
                    ' The open balance is compared as text. Only the exact string "0.00" is
                    ' excluded, and other zero spellings parse to 0 and add nothing.
                    If SelectedRow("c_arcode") = "P" And SelectedRow("c_openbal") <> "0.00" Then
                        Decimal.TryParse(SelectedRow("c_openbal"), vl_temp)
                        ' The open payment balance is negated before it is added to c_pbalance.
                        ' For example, c_openbal "25.00" with c_balance 100 and c_pbalance 40
                        ' gives c_pbalance 15 and c_cbalance 115.
                        vl_temp = vl_temp * -1
                        vl_controlnoA = SelectedRow("c_custno")
                        'now set the controlnoA in AR
                        For Each DRwwBill As Object In i_BillingTable.Rows
                            ' As in the order loop, only the first Billing row with a matching
                            ' customer number is updated.
                            If DRwwBill.c_custno = vl_controlnoA Then
                                Decimal.TryParse(DRwwBill.c_balance, vl_tempBalance)
                                Decimal.TryParse(DRwwBill.c_cbalance, vl_tempCurBal)
                                Decimal.TryParse(DRwwBill.c_pbalance, vl_tempPBalance)
                                vl_tempPBalance += vl_temp
                                ' c_balance itself is left unchanged here. Only the prior balance
                                ' and the combined current balance change.
                                vl_tempCurBal = vl_tempBalance + vl_tempPBalance
                                DRwwBill.c_lstsync = DateTime.Now
                                DRwwBill.c_pbalance = vl_tempPBalance.ToString("N2")
                                DRwwBill.c_cbalance = vl_tempCurBal.ToString("N2")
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
