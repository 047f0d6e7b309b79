Partial Public Class OrderUpdates
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Reads a code from slot 20 and a taxable amount from slot 21, then writes state, city and
    ''' county tax to slots 20, 21 and 22, so the caller must read its inputs' slots again for the
    ''' results. The v_cStTax, v_cCtTax and v_cCyTax rates are the defaults, and an active TaxCodes
    ''' row with the same code replaces them; for example, amount 100 at a state rate of 0.06 gives
    ''' "6.00".
    ''' </summary>
    Private Sub pp_CalSalesTax()

        Dim l_strCustomerNo As String
        Dim l_decTaxableAmount As Decimal
        Dim l_decStateTax As Decimal
        Dim l_decCityTax As Decimal
        Dim l_decCountyTax As Decimal
        Dim l_decStateRate As Decimal
        Dim l_decCityRate As Decimal
        Dim l_decCountyRate As Decimal

        UpdTitle.Text = "Calculating Sales Tax"
        UpdTitle.Refresh()

        l_decTaxableAmount = 0.0
        l_decStateTax = 0.0
        l_decCityTax = 0.0
        l_decCountyTax = 0.0

        vp_cSentCustNo = f_ReturnValuesC(20, 1)
        ' If the amount does not parse, TryParse leaves it at 0, so every tax comes out as 0.00.
        Decimal.TryParse(f_ReturnValuesC(21, 1), l_decTaxableAmount)

        ' A default rate is applied only if it is positive; a zero or negative rate leaves that
        ' tax at 0.
        If v_cStTax > 0.0 Then
            l_decStateTax = CDec(v_cStTax * l_decTaxableAmount)
        End If
        If v_cCtTax > 0.0 Then
            l_decCityTax = CDec(v_cCtTax * l_decTaxableAmount)
        End If
        If v_cCyTax > 0.0 Then
            l_decCountyTax = CDec(v_cCyTax * l_decTaxableAmount)
        End If

        If f_IsStringEmpty(vp_cSentCustNo) = False Then
            l_strCustomerNo = Trim(vp_cSentCustNo)
            TaxCodesTableAdapter.Fill(Me.SystemDataSet.TaxCodes)
            Dim c_tbl_TaxCodes As DataTable = Me.SystemDataSet.TaxCodes
            For Each c_Row In c_tbl_TaxCodes.Rows
                ' Only the first active row whose code equals the trimmed value exactly is used;
                ' the loop exits there.
                If c_Row.c_active And c_Row.c_codeid = l_strCustomerNo Then
                    Decimal.TryParse(c_Row.c_strate, l_decStateRate)
                    Decimal.TryParse(c_Row.c_ctrate, l_decCityRate)
                    Decimal.TryParse(c_Row.c_cyrate, l_decCountyRate)
                    Exit For
                End If
            Next
            ' The table rates win only if their sum is nonzero. With no matching row, or a row
            ' whose three rates are all zero, the rates stay 0 and the default taxes are kept.
            If (l_decStateRate + l_decCityRate + l_decCountyRate) <> 0.0 Then
                l_decStateTax = 0.0
                l_decCityTax = 0.0
                l_decCountyTax = 0.0
                If l_decStateRate > 0.0 Then
                    l_decStateTax = CDec(l_decStateRate * l_decTaxableAmount)
                End If
                If l_decCityRate > 0.0 Then
                    l_decCityTax = CDec(l_decCityRate * l_decTaxableAmount)
                End If
                If l_decCountyRate > 0.0 Then
                    l_decCountyTax = CDec(l_decCountyRate * l_decTaxableAmount)
                End If
            End If
        End If

        ' N2 rounds to two places and uses the current culture's separators, so 1234.5 becomes
        ' "1,234.50" under en-US.
        p_PassValuesC(20, l_decStateTax.ToString("N2"))
        p_PassValuesC(21, l_decCityTax.ToString("N2"))
        p_PassValuesC(22, l_decCountyTax.ToString("N2"))

    End Sub

    ''' <summary>
    ''' Reads a terms code from slot 20 and an amount from slot 21, then writes the cash discount,
    ''' net amount, cash days and net days to slots 20 to 23. For amount 500 with a cash discount of
    ''' 0.02, the discount is 10.00 and the net is 490.00.
    ''' </summary>
    Private Sub pp_CalTerms()

        Dim l_strTerms As String
        Dim l_decTaxableAmount As Decimal
        Dim l_decCashDiscAmount As Decimal
        Dim l_decNetAmount As Decimal
        Dim l_sht_CashDays As Short
        Dim l_sht_NetDays As Short
        Dim l_decCashDiscProb As Decimal

        UpdTitle.Text = "Calculating Terms"
        UpdTitle.Refresh()

        l_decTaxableAmount = 0.0

        l_strTerms = Trim(f_ReturnValuesC(20, 1))
        Decimal.TryParse(f_ReturnValuesC(21, 1), l_decTaxableAmount)

        l_decCashDiscAmount = 0.0
        l_decNetAmount = 0.0
        l_sht_CashDays = 0
        l_sht_NetDays = 0
        l_decCashDiscProb = 0.0

        If f_IsStringEmpty(l_strTerms) = False Then
            TermsTableAdapter.Fill(Me.SystemDataSet.Terms)
            Dim c_With_Key_tbl_Terms As DataTable = Me.SystemDataSet.Terms
            For Each c_Row In c_With_Key_tbl_Terms.Rows
                ' Only the first three characters of the terms value are compared, and the row
                ' must be active and at level "2"; the first match ends the search.
                If c_Row.c_active And c_Row.c_codeid = Mid(l_strTerms, 1, 3) And c_Row.c_level = "2" Then
                    ' The parsed Integer is copied back into the Short variable when the call
                    ' returns.
                    Integer.TryParse(c_Row.c_netdays, l_sht_NetDays)
                    If c_Row.c_iscashdisc Then
                        Decimal.TryParse(c_Row.c_cashdisc, l_decCashDiscProb)
                        Integer.TryParse(c_Row.c_cashdays, l_sht_CashDays)
                        l_decCashDiscAmount = CDec(l_decCashDiscProb * l_decTaxableAmount)
                        ' The net amount is set only when the row has a cash discount. Terms
                        ' without one return a net of 0.00, not the full amount, even though net
                        ' days are returned.
                        l_decNetAmount = (l_decTaxableAmount - l_decCashDiscAmount)
                    End If
                    Exit For
                End If
            Next
        End If

        p_PassValuesC(20, l_decCashDiscAmount.ToString("N2"))
        p_PassValuesC(21, l_decNetAmount.ToString("N2"))
        ' D0 gives plain digits, so 30 days becomes "30".
        p_PassValuesC(22, l_sht_CashDays.ToString("D0"))
        p_PassValuesC(23, l_sht_NetDays.ToString("D0"))

    End Sub

    ''' <summary>
    ''' Recomputes stored balances for the customer numbers held in v_cCalCustBalance. Slot 9
    ''' chooses the range of entries, and slot 8 holding "E" limits the pass to entries marked as
    ''' failed. Slot 8 is set to "GOOD" first and changed to "NOGOOD" if any save fails. Types 2 to
    ''' 4 also run a second pass that copies closed or pending status from Invoice rows to Master
    ''' rows for the invoice numbers in vp_arUpdSalesAry.
    ''' </summary>
    Private Sub pp_CalCustBal()

        Dim l_strBalType As String
        Dim l_strCustNo As String
        Dim l_shtBegPos As Short
        Dim l_shtEndPos As Short
        Dim l_FlgCredit As Boolean
        Dim l_decCreditLimit As Decimal
        Dim l_decBalance As Decimal
        Dim l_decPBalance As Decimal
        Dim l_decCBalance As Decimal
        Dim l_decInvAmount As Decimal
        Dim l_strAgeDays As String
        Dim l_shtAgeDays As Short
        Dim l_shtMaxHldDays As Short
        Dim l_decOpenBal As Decimal
        Dim l_strTempCustNo As String
        Dim l_dteCurDate As Date
        Dim l_blnAutoAlert As Boolean
        Dim l_c_tbl_Billing As DataTable
        Dim l_c_tbl_Invoice As DataTable
        Dim l_c_tbl_Payment As DataTable
        Dim l_c_tbl_Master As DataTable
        Dim l_flgUpdController As Boolean
        Dim l_flgMaster As Boolean
        Dim l_intSalesPos As Integer

        UpdTitle.Text = "Calculating Account Balance"
        UpdTitle.Refresh()

        l_strBalType = Trim(f_ReturnValuesC(9, 1))
        l_strCustNo = Trim(f_ReturnValuesC(8, 1))

        l_shtBegPos = 0
        l_shtEndPos = 0
        l_flgMaster = False


        ' Ranges: P covers 0 to 299, 1 covers 0 to 49, 2 covers 50 to 99, 3 covers 100 to 149 and
        ' 4 covers 150 to 174. Any other type leaves 0 to 0, so only entry 0 is processed and
        ' there is no master pass.
        Select Case l_strBalType
            Case "P"
                l_shtBegPos = 0 : l_shtEndPos = 299
            Case "1"
                l_shtBegPos = 0 : l_shtEndPos = 49
            Case "2"
                l_shtBegPos = 50 : l_shtEndPos = 99 : l_flgMaster = True
            Case "3"
                l_shtBegPos = 100 : l_shtEndPos = 149 : l_flgMaster = True
            Case "4"
                l_shtBegPos = 150 : l_shtEndPos = 174 : l_flgMaster = True
        End Select

        p_PassValuesC(8, "GOOD")

        ' The whole calculation is skipped when the first entry of the range is empty, even if
        ' later entries are filled.
        If f_IsStringEmpty(v_cCalCustBalance(l_shtBegPos)) = False Then
            Me.CustomerDataSet.Billing.Clear()
            ' Pending ("P") invoices and payments are loaded once and shared by every customer in
            ' the loop, so each customer's totals come from this single snapshot.
            InvoiceTableAdapter.FillByStatCode(Me.OrdersDataSet.Invoice, "P")
            PaymentTableAdapter.FillByOpenBal(Me.OrdersDataSet.Payment, "0.00")
            l_c_tbl_Billing = Me.CustomerDataSet.Billing
            l_c_tbl_Payment = Me.OrdersDataSet.Payment
            l_c_tbl_Invoice = Me.OrdersDataSet.Invoice
            l_c_tbl_Master = Me.OrdersDataSet.Master

            l_decInvAmount = 0.0
            l_decBalance = 0.0
            l_decPBalance = 0.0
            l_decCBalance = 0.0
            l_decOpenBal = 0.0
            l_shtMaxHldDays = 0
            l_FlgCredit = False
            l_shtAgeDays = 0
            l_strTempCustNo = ""
            l_dteCurDate = Date.Now
            l_blnAutoAlert = False

            For i_DClInd As Integer = l_shtBegPos To l_shtEndPos
                If f_IsStringEmpty(v_cCalCustBalance(i_DClInd)) = False Then
                    ' In retry mode, only entries that end in the "E" mark added by the catch
                    ' block below are redone. The mark is cut off by keeping the first six
                    ' characters, so "A12345E" becomes "A12345". Unmarked entries are looked up
                    ' under the number "SKIPXX" instead of their own.
                    If l_strCustNo = "E" Then
                        If Mid(v_cCalCustBalance(i_DClInd), 7, 1) = "E" Then
                            v_cCalCustBalance(i_DClInd) = Mid(v_cCalCustBalance(i_DClInd), 1, 6)
                            l_strTempCustNo = Trim(v_cCalCustBalance(i_DClInd))
                        Else
                            l_strTempCustNo = "SKIPXX"
                        End If
                    Else
                        l_strTempCustNo = Trim(v_cCalCustBalance(i_DClInd))
                    End If

                    BillingTableAdapter.FillByCustNo(Me.CustomerDataSet.Billing, l_strTempCustNo)

                    ' Visual Basic names are case-insensitive, so this resets the same flag that
                    ' is spelled l_FlgCredit elsewhere.
                    l_flgCredit = False
                    l_decBalance = 0.0
                    l_decCBalance = 0.0
                    l_decPBalance = 0.0
                    l_flgUpdController = False
                    l_c_tbl_Billing = Me.CustomerDataSet.Billing

                    For Each c_Row In l_c_tbl_Billing.Rows
                        If c_Row.c_custno = l_strTempCustNo Then
                            l_flgUpdController = True
                            Decimal.TryParse(c_Row.c_crdlimit, l_decCreditLimit)
                            Integer.TryParse(c_Row.c_holddays, l_shtMaxHldDays)

                            ' Sums the customer's pending invoice balances. Any invoice older than
                            ' the hold days, as counted by f_ReturnDaysOld against the due date,
                            ' raises the alert; for example, 45 days against a hold of 30 sets it.
                            For Each c_i_Row In l_c_tbl_Invoice.Rows
                                If c_i_Row.c_custno = l_strTempCustNo Then
                                    Decimal.TryParse(c_i_Row.c_ibal, l_decInvAmount)
                                    l_decBalance = l_decBalance + l_decInvAmount
                                    l_strAgeDays = f_ReturnDaysOld(l_dteCurDate, c_i_Row.c_dtedue)
                                    Short.TryParse(l_strAgeDays, l_shtAgeDays)
                                    If l_shtAgeDays > l_shtMaxHldDays Then l_FlgCredit = True
                                End If
                            Next
                            ' Any open payment for the customer clears the aging alert. Payment
                            ' open balances are negated and summed, so a 300.00 payment adds
                            ' -300.00 to the payment balance.
                            For Each c_p_Row In l_c_tbl_Payment.Rows
                                If c_p_Row.c_custno = l_strTempCustNo Then
                                    l_FlgCredit = False
                                    Decimal.TryParse(c_p_Row.c_openbal, l_decOpenBal)
                                    l_decOpenBal = l_decOpenBal * Decimal.MinusOne
                                    l_decPBalance = l_decPBalance + l_decOpenBal
                                End If
                            Next
                            ' Example: invoices of 800 and 400 plus a 300 payment give a combined
                            ' balance of 900. A limit of 1000 raises no alert, while a limit of
                            ' 800 does, because the check is strictly greater, so a balance equal
                            ' to the limit is not flagged.
                            l_decCBalance = l_decBalance + l_decPBalance
                            If l_decCBalance > l_decCreditLimit Then
                                l_FlgCredit = True
                            End If

                            ' Balances are stored as culture-formatted N2 strings, and
                            ' pp_LoadCustBal hands them back as they are.
                            c_Row.c_balance = l_decBalance.ToString("N2")
                            c_Row.c_pbalance = l_decPBalance.ToString("N2")
                            c_Row.c_cbalance = l_decCBalance.ToString("N2")

                            ' This call must run before the next line, since the last-sync value
                            ' is read from v_StrToDayDate.
                            f_GetStrDate(True)
                            c_Row.c_lstsync = v_StrToDayDate

                            ' The computed alert is stored only for accounts with auto-alert on;
                            ' otherwise the existing c_crdalert is left as it was.
                            If c_Row.c_autoalert = True Then
                                c_Row.c_crdalert = l_FlgCredit
                            End If
                        End If
                    Next

                    ' Saves only when a Billing row matched. On failure the entry is marked with a
                    ' trailing "E" so a later call with "E" in slot 8 retries just those
                    ' customers.
                    If l_flgUpdController = True Then
                        Try
                            Me.TableAdapterManagerCust.UpdateAll(Me.CustomerDataSet)
                        Catch ex As Exception
                            p_PassValuesC(8, "NOGOOD")
                            v_cCalCustBalance(i_DClInd) = l_strTempCustNo & "E"
                        End Try
                    End If

                End If
            Next

            If l_flgMaster = True Then

                l_blnAutoAlert = False

                ' The tables are emptied so the UpdateAll calls below only see rows loaded by this
                ' pass, not the invoices read for the balances.
                Me.OrdersDataSet.Master.Clear()
                Me.OrdersDataSet.Invoice.Clear()
                Me.OrdersDataSet.PrintQueue.Clear()

                ' l_strCustNo is reused here to hold the current invoice number.
                l_strCustNo = "" : l_intSalesPos = 0

                Do

                    If f_IsStringEmpty(vp_arUpdSalesAry(l_intSalesPos)) = True Then
                        Exit Do
                    Else
                        If f_IsStringEmpty(vp_arUpdSalesAry(l_intSalesPos)) = False Then l_strCustNo = vp_arUpdSalesAry(l_intSalesPos)

                        ' l_c_tbl_Invoice still refers to OrdersDataSet.Invoice, so the loop below
                        ' reads the rows just filled.
                        InvoiceTableAdapter.FillByInvNo(Me.OrdersDataSet.Invoice, l_strCustNo)

                        l_flgMaster = False

                        For Each c_Row In l_c_tbl_Invoice.Rows

                            If c_Row.c_invno = l_strCustNo Then

                                MasterTableAdapter.FillByInvNo(Me.OrdersDataSet.Master, l_strCustNo)

                                For Each c_m_Row In l_c_tbl_Master.Rows
                                    If c_m_Row.c_invno = l_strCustNo Then
                                        ' A closed invoice closes a pending master and copies the
                                        ' close date. A pending invoice reopens a closed master
                                        ' but leaves its close date. Any other pair of statuses is
                                        ' left untouched.
                                        If c_Row.c_statcode = "C" AndAlso _
                                            c_m_Row.c_statcode = "P" Then
                                            c_m_Row.c_statcode = "C"
                                            c_m_Row.c_dteclosed = c_Row.c_dteclosed
                                            l_flgMaster = True
                                        End If
                                        If c_Row.c_statcode = "P" AndAlso _
                                            c_m_Row.c_statcode = "C" Then
                                            c_m_Row.c_statcode = "P"
                                            l_flgMaster = True
                                        End If
                                    End If
                                Next
                            End If
                        Next

                        If l_flgMaster = True Then
                            ' The Invoice rows are removed before saving, so only the Master
                            ' changes reach the database.
                            Me.OrdersDataSet.Invoice.Clear()
                            Try
                                Me.TableAdapterManagerOrd.UpdateAll(Me.OrdersDataSet)
                            Catch ex As Exception
                                ' A failed status save only reports "NOGOOD"; unlike the balance
                                ' pass, nothing is marked for retry.
                                p_PassValuesC(8, "NOGOOD")
                            End Try
                        End If

                    End If

                    l_intSalesPos = l_intSalesPos + 1

                Loop While l_intSalesPos <= 499

            End If

        End If

    End Sub

    ''' <summary>
    ''' Returns the stored balance, payment balance and credit alert of the customer in slot 20
    ''' through slots 21 to 23. When the number is empty or no Billing row matches, the defaults
    ''' "0.00", "0.00" and "N" are sent.
    ''' </summary>
    Private Sub pp_LoadCustBal()

        Dim l_c_tbl_Billing As DataTable
        Dim l_strBalance As String
        Dim l_strPBalance As String
        Dim l_strCredit As String

        UpdTitle.Text = "Loading Account Balance"
        UpdTitle.Refresh()

        l_strBalance = "0.00"
        l_strPBalance = "0.00"
        l_strCredit = "N"

        vp_cSentCustNo = f_ReturnValuesC(20, 1)

        Dim l_strCustNo As String = Trim(vp_cSentCustNo)

        If f_IsStringEmpty(l_strCustNo) = False Then
            BillingTableAdapter.FillByCustNo(Me.CustomerDataSet.Billing, l_strCustNo)
            l_c_tbl_Billing = Me.CustomerDataSet.Billing

            ' Both branches exit, so only the first row with a matching customer number is used.
            For Each c_Row In l_c_tbl_Billing.Rows
                If c_Row.c_custno = l_strCustNo Then
                    l_strBalance = c_Row.c_balance
                    l_strPBalance = c_Row.c_pbalance
                    If c_Row.c_crdalert = True Then
                        l_strCredit = "Y"
                        Exit For
                    Else
                        Exit For
                    End If
                End If
            Next
        End If

        p_PassValuesC(21, l_strBalance)
        p_PassValuesC(22, l_strPBalance)
        p_PassValuesC(23, l_strCredit)

    End Sub

    ''' <summary>
    ''' Finds the highest distribution number used by one cashier (slot 21) for one customer (slot
    ''' 20) and returns it in slot 22, or "0" when there is none. The number is taken from
    ''' characters 9 to 12 of each row's key, so keys ending in 0007 and 0012 give 12.
    ''' </summary>
    Private Sub pp_LoadDistKeyID()

        Dim l_shtDistID As Short
        Dim l_shtLastDistID As Short
        Dim l_c_tbl_Distrib As DataTable
        Dim l_strKeyID As String

        UpdTitle.Text = "Loading Current Distribution KeyID"
        UpdTitle.Refresh()

        l_shtDistID = 0
        l_shtLastDistID = 0

        vp_cSentCustNo = f_ReturnValuesC(20, 1)
        vp_cSentCashID = f_ReturnValuesC(21, 1)

        Dim l_strCustNo As String = Trim(vp_cSentCustNo)
        Dim l_strCashId As String = Trim(vp_cSentCashID)
        l_strKeyID = "0"

        If f_IsStringEmpty(l_strCustNo) = False Then
            DistributionTableAdapter.FillByCustNo(Me.OrdersDataSet.Distribution, l_strCustNo)
            l_c_tbl_Distrib = Me.OrdersDataSet.Distribution
            For Each c_Row In l_c_tbl_Distrib.Rows
                If c_Row.c_cashid = l_strCashId Then
                    ' A key too short or not numeric in that position parses to 0, which never
                    ' beats the running maximum.
                    Short.TryParse(Mid(c_Row.c_keyid, 9, 4), l_shtDistID)
                    If l_shtDistID > l_shtLastDistID Then l_shtLastDistID = l_shtDistID
                End If
            Next
        End If

        ' N0 uses the culture's group separator, so 1234 becomes "1,234" under en-US.
        l_strKeyID = l_shtLastDistID.ToString("N0")
        p_PassValuesC(22, l_strKeyID)

    End Sub

End Class
