''' <summary>
''' A form that applies customers' open payment credits to their unpaid invoices and then saves the
''' result. ReceiveVars must run before the form loads, since Load reads the customer code to choose
''' between all customers and one customer. Moving through the credit and invoice grids refilters
''' the invoices and proposes an amount to apply. CmdApply_Click changes the bound rows in memory
''' and stages journal lines, customer balance work and closed invoice numbers. vp_AllowSaveAll
''' records unsaved applications, which CmdSaveAll_Click then writes to the database, recalculates
''' and posts, and the closing handler warns about.
''' </summary>
Public Class OpenCredit

    ''' <summary>
    ''' "ZZ" is the default, so a form never given a customer number works across all customers.
    ''' </summary>
    Private vp_OnlyCustNo As String = "ZZ"
    Private vp_GLprogCode As String = "3"
    ''' <summary>
    ''' This is reset in Load. The value of ApplyDate becomes the paid date of each distribution and
    ''' the closing date of each invoice that is paid off.
    ''' </summary>
    Private vp_ApplyDate As Date = Date.Now
    ''' <summary>
    ''' This turns true after any successful apply. Both Save All and the exit warning are gated on
    ''' it.
    ''' </summary>
    Private vp_AllowSaveAll As Boolean = False
    ''' <summary>
    ''' This holds the numbers of invoices closed in this session, filled from index 0 upward and
    ''' handed to the customer balance recalculation. Only indexes 0 to 499 are cleared or filled.
    ''' </summary>
    Private vp_arCashDistAry(500) As String

    ''' <summary>
    ''' "ZZ" lists the open credits of every customer (Receivables menu); a customer number lists
    ''' only that customer's, applied on the date the caller left in slot 45 (Post Shipments).
    ''' </summary>
    Public Sub ReceiveVars(ByRef cCustNo As String)
        ' Only the value is kept; the ByRef argument is never written back.
        vp_OnlyCustNo = cCustNo
    End Sub

    Private Sub OpenCredit_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        vp_ApplyDate = Date.Now
        If vp_OnlyCustNo <> "ZZ" Then
            ' Date.TryParse writes its out argument even when parsing fails, so an unparseable
            ' slot leaves Date.MinValue here rather than today's date.
            Date.TryParse(f_ReturnValuesC(45, 1), vp_ApplyDate)
        End If
        Call LoadTables()
    End Sub

    ''' <summary>
    ''' Loads the open payments (c_openbal not 0.00) and the open invoices (status P), for all
    ''' customers or the one passed in, and clears the session arrays.
    ''' </summary>
    Private Sub LoadTables()
        ' Distribution rows are only ever added in memory by CmdApply_Click, so clearing them
        ' drops applications that were not saved.
        Me.OrdersDataSet.Distribution.Clear()
        If vp_OnlyCustNo = "ZZ" Then
            Me.PaymentTableAdapter.FillByOpenBal(Me.OrdersDataSet.Payment, "0.00")
            Me.InvoiceTableAdapter.FillByStatCode(Me.OrdersDataSet.Invoice, "P")
            FormHeader.Text = "Apply Open Credits"
        Else
            Me.PaymentTableAdapter.FillByCustNoOpen(Me.OrdersDataSet.Payment, vp_OnlyCustNo, "0.00")
            Me.InvoiceTableAdapter.FillByCustNoStat(Me.OrdersDataSet.Invoice, vp_OnlyCustNo, "P")
            FormHeader.Text = "Apply Open Credits - " & vp_OnlyCustNo
        End If
        ' The fill passes "0.00" as the open balance to exclude, and this filter also hides
        ' negative balances, so only positive credits can be selected.
        Me.PaymentBindingSource.Filter = "(c_openbal > 0)"
        ' This runs again after every successful save in all-customer mode, so the journal
        ' staging, the balance queue and the closed-invoice list restart for the next batch.
        Call f_SetJournalEntry("E", vp_GLprogCode, "N", "N", "N", "N", "N", "N", "N")
        Call f_SetUpCalBalance("Empty", "CustNo", vp_GLprogCode)
        For ii As Int16 = 0 To 499
            vp_arCashDistAry(ii) = ""
        Next
        vp_AllowSaveAll = False
        Call SetInvoiceFilter()
    End Sub

    Private Sub PaymentBindingSource_PositionChanged(sender As Object, e As EventArgs) Handles PaymentBindingSource.PositionChanged
        Call SetInvoiceFilter()
    End Sub

    Private Sub InvoiceBindingSource_PositionChanged(sender As Object, e As EventArgs) Handles InvoiceBindingSource.PositionChanged
        Call SetApplyAmount()
    End Sub

    ''' <summary>
    ''' Shows only the open invoices of the customer whose credit is selected.
    ''' </summary>
    Private Sub SetInvoiceFilter()
        ' When no credit row is current, the invoice filter is built from this preset value
        ' instead of a customer number.
        Dim cCustNo As String = "XXZXZX"
        If (PaymentBindingSource.Count > 0 AndAlso PaymentBindingSource.Position >= 0 AndAlso PaymentBindingSource.Position < PaymentBindingSource.Count) Then
            cCustNo = PaymentBindingSource.Current("c_custno")
        End If
        ' Any quote in the customer number is doubled so the DataView expression stays well
        ' formed.
        InvoiceBindingSource.Filter = "(c_custno = '" & Trim(cCustNo).Replace("'", "''") & "' AND c_statcode = 'P' AND c_ibal > 0)"
        Call SetApplyAmount()
    End Sub

    ''' <summary>
    ''' Offers the smaller of the credit still open and the invoice balance.
    ''' </summary>
    Private Sub SetApplyAmount()
        Dim cOpenBal As Decimal = 0
        Dim cInvBal As Decimal = 0
        ' Both grids must have a valid current row; otherwise zero is offered.
        If (PaymentBindingSource.Count = 0 OrElse PaymentBindingSource.Position < 0 OrElse PaymentBindingSource.Position >= PaymentBindingSource.Count) Or (InvoiceBindingSource.Count = 0 OrElse InvoiceBindingSource.Position < 0 OrElse InvoiceBindingSource.Position >= InvoiceBindingSource.Count) Then
            m_ApplyAmt.Text = "0.00"
            Exit Sub
        End If
        Decimal.TryParse(PaymentBindingSource.Current("c_openbal"), cOpenBal)
        Decimal.TryParse(InvoiceBindingSource.Current("c_ibal"), cInvBal)
        ' Example: an open credit of 150.00 and an invoice balance of 80.00 give an offer of
        ' "80.00".
        If cInvBal < cOpenBal Then cOpenBal = cInvBal
        m_ApplyAmt.Text = cOpenBal.ToString("N2")
    End Sub

    ''' <summary>
    ''' Applies the amount of the selected credit to the selected invoice: a Distribution row keyed
    ''' cash id + next 4-digit sequence, the payment's open balance and the invoice balance reduced
    ''' (the invoice closed at zero), the customer queued for the balance recalculation and the
    ''' journal lines (open credit debited, receivables credited) staged.
    ''' </summary>
    Private Sub CmdApply_Click(sender As Object, e As EventArgs) Handles CmdApply.Click
        If (PaymentBindingSource.Count = 0 OrElse PaymentBindingSource.Position < 0 OrElse PaymentBindingSource.Position >= PaymentBindingSource.Count) Or (InvoiceBindingSource.Count = 0 OrElse InvoiceBindingSource.Position < 0 OrElse InvoiceBindingSource.Position >= InvoiceBindingSource.Count) Then Exit Sub

        Dim c_PayRow As DataRowView = PaymentBindingSource.Current
        Dim c_InvRow As DataRowView = InvoiceBindingSource.Current

        ' The amount typed by the user is checked again here, because it may differ from the
        ' offered value.
        If f_IsGreaterThanZeroDec(m_ApplyAmt.Text) = False Then
            v_Msg = "Apply Amount must be a positive value..."
            v_MsgIcon = 1
            p_GetOkOnly()
            m_ApplyAmt.Focus()
            Exit Sub
        End If

        Dim cOpenBal As Decimal = 0
        Dim cInvBal As Decimal = 0
        Dim cDiscBal As Decimal = 0
        Dim cAmountApp As Decimal = 0
        ' Decimal.TryParse sets its target to 0 when a value cannot be parsed, so unreadable
        ' balances count as zero in the limits below.
        Decimal.TryParse(c_PayRow("c_openbal"), cOpenBal)
        Decimal.TryParse(c_InvRow("c_ibal"), cInvBal)
        Decimal.TryParse(c_InvRow("c_discbal"), cDiscBal)
        Decimal.TryParse(m_ApplyAmt.Text, cAmountApp)
        If cAmountApp > cInvBal Then
            v_Msg = "Apply Amount cannot be greater then Invoice Balance..."
            v_MsgIcon = 1
            p_GetOkOnly()
            m_ApplyAmt.Focus()
            Exit Sub
        End If
        If cAmountApp > cOpenBal Then
            v_Msg = "Apply Amount cannot be greater then the Payment Open Balance Amount..."
            v_MsgIcon = 1
            p_GetOkOnly()
            m_ApplyAmt.Focus()
            Exit Sub
        End If

        Dim cCashID As String = Trim(c_PayRow("c_cashid"))
        Dim cCustNo As String = Trim(c_PayRow("c_custno"))
        Dim cInvNo As String = Trim(c_InvRow("c_invno"))
        Dim cRefNo As String = ""
        If Not IsDBNull(c_PayRow("c_refno")) Then cRefNo = c_PayRow("c_refno")

        ' Distribution key: the cash id and the next sequence after those stored and added.
        Dim v_DistTemp As New OrdersDataSet.DistributionDataTable
        Me.DistributionTableAdapter.FillByCashID(v_DistTemp, cCashID, cCustNo)
        Dim v_DistKeyID As Int16 = 0
        Dim v_KeyNo As Int16 = 0
        For Each c_Row As DataRow In v_DistTemp.Rows
            ' Mid is 1-based, so characters 9 to 12 of the key hold the sequence, which assumes an
            ' 8-character cash id prefix.
            Int16.TryParse(Mid(c_Row("c_keyid"), 9, 4), v_KeyNo)
            If v_KeyNo > v_DistKeyID Then v_DistKeyID = v_KeyNo
        Next
        ' Rows added in this session but not yet saved are counted too, so two applications of the
        ' same credit before a save get different keys.
        For Each c_Row As DataRow In OrdersDataSet.Distribution.Rows
            If c_Row.RowState <> DataRowState.Deleted Then
                If Trim(c_Row("c_cashid")) = cCashID Then
                    Int16.TryParse(Mid(c_Row("c_keyid"), 9, 4), v_KeyNo)
                    If v_KeyNo > v_DistKeyID Then v_DistKeyID = v_KeyNo
                End If
            End If
        Next
        v_DistKeyID = v_DistKeyID + 1
        Dim v_M20 As String = "0000" & Trim(v_DistKeyID.ToString)

        Dim v_DR As DataRow = OrdersDataSet.Distribution.NewRow()
        ' Example: a highest stored sequence of 3 becomes 4, v_M20 = "00004", and its last four
        ' characters give the suffix "0004".
        v_DR("c_keyid") = cCashID & Mid(v_M20, Len(v_M20) - 3, 4)
        v_DR("c_cashid") = cCashID
        v_DR("c_custno") = cCustNo
        v_DR("c_invno") = cInvNo
        v_DR("c_refno") = cRefNo
        v_DR("c_dtepaid") = vp_ApplyDate
        v_DR("c_amtpaid") = cAmountApp
        v_DR("c_discamt") = 0
        OrdersDataSet.Distribution.Rows.Add(v_DR)

        ' Same balance rules as the payment posting: the discount balance drops with the amount
        ' and neither goes below zero; a paid-off invoice is closed on the application date.
        cOpenBal = cOpenBal - cAmountApp
        cInvBal = cInvBal - cAmountApp
        cDiscBal = cDiscBal - cAmountApp
        ' Example: open 200, invoice 120, discount 118, apply 120 gives open 80, invoice 0 and
        ' discount −2, which is forced to 0, so the invoice closes.
        If cInvBal < 0 Then cInvBal = 0 : cDiscBal = 0
        If cDiscBal < 0 Then cDiscBal = 0
        c_PayRow("c_openbal") = cOpenBal
        c_PayRow.EndEdit()
        c_InvRow("c_ibal") = cInvBal
        c_InvRow("c_discbal") = cDiscBal
        If cInvBal = 0 Then
            c_InvRow("c_statcode") = "C"
            c_InvRow("c_dteclosed") = vp_ApplyDate
            Dim intLoopIndex As Int16 = 0
            ' The closed invoice number goes into the first empty slot. If all 500 slots are
            ' filled, it is not recorded.
            Do
                If f_IsStringEmpty(vp_arCashDistAry(intLoopIndex)) Then
                    vp_arCashDistAry(intLoopIndex) = cInvNo
                    Exit Do
                Else
                    intLoopIndex = intLoopIndex + 1
                End If
            Loop While intLoopIndex < 500
        End If
        c_InvRow.EndEdit()

        ' The customer is queued so SubUpdCustBal recalculates its balance during Save All.
        Call f_SetUpCalBalance("AddCode", cCustNo, vp_GLprogCode)

        Dim v_GLDate As String
        Call f_ReturnStrDate(True, vp_ApplyDate)
        ' f_ReturnStrDate reports its result through the shared v_StrToDayDate, so the date must
        ' be read right after that call.
        v_GLDate = v_StrToDayDate
        Dim v_T3 As String = cCustNo & ", OPEN CREDIT: " & cCashID & " - " & cInvNo
        Call f_SetJournalEntry("M", vp_GLprogCode, "A", "3", cRefNo, cAmountApp.ToString("N2"), v_GLDate, v_T3, "D")
        Call f_SetJournalEntry("S", vp_GLprogCode, "A", "0", cRefNo, cAmountApp.ToString("N2"), v_GLDate, v_T3, "C")

        vp_AllowSaveAll = True
        ' Refiltering drops an invoice that was just closed (its balance is now zero) and
        ' refreshes the offered amount.
        Call SetInvoiceFilter()
    End Sub

    ''' <summary>
    ''' Saves Payment, Invoice and Distribution, recalculates the balances of the customers touched
    ''' and posts the journal, as the payment posting does.
    ''' </summary>
    Private Sub CmdSaveAll_Click(sender As Object, e As EventArgs) Handles CmdSaveAll.Click
        If vp_AllowSaveAll = False Then Exit Sub
        v_Msg = v_SaveMessage
        v_MsgIcon = 3
        ' Character 10 of the user defaults decides whether a confirmation is asked; any other
        ' value saves straight away.
        If Mid(v_UserDefaults, 10, 1) = "Y" Then
            p_GetYesNo()
        Else
            v_ans = "Yes"
        End If
        If v_ans <> "Yes" Then Exit Sub

        Dim vl_Saved As Boolean = True
        Try
            Me.Validate()
            Me.PaymentBindingSource.EndEdit()
            Me.InvoiceBindingSource.EndEdit()
            ' Balances are recalculated and the journal posted only after UpdateAll succeeds; an
            ' exception skips both.
            Me.TableAdapterManagerOrders.UpdateAll(Me.OrdersDataSet)
            Call SubUpdCustBal()
            If Not f_IsStringEmpty(v_GLjournalAry(250, 0)) Then
                ' The journal post is tried at most six times. Slot 9 is set to "GOOD" before each
                ' try, so only a "NOGOOD" written back by the dialog causes another try.
                For x As Short = 0 To 5
                    Call p_PassValuesC(9, "GOOD")
                    Using GlobalUpdates = New GLUpdates
                        GlobalUpdates.ReceiveVars("PostJournal" & vp_GLprogCode)
                        GlobalUpdates.TopLevel = True
                        GlobalUpdates.ShowDialog()
                    End Using
                    If Trim(f_ReturnValuesC(9, 1)) <> "NOGOOD" Then Exit For
                    If x = 5 Then
                        v_Msg = "Unable to update General Journal, you should record this transaction... " & _
                                "This transaction will have to be manually entered in the General Journal... " & _
                                "Please contact System Administrator..."
                        v_MsgIcon = 1
                        p_GetOkOnly()
                    End If
                Next
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
            vl_Saved = False
        End Try

        ' This is cleared whether or not the save succeeded, so the exit warning no longer appears
        ' for the edits still held in memory.
        vp_AllowSaveAll = False
        If vp_OnlyCustNo <> "ZZ" Then
            Me.Close()
        Else
            ' After a failed save in all-customer mode, nothing is reloaded and the changed rows
            ' stay on screen.
            If vl_Saved Then Call LoadTables()
        End If
    End Sub

    ''' <summary>
    ''' Recalculates the stored balances of the customers queued in v_cCalCustBalance (Receivables
    ''' range), retrying once in "E" mode like the payment posting.
    ''' </summary>
    Private Sub SubUpdCustBal()
        If Not f_IsStringEmpty(v_cCalCustBalance(100)) Then
            ' The program code is passed in slot 9 before the dialog opens.
            Call p_PassValuesC(9, vp_GLprogCode)
            Using OrderUpdates = New OrderUpdates
                OrderUpdates.ReceiveVars("CalCustBal", Date.Now(), vp_arCashDistAry)
                OrderUpdates.TopLevel = True
                ' The first run uses mode "N"; only a "NOGOOD" reply in slot 8 triggers the single
                ' rerun in mode "E".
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
        Me.Close()
    End Sub

    Private Sub OpenCredit_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' The user is asked only when applications are unsaved; answering "No" cancels the close
        ' and keeps the form open.
        If vp_AllowSaveAll = True Then
            v_Msg = v_ExitMessage
            v_MsgIcon = 2
            p_GetYesNo()
            If v_ans = "No" Then
                e.Cancel = True
                Exit Sub
            End If
        End If
        ' Entry 4 of the open-forms list is cleared and the dataset emptied only once the close
        ' goes ahead.
        v_OpenFormsL(4) = False
        OrdersDataSet.Clear()
    End Sub
End Class
