''' <summary>
''' Receivables > Void Payments: a payment is removed with its applications; the invoices it paid
''' get their balances back and reopen, a history line reverses it, the journal lines are reversed
''' and the balances recalculated. Write-offs cannot be voided.
''' </summary>
Public Class VoidPayment

    Private vp_GLprogCode As String = "3"
    ''' <summary>
    ''' Invoice numbers for the balance dialog, rebuilt for each void after the loop below clears
    ''' slots 0 to 499.
    ''' </summary>
    Private vp_arCashDistAry(500) As String

    Private Sub VoidPayment_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Call LoadTables()
    End Sub

    Private Sub LoadTables()
        ' The progress bar stays up while every payment loads, and is hidden afterwards.
        p_ProGressBar(True, "Retrieving Payment Data........", 2)
        Me.PaymentTableAdapter.Fill(Me.OrdersDataSet.Payment)
        v_WorkProGressBar.Hide()
        Call SetFilter()
    End Sub

    Private Sub SetFilter()
        ' With the box blank the pattern has no wildcard, so only a customer number of exactly
        ' XXZXZX is hidden.
        Dim ValString As String = "(c_custno NOT LIKE 'XXZXZX')"
        If Not f_IsStringEmpty(m_TypeIDFilterCustNo.Text) Then
            ' Starts-with match on the customer number, with single quotes doubled; the newest
            ' payments are listed first.
            ValString = "(c_custno LIKE '" & Trim(m_TypeIDFilterCustNo.Text).Replace("'", "''") & "%')"
        End If
        PaymentBindingSource.Filter = ValString
        PaymentBindingSource.Sort = "c_dtepaid DESC"
    End Sub

    Private Sub m_TypeIDFilterCustNo_TextChanged(sender As Object, e As EventArgs) Handles m_TypeIDFilterCustNo.TextChanged
        Call SetFilter()
    End Sub

    Private Sub CmdApply_Click(sender As Object, e As EventArgs) Handles CmdApply.Click
        If (PaymentBindingSource.Count = 0 OrElse PaymentBindingSource.Position < 0 OrElse PaymentBindingSource.Position >= PaymentBindingSource.Count) Then Exit Sub
        Dim c_Pay As DataRowView = PaymentBindingSource.Current
        ' A type whose first three characters are 007 is refused before any prompt or change is
        ' made.
        If Mid(c_Pay("c_type"), 1, 3) = "007" Then
            v_Msg = "*** Write-Off Cannot be Voided ***"
            v_MsgIcon = 1
            p_GetOkOnly()
            Exit Sub
        End If
        v_Msg = "Are you sure? Void payment " & Trim(c_Pay("c_cashid")) & " of " & Trim(c_Pay("c_custno"))
        v_MsgIcon = 2
        p_GetYesNo()
        If v_ans <> "Yes" Then Exit Sub

        ' The shared buffers and the invoice list are reset only after confirmation, before this
        ' void adds to them.
        Call f_SetJournalEntry("E", vp_GLprogCode, "N", "N", "N", "N", "N", "N", "N")
        Call f_SetUpCalBalance("Empty", "CustNo", vp_GLprogCode)
        For ii As Int16 = 0 To 499
            vp_arCashDistAry(ii) = ""
        Next

        Dim cCashID As String = Trim(c_Pay("c_cashid"))
        Dim cCustNo As String = Trim(c_Pay("c_custno"))
        Dim cRefNo As String = ""
        If Not IsDBNull(c_Pay("c_refno")) Then cRefNo = c_Pay("c_refno")
        Dim cPayType As String = ""
        If Not IsDBNull(c_Pay("c_type")) Then cPayType = Trim(c_Pay("c_type"))
        Dim vd_AmtPaid As Decimal = 0
        Dim vd_OpenBal As Decimal = 0
        Dim vd_DiscTot As Decimal = 0
        Decimal.TryParse(c_Pay("c_amtpaid"), vd_AmtPaid)
        ' Values that cannot be read stay 0. The open balance is used below to split the journal
        ' debits.
        Decimal.TryParse(c_Pay("c_openbal"), vd_OpenBal)

        Try
            ' Each invoice the payment was applied to takes back its amount and discount.
            Me.DistributionTableAdapter.FillByCashID(Me.OrdersDataSet.Distribution, cCashID, cCustNo)
            ' Each invoice is fetched into this separate table and merged into
            ' OrdersDataSet.Invoice, which gathers the changed invoices from every application for
            ' a single save.
            Dim v_InvTemp As New OrdersDataSet.InvoiceDataTable
            Dim intLoopIndex As Int16 = 0
            For Each c_Dist As DataRow In OrdersDataSet.Distribution.Rows
                If c_Dist.RowState = DataRowState.Deleted Then Continue For
                Dim vd_Amt As Decimal = 0
                Dim vd_Disc As Decimal = 0
                Decimal.TryParse(c_Dist("c_amtpaid"), vd_Amt)
                Decimal.TryParse(c_Dist("c_discamt"), vd_Disc)
                ' Discounts are summed over every application, including those to 001-4250, which
                ' change no invoice.
                vd_DiscTot = vd_DiscTot + vd_Disc
                Dim cInvNo As String = Trim(c_Dist("c_invno"))
                If cInvNo <> "001-4250" Then
                    Me.InvoiceTableAdapter.FillByInvNo(v_InvTemp, cInvNo)
                    OrdersDataSet.Invoice.Merge(v_InvTemp)
                    Dim c_Inv As DataRow = OrdersDataSet.Invoice.FindByc_invno(cInvNo)
                    If Not c_Inv Is Nothing Then
                        Dim vd_Bal As Decimal = 0
                        Dim vd_DiscBal As Decimal = 0
                        Decimal.TryParse(c_Inv("c_ibal"), vd_Bal)
                        Decimal.TryParse(c_Inv("c_discbal"), vd_DiscBal)
                        ' For example, 60.00 applied with a 2.00 discount on a balance of 0 gives
                        ' 62.00.
                        c_Inv("c_ibal") = vd_Bal + vd_Amt + vd_Disc
                        c_Inv("c_discbal") = vd_DiscBal + vd_Amt
                        c_Inv("c_statcode") = "P"
                        c_Inv("c_dteclosed") = Date.Now.AddYears(20)
                        ' On a single-line If both statements are conditional, so up to 500 found
                        ' invoices are listed in order.
                        If intLoopIndex < 500 Then vp_arCashDistAry(intLoopIndex) = cInvNo : intLoopIndex += 1
                    End If
                End If
            Next
            Dim blnNotEmpty As Boolean = True
            ' Each pass deletes the first row not yet deleted, then starts the enumeration again,
            ' so no pass keeps iterating after a change. Three applications take four passes; the
            ' last pass finds none.
            Do While blnNotEmpty
                blnNotEmpty = False
                For Each c_Dist As DataRow In OrdersDataSet.Distribution.Rows
                    If c_Dist.RowState <> DataRowState.Deleted Then
                        c_Dist.Delete()
                        blnNotEmpty = True
                        Exit For
                    End If
                Next
            Loop
            c_Pay.Row.Delete()

            ' The history row is only added to the table here; TableAdapterManagerCust saves it
            ' below.
            Call PostHistory(cCustNo, cCashID, cRefNo, cPayType, vd_AmtPaid)

            Call f_SetUpCalBalance("AddCode", cCustNo, vp_GLprogCode)
            Call f_ReturnStrDate(True, Date.Now)
            Dim v_GLDate As String = v_StrToDayDate
            Dim v_GLSrce As String = "0"
            ' A type of 001,Cash maps to source 1 and 002,Check to 2; any other type keeps 0.
            Select Case cPayType
                Case "001,Cash" : v_GLSrce = "1"
                Case "002,Check" : v_GLSrce = "2"
            End Select
            Dim v_T3 As String = cCustNo & ", VOID PAY: " & cCashID & " - " & cPayType
            Call f_SetJournalEntry("M", vp_GLprogCode, "P", v_GLSrce, cRefNo, vd_AmtPaid.ToString("N2"), v_GLDate, v_T3, "C")
            ' The debits split into the applied part (amount less open balance, plus discounts)
            ' and the open balance. Example: payment 100.00, open 30.00 and discounts 2.00 give
            ' applied 72.00. Debits are 72.00 + 30.00 = 102.00, matching credits of 100.00 + 2.00.
            Dim vd_Applied As Decimal = vd_AmtPaid - vd_OpenBal + vd_DiscTot
            If vd_Applied > 0 Then
                Call f_SetJournalEntry("S", vp_GLprogCode, "A", "0", cRefNo, vd_Applied.ToString("N2"), v_GLDate, v_T3, "D")
            End If
            If vd_OpenBal > 0 Then
                Call f_SetJournalEntry("S", vp_GLprogCode, "A", "3", cRefNo, vd_OpenBal.ToString("N2"), v_GLDate, v_T3, "D")
            End If
            If vd_DiscTot > 0 Then
                Call f_SetJournalEntry("S", vp_GLprogCode, "A", "1", cRefNo, vd_DiscTot.ToString("N2"), v_GLDate, v_T3, "C")
            End If

            ' Orders are saved before the customer history. An exception stops every later step,
            ' including both dialogs.
            Me.TableAdapterManagerOrders.UpdateAll(Me.OrdersDataSet)
            Me.TableAdapterManagerCust.UpdateAll(Me.CustomerDataSet)
            Call SubUpdCustBal()
            Call SubUpdJournal()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
        ' Cleared and reloaded whether or not the void succeeded.
        OrdersDataSet.Invoice.Clear()
        OrdersDataSet.Distribution.Clear()
        CustomerDataSet.History.Clear()
        Call LoadTables()
    End Sub

    ''' <summary>
    ''' The void is written to the account history as a debit of the payment's amount.
    ''' </summary>
    Private Sub PostHistory(ByVal cCustNo As String, ByVal cCashID As String, ByVal cRefNo As String, ByVal cPayType As String, ByVal vd_AmtPaid As Decimal)
        ' The next key is the customer number plus a six-digit sequence, one above the highest
        ' found in characters 7 to 12 of this customer's keys. A part that does not parse counts
        ' as 0. Example: a highest of 000041 gives 000042.
        Me.HistoryTableAdapter.FillByCustNo(Me.CustomerDataSet.History, cCustNo)
        Dim v_Keyid5 As Integer = 0
        Dim v_No As Integer = 0
        For Each c_Row As DataRow In CustomerDataSet.History.Rows
            Integer.TryParse(Mid(c_Row("c_keyid"), 7, 6), v_No)
            If v_No > v_Keyid5 Then v_Keyid5 = v_No
        Next
        v_Keyid5 = v_Keyid5 + 1
        ' Pads with zeros, then Mid from Len-5 keeps the last six characters: 42 becomes 00000042,
        ' then 000042.
        Dim v_f20 As String = "000000" & Trim(v_Keyid5.ToString)
        Dim v_DR As DataRow = CustomerDataSet.History.NewRow()
        v_DR("c_keyid") = cCustNo & Mid(v_f20, Len(v_f20) - 5, 6)
        v_DR("c_invno") = ""
        v_DR("c_refno") = cRefNo
        v_DR("c_descrip") = Mid("VOID PAYMENT, Type - " & cPayType, 1, 65)
        v_DR("c_trandte") = Date.Now
        v_DR("c_debit") = vd_AmtPaid
        v_DR("c_credit") = 0
        v_DR("c_discamt") = 0
        v_DR("c_custno") = cCustNo
        v_DR("c_typecode") = Mid(v_UserSelName, 1, 3)
        v_DR("c_cashid") = cCashID
        v_DR("c_balance") = 0
        CustomerDataSet.History.Rows.Add(v_DR)
    End Sub

    ''' <summary>
    ''' Runs only when slot 100 of v_cCalCustBalance is filled. The dialog is shown with N in slot
    ''' 8, and again with E if slot 8 reads NOGOOD afterwards.
    ''' </summary>
    Private Sub SubUpdCustBal()
        If Not f_IsStringEmpty(v_cCalCustBalance(100)) Then
            Call p_PassValuesC(9, vp_GLprogCode)
            Using OrderUpdates = New OrderUpdates
                OrderUpdates.ReceiveVars("CalCustBal", Date.Now(), vp_arCashDistAry)
                OrderUpdates.TopLevel = True
                p_PassValuesC(8, "N")
                OrderUpdates.ShowDialog()
                If Trim(f_ReturnValuesC(8, 1)) = "NOGOOD" Then
                    p_PassValuesC(8, "E")
                    OrderUpdates.ShowDialog()
                End If
            End Using
        End If
    End Sub

    ''' <summary>
    ''' Posts only when journal slot (250, 0) is filled. GOOD is preset in slot 9, so only a NOGOOD
    ''' left there after the dialog brings up the warning.
    ''' </summary>
    Private Sub SubUpdJournal()
        If Not f_IsStringEmpty(v_GLjournalAry(250, 0)) Then
            Call p_PassValuesC(9, "GOOD")
            Using GlobalUpdates = New GLUpdates
                GlobalUpdates.ReceiveVars("PostJournal" & vp_GLprogCode)
                GlobalUpdates.TopLevel = True
                GlobalUpdates.ShowDialog()
            End Using
            If Trim(f_ReturnValuesC(9, 1)) = "NOGOOD" Then
                v_Msg = "Unable to update General Journal, you should record this transaction... " & _
                        "This transaction will have to be manually entered in the General Journal... " & _
                        "Please contact System Administrator..."
                v_MsgIcon = 1
                p_GetOkOnly()
            End If
        End If
    End Sub

    Private Sub CmdCancelEdit_Click(sender As Object, e As EventArgs) Handles CmdCancelEdit.Click
        Me.Close()
    End Sub
End Class
