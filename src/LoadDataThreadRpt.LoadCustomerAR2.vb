Imports System.ComponentModel

Partial Public Class LoadDataThreadRpt
    Inherits Component

#Region " Events"

#End Region

#Region " LoadCustomerAR "
    ''' <summary>
    ''' Runs the whole job in one pass: it loads the selected tables into the clone DataSets, then
    ''' reworks each open invoice's balance from its distribution rows, then rebuilds each billing
    ''' customer's balances and credit alert from those invoices and the open credits. The cancel
    ''' flag is checked before loading, between loads and on every customer row. The caller gets
    ''' exactly one of three outcomes: LoadDataSetComplete, LoadDataSetCancel or LoadDataSetError.
    ''' </summary>
    Private Sub LoadCustomerAR2()
        ' The total comes from Main and is used only as the "of" figure in progress messages.
        Dim a_Totalrecords As String = Main.f_ReturnValuesC(12, 1)
        Dim a_Currecords As String = "0"
        If DeclareSystemVar.v_CancelLoadDataSet Then
            RaiseEvent LoadDataSetCancel()
        Else
            ' This records which table is being loaded so the Catch can name it. It is never reset
            ' after the loads, so a failure during recalculation reports the last table loaded, or
            ' "default" if no table was loaded.
            Dim a_LastTable As String = "default"
            Try
                If t_DataTable1 Then
                    RaiseEvent UpdProgressBar("Loading " & t_ThisForm & " Billing Data....")
                    a_LastTable = "Billing"
                    t_BillingTableAdapter.Fill(t_CustomerDataSet.Billing)
                    ' The clone table is cleared before the merge, so the merge replaces its rows
                    ' instead of piling onto them. Clearing the typed table afterwards leaves the
                    ' clone as the only holder of the rows.
                    t_DataSetClone1.Tables(a_LastTable).Clear()
                    t_DataSetClone1.Tables(a_LastTable).Merge(t_CustomerDataSet.Billing)
                    t_CustomerDataSet.Billing.Clear()
                End If
                If DeclareSystemVar.v_CancelLoadDataSet Then
                    RaiseEvent LoadDataSetCancel()
                    Exit Sub
                End If
                If t_DataTable2 Then
                    RaiseEvent UpdProgressBar("Loading " & t_ThisForm & " Open Invoice Data....")
                    a_LastTable = "Invoice"
                    t_InvoiceTableAdapter.FillByStatCode(t_OrdersDataSet.Invoice, "P")
                    t_DataSetClone2.Tables(a_LastTable).Clear()
                    t_DataSetClone2.Tables(a_LastTable).Merge(t_OrdersDataSet.Invoice)
                    t_OrdersDataSet.Invoice.Clear()
                End If
                If DeclareSystemVar.v_CancelLoadDataSet Then
                    RaiseEvent LoadDataSetCancel()
                    Exit Sub
                End If
                If t_DataTable3 Then
                    RaiseEvent UpdProgressBar("Loading " & t_ThisForm & " Open Credit Data....")
                    a_LastTable = "Payment"
                    ' Zero is passed as the open-balance argument of the adapter's query.
                    t_PaymentTableAdapter.FillByOpenBal(t_OrdersDataSet.Payment, CType("0.00", Decimal))
                    t_DataSetClone2.Tables(a_LastTable).Clear()
                    t_DataSetClone2.Tables(a_LastTable).Merge(t_OrdersDataSet.Payment)
                    t_OrdersDataSet.Payment.Clear()
                End If
                If DeclareSystemVar.v_CancelLoadDataSet Then
                    RaiseEvent LoadDataSetCancel()
                    Exit Sub
                End If

                If t_DataTable12 Then
                    RaiseEvent LoadDataSetComplete(t_DataSetClone1, t_DataSetClone2, t_DataSetClone3, t_DataSetClone4)
                    Exit Sub
                End If

                ' From here on the work edits rows inside the clones, so the caller receives the
                ' recalculated rows. This runs even for tables that were not reloaded in this
                ' call.
                Dim a_BillingTable As DataTable = t_DataSetClone1.Tables("Billing")
                Dim a_PaymentTable As DataTable = t_DataSetClone2.Tables("Payment")
                Dim a_InvoiceTable As DataTable = t_DataSetClone2.Tables("Invoice")

                RaiseEvent UpdProgressBar("Working " & t_ThisForm & " Processing Open Invoices - Distributions")
                ' get the open invoices and process
                Dim a_DistributionTable As DataTable = t_OrdersDataSet.Distribution
                Dim a_ThisCustNo As String = ""
                Dim a_InvoiceAmt As Decimal = 0.0
                Dim a_InvoiceDiscAmt As Decimal = 0.0
                Dim a_CurInvoiceBal As Decimal = 0.0
                Dim a_InvCount As Integer = 0
                Dim a_DetAmt As Decimal = 0.0
                Dim a_DetPaidAmt As Decimal = 0.0, a_DetDiscAmt As Decimal = 0.0
                Dim a_ThisInvNo As String = ""
                Dim a_DatePaid As Date = Date.Now
                Dim a_HasRowsDet As Boolean = False
                ' Rows are Object and their columns are late-bound, so a wrong column name or type
                ' fails only at run time and ends up in the Catch.
                For Each inRow2 In a_InvoiceTable.Rows
                    a_ThisCustNo = inRow2.c_custno
                    a_ThisInvNo = inRow2.c_invno
                    ' Distributions are fetched again for every invoice, even when the customer
                    ' number is the same as the one before.
                    t_DistributionTableAdapter.FillByCustNo(t_OrdersDataSet.Distribution, a_ThisCustNo)
                    a_HasRowsDet = False
                    a_DetPaidAmt = 0.0 : a_DetDiscAmt = 0.0
                    For Each myRow2 In a_DistributionTable.Rows
                        If myRow2.c_custno = a_ThisCustNo And myRow2.c_invno = a_ThisInvNo Then
                            ' When TryParse fails it sets the result to 0, so an unreadable amount
                            ' adds nothing.
                            Decimal.TryParse(myRow2.c_amtpaid, a_DetAmt)
                            a_DetPaidAmt = a_DetPaidAmt + a_DetAmt
                            Decimal.TryParse(myRow2.c_discamt, a_DetAmt)
                            a_DetDiscAmt = a_DetDiscAmt + a_DetAmt
                            a_HasRowsDet = True
                            ' The close date used later is the paid date of the last matching row
                            ' in table order.
                            a_DatePaid = myRow2.c_dtepaid
                        End If
                    Next
                    If a_HasRowsDet Then
                        Decimal.TryParse(inRow2.c_totsale, a_InvoiceAmt)
                        Decimal.TryParse(inRow2.c_discamt, a_InvoiceDiscAmt)
                        ' This turns the invoice's discount amount into the amount owed after
                        ' discount. Worked example: totsale 100 and discamt 2 give 98.
                        a_InvoiceDiscAmt = a_InvoiceAmt - a_InvoiceDiscAmt
                        Decimal.TryParse(inRow2.c_ibal, a_CurInvoiceBal)
                        ' Continuing the example with 50 paid and 2 discount from distributions:
                        ' the balance becomes 100 - 52 = 48 and the discounted balance becomes 98
                        ' - 50 = 48.
                        a_InvoiceAmt -= (a_DetPaidAmt + a_DetDiscAmt)
                        a_InvoiceDiscAmt -= a_DetPaidAmt
                        ' Overpayment never leaves a negative balance. When the full balance goes
                        ' below zero, the discounted balance is zeroed as well.
                        If Convert.ToDouble(a_InvoiceAmt) < 0 Then
                            a_InvoiceAmt = 0.0
                            a_InvoiceDiscAmt = 0.0
                        End If
                        If Convert.ToDouble(a_InvoiceDiscAmt) < 0 Then
                            a_InvoiceDiscAmt = 0.0
                        End If
                        ' Rows are written only when the computed balance differs from the stored
                        ' c_ibal, and their updated date is stamped. Values are written as
                        ' culture-formatted "N2" strings.
                        If a_InvoiceAmt <> a_CurInvoiceBal Then
                            inRow2.c_ibal = a_InvoiceAmt.ToString("N2")
                            inRow2.c_discbal = a_InvoiceDiscAmt.ToString("N2")
                            inRow2.c_dteupdated = Date.Now
                            a_InvCount += 1
                            ' A zero balance closes the invoice. The close date is the last
                            ' distribution's paid date, and the updated date is now.
                            If Convert.ToDouble(a_InvoiceAmt) = 0 Then
                                inRow2.c_statcode = "C"
                                inRow2.c_dteclosed = a_DatePaid
                                inRow2.c_dteupdated = Date.Now
                            End If
                        End If
                    End If
                Next
                RaiseEvent UpdProgressBar("Working " & t_ThisForm & " Processed: " & Trim(a_Currecords) & " of " & Trim(a_Totalrecords))
                Dim a_Count As Integer = 0
                Dim a_OldBalance As Decimal = 0.0, a_OldPBalance As Decimal = 0.0
                Dim a_CustomerCBalance As Decimal = 0.0
                Dim a_OldCrAlert As Boolean = False
                Dim a_CustomerBal As Decimal = 0.0, a_CustomerCPBal As Decimal = 0.0
                Dim a_PayerBal As Decimal = 0.0
                Dim a_OpenAmt As Decimal = 0.0, a_OpenBalCust As Decimal = 0.0
                Dim a_MaxHoldDays As Short = 0
                Dim a_CrLimit As Decimal = 0.0
                Dim a_NewCrAlert As Boolean = False
                Dim a_HoldDays As Short = 0
                Dim a_CustNo As String = ""
                Dim a_Today As Date = Date.Now
                Dim a_Updated As Boolean = False
                Dim a_Count2 As Integer = 0, a_Count3 As Integer = 0
                ' Each billing customer scans every invoice row and every payment row. The cost
                ' grows with customers times rows.
                For Each inRow In a_BillingTable.Rows
                    If DeclareSystemVar.v_CancelLoadDataSet Then
                        Exit For
                    End If
                    a_Count2 += 1
                    a_Count += 1
                    a_CustNo = inRow.c_custno
                    a_NewCrAlert = False
                    a_CustomerBal = 0.0
                    a_PayerBal = 0.0 : a_CustomerCPBal = 0.0
                    Decimal.TryParse(inRow.c_crdlimit, a_CrLimit)
                    ' A parse failure leaves the hold-day limit at 0, so any invoice more than 0
                    ' days old raises the alert.
                    Integer.TryParse(inRow.c_holddays, a_MaxHoldDays)
                    Decimal.TryParse(inRow.c_balance, a_OldBalance)
                    Decimal.TryParse(inRow.c_pbalance, a_OldPBalance)
                    Decimal.TryParse(inRow.c_cbalance, a_CustomerCBalance)
                    a_OldCrAlert = inRow.c_crdalert
                    For Each myRow In a_InvoiceTable.Rows
                        If myRow.c_custno = a_CustNo Then
                            Decimal.TryParse(myRow.c_ibal, a_OpenAmt)
                            a_CustomerBal += a_OpenAmt
                            ' Any invoice older than the hold-day limit sets the alert. Invoices
                            ' closed above add their balance of 0 but do not set the alert.
                            Dim a_OpenInvDays As String = Main.f_ReturnDaysOld(a_Today, myRow.c_dtedue)
                            Short.TryParse(a_OpenInvDays, a_HoldDays)
                            If a_HoldDays > a_MaxHoldDays And myRow.c_statcode <> "C" Then
                                a_NewCrAlert = True
                            End If
                        End If
                    Next
                    For Each myRow In a_PaymentTable.Rows
                        If myRow.c_custno = a_CustNo Then
                            ' Any open credit row for this customer clears an overdue alert set by
                            ' the invoice loop. Only the credit-limit test below can set the alert
                            ' again.
                            a_NewCrAlert = False
                            Decimal.TryParse(myRow.c_openbal, a_OpenBalCust)
                            ' Open credits are negated so that they reduce the balance. Worked
                            ' example: invoices total 600 and one credit has openbal 100, so CPBal
                            ' is -100, PayerBal is 500, and with a 400 limit the alert is set.
                            a_OpenBalCust = a_OpenBalCust * -1
                            a_CustomerCPBal += a_OpenBalCust
                        End If
                    Next
                    a_PayerBal = a_CustomerBal + a_CustomerCPBal
                    If a_PayerBal > a_CrLimit Then
                        a_NewCrAlert = True
                    End If
                    a_Updated = False
                    ' The row is rewritten if the alert or any of the three balances differs from
                    ' what is stored.
                    If a_OldCrAlert <> a_NewCrAlert Then
                        a_Updated = True
                    End If
                    If Decimal.Compare(a_OldBalance, a_CustomerBal) <> 0 Then
                        a_Updated = True
                    End If
                    If Decimal.Compare(a_OldPBalance, a_CustomerCPBal) <> 0 Then
                        a_Updated = True
                    End If
                    If Decimal.Compare(a_CustomerCBalance, a_PayerBal) <> 0 Then
                        a_Updated = True
                    End If
                    If a_Updated Then
                        inRow.c_balance = a_CustomerBal.ToString("N2")
                        inRow.c_pbalance = a_CustomerCPBal.ToString("N2")
                        inRow.c_cbalance = a_PayerBal.ToString("N2")
                        ' f_GetStrDate runs before v_StrToDayDate is read. The sync stamp is that
                        ' shared variable's value.
                        Call Main.f_GetStrDate(True)
                        inRow.c_lstsync = DeclareSystemVar.v_StrToDayDate
                        ' The new alert is stored only for customers with c_autoalert set. For the
                        ' others, a change in the alert still causes the balances to be rewritten.
                        If inRow.c_autoalert = True Then
                            inRow.c_crdalert = a_NewCrAlert
                        End If
                        a_Count3 += 1
                    End If
                    ' The progress message is sent every 1000 customers. a_Count2 keeps the
                    ' running total shown.
                    If a_Count = 1000 Then
                        a_Currecords = a_Count2.ToString("N0")
                        RaiseEvent UpdProgressBar("Working " & t_ThisForm & " Processed: " & Trim(a_Currecords) & " of " & Trim(a_Totalrecords))
                        a_Count = 0
                    End If

                    ' End of loop
                Next
                ' When a cancel breaks the loop early, the cancel event is raised instead of
                ' Complete. Rows already changed stay changed in the clones.
                If DeclareSystemVar.v_CancelLoadDataSet Then
                    RaiseEvent LoadDataSetCancel()
                    Exit Sub
                End If
                ' If no customer row changed but some invoices did, the invoice count is reported
                ' instead.
                If a_Count3 = 0 And a_InvCount > 0 Then
                    a_Count3 = a_InvCount
                End If
                ' The changed-row count is passed back through Main, not through the Complete
                ' event.
                Main.p_PassValuesI(11, a_Count3)
                RaiseEvent LoadDataSetComplete(t_DataSetClone1, t_DataSetClone2, t_DataSetClone3, t_DataSetClone4)
            Catch ex As Exception
                RaiseEvent LoadDataSetError(a_LastTable)
            End Try

        End If

    End Sub

#End Region

End Class
