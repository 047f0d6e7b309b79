''' <summary>
''' Receivables > Post Payments Queue: payments are keyed in a list (customer, date, reference,
''' amount, type) and posted together as open credits of their accounts, with their history lines,
''' their journal lines (Receivables) and the account balances recalculated. They are applied to
''' invoices afterwards with Apply Open Credits.
''' </summary>
Public Class PaymentQue

    ''' <summary>
    ''' Program code passed to every f_SetJournalEntry and f_SetUpCalBalance call and appended to
    ''' "PostJournal" for GLUpdates, so the journal buffer, the balance list and the posting form
    ''' all work under the same code.
    ''' </summary>
    Private vp_GLprogCode As String = "3"
    ''' <summary>
    ''' Empty means no batch yet. The first added payment fetches one, every later payment reuses
    ''' it, and posting resets it to "" so the next queue gets a new batch.
    ''' </summary>
    Private vp_BatchNo As String = ""
    ''' <summary>
    ''' Handed as it stands to OrderUpdates in SubUpdCustBal.
    ''' </summary>
    Private vp_NoAry(500) As String

    Private Sub PaymentQue_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Starts the session with an empty queue, an emptied journal buffer ("E") and an emptied
        ' balance list ("Empty"). CmdPost_Click repeats the same reset after posting.
        OrdersDataSet.Payment.Clear()
        Call f_SetJournalEntry("E", vp_GLprogCode, "N", "N", "N", "N", "N", "N", "N")
        Call f_SetUpCalBalance("Empty", "CustNo", vp_GLprogCode)
    End Sub

    ''' <summary>
    ''' Adds a queued payment with a new cash id (counter) in the session's batch (one batch number
    ''' per queue, taken with the first payment).
    ''' </summary>
    Private Sub CmdAddNewRec_Click(sender As Object, e As EventArgs) Handles CmdAddNewRec.Click
        ' A batch number is fetched only while vp_BatchNo is empty, so all payments added before a
        ' post share one batch.
        If f_IsStringEmpty(vp_BatchNo) Then
            Using Batch_Form As New GLUpdates
                Batch_Form.ReceiveVars("BatchNo")
                Batch_Form.TopLevel = True
                Batch_Form.ShowDialog()
            End Using
            ' GLUpdates reports through slot 9 of the shared return values. A result starting with
            ' NOGOOD stops the add and leaves vp_BatchNo empty, so the next click tries again.
            If Mid(f_ReturnValuesC(9, 1), 1, 6) = "NOGOOD" Then
                v_Msg = "Counter not found... Check with administrator..."
                v_MsgIcon = 1
                p_GetOkOnly()
                Exit Sub
            End If
            vp_BatchNo = f_ReturnValuesC(9, 1)
        End If
        ' MiscUpdates returns the next cash id in the same slot 9. The row reads it before any
        ' other form can overwrite it.
        Using Misc_Form As New MiscUpdates
            Misc_Form.ReceiveVars("CashID")
            Misc_Form.TopLevel = True
            Misc_Form.ShowDialog()
        End Using
        If Mid(f_ReturnValuesC(9, 1), 1, 6) = "NOGOOD" Then
            v_Msg = "Counter not found... Check with administrator..."
            v_MsgIcon = 1
            p_GetOkOnly()
            Exit Sub
        End If
        ' The defaults let the reference check pass, but the 0 amount fails the positive-amount
        ' check at posting until it is changed. "002,Check" maps to journal source "2" in
        ' PostJournal.
        Dim v_DR As DataRow = OrdersDataSet.Payment.NewRow()
        v_DR("c_cashid") = f_ReturnValuesC(9, 1)
        v_DR("c_warehouse") = Mid(v_CompNo, 1, 3)
        v_DR("c_custno") = ""
        v_DR("c_company") = ""
        v_DR("c_refno") = "DEFAULTREF"
        v_DR("c_dtepaid") = Date.Today
        v_DR("c_amtpaid") = 0
        v_DR("c_openbal") = 0
        v_DR("c_type") = "002,Check"
        v_DR("c_note") = ""
        v_DR("c_arcode") = "P"
        v_DR("c_userid") = Mid(v_UserSelName, 1, 3)
        v_DR("c_batch") = Mid(vp_BatchNo, 1, 4)
        OrdersDataSet.Payment.Rows.Add(v_DR)
        ' Makes the new row current by its cash id so the grid is on it for editing.
        PaymentBindingSource.Position = PaymentBindingSource.Find("c_cashid", v_DR("c_cashid"))
        PaymentDataGridView.Focus()
    End Sub

    Private Sub CmdDeleteRec_Click(sender As Object, e As EventArgs) Handles CmdDeleteRec.Click
        ' Leaves quietly when there is no valid current row to remove.
        If (PaymentBindingSource.Count = 0 OrElse PaymentBindingSource.Position < 0 OrElse PaymentBindingSource.Position >= PaymentBindingSource.Count) Then Exit Sub
        v_Msg = "Are you sure? Delete this record"
        v_MsgIcon = 2
        p_GetYesNo()
        If v_ans = "Yes" Then PaymentBindingSource.RemoveCurrent()
    End Sub

    ''' <summary>
    ''' Checks every queued payment (billing account, reference, positive amount), then posts them.
    ''' </summary>
    Private Sub CmdPost_Click(sender As Object, e As EventArgs) Handles CmdPost.Click
        ' Validate and EndEdit push any pending grid edit into its row before the rows are
        ' checked.
        Me.Validate()
        PaymentBindingSource.EndEdit()
        If OrdersDataSet.Payment.Rows.Count = 0 Then Exit Sub

        ' The check pass makes each row current so the grid shows the row at fault. The first
        ' failure ends the whole post before anything is written, though company names already
        ' copied stay in their rows.
        For Each c_Row As DataRow In OrdersDataSet.Payment.Rows
            PaymentBindingSource.Position = PaymentBindingSource.Find("c_cashid", c_Row("c_cashid"))
            Dim cCustNo As String = ""
            If Not IsDBNull(c_Row("c_custno")) Then cCustNo = Trim(c_Row("c_custno"))
            Me.BillingTableAdapter.FillByCustNo(Me.CustomerDataSet.Billing, cCustNo)
            ' An empty customer number or one with no billing row rejects the post.
            If f_IsStringEmpty(cCustNo) Or Me.CustomerDataSet.Billing.Rows.Count = 0 Then
                MsgBox(cCustNo & " - Not Found in Billing")
                Exit Sub
            End If
            c_Row("c_company") = Me.CustomerDataSet.Billing.Rows(0)("c_company")
            If f_IsStringEmpty(c_Row("c_refno")) Then
                v_Msg = "You should enter something as a Reference to this payment transaction..."
                v_MsgIcon = 1
                p_GetOkOnly()
                Exit Sub
            End If
            If f_IsGreaterThanZeroDec(c_Row("c_amtpaid")) = False Then
                v_Msg = "Payment Amount must be a positive value..."
                v_MsgIcon = 1
                p_GetOkOnly()
                Exit Sub
            End If
        Next
        Me.CustomerDataSet.Billing.Clear()

        v_Msg = v_SaveMessage
        v_MsgIcon = 3
        p_GetYesNo()
        If v_ans <> "Yes" Then Exit Sub

        Try
            For Each c_Row As DataRow In OrdersDataSet.Payment.Rows
                ' The whole amount becomes the open balance, since nothing is applied to invoices
                ' here.
                c_Row("c_openbal") = c_Row("c_amtpaid")
                Call PostHistory(c_Row)
                Call PostJournal(c_Row)
                ' Adds the customer to the list whose balances SubUpdCustBal recalculates.
                Call f_SetUpCalBalance("AddCode", Trim(c_Row("c_custno")), vp_GLprogCode)
            Next
            ' Saves the payments first, then the customer data, which carries the history rows
            ' built by PostHistory.
            Me.TableAdapterManagerOrders.UpdateAll(Me.OrdersDataSet)
            Me.TableAdapterManagerCust.UpdateAll(Me.CustomerDataSet)
            Call SubUpdCustBal()
            ' A non-empty v_GLjournalAry(250, 0) is taken as pending journal lines. Slot 9 is
            ' preset to GOOD, so the warning shows only when the form returns NOGOOD.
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
        Catch ex As Exception
            ' Execution goes on to the reset below after an error too, so the queue and the
            ' unsaved history rows are cleared either way.
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
        OrdersDataSet.Payment.Clear()
        CustomerDataSet.History.Clear()
        ' Clearing the batch makes the next added payment fetch a fresh one.
        vp_BatchNo = ""
        Call f_SetJournalEntry("E", vp_GLprogCode, "N", "N", "N", "N", "N", "N", "N")
        Call f_SetUpCalBalance("Empty", "CustNo", vp_GLprogCode)
    End Sub

    ''' <summary>
    ''' One history line per payment, as the payment posting writes it: the amount as a credit,
    ''' keyed customer number + next 6-digit sequence.
    ''' </summary>
    Private Sub PostHistory(ByVal c_Pay As DataRow)
        Dim cCustNo As String = Trim(c_Pay("c_custno"))
        Dim v_HistTemp As New CustomerDataSet.HistoryDataTable
        ' The next sequence is the highest number in characters 7 to 12 of the keys, over saved
        ' history and the unsaved rows already queued in CustomerDataSet.History, plus 1. The
        ' second loop gives two payments for one customer in a single post distinct keys. A key
        ' that does not parse counts as 0.
        Me.HistoryTableAdapter.FillByCustNo(v_HistTemp, cCustNo)
        Dim v_Keyid5 As Integer = 0
        Dim v_No As Integer = 0
        For Each c_Row As DataRow In v_HistTemp.Rows
            Integer.TryParse(Mid(c_Row("c_keyid"), 7, 6), v_No)
            If v_No > v_Keyid5 Then v_Keyid5 = v_No
        Next
        For Each c_Row As DataRow In CustomerDataSet.History.Rows
            If Trim(c_Row("c_custno")) = cCustNo Then
                Integer.TryParse(Mid(c_Row("c_keyid"), 7, 6), v_No)
                If v_No > v_Keyid5 Then v_Keyid5 = v_No
            End If
        Next
        v_Keyid5 = v_Keyid5 + 1
        ' Pads, then keeps the last six digits: sequence 41 gives "00000041", and Mid from
        ' position 8 - 5 = 3 takes "000041".
        Dim v_f20 As String = "000000" & Trim(v_Keyid5.ToString)
        Dim vd_AmtPaid As Decimal = 0
        Decimal.TryParse(c_Pay("c_amtpaid"), vd_AmtPaid)
        ' The amount is stored negated in c_credit, so a 150.00 payment is recorded as -150.00.
        vd_AmtPaid = vd_AmtPaid * -1

        Dim v_DR As DataRow = CustomerDataSet.History.NewRow()
        v_DR("c_keyid") = cCustNo & Mid(v_f20, Len(v_f20) - 5, 6)
        v_DR("c_invno") = ""
        v_DR("c_refno") = c_Pay("c_refno")
        ' The description is cut to 65 characters.
        v_DR("c_descrip") = Mid("PAYMENT, Type - " & Trim(c_Pay("c_type")), 1, 65)
        v_DR("c_trandte") = c_Pay("c_dtepaid")
        v_DR("c_debit") = 0
        v_DR("c_credit") = vd_AmtPaid
        v_DR("c_discamt") = 0
        v_DR("c_custno") = cCustNo
        v_DR("c_typecode") = c_Pay("c_userid")
        v_DR("c_cashid") = c_Pay("c_cashid")
        v_DR("c_balance") = 0
        CustomerDataSet.History.Rows.Add(v_DR)
    End Sub

    ''' <summary>
    ''' Debits the payment's source (cash "1", check "2", else "0") and credits the open credit
    ''' account ("3"), as the payment posting does for the part of a payment left open.
    ''' </summary>
    Private Sub PostJournal(ByVal c_Pay As DataRow)
        Dim vd_AmtPaid As Decimal = 0
        Decimal.TryParse(c_Pay("c_amtpaid"), vd_AmtPaid)
        ' f_ReturnStrDate sets v_StrToDayDate, which is read on the next line.
        Call f_ReturnStrDate(True, c_Pay("c_dtepaid"))
        Dim v_GLDate As String = v_StrToDayDate
        Dim v_GLSrce As String = "0"
        ' The type is compared after trimming. Any value other than these two exact strings gives
        ' source "0".
        Select Case Trim(c_Pay("c_type"))
            Case "001,Cash" : v_GLSrce = "1"
            Case "002,Check" : v_GLSrce = "2"
        End Select
        Dim v_GLRefNo As String = c_Pay("c_refno")
        Dim v_T3 As String = Trim(c_Pay("c_custno")) & ", PAY: " & Trim(c_Pay("c_company")) & " - " & Trim(c_Pay("c_type"))
        ' The "M" call writes the debit ("D") and the "S" call writes the credit ("C") to account
        ' "3". Both carry the same amount, reference and date, so the pair balances.
        Call f_SetJournalEntry("M", vp_GLprogCode, "P", v_GLSrce, v_GLRefNo, vd_AmtPaid.ToString("N2"), v_GLDate, v_T3, "D")
        v_T3 = Trim(c_Pay("c_custno")) & ", " & c_Pay("c_userid") & ", " & c_Pay("c_cashid")
        Call f_SetJournalEntry("S", vp_GLprogCode, "A", "3", v_GLRefNo, vd_AmtPaid.ToString("N2"), v_GLDate, v_T3, "C")
    End Sub

    Private Sub SubUpdCustBal()
        ' Runs only when v_cCalCustBalance(100) holds something.
        If Not f_IsStringEmpty(v_cCalCustBalance(100)) Then
            ' Slot 9 carries the program code to OrderUpdates.
            Call p_PassValuesC(9, vp_GLprogCode)
            Using OrderUpdates = New OrderUpdates
                OrderUpdates.ReceiveVars("CalCustBal", Date.Now(), vp_NoAry)
                OrderUpdates.TopLevel = True
                ' The form runs first with slot 8 set to "N". If it answers NOGOOD there, it is
                ' shown a second time with "E".
                p_PassValuesC(8, "N")
                OrderUpdates.ShowDialog()
                If Trim(f_ReturnValuesC(8, 1)) = "NOGOOD" Then
                    p_PassValuesC(8, "E")
                    OrderUpdates.ShowDialog()
                End If
            End Using
        End If
    End Sub

    Private Sub CmdCancelEdit_Click(sender As Object, e As EventArgs) Handles CmdCancelEdit.Click
        ' Closing runs PaymentQue_FormClosing, so unposted rows still prompt.
        Me.Close()
    End Sub

    Private Sub PaymentQue_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' Asks only while unposted payments remain. Answering No cancels the close.
        If OrdersDataSet.Payment.Rows.Count > 0 Then
            v_Msg = v_ExitMessage
            v_MsgIcon = 2
            p_GetYesNo()
            If v_ans = "No" Then
                e.Cancel = True
                Exit Sub
            End If
        End If
        ' v_OpenFormsL(3) is cleared only when the close goes ahead.
        v_OpenFormsL(3) = False
    End Sub
End Class
