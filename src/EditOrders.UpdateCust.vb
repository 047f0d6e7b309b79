Partial Public Class EditOrders
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' For each deleted code it finds the matching live Master row, adds that order's subtotal to
    ''' one period total on the customer's Billing row, and calls SubUpdateInvInvty; a second pass
    ''' over Payment runs afterwards under the same flag as the balance changes.
    ''' </summary>
    Private Sub SubUpdateCust()

        Dim l_orderno As String = ""
        Dim l_blno As Decimal = 0
        Dim l_custno As String = ""
        Dim l_period As String = ""
        Dim l_blcurr As Decimal = 0
        Dim l_cblcurr As Decimal = 0
        Dim l_pblcurr As Decimal = 0
        Dim l_amount As Decimal = 0
        Dim l_typeorder As String = ""
        Dim l_statcode As String = ""
        Dim l_invty As Decimal = 0
        ' Both balance-adjustment blocks depend on this flag, which starts False here.
        Dim l_blfwded As Boolean = False

        ' Billing is refilled from this customer's key first, so the loops below only see that
        ' customer's rows.
        Me.BillingTableAdapter.FillByCustNo(Me.CustomerDataSet.Billing, _
               C_custnoTextBox.Text)

        ' These are references to the dataset tables themselves, so writes through l_dataRow
        ' change the rows held in CustomerDataSet.
        Dim l_BillingTable As DataTable = Me.CustomerDataSet.Billing
        Dim l_MasterTable As DataTable = Me.OrdersDataSet.Master
        Dim l_PaymentTable As DataTable = Me.OrdersDataSet.Payment

        For l_TabIx As Integer = 50 To 99
            ' Empty slots are skipped, so gaps in the array are harmless.
            If ValidationUtilities.f_IsStringEmpty(vp_DeletedCodes(l_TabIx)) = False Then
                ' Mid returns the whole string when it is shorter than eight characters.
                l_orderno = Mid(vp_DeletedCodes(l_TabIx), 1, 8)
                For Each l_DeleteRow As DataRow In l_MasterTable.Rows
                    ' Reading Item on a deleted row throws, so rows already removed from Master
                    ' are passed over.
                    If l_DeleteRow.RowState = DataRowState.Deleted Then
                        Continue For
                    End If
                    If l_DeleteRow.Item("c_invno") = l_orderno Then
                        ' And binds tighter than Or, so a sale always qualifies while a return
                        ' qualifies only when its status is not "O" and it is not in-house; any
                        ' other order leaves the Master scan for this code without changing
                        ' billing.
                        If l_DeleteRow.Item("c_typeorder") = "S" Or _
                            l_DeleteRow.Item("c_typeorder") = "R" And _
                            l_DeleteRow.Item("c_statcode") <> "O" And _
                            l_DeleteRow.Item("c_inhouse") = False Then
                        Else
                            Exit For
                        End If
                        ' A value that fails to parse leaves 0 in the target, so a blank balance
                        ' or subtotal adds nothing.
                        Decimal.TryParse(l_DeleteRow.Item("c_ibal"), l_blno)
                        Decimal.TryParse(l_DeleteRow.Item("c_subtotal"), l_amount)
                        l_typeorder = l_DeleteRow.Item("c_typeorder")
                        l_statcode = l_DeleteRow.Item("c_statcode")
                        l_custno = l_DeleteRow.Item("c_custno")
                        ' Only "01" through "13" select a column below; any other period leaves no
                        ' total written.
                        l_period = Main.f_ReturnPeriod(l_DeleteRow.Item("c_dteship"))

                        ' Declared As Object, so the typed column properties are reached by late
                        ' binding.
                        For Each l_dataRow As Object In l_BillingTable.Rows
                            If l_dataRow.c_custno = l_custno Then
                                Decimal.TryParse(l_dataRow.c_balance, l_blcurr)
                                Decimal.TryParse(l_dataRow.c_cbalance, l_cblcurr)
                                Decimal.TryParse(l_dataRow.c_pbalance, l_pblcurr)
                                Select Case l_period
                                    Case "01"
                                        ' l_invty is not reset between codes, but every matching
                                        ' period reloads it here before the add.
                                        Decimal.TryParse(l_dataRow.c_curt01, l_invty)
                                    Case "02"
                                        Decimal.TryParse(l_dataRow.c_curt02, l_invty)
                                    Case "03"
                                        Decimal.TryParse(l_dataRow.c_curt03, l_invty)
                                    Case "04"
                                        Decimal.TryParse(l_dataRow.c_curt04, l_invty)
                                    Case "05"
                                        Decimal.TryParse(l_dataRow.c_curt05, l_invty)
                                    Case "06"
                                        Decimal.TryParse(l_dataRow.c_curt06, l_invty)
                                    Case "07"
                                        Decimal.TryParse(l_dataRow.c_curt07, l_invty)
                                    Case "08"
                                        Decimal.TryParse(l_dataRow.c_curt08, l_invty)
                                    Case "09"
                                        Decimal.TryParse(l_dataRow.c_curt09, l_invty)
                                    Case "10"
                                        Decimal.TryParse(l_dataRow.c_curt10, l_invty)
                                    Case "11"
                                        Decimal.TryParse(l_dataRow.c_curt11, l_invty)
                                    Case "12"
                                        Decimal.TryParse(l_dataRow.c_curt12, l_invty)
                                    Case "13"
                                        Decimal.TryParse(l_dataRow.c_curt13, l_invty)
                                End Select
                                ' Example: c_curt03 holding "1,250.00" and a subtotal of 100.50
                                ' gives 1350.50, written back as "1,350.50".
                                l_invty += l_amount
                                Select Case l_period
                                    Case "01"
                                        ' Totals are stored as N2 text, with group separators, and
                                        ' are parsed again on the next read.
                                        l_dataRow.c_curt01 = l_invty.ToString("N2")
                                    Case "02"
                                        l_dataRow.c_curt02 = l_invty.ToString("N2")
                                    Case "03"
                                        l_dataRow.c_curt03 = l_invty.ToString("N2")
                                    Case "04"
                                        l_dataRow.c_curt04 = l_invty.ToString("N2")
                                    Case "05"
                                        l_dataRow.c_curt05 = l_invty.ToString("N2")
                                    Case "06"
                                        l_dataRow.c_curt06 = l_invty.ToString("N2")
                                    Case "07"
                                        l_dataRow.c_curt07 = l_invty.ToString("N2")
                                    Case "08"
                                        l_dataRow.c_curt08 = l_invty.ToString("N2")
                                    Case "09"
                                        l_dataRow.c_curt09 = l_invty.ToString("N2")
                                    Case "10"
                                        l_dataRow.c_curt10 = l_invty.ToString("N2")
                                    Case "11"
                                        l_dataRow.c_curt11 = l_invty.ToString("N2")
                                    Case "12"
                                        l_dataRow.c_curt12 = l_invty.ToString("N2")
                                    Case "13"
                                        l_dataRow.c_curt13 = l_invty.ToString("N2")
                                End Select
                                ' A sale's c_ibal adds to c_balance and a return's adds to
                                ' c_pbalance, and c_cbalance is rebuilt as their sum. Example:
                                ' balance 200.00, pbalance -50.00, sale c_ibal 30.00 gives 230.00,
                                ' -50.00 and 180.00.
                                If l_blfwded = True Then
                                    If l_typeorder = "S" Then
                                        l_blcurr += l_blno
                                    End If
                                    If l_typeorder = "R" Then
                                        l_pblcurr += l_blno
                                    End If
                                    l_cblcurr = l_blcurr + l_pblcurr
                                    l_dataRow.c_balance = l_blcurr.ToString("N2")
                                    l_dataRow.c_pbalance = l_pblcurr.ToString("N2")
                                    l_dataRow.c_cbalance = l_cblcurr.ToString("N2")
                                End If
                                ' Stamped on every billing row this pass changes, whether or not
                                ' balances moved.
                                l_dataRow.c_lstsync = Date.Now
                                ' Called only when a billing row for the order's customer was
                                ' found, once per qualifying order.
                                SubUpdateInvInvty(l_orderno, l_period)
                                ' Only the first Billing row with this customer number is changed.
                                Exit For
                            End If
                        Next
                        ' Only the first live Master row whose invoice number matches is used for
                        ' each deleted code.
                        Exit For
                    End If
                Next
            End If
        Next

        ' Open-payment pass runs once after all deleted codes have been handled.
        If l_blfwded = True Then

            For Each l_DeleteRow As DataRow In l_PaymentTable.Rows
                ' AndAlso keeps deleted rows from being read; rows whose open balance text is
                ' exactly "0.00" are skipped.
                If l_DeleteRow.RowState <> DataRowState.Deleted AndAlso _
                    (l_DeleteRow.Item("c_arcode") = "P" And l_DeleteRow.Item("c_openbal") <> "0.00") Then

                    Decimal.TryParse(l_DeleteRow.Item("c_openbal"), l_blno)
                    ' Negated so adding it lowers c_pbalance. Example: open balance 75.00 against
                    ' a pbalance of 120.00 leaves 45.00.
                    l_blno *= -1
                    l_custno = l_DeleteRow.Item("c_custno")

                    For Each l_dataRow As Object In l_BillingTable.Rows
                        If l_dataRow.c_custno = l_custno Then
                            Decimal.TryParse(l_dataRow.c_balance, l_blcurr)
                            Decimal.TryParse(l_dataRow.c_cbalance, l_cblcurr)
                            Decimal.TryParse(l_dataRow.c_pbalance, l_pblcurr)
                            l_pblcurr += l_blno
                            ' c_balance itself is not changed here; only the payment balance and
                            ' the combined total move.
                            l_cblcurr = l_blcurr + l_pblcurr
                            l_dataRow.c_lstsync = Date.Now
                            l_dataRow.c_pbalance = l_pblcurr.ToString("N2")
                            l_dataRow.c_cbalance = l_cblcurr.ToString("N2")
                            Exit For
                        End If
                    Next
                End If
            Next
        End If
    End Sub
End Class
