Imports System.Windows
Imports System.Data.SqlClient

Partial Public Class CloseGL
    Inherits System.Windows.Forms.Form


#Region "Functions"

    ''' <summary>
    ''' Runs either a period close or a year close on the form's in-memory typed DataSets.
    ''' s_CloseWhat must be exactly "Period" or "Year", because commands and inputs are switched off
    ''' before the branch and only those two branches switch commands back on. The period branch
    ''' runs in a fixed order: it clears the work arrays and the journal, computes fees for each
    ''' Billing customer, writes fee invoices and history, and posts the fee journal pair. It then
    ''' rolls the GL period columns, advances the warehouse period and adds shipped sales into the
    ''' LookUp2 totals.
    ''' </summary>
    Private Sub UpdClose(ByVal s_CloseWhat As String)

        ' The timer is turned off for the whole close. It is not turned back on anywhere in this
        ' method.
        vp_TimerOnOff = False
        Timer1.Enabled = False
        ' vp_SkipFilter is raised before the filter text boxes are cleared, so it is already set
        ' when they change. It is lowered only after a branch completes.
        vp_SkipFilter = True
        m_TypeIDFilter.Text = ""
        m_TypeIDFilterCustNo.Text = ""
        m_PostHeader.Text = "Working..."

        ' The account view gets a NOT LIKE filter on c_acctno and is sorted by c_sortseq before
        ' ReCalBalance runs. This replaces any filter the user had set, so the recalculation sees
        ' the same ordered account list every time.
        Dim s_filter As String = "(c_acctno NOT LIKE " & "'zxzxzx'" & ")"
        AccountsBindingSource.Filter = s_filter
        AccountsBindingSource.Sort = "c_sortseq ASC"

        ' Balances are recalculated over this view before either close reads or rolls any account
        ' column.
        ReCalBalance()

        ' Every command and input is disabled up front. Each branch turns commands back on through
        ' CmdsOnOff at its end.
        CmdsOnOff(False, False, False, False)
        InputsOnOff(False)

        If s_CloseWhat = "Period" Then

            Dim ob_Accounts As System.Data.DataTable
            Dim ob_Billing As System.Data.DataTable
            Dim ob_Invoice As System.Data.DataTable
            Dim ob_Inventory As System.Data.DataTable
            Dim ob_Warehouse As System.Data.DataTable
            Dim ob_Terms As System.Data.DataTable
            Dim ob_Payment As System.Data.DataTable

            Dim wk_TotalFC As Decimal
            Dim wk_Balance As Decimal
            Dim wk_Total As Decimal
            Dim wk_FCharge As Decimal
            Dim wk_DayOld As Short
            Dim wk_Multiplier As Decimal
            Dim wk_NetDays As Short
            Dim wk_OldID As Integer
            Dim wk_WoInvNo As String
            Dim wk_Comt1 As String

            Dim wk_CustNo As String
            Dim wk_CustFound As Boolean
            Dim wk_WoLen As Short

            Dim wk_StartDate As DateTime
            Dim wk_StrStartDate As String
            Dim wk_CustOpen As Boolean
            Dim wk_EscapeInvCalc As Boolean
            Dim wk_JourDesc As String
            Dim wk_JourAmt As String
            Dim wk_AcctCode As String
            Dim wk_JourCode As String

            ' wk_TotalCnt and wk_RecCnt are Integer so they hold any customer count.
            ' wk_ProgressCnt is Short; the progress size is stored in that range.
            Dim wk_TotalCnt As Integer = 0
            Dim wk_RecCnt As Integer = 0
            Dim wk_ProgressCnt As Short = 0

            ' wk_TotalCnt is the Billing row count. It sizes the progress bar and appears in every
            ' "Processed: n of total" message.
            wk_TotalCnt = Me.CustomerDataSet.Billing.Count

            ' Progress steps are the number of wait-dialog intervals plus four fixed stages. For
            ' example, 5,000 Billing rows with v_WaitMaxCnt 100 and vp_WaitcntTimes 5 give 5000 /
            ' 500 = 10. A result of 0 or less is raised to 1.
            wk_ProgressCnt = (wk_TotalCnt / (DeclareSystemVar.v_WaitMaxCnt * vp_WaitcntTimes)) 'Take Wait Cnt Size and divide into total count
            If wk_ProgressCnt <= 0 Then
                wk_ProgressCnt = 1
            End If
            ' The extra four steps cover the fixed stage calls that follow, which count down from
            ' 4 to 0 as the period stages finish. In the example above the bar size becomes 14.
            wk_ProgressCnt = wk_ProgressCnt + 4

            ' The first call opens the bar with its total size. The later calls pass False with a
            ' message and a remaining count.
            Call Main.p_ProGressBar(True, "Closing GL Period...", wk_ProgressCnt)

            ' The slot search below treats a history row as free when its column 0 is empty, so
            ' clearing column 0 empties the array. Column 12 is cleared as well; this method never
            ' writes it.
            For rec As Integer = 0 To 9999
                vp_arHistoryAry(rec, 0) = ""
                vp_arHistoryAry(rec, 12) = ""
            Next

            ' Customers that receive a fee invoice are added at the first empty slot of
            ' vp_arCustBalAry. The array must therefore start empty for each close.
            For rec As Integer = 0 To 9999
                vp_arCustBalAry(rec) = ""
            Next

            'Now clear out Journal Entry
            Main.f_SetJournalEntry("E", vp_GLprogCode, "N", "N", "N", "N", "N", "N", "N")

            Call Main.f_SetUpCalBalance("Empty", "CustNo", vp_GLprogCode)

            ' Progress is set to 4 before the customer pass. The wait-dialog branch below keeps
            ' refreshing the processed count.
            Main.p_ProGressBar(False, "Calculating Finance Charges - Processed: " & Trim(wk_RecCnt) & " of " & Trim(wk_TotalCnt), 4)

            ' The typed tables are held in plain DataTable variables and the loops declare untyped
            ' row variables. Columns such as c_custno are therefore resolved by late binding at
            ' run time.
            ob_Billing = Me.CustomerDataSet.Billing
            ob_Terms = Me.SystemDataSet.Terms
            ob_Invoice = Me.OrdersDataSet.Invoice
            ob_Accounts = Me.GeneralDataSet.Accounts
            ob_Payment = Me.OrdersDataSet.Payment
            ob_Warehouse = Me.SystemDataSet.Warehouse
            ' ob_Inventory holds the GLsystem table here; its rows later get c_lastclose. It is
            ' not the Inventory table that the year close rolls.
            ob_Inventory = Me.GeneralDataSet.GLsystem

            wk_TotalFC = 0
            wk_Balance = 0
            wk_Total = 0
            wk_FCharge = 0
            wk_DayOld = 0
            wk_Multiplier = 0
            wk_NetDays = 0
            wk_WoInvNo = ""
            wk_WoLen = 0
            wk_OldID = 0
            wk_Comt1 = ""
            wk_CustNo = ""
            wk_JourCode = ""
            wk_CustFound = False
            ' The To date drives the whole period close. wk_StartDate is the reference for days
            ' overdue and the period lookup. The string form that f_ReturnStrDate leaves in
            ' v_StrToDayDate is stamped on fee invoices and journal lines.
            wk_StartDate = Me.m_To_DateTimePicker.Value
            Call Main.f_ReturnStrDate(True, Me.m_To_DateTimePicker.Value) 'Convert End Date
            wk_StrStartDate = DeclareSystemVar.v_StrToDayDate
            wk_JourDesc = ""
            wk_JourAmt = ""
            wk_AcctCode = ""
            wk_CustOpen = False
            wk_EscapeInvCalc = False
            ' wk_Warehouse is declared outside the customer loop and is not reset for each
            ' customer. It holds the warehouse of the last qualifying invoice scanned, which then
            ' selects the counter for the fee invoice number.
            Dim wk_Warehouse As String = ""

            ' Fees are computed only when vp_RunFinance is set. Otherwise wk_Balance stays 0, no
            ' fee journal or history update is made, and the close goes straight to the GL
            ' rollover.
            If vp_RunFinance = True Then
                For Each x_row In ob_Billing.Rows
                    ' wk_RecCnt counts every customer visited, including those skipped for a
                    ' collection notice or a payment.
                    wk_RecCnt = wk_RecCnt + 1
                    wk_CustNo = x_row.c_custno

                    ' Each Billing customer is recorded once in vp_arCustFwdAry. The scan stops at
                    ' an existing match or claims the first blank slot, across 40,000 slots.
                    For reccnt As Integer = 0 To 39999
                        If Trim(vp_arCustFwdAry(reccnt)) = wk_CustNo Then
                            Exit For
                        End If
                        If Trim(vp_arCustFwdAry(reccnt)) = "" Then
                            vp_arCustFwdAry(reccnt) = wk_CustNo
                            Exit For
                        End If
                    Next

                    ' The per-customer accumulators are reset here. wk_Balance, wk_Warehouse and
                    ' wk_JourCode are not reset, so wk_Balance sums the fees of all customers in
                    ' the pass.
                    wk_CustOpen = False
                    wk_TotalFC = 0
                    wk_Comt1 = ""
                    wk_CustFound = False
                    'Did this customer get a hard copy
                    wk_EscapeInvCalc = False
                    ' Customers with c_colnotice set are still counted and recorded above, but
                    ' they skip the invoice scan. Their wk_TotalFC stays 0, so no fee invoice is
                    ' written for them.
                    If x_row.c_colnotice = True Then
                        wk_EscapeInvCalc = True
                    End If

                    ' vp_Waitcnt counts customers across the pass. Each time it reaches
                    ' v_WaitMaxCnt * vp_WaitcntTimes, the SysTimeOut dialog is shown modally and
                    ' the counter starts again at 0.
                    vp_Waitcnt = vp_Waitcnt + 1
                    If vp_Waitcnt >= (DeclareSystemVar.v_WaitMaxCnt * vp_WaitcntTimes) Then
                        Using myForm As New SysTimeOut
                            myForm.TopLevel = True
                            myForm.ShowDialog()
                        End Using
                        vp_Waitcnt = 0
                        ' When f_ReturnValuesL(9, 1) is True after the dialog, the jump to Escape
                        ' drops the remaining customers. The fees totalled so far are still posted
                        ' and the full period rollover still runs.
                        If Main.f_ReturnValuesL(9, 1) = True Then 'Get out of Progress bar
                            GoTo Escape
                        End If
                        ' After the dialog closes, the progress bar advances one step and shows
                        ' the current count.
                        Main.p_ProGressBar(False, "Calculating Finance Charges - Processed: " & Trim(wk_RecCnt) & " of " & Trim(wk_TotalCnt), 1)
                    End If

                    For Each z_row In ob_Invoice.Rows
                        ' The skip check sits inside the invoice loop, so a flagged customer
                        ' leaves the loop on its first row.
                        If wk_EscapeInvCalc = True Then 'Yes bypass this customer and go to next one
                            Exit For
                        End If

                        ' An invoice is charged only when it belongs to this customer, has type
                        ' "S" and status "P", and has "Y" as the third character of c_usered. Fee
                        ' invoices built below get type "L" and c_usered "NNN", so they never
                        ' qualify in a later close.
                        If z_row.c_custno = wk_CustNo And z_row.c_typeorder = "S" And z_row.c_statcode = "P" And Mid(z_row.c_usered, 3, 1) = "Y" Then 'Not Excluded
                            wk_Warehouse = z_row.c_warehouse
                            wk_CustOpen = True
                            ' The first three characters of the invoice terms are the code matched
                            ' against c_codeid in Terms.
                            wk_JourCode = Mid(z_row.c_terms, 1, 3) 'Goes to test if account code
                            ' The chargeable amount is the invoice balance less its sales tax; for
                            ' example, c_ibal "110.00" with c_sltax "10.00" gives 100. A failed
                            ' parse yields 0. wk_FCharge holds the tax only briefly and is reset
                            ' to 0 in the terms loop.
                            Decimal.TryParse(z_row.c_ibal, wk_Total)
                            Decimal.TryParse(z_row.c_sltax, wk_FCharge)
                            wk_Total = wk_Total - wk_FCharge
                            ' An invoice with nothing left after tax, or a negative amount, is
                            ' passed over without reading Terms.
                            If wk_Total > 0 Then
                                ' Days overdue come from f_ReturnDaysOld, measured against the
                                ' close date. A result that does not parse as a Short leaves
                                ' wk_DayOld at 0, which blocks the fee below.
                                Short.TryParse(Main.f_ReturnDaysOld(wk_StartDate, z_row.c_dtedue), wk_DayOld)
                                For Each y_row In ob_Terms.Rows
                                    ' Only the first active level "2" Terms row with this code is
                                    ' used. Every path out of a match jumps to Escape2, which
                                    ' moves on to the next invoice.
                                    If y_row.c_active And y_row.c_codeid = wk_JourCode And y_row.c_level = "2" Then
                                        wk_FCharge = 0
                                        If y_row.c_isfeeon Then
                                            ' The percentage fee is computed first, and a flat fee
                                            ' above 0 replaces it. For example, an amount of 100
                                            ' at a rate of 0.015 gives 1.50, but a flat fee of 5
                                            ' makes the fee 5.00. If the rate is 0 or does not
                                            ' parse and there is no flat fee, the fee stays 0.
                                            Decimal.TryParse(y_row.c_feerate, wk_Multiplier)
                                            If wk_Multiplier > 0 Then
                                                wk_FCharge = wk_Total * wk_Multiplier
                                            End If
                                            Decimal.TryParse(y_row.c_flatfee, wk_Multiplier)
                                            If wk_Multiplier > 0 Then
                                                wk_FCharge = wk_Multiplier
                                            End If
                                            Short.TryParse(y_row.c_netdays, wk_NetDays)
                                            ' A fee counts only when it is positive and the
                                            ' invoice is from 1 to vp_DaysOldLimit - 1 days
                                            ' overdue. The invoice number is then added to
                                            ' wk_Comt1 with a leading dash, for example
                                            ' "-1001-1002".
                                            If wk_FCharge > 0 And wk_DayOld > 0 Then
                                                If wk_DayOld < vp_DaysOldLimit Then
                                                    wk_TotalFC = wk_TotalFC + wk_FCharge
                                                    wk_Comt1 = Trim(wk_Comt1) & "-" & Trim(z_row.c_invno)
                                                    GoTo Escape2
                                                End If
                                            End If
                                        End If
                                        GoTo Escape2 'Exit Do
                                    End If
                                Next
                            End If
                        End If
' Escape2 sits at the end of the invoice loop body, so a jump here carries on with the next
' invoice rather than leaving the loop.
Escape2:
                    Next

                    'Now write off finance charge invoice
                    If wk_TotalFC > 1 Then
                        ' A fee invoice is written only when the customer's total is above 1; a
                        ' total of 0.90 is dropped. Any row in Payment for the same customer also
                        ' stops it: the total is set to 0 and control jumps to EscapeWrite, which
                        ' moves to the next customer.
                        For Each u_row In ob_Payment.Rows
                            If u_row.c_custno = wk_CustNo Then 'Don't Do is there are payments
                                wk_TotalFC = 0
                                GoTo EscapeWrite
                            End If
                        Next

                        If wk_TotalFC > 0 Then
                            ' The matching warehouse's c_wocounter supplies the invoice number and
                            ' is then raised by one in place. The number is padded and cut to its
                            ' last eight characters. For example, counter "1234" with suffix "X"
                            ' gives "00001234", and with suffix "A" gives "0001234A".
                            For Each w_row In ob_Warehouse.Rows
                                If w_row.c_sysid = wk_Warehouse Then
                                    wk_WoInvNo = Trim(w_row.c_wocounter)
                                    Integer.TryParse(w_row.c_wocounter, vp_NewInvNoID)
                                    ' The counter is written back as its parsed value plus one.
                                    ' Text that does not parse gives 0, so the counter becomes 1,
                                    ' while wk_WoInvNo keeps the original trimmed text.
                                    w_row.c_wocounter = vp_NewInvNoID + 1
                                    ' A c_wocountera of "X" adds no suffix. Any other value is
                                    ' trimmed and appended after the digits, before the
                                    ' eight-character cut.
                                    If Trim(w_row.c_wocountera) = "X" Then
                                        wk_WoInvNo = Trim("00000000" & wk_WoInvNo)
                                    Else
                                        wk_WoInvNo = Trim("00000000" & wk_WoInvNo & Trim(w_row.c_wocountera))
                                    End If
                                    wk_WoLen = Len(wk_WoInvNo)
                                    ' With a start of wk_WoLen - 7, Mid takes the last eight
                                    ' characters. The eight-zero prefix makes the string at least
                                    ' eight long, so the start is never below 1.
                                    wk_WoInvNo = Mid(wk_WoInvNo, (wk_WoLen - 7), 8)
                                End If
                            Next

                            ' wk_WoLen now holds the comment length measured before any cut, and
                            ' it is tested again when c_ponum is set. A comment longer than 65
                            ' characters is cut to its first 64.
                            wk_WoLen = Len(wk_Comt1)
                            If wk_WoLen > 65 Then
                                wk_Comt1 = Mid(wk_Comt1, 1, 64) 'set at 64 chars for po num
                            End If

                            ' AddNew creates the Invoice row through the binding source. The
                            ' invoice-number text box is set before EndEdit, and the loop below
                            ' finds the committed row by that number to fill the other columns.
                            InvoiceBindingSource.AddNew()
                            InvC_invnoTextBox.Text = wk_WoInvNo
                            InvoiceBindingSource.EndEdit()

                            ' The first Invoice row whose c_invno equals the new number becomes a
                            ' posted type "L" fee invoice dated on the close date. Its tax,
                            ' shipping, discount and carrier amounts are "0.00", and the fee total
                            ' goes into c_totsale, c_ibal and c_subtotal.
                            For Each z_row In ob_Invoice.Rows
                                If z_row.c_invno = wk_WoInvNo Then
                                    ' The company comes from the Billing row. Ship number, terms
                                    ' and ship via hold fixed finance-charge markers, and the
                                    ' territory, department, map and user code columns are set to
                                    ' "FEE".
                                    z_row.c_company = x_row.c_company
                                    z_row.c_address = "Finance Charge"
                                    z_row.c_warehouse = wk_Warehouse
                                    z_row.c_custno = wk_CustNo
                                    z_row.c_shipno = "Z0000Z"
                                    z_row.c_terms = "00Z,Finance Charge"
                                    z_row.c_totsale = wk_TotalFC.ToString("N2")
                                    z_row.c_ibal = wk_TotalFC.ToString("N2")
                                    z_row.c_colamt = "0.00"
                                    z_row.c_discbal = "0.00"
                                    z_row.c_discamt = "0.00"
                                    z_row.c_sttax = "0.00"
                                    z_row.c_cttax = "0.00"
                                    z_row.c_cytax = "0.00"
                                    z_row.c_subtotal = wk_TotalFC.ToString("N2") 'Excluding taxes
                                    z_row.c_shipamt = "0.00"
                                    z_row.c_sltax = "0.00"
                                    z_row.c_ups1 = "0.00"
                                    z_row.c_ups2 = "0.00"
                                    z_row.c_ups3 = "0.00"
                                    z_row.c_ups4 = "0.00"
                                    z_row.c_ups5 = "0.00"
                                    z_row.c_terrcode = "FEE"
                                    z_row.c_shipvia = "00Z,Finance Charge"
                                    z_row.c_dteadded = wk_StrStartDate
                                    z_row.c_dteupdated = wk_StrStartDate
                                    z_row.c_dteclosed = wk_StrStartDate
                                    z_row.c_dteconfirm = wk_StrStartDate
                                    z_row.c_dteship = wk_StrStartDate
                                    z_row.c_dterequire = wk_StrStartDate
                                    z_row.c_dtedue = wk_StrStartDate
                                    z_row.c_ponum = "Multiple"
                                    ' When the comment, the dash-led invoice list, is under 12
                                    ' characters, the PO number is that comment without its
                                    ' leading dash, cut to 8 characters. For example, "-1001"
                                    ' gives "1001" and "-1001-1002" gives "1001-100"; longer lists
                                    ' keep "Multiple".
                                    If wk_WoLen < 12 Then
                                        z_row.c_ponum = Mid(wk_Comt1, 2, 8)
                                    End If
                                    z_row.c_cashdisc = False
                                    z_row.c_shipping = False
                                    z_row.c_salestax = False
                                    z_row.c_typeorder = "L"
                                    z_row.c_statcode = "P"
                                    z_row.c_cardid = ""
                                    z_row.c_comt1 = wk_Comt1             'finance charge invoices
                                    z_row.c_comt2 = ""
                                    z_row.c_comt3 = ""
                                    z_row.c_route = ""
                                    z_row.c_arcode = "I"
                                    z_row.c_discdays = "0"
                                    z_row.c_closed = "N"
                                    z_row.c_userct = "FEE"
                                    z_row.c_usered = "NNN"
                                    ' c_usersp takes the first three characters of the current
                                    ' user's selected name.
                                    z_row.c_usersp = Mid(DeclareSystemVar.v_UserSelName, 1, 3)
                                    z_row.c_usercf = "FEE"
                                    z_row.c_deptcode = "FEE"
                                    z_row.c_mapcode = "FEE"
                                    ' wk_CustFound is set only when the new row was found. It
                                    ' guards both the history entry and the running balance, so a
                                    ' fee without an invoice row never reaches the journal.
                                    wk_CustFound = True ' So History gets record
                                    Exit For
                                End If
                            Next

                            If wk_CustFound = True Then
                                wk_OldID = 0
                                ' The history entry takes the first slot whose customer column is
                                ' empty. Columns 1 to 11 get the fee invoice number, description,
                                ' close date and amount, plus fixed "FEE", "NONE" and "0.00"
                                ' values, all before SubUpdateHistory is called.
                                For x = 0 To 9999 ' History ary Size
                                    If vp_arHistoryAry(x, 0) = "" Then
                                        wk_OldID = x
                                        Exit For
                                    End If
                                Next
                                vp_arHistoryAry(wk_OldID, 0) = wk_CustNo 'History Customer No
                                vp_arHistoryAry(wk_OldID, 1) = wk_WoInvNo
                                vp_arHistoryAry(wk_OldID, 2) = ""
                                vp_arHistoryAry(wk_OldID, 3) = "SALES, Finance Charge"
                                vp_arHistoryAry(wk_OldID, 4) = m_To_DateTimePicker.Value.ToShortDateString
                                vp_arHistoryAry(wk_OldID, 5) = wk_TotalFC.ToString("N2")
                                vp_arHistoryAry(wk_OldID, 6) = "0.00"
                                vp_arHistoryAry(wk_OldID, 7) = "0.00"
                                vp_arHistoryAry(wk_OldID, 8) = wk_CustNo
                                vp_arHistoryAry(wk_OldID, 9) = "FEE"
                                vp_arHistoryAry(wk_OldID, 10) = "NONE"
                                vp_arHistoryAry(wk_OldID, 11) = "0.00"
                                ' wk_Balance is the running sum of every posted fee across all
                                ' customers. It becomes the amount of the closing journal pair.
                                wk_Balance = wk_Balance + wk_TotalFC 'To Write out into GL Accounts
                                ' The fee customer is added at the first blank slot of
                                ' vp_arCustBalAry, in the same order as the history entries are
                                ' made.
                                For y = 0 To 9999
                                    If ValidationUtilities.f_IsStringEmpty(vp_arCustBalAry(y)) = True Then
                                        vp_arCustBalAry(y) = wk_CustNo
                                        Exit For
                                    End If
                                Next
                            End If
                        End If
                    End If
EscapeWrite:
                Next
            End If
' Control reaches Escape either after the customer loop or early from the wait dialog. Either way,
' the fees totalled so far are posted.
Escape:
            ' One balanced pair is posted for the whole fee total: a "D" line through
            ' f_SetJournalEntry "M" and a "C" line through "S". Both use account code "CLOSE", the
            ' close date string and the same amount; fees of 12.50 and 7.25 post 19.75 on each
            ' side. History is updated only when there are fees.
            If wk_Balance > 0 Then
                'ok need to write out cash entries
                wk_JourDesc = "TOTAL FINANCE CHARGES - Close Period " & wk_StartDate
                wk_AcctCode = "CLOSE"
                wk_JourAmt = wk_Balance.ToString("N2")
                Call Main.f_SetJournalEntry("M", vp_GLprogCode, "A", "0", wk_AcctCode, wk_JourAmt, wk_StrStartDate, wk_JourDesc, "D")
                Call Main.f_SetJournalEntry("S", vp_GLprogCode, "A", "2", wk_AcctCode, wk_JourAmt, wk_StrStartDate, wk_JourDesc, "C")
                Main.p_ProGressBar(False, "Updating History Finance Charges Data", 3)
                Call SubUpdateHistory()
            End If

            ' Progress reaches 2 here whether or not any fees were posted.
            Call Main.p_ProGressBar(False, "Updating General Ledger Period Balance Data", 2)
            ' GL period history moves one slot per close: c_last11 loses its old value, each slot
            ' takes the next newer one, c_curt01 takes c_periodbal, and c_periodbal starts again
            ' at "0.00". The oldest-first order is required, because copying the other way would
            ' put c_periodbal into every slot. c_last12 is not touched here.
            For Each x_GLAccts In ob_Accounts.Rows
                x_GLAccts.c_last11 = x_GLAccts.c_last10
                x_GLAccts.c_last10 = x_GLAccts.c_last09
                x_GLAccts.c_last09 = x_GLAccts.c_last08
                x_GLAccts.c_last08 = x_GLAccts.c_last07
                x_GLAccts.c_last07 = x_GLAccts.c_last06
                x_GLAccts.c_last06 = x_GLAccts.c_last05
                x_GLAccts.c_last05 = x_GLAccts.c_last04
                x_GLAccts.c_last04 = x_GLAccts.c_last03
                x_GLAccts.c_last03 = x_GLAccts.c_last02
                x_GLAccts.c_last02 = x_GLAccts.c_last01
                x_GLAccts.c_last01 = x_GLAccts.c_curt12
                x_GLAccts.c_curt12 = x_GLAccts.c_curt11
                x_GLAccts.c_curt11 = x_GLAccts.c_curt10
                x_GLAccts.c_curt10 = x_GLAccts.c_curt09
                x_GLAccts.c_curt09 = x_GLAccts.c_curt08
                x_GLAccts.c_curt08 = x_GLAccts.c_curt07
                x_GLAccts.c_curt07 = x_GLAccts.c_curt06
                x_GLAccts.c_curt06 = x_GLAccts.c_curt05
                x_GLAccts.c_curt05 = x_GLAccts.c_curt04
                x_GLAccts.c_curt04 = x_GLAccts.c_curt03
                x_GLAccts.c_curt03 = x_GLAccts.c_curt02
                x_GLAccts.c_curt02 = x_GLAccts.c_curt01
                x_GLAccts.c_curt01 = x_GLAccts.c_periodbal
                x_GLAccts.c_periodbal = "0.00"
            Next

            Call Main.p_ProGressBar(False, "Updating System Period Ending Data", 1)
            Dim wk_Period As String

            ' f_ReturnPeriod turns the close date into a two-digit period. Periods "01" to "11"
            ' advance by one, while "12" and any value not listed give "13".
            wk_Period = Main.f_ReturnPeriod(wk_StartDate)

            ' "13" is set first as the default, so a period outside "01" to "12" still replaces
            ' the previous vp_NewPeriod.
            vp_NewPeriod = "13"
            Select Case wk_Period
                Case "01"
                    vp_NewPeriod = "02"
                Case "02"
                    vp_NewPeriod = "03"
                Case "03"
                    vp_NewPeriod = "04"
                Case "04"
                    vp_NewPeriod = "05"
                Case "05"
                    vp_NewPeriod = "06"
                Case "06"
                    vp_NewPeriod = "07"
                Case "07"
                    vp_NewPeriod = "08"
                Case "08"
                    vp_NewPeriod = "09"
                Case "09"
                    vp_NewPeriod = "10"
                Case "10"
                    vp_NewPeriod = "11"
                Case "11"
                    vp_NewPeriod = "12"
                Case "12"
                    vp_NewPeriod = "13"
            End Select

            ' Every warehouse row gets the close date and the new current period, so all
            ' warehouses share one period after a close.
            For Each x_row In ob_Warehouse.Rows
                x_row.c_lstcldate = m_To_DateTimePicker.Value
                x_row.c_curtprd = vp_NewPeriod
            Next

            ' Each GLsystem row records the close date in c_lastclose.
            For Each x_row In ob_Inventory.Rows
                x_row.c_lastclose = m_To_DateTimePicker.Value
            Next

            ' LookUp2 Get all totals for salesman, routes and territories
            'Move over Detail Period balance to Salesman, Routes and Terr File
            'Deals with totals only  Billing Dist File
            Call Main.p_ProGressBar(False, "Updating Salesman, Terr and Routes Period Sales...", 0)
            ' Shipped sales are added into LookUp2 totals. wk_Period is the period being closed,
            ' not vp_NewPeriod, so the amounts land in the c_curtNN column of the closed period.
            Dim ob_lookup2 As System.Data.DataTable = Me.SystemDataSet.LookUp2
            Dim ob_Master As System.Data.DataTable = Me.OrdersDataSet.Master

            Dim wk_CompAmt As Decimal = 0
            Dim wk_OrderAmt As Decimal = 0
            Dim wk_PeriodNo As String = ""
            Dim wk_DepartCode As String = ""
            Dim wk_TerrCode As String = ""
            Dim wk_RouteCode As String = ""

            ' Master rows are read by column name through Item. Missing department, territory or
            ' route values fall back to "UKN", "UKN" and "NONE", so such orders add only to
            ' LookUp2 rows coded that way.
            For Each x_row As DataRow In ob_Master.Rows
                wk_PeriodNo = Main.f_ReturnPeriodNSD(x_row.Item("c_dteship")) ' To see if date applies to the same period we closing
                ' Periods are compared as strings, so f_ReturnPeriodNSD must return the same
                ' two-digit form as f_ReturnPeriod for an order to count.
                If wk_Period = wk_PeriodNo Then
                    wk_RouteCode = "NONE"
                    wk_TerrCode = "UKN"
                    wk_DepartCode = "UKN"
                    ' A c_subtotal that does not parse gives 0, so that order adds nothing.
                    Decimal.TryParse(x_row.Item("c_subtotal"), wk_CompAmt)
                    ' The DBNull checks are needed because the row is read untyped, and converting
                    ' DBNull to a String would throw.
                    If Not IsDBNull(x_row.Item("c_deptcode")) Then
                        wk_DepartCode = x_row.Item("c_deptcode")
                    End If
                    If Not IsDBNull(x_row.Item("c_terrcode")) Then
                        wk_TerrCode = x_row.Item("c_terrcode")
                    End If
                    If Not IsDBNull(x_row.Item("c_route")) Then
                        wk_RouteCode = x_row.Item("c_route")
                    End If
                    'First Department and Terr in One Loop
                    For Each z_row In ob_lookup2.Rows
                        ' Level "1" rows hold department totals (type "02") and territory totals
                        ' (type "03"), matched on c_codeid. Level "2" rows hold route totals (type
                        ' "04"), matched on c_codeid5. Every matching row gets the amount, so one
                        ' order can update a department, a territory and a route.
                        If z_row.c_levelid = "1" Then ' Department, Subdepartment Totals
                            If z_row.c_codeid = wk_DepartCode And z_row.c_typeid = "02" And z_row.c_level = "2" Then 'Departments
                                wk_OrderAmt = 0
                                ' Each update reads the period column, adds the order subtotal and
                                ' writes the sum back in N2 form. For example, c_curt03 "1,200.00"
                                ' plus 300 becomes "1,500.00". Decimal.TryParse accepts the
                                ' thousands separator that N2 produces, and a value that does not
                                ' parse restarts at 0.
                                Select Case wk_Period
                                    Case "01"
                                        Decimal.TryParse(z_row.c_curt01, wk_OrderAmt)
                                    Case "02"
                                        Decimal.TryParse(z_row.c_curt02, wk_OrderAmt)
                                    Case "03"
                                        Decimal.TryParse(z_row.c_curt03, wk_OrderAmt)
                                    Case "04"
                                        Decimal.TryParse(z_row.c_curt04, wk_OrderAmt)
                                    Case "05"
                                        Decimal.TryParse(z_row.c_curt05, wk_OrderAmt)
                                    Case "06"
                                        Decimal.TryParse(z_row.c_curt06, wk_OrderAmt)
                                    Case "07"
                                        Decimal.TryParse(z_row.c_curt07, wk_OrderAmt)
                                    Case "08"
                                        Decimal.TryParse(z_row.c_curt08, wk_OrderAmt)
                                    Case "09"
                                        Decimal.TryParse(z_row.c_curt09, wk_OrderAmt)
                                    Case "10"
                                        Decimal.TryParse(z_row.c_curt10, wk_OrderAmt)
                                    Case "11"
                                        Decimal.TryParse(z_row.c_curt11, wk_OrderAmt)
                                    Case "12"
                                        Decimal.TryParse(z_row.c_curt12, wk_OrderAmt)
                                    Case "13"
                                        Decimal.TryParse(z_row.c_curt13, wk_OrderAmt)
                                End Select
                                wk_OrderAmt = wk_OrderAmt + wk_CompAmt
                                ' A period outside "01" to "13" matches no case in either Select,
                                ' so nothing is written for that order.
                                Select Case wk_Period
                                    Case "01"
                                        z_row.c_curt01 = wk_OrderAmt.ToString("N2")
                                    Case "02"
                                        z_row.c_curt02 = wk_OrderAmt.ToString("N2")
                                    Case "03"
                                        z_row.c_curt03 = wk_OrderAmt.ToString("N2")
                                    Case "04"
                                        z_row.c_curt04 = wk_OrderAmt.ToString("N2")
                                    Case "05"
                                        z_row.c_curt05 = wk_OrderAmt.ToString("N2")
                                    Case "06"
                                        z_row.c_curt06 = wk_OrderAmt.ToString("N2")
                                    Case "07"
                                        z_row.c_curt07 = wk_OrderAmt.ToString("N2")
                                    Case "08"
                                        z_row.c_curt08 = wk_OrderAmt.ToString("N2")
                                    Case "09"
                                        z_row.c_curt09 = wk_OrderAmt.ToString("N2")
                                    Case "10"
                                        z_row.c_curt10 = wk_OrderAmt.ToString("N2")
                                    Case "11"
                                        z_row.c_curt11 = wk_OrderAmt.ToString("N2")
                                    Case "12"
                                        z_row.c_curt12 = wk_OrderAmt.ToString("N2")
                                    Case "13"
                                        z_row.c_curt13 = wk_OrderAmt.ToString("N2")
                                End Select
                            End If
                            ' Territory rows of type "03" get the same read, add and write as the
                            ' department rows.
                            If z_row.c_codeid = wk_TerrCode And z_row.c_typeid = "03" And z_row.c_level = "2" Then 'Territory
                                wk_OrderAmt = 0
                                Select Case wk_Period
                                    Case "01"
                                        Decimal.TryParse(z_row.c_curt01, wk_OrderAmt)
                                    Case "02"
                                        Decimal.TryParse(z_row.c_curt02, wk_OrderAmt)
                                    Case "03"
                                        Decimal.TryParse(z_row.c_curt03, wk_OrderAmt)
                                    Case "04"
                                        Decimal.TryParse(z_row.c_curt04, wk_OrderAmt)
                                    Case "05"
                                        Decimal.TryParse(z_row.c_curt05, wk_OrderAmt)
                                    Case "06"
                                        Decimal.TryParse(z_row.c_curt06, wk_OrderAmt)
                                    Case "07"
                                        Decimal.TryParse(z_row.c_curt07, wk_OrderAmt)
                                    Case "08"
                                        Decimal.TryParse(z_row.c_curt08, wk_OrderAmt)
                                    Case "09"
                                        Decimal.TryParse(z_row.c_curt09, wk_OrderAmt)
                                    Case "10"
                                        Decimal.TryParse(z_row.c_curt10, wk_OrderAmt)
                                    Case "11"
                                        Decimal.TryParse(z_row.c_curt11, wk_OrderAmt)
                                    Case "12"
                                        Decimal.TryParse(z_row.c_curt12, wk_OrderAmt)
                                    Case "13"
                                        Decimal.TryParse(z_row.c_curt13, wk_OrderAmt)
                                End Select
                                wk_OrderAmt = wk_OrderAmt + wk_CompAmt
                                Select Case wk_Period
                                    Case "01"
                                        z_row.c_curt01 = wk_OrderAmt.ToString("N2")
                                    Case "02"
                                        z_row.c_curt02 = wk_OrderAmt.ToString("N2")
                                    Case "03"
                                        z_row.c_curt03 = wk_OrderAmt.ToString("N2")
                                    Case "04"
                                        z_row.c_curt04 = wk_OrderAmt.ToString("N2")
                                    Case "05"
                                        z_row.c_curt05 = wk_OrderAmt.ToString("N2")
                                    Case "06"
                                        z_row.c_curt06 = wk_OrderAmt.ToString("N2")
                                    Case "07"
                                        z_row.c_curt07 = wk_OrderAmt.ToString("N2")
                                    Case "08"
                                        z_row.c_curt08 = wk_OrderAmt.ToString("N2")
                                    Case "09"
                                        z_row.c_curt09 = wk_OrderAmt.ToString("N2")
                                    Case "10"
                                        z_row.c_curt10 = wk_OrderAmt.ToString("N2")
                                    Case "11"
                                        z_row.c_curt11 = wk_OrderAmt.ToString("N2")
                                    Case "12"
                                        z_row.c_curt12 = wk_OrderAmt.ToString("N2")
                                    Case "13"
                                        z_row.c_curt13 = wk_OrderAmt.ToString("N2")
                                End Select
                            End If
                        End If
                        If z_row.c_levelid = "2" Then ' Salesman, favored Customer
                            ' Route rows are matched on c_codeid5 rather than c_codeid, and their
                            ' period column is updated the same way.
                            If z_row.c_codeid5 = wk_RouteCode And z_row.c_typeid = "04" And z_row.c_level = "2" Then 'Routes
                                wk_OrderAmt = 0
                                Select Case wk_Period
                                    Case "01"
                                        Decimal.TryParse(z_row.c_curt01, wk_OrderAmt)
                                    Case "02"
                                        Decimal.TryParse(z_row.c_curt02, wk_OrderAmt)
                                    Case "03"
                                        Decimal.TryParse(z_row.c_curt03, wk_OrderAmt)
                                    Case "04"
                                        Decimal.TryParse(z_row.c_curt04, wk_OrderAmt)
                                    Case "05"
                                        Decimal.TryParse(z_row.c_curt05, wk_OrderAmt)
                                    Case "06"
                                        Decimal.TryParse(z_row.c_curt06, wk_OrderAmt)
                                    Case "07"
                                        Decimal.TryParse(z_row.c_curt07, wk_OrderAmt)
                                    Case "08"
                                        Decimal.TryParse(z_row.c_curt08, wk_OrderAmt)
                                    Case "09"
                                        Decimal.TryParse(z_row.c_curt09, wk_OrderAmt)
                                    Case "10"
                                        Decimal.TryParse(z_row.c_curt10, wk_OrderAmt)
                                    Case "11"
                                        Decimal.TryParse(z_row.c_curt11, wk_OrderAmt)
                                    Case "12"
                                        Decimal.TryParse(z_row.c_curt12, wk_OrderAmt)
                                    Case "13"
                                        Decimal.TryParse(z_row.c_curt13, wk_OrderAmt)
                                End Select
                                wk_OrderAmt = wk_OrderAmt + wk_CompAmt
                                Select Case wk_Period
                                    Case "01"
                                        z_row.c_curt01 = wk_OrderAmt.ToString("N2")
                                    Case "02"
                                        z_row.c_curt02 = wk_OrderAmt.ToString("N2")
                                    Case "03"
                                        z_row.c_curt03 = wk_OrderAmt.ToString("N2")
                                    Case "04"
                                        z_row.c_curt04 = wk_OrderAmt.ToString("N2")
                                    Case "05"
                                        z_row.c_curt05 = wk_OrderAmt.ToString("N2")
                                    Case "06"
                                        z_row.c_curt06 = wk_OrderAmt.ToString("N2")
                                    Case "07"
                                        z_row.c_curt07 = wk_OrderAmt.ToString("N2")
                                    Case "08"
                                        z_row.c_curt08 = wk_OrderAmt.ToString("N2")
                                    Case "09"
                                        z_row.c_curt09 = wk_OrderAmt.ToString("N2")
                                    Case "10"
                                        z_row.c_curt10 = wk_OrderAmt.ToString("N2")
                                    Case "11"
                                        z_row.c_curt11 = wk_OrderAmt.ToString("N2")
                                    Case "12"
                                        z_row.c_curt12 = wk_OrderAmt.ToString("N2")
                                    Case "13"
                                        z_row.c_curt13 = wk_OrderAmt.ToString("N2")
                                End Select
                            End If
                        End If
                    Next
                End If
            Next

            ' The finalizing message shows with a remaining count of 0.
            Call Main.p_ProGressBar(False, "Finalizing Close Period...", 0)

            ' Balances are recalculated again after the rollover and the fee postings.
            Call ReCalBalance()

            ' SubUpdStatement runs only when the client license ID equals one fixed value.
            If DeclareSystemVar.v_ClientLicenseID = "001248" Then
                Call SubUpdStatement()
            End If

            ' Billing rows are cleared from the in-memory dataset once fees are done. Later code
            ' in this form sees an empty Billing table until it is refilled.
            Me.CustomerDataSet.Billing.Clear()

            ' vp_AllowSaveAll, vp_SkipFilter and vp_HavePosted change only after every period
            ' stage has run.
            vp_AllowSaveAll = True
            vp_SkipFilter = False
            vp_HavePosted = True

            m_PostHeader.Text = "Period Close Has Completed..."

            ' The third command is turned on only when the new period is "13", which follows a
            ' close of period "12" or of a period not listed.
            If vp_NewPeriod = "13" Then
                CmdsOnOff(True, False, True, True)
            Else
                CmdsOnOff(True, False, False, True)
            End If

            InputsOnOff(False)
            ' The progress window is hidden only after the commands are back on.
            DeclareSystemVar.v_WorkProGressBar.Hide()
        End If

        ' The year close moves each yearly block back one year: prev takes last, last takes curt,
        ' c_curt01 takes c_curt13, and c_curt02 to c_curt13 are set to "0.00". The assignments run
        ' oldest first, so each value moves before it is overwritten.
        If s_CloseWhat = "Year" Then
            ' The year progress bar starts at 7 and counts down one per stage, reaching 0 at
            ' finalizing.
            Call Main.p_ProGressBar(True, "Closing GL Year...", 7)
            Call Main.p_ProGressBar(False, "Resetting Period Values for Inventory...", 6)
            Dim ob_Billing As DataTable = Me.CustomerDataSet.Billing
            Dim ob_Inventory As DataTable = Me.InventoryDataSet.Inventory
            Dim ob_Vendor As DataTable = Me.InventoryDataSet.Vendor
            Dim ob_Warehouse As DataTable = Me.SystemDataSet.Warehouse
            Dim ob_Accounts As DataTable = Me.GeneralDataSet.Accounts
            Dim ob_lookup2 As System.Data.DataTable = Me.SystemDataSet.LookUp2

            Dim wk_EndDate As DateTime = Me.m_To_DateTimePicker.Value
            Call Main.f_ReturnStrDate(True, Me.m_To_DateTimePicker.Value) 'Convert End Date

            ' Inventory holds two parallel blocks, the q-suffixed columns and the plain columns,
            ' and both get the same shift. Period 13 carries into the new year: c_curt13 "40.00"
            ' becomes c_curt01 "40.00", while the old c_curt01 moves to c_last01.
            For Each x_row In ob_Inventory.Rows
                x_row.c_prevq01 = x_row.c_lastq01
                x_row.c_prevq02 = x_row.c_lastq02
                x_row.c_prevq03 = x_row.c_lastq03
                x_row.c_prevq04 = x_row.c_lastq04
                x_row.c_prevq05 = x_row.c_lastq05
                x_row.c_prevq06 = x_row.c_lastq06
                x_row.c_prevq07 = x_row.c_lastq07
                x_row.c_prevq08 = x_row.c_lastq08
                x_row.c_prevq09 = x_row.c_lastq09
                x_row.c_prevq10 = x_row.c_lastq10
                x_row.c_prevq11 = x_row.c_lastq11
                x_row.c_prevq12 = x_row.c_lastq12
                x_row.c_lastq01 = x_row.c_curtq01
                x_row.c_lastq02 = x_row.c_curtq02
                x_row.c_lastq03 = x_row.c_curtq03
                x_row.c_lastq04 = x_row.c_curtq04
                x_row.c_lastq05 = x_row.c_curtq05
                x_row.c_lastq06 = x_row.c_curtq06
                x_row.c_lastq07 = x_row.c_curtq07
                x_row.c_lastq08 = x_row.c_curtq08
                x_row.c_lastq09 = x_row.c_curtq09
                x_row.c_lastq10 = x_row.c_curtq10
                x_row.c_lastq11 = x_row.c_curtq11
                x_row.c_lastq12 = x_row.c_curtq12
                x_row.c_curtq01 = x_row.c_curtq13
                x_row.c_curtq02 = "0.00"
                x_row.c_curtq03 = "0.00"
                x_row.c_curtq04 = "0.00"
                x_row.c_curtq05 = "0.00"
                x_row.c_curtq06 = "0.00"
                x_row.c_curtq07 = "0.00"
                x_row.c_curtq08 = "0.00"
                x_row.c_curtq09 = "0.00"
                x_row.c_curtq10 = "0.00"
                x_row.c_curtq11 = "0.00"
                x_row.c_curtq12 = "0.00"
                x_row.c_curtq13 = "0.00"
                x_row.c_prev01 = x_row.c_last01
                x_row.c_prev02 = x_row.c_last02
                x_row.c_prev03 = x_row.c_last03
                x_row.c_prev04 = x_row.c_last04
                x_row.c_prev05 = x_row.c_last05
                x_row.c_prev06 = x_row.c_last06
                x_row.c_prev07 = x_row.c_last07
                x_row.c_prev08 = x_row.c_last08
                x_row.c_prev09 = x_row.c_last09
                x_row.c_prev10 = x_row.c_last10
                x_row.c_prev11 = x_row.c_last11
                x_row.c_prev12 = x_row.c_last12
                x_row.c_last01 = x_row.c_curt01
                x_row.c_last02 = x_row.c_curt02
                x_row.c_last03 = x_row.c_curt03
                x_row.c_last04 = x_row.c_curt04
                x_row.c_last05 = x_row.c_curt05
                x_row.c_last06 = x_row.c_curt06
                x_row.c_last07 = x_row.c_curt07
                x_row.c_last08 = x_row.c_curt08
                x_row.c_last09 = x_row.c_curt09
                x_row.c_last10 = x_row.c_curt10
                x_row.c_last11 = x_row.c_curt11
                x_row.c_last12 = x_row.c_curt12
                x_row.c_curt01 = x_row.c_curt13
                x_row.c_curt02 = "0.00"
                x_row.c_curt03 = "0.00"
                x_row.c_curt04 = "0.00"
                x_row.c_curt05 = "0.00"
                x_row.c_curt06 = "0.00"
                x_row.c_curt07 = "0.00"
                x_row.c_curt08 = "0.00"
                x_row.c_curt09 = "0.00"
                x_row.c_curt10 = "0.00"
                x_row.c_curt11 = "0.00"
                x_row.c_curt12 = "0.00"
                x_row.c_curt13 = "0.00"
            Next

            Call Main.p_ProGressBar(False, "Resetting Period Values for Customer...", 5)
            ' Billing rows get the same three-year shift on their prev, last and curt columns.
            ' Vendor and LookUp2 rows get it too below.
            For Each x_row In ob_Billing.Rows
                'Customer (Billing ops File)
                x_row.c_prev01 = x_row.c_last01
                x_row.c_prev02 = x_row.c_last02
                x_row.c_prev03 = x_row.c_last03
                x_row.c_prev04 = x_row.c_last04
                x_row.c_prev05 = x_row.c_last05
                x_row.c_prev06 = x_row.c_last06
                x_row.c_prev07 = x_row.c_last07
                x_row.c_prev08 = x_row.c_last08
                x_row.c_prev09 = x_row.c_last09
                x_row.c_prev10 = x_row.c_last10
                x_row.c_prev11 = x_row.c_last11
                x_row.c_prev12 = x_row.c_last12
                x_row.c_last01 = x_row.c_curt01
                x_row.c_last02 = x_row.c_curt02
                x_row.c_last03 = x_row.c_curt03
                x_row.c_last04 = x_row.c_curt04
                x_row.c_last05 = x_row.c_curt05
                x_row.c_last06 = x_row.c_curt06
                x_row.c_last07 = x_row.c_curt07
                x_row.c_last08 = x_row.c_curt08
                x_row.c_last09 = x_row.c_curt09
                x_row.c_last10 = x_row.c_curt10
                x_row.c_last11 = x_row.c_curt11
                x_row.c_last12 = x_row.c_curt12
                x_row.c_curt01 = x_row.c_curt13
                x_row.c_curt02 = "0.00"
                x_row.c_curt03 = "0.00"
                x_row.c_curt04 = "0.00"
                x_row.c_curt05 = "0.00"
                x_row.c_curt06 = "0.00"
                x_row.c_curt07 = "0.00"
                x_row.c_curt08 = "0.00"
                x_row.c_curt09 = "0.00"
                x_row.c_curt10 = "0.00"
                x_row.c_curt11 = "0.00"
                x_row.c_curt12 = "0.00"
                x_row.c_curt13 = "0.00"
            Next

            Call Main.p_ProGressBar(False, "Resetting Period Values for Vendor...", 4)
            ' Vendor rows follow the same order: prev from last, last from curt, then c_curt13
            ' into c_curt01 and the rest zeroed.
            For Each x_row In ob_Vendor.Rows
                'Vendor File
                x_row.c_prev01 = x_row.c_last01
                x_row.c_prev02 = x_row.c_last02
                x_row.c_prev03 = x_row.c_last03
                x_row.c_prev04 = x_row.c_last04
                x_row.c_prev05 = x_row.c_last05
                x_row.c_prev06 = x_row.c_last06
                x_row.c_prev07 = x_row.c_last07
                x_row.c_prev08 = x_row.c_last08
                x_row.c_prev09 = x_row.c_last09
                x_row.c_prev10 = x_row.c_last10
                x_row.c_prev11 = x_row.c_last11
                x_row.c_prev12 = x_row.c_last12
                x_row.c_last01 = x_row.c_curt01
                x_row.c_last02 = x_row.c_curt02
                x_row.c_last03 = x_row.c_curt03
                x_row.c_last04 = x_row.c_curt04
                x_row.c_last05 = x_row.c_curt05
                x_row.c_last06 = x_row.c_curt06
                x_row.c_last07 = x_row.c_curt07
                x_row.c_last08 = x_row.c_curt08
                x_row.c_last09 = x_row.c_curt09
                x_row.c_last10 = x_row.c_curt10
                x_row.c_last11 = x_row.c_curt11
                x_row.c_last12 = x_row.c_curt12
                x_row.c_curt01 = x_row.c_curt13
                x_row.c_curt02 = "0.00"
                x_row.c_curt03 = "0.00"
                x_row.c_curt04 = "0.00"
                x_row.c_curt05 = "0.00"
                x_row.c_curt06 = "0.00"
                x_row.c_curt07 = "0.00"
                x_row.c_curt08 = "0.00"
                x_row.c_curt09 = "0.00"
                x_row.c_curt10 = "0.00"
                x_row.c_curt11 = "0.00"
                x_row.c_curt12 = "0.00"
                x_row.c_curt13 = "0.00"
            Next

            Call Main.p_ProGressBar(False, "Resetting Period Values for Salesman,Routes...", 3)
            ' LookUp2 Get all totals for salesman, routes and territories
            For Each x_row In ob_lookup2.Rows
                ' Every LookUp2 row is shifted, whatever its level or type, including the
                ' department, territory and route totals added during period closes.
                x_row.c_prev01 = x_row.c_last01
                x_row.c_prev02 = x_row.c_last02
                x_row.c_prev03 = x_row.c_last03
                x_row.c_prev04 = x_row.c_last04
                x_row.c_prev05 = x_row.c_last05
                x_row.c_prev06 = x_row.c_last06
                x_row.c_prev07 = x_row.c_last07
                x_row.c_prev08 = x_row.c_last08
                x_row.c_prev09 = x_row.c_last09
                x_row.c_prev10 = x_row.c_last10
                x_row.c_prev11 = x_row.c_last11
                x_row.c_prev12 = x_row.c_last12
                x_row.c_last01 = x_row.c_curt01
                x_row.c_last02 = x_row.c_curt02
                x_row.c_last03 = x_row.c_curt03
                x_row.c_last04 = x_row.c_curt04
                x_row.c_last05 = x_row.c_curt05
                x_row.c_last06 = x_row.c_curt06
                x_row.c_last07 = x_row.c_curt07
                x_row.c_last08 = x_row.c_curt08
                x_row.c_last09 = x_row.c_curt09
                x_row.c_last10 = x_row.c_curt10
                x_row.c_last11 = x_row.c_curt11
                x_row.c_last12 = x_row.c_curt12
                x_row.c_curt01 = x_row.c_curt13
                x_row.c_curt02 = "0.00"
                x_row.c_curt03 = "0.00"
                x_row.c_curt04 = "0.00"
                x_row.c_curt05 = "0.00"
                x_row.c_curt06 = "0.00"
                x_row.c_curt07 = "0.00"
                x_row.c_curt08 = "0.00"
                x_row.c_curt09 = "0.00"
                x_row.c_curt10 = "0.00"
                x_row.c_curt11 = "0.00"
                x_row.c_curt12 = "0.00"
                x_row.c_curt13 = "0.00"
            Next

            Call Main.p_ProGressBar(False, "Resetting Period Values for Business Status...", 2)
            'Reset Status Period Balance for next year
            Me.BusStatusTableAdapter.FillByActive(Me.GeneralDataSet.BusStatus, 1)
            Dim ob_BusStatus As DataTable = Me.GeneralDataSet.BusStatus
            Dim wk_Balance As Decimal = 0
            Dim wk_NewBal As Decimal = 0

            For Each x_bus_row In ob_BusStatus.Rows
                If x_bus_row.c_crdnegative Then
                    ' Each c_curtNN goes through Decimal.TryParse and is written to c_lastNN in N2
                    ' form, so blank or unparseable values become "0.00". The current periods,
                    ' c_balance and c_periodbal are then zeroed; c_prevNN is not changed in this
                    ' table.
                    Decimal.TryParse(x_bus_row.c_curt01, wk_NewBal)
                    x_bus_row.c_last01 = wk_NewBal.ToString("N2")
                    Decimal.TryParse(x_bus_row.c_curt02, wk_NewBal)
                    x_bus_row.c_last02 = wk_NewBal.ToString("N2")
                    Decimal.TryParse(x_bus_row.c_curt03, wk_NewBal)
                    x_bus_row.c_last03 = wk_NewBal.ToString("N2")
                    Decimal.TryParse(x_bus_row.c_curt04, wk_NewBal)
                    x_bus_row.c_last04 = wk_NewBal.ToString("N2")
                    Decimal.TryParse(x_bus_row.c_curt05, wk_NewBal)
                    x_bus_row.c_last05 = wk_NewBal.ToString("N2")
                    Decimal.TryParse(x_bus_row.c_curt06, wk_NewBal)
                    x_bus_row.c_last06 = wk_NewBal.ToString("N2")
                    Decimal.TryParse(x_bus_row.c_curt07, wk_NewBal)
                    x_bus_row.c_last07 = wk_NewBal.ToString("N2")
                    Decimal.TryParse(x_bus_row.c_curt08, wk_NewBal)
                    x_bus_row.c_last08 = wk_NewBal.ToString("N2")
                    Decimal.TryParse(x_bus_row.c_curt09, wk_NewBal)
                    x_bus_row.c_last09 = wk_NewBal.ToString("N2")
                    Decimal.TryParse(x_bus_row.c_curt10, wk_NewBal)
                    x_bus_row.c_last10 = wk_NewBal.ToString("N2")
                    Decimal.TryParse(x_bus_row.c_curt11, wk_NewBal)
                    x_bus_row.c_last11 = wk_NewBal.ToString("N2")
                    Decimal.TryParse(x_bus_row.c_curt12, wk_NewBal)
                    x_bus_row.c_last12 = wk_NewBal.ToString("N2")
                    wk_Balance = 0
                    x_bus_row.c_curt01 = wk_Balance.ToString("N2")
                    x_bus_row.c_curt02 = wk_Balance.ToString("N2")
                    x_bus_row.c_curt03 = wk_Balance.ToString("N2")
                    x_bus_row.c_curt04 = wk_Balance.ToString("N2")
                    x_bus_row.c_curt05 = wk_Balance.ToString("N2")
                    x_bus_row.c_curt06 = wk_Balance.ToString("N2")
                    x_bus_row.c_curt07 = wk_Balance.ToString("N2")
                    x_bus_row.c_curt08 = wk_Balance.ToString("N2")
                    x_bus_row.c_curt09 = wk_Balance.ToString("N2")
                    x_bus_row.c_curt10 = wk_Balance.ToString("N2")
                    x_bus_row.c_curt11 = wk_Balance.ToString("N2")
                    x_bus_row.c_curt12 = wk_Balance.ToString("N2")
                    x_bus_row.c_balance = wk_Balance.ToString("N2")
                    x_bus_row.c_periodbal = wk_Balance.ToString("N2")
                End If
            Next

            Call Main.p_ProGressBar(False, "Updating System End-Of-Year Data", 1)
            ' Warehouses record the close date in c_lstclyear and restart at period "01".
            For Each x_row In ob_Warehouse.Rows
                x_row.c_lstclyear = m_To_DateTimePicker.Value
                x_row.c_curtprd = "01"
            Next

            'In GL Chart of accounts get the previous year balances updated, and get current year balances caught
            Dim wk_ChartBal As Decimal = 0
            ' wk_Neg records the sign, so that the absolute value can go on the debit or credit
            ' side.
            Dim wk_Neg As Boolean = False

            ' Every GL account moves c_last12 into c_last11 and stores c_balance in c_last12. It
            ' then clears c_curt13, c_debit and c_credit before deciding whether its balance
            ' carries forward.
            For Each x_row In ob_Accounts.Rows
                x_row.c_last11 = x_row.c_last12
                x_row.c_last12 = x_row.c_balance
                x_row.c_curt13 = "0.00"
                x_row.c_debit = "0.00"
                x_row.c_credit = "0.00"
                ' Accounts that pass the f_IsThisCharPresent test on "ALE" keep c_balance, copy it
                ' into c_curt13 and put its absolute value on one side. All other accounts have
                ' c_balance set to "0.00".
                If Main.f_IsThisCharPresent("ALE", x_row.c_accttype) = True Then
                    wk_Neg = False
                    x_row.c_curt13 = x_row.c_balance
                    Decimal.TryParse(x_row.c_balance, wk_ChartBal)
                    If wk_ChartBal < 0 Then 'Negative Balance
                        wk_Neg = True
                        wk_ChartBal = wk_ChartBal * (-1) 'Take away the negative sign
                    End If
                    ' When c_crdnegative is set, a negative balance goes to c_credit and a
                    ' positive one to c_debit; otherwise the sides are reversed. For example,
                    ' "-2,500.00" on a c_crdnegative account gives c_credit "2,500.00", and
                    ' "800.00" on any other account gives c_credit "800.00".
                    If x_row.c_crdnegative = True Then 'Liabilities
                        If wk_Neg = True Then
                            x_row.c_credit = wk_ChartBal.ToString("N2")
                        Else
                            x_row.c_debit = wk_ChartBal.ToString("N2")
                        End If
                    Else 'Assets and Equity
                        If wk_Neg = True Then
                            x_row.c_debit = wk_ChartBal.ToString("N2")
                        Else
                            x_row.c_credit = wk_ChartBal.ToString("N2")
                        End If
                    End If
                Else
                    ' These accounts start the year at 0, after their balance has already been
                    ' saved to c_last12.
                    x_row.c_balance = "0.00"
                End If
            Next

            Call Main.p_ProGressBar(False, "Finalizing Close Year...", 0)
            ' Balances are recalculated once, after all accounts have been rolled.
            ReCalBalance()

            ' As in the period close, the flags are raised only after every year stage has
            ' completed.
            vp_AllowSaveAll = True
            vp_SkipFilter = False
            vp_HavePosted = True

            m_PostHeader.Text = "Year End Close Has Completed..."
            ' vp_NewPeriod is set to "01" to match the warehouses. The third command stays off
            ' after a year close.
            vp_NewPeriod = "01"
            CmdsOnOff(True, False, False, True)
            InputsOnOff(False)
            DeclareSystemVar.v_WorkProGressBar.Hide()
        End If

    End Sub

#End Region

End Class
