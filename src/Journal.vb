''' <summary>
''' Journal ("P"): enter journal entries (each goes through GLUpdates "PostJournal9" as an open
''' entry) and post the open entries to the ledger accounts. Journal ("H"): the posted entries.
''' Print shows the journal report for the entries of the mode.
''' </summary>
Public Class Journal
    ''' <summary>
    ''' "P" for entry and posting, "H" for history; set by ReceiveVars before the form loads.
    ''' </summary>
    Private vp_JournalType As String = "P"

    ''' <summary>
    ''' Must be called before the form is shown so that Load sees the mode; every check in the form
    ''' tests only for "H", so any other value behaves as "P".
    ''' </summary>
    Public Sub ReceiveVars(ByRef cJournalType As String)
        vp_JournalType = cJournalType
    End Sub

    Private Sub Journal_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If vp_JournalType = "H" Then
            Me.Text = "General Ledger / Journal (History)"
            FormHeader.Text = "Journal History - Posted Entries"
            ' In history mode the entry fields, their labels and the Add and Post buttons are
            ' hidden, so posted entries can only be viewed and printed.
            For Each vl_Control As Control In New Control() {m_AcctNo, m_AcctNoLabel, m_PostDate, m_PostDateLabel, m_Debit, m_DebitLabel,
                                                             m_Credit, m_CreditLabel, m_RefNo, m_RefNoLabel, m_Note, m_NoteLabel, CmdAddEntry, CmdPost}
                vl_Control.Visible = False
            Next
        Else
            Me.Text = "General Ledger / Journal (Post)"
            FormHeader.Text = "Journal - Open Entries"
        End If
        m_TotDebit.ReadOnly = True
        m_TotCredit.ReadOnly = True
        ' The From date starts one month before today; only Print uses the date range.
        m_FromDate.Value = Date.Now.AddMonths(-1)
        LoadJournal()
    End Sub

    ''' <summary>
    ''' Loads the open ("O") or posted ("P") entries and shows their debit and credit totals.
    ''' </summary>
    Private Sub LoadJournal()
        If vp_JournalType = "H" Then
            Me.JournalTableAdapter.FillByPostCode(Me.GeneralDataSet.Journal, "P")
        Else
            Me.JournalTableAdapter.FillByPostCode(Me.GeneralDataSet.Journal, "O")
        End If
        Dim vl_TotDebit As Decimal = 0
        Dim vl_TotCredit As Decimal = 0
        ' A null amount counts as zero, so rows with debit 100.00 / credit null and debit null /
        ' credit 100.00 give totals of 100.00 each.
        For Each vl_Row As DataRow In Me.GeneralDataSet.Journal.Rows
            vl_TotDebit += pf_Amount(vl_Row, "c_debit")
            vl_TotCredit += pf_Amount(vl_Row, "c_credit")
        Next
        ' CmdPost checks the balance by comparing these N2 strings.
        m_TotDebit.Text = vl_TotDebit.ToString("N2")
        m_TotCredit.Text = vl_TotCredit.ToString("N2")
    End Sub

    ''' <summary>
    ''' Shared by journal and account rows: DBNull gives 0, and any other value is converted with
    ''' CDec.
    ''' </summary>
    Private Function pf_Amount(ByVal cRow As DataRow, ByVal cColumn As String) As Decimal
        If IsDBNull(cRow(cColumn)) Then Return 0
        Return CDec(cRow(cColumn))
    End Function

    ''' <summary>
    ''' Checks the entry, then hands it to GLUpdates as one General Ledger ("9") journal line; the
    ''' line is saved as an open entry of the journal.
    ''' </summary>
    Private Sub CmdAddEntry_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdAddEntry.Click
        Dim vl_AcctNo As String = Trim(m_AcctNo.Text)
        If f_IsStringEmpty(vl_AcctNo) Then
            v_Msg = "Invalid Input - Account Number cannot be blank"
            v_MsgIcon = 3
            p_GetOkOnly()
            m_AcctNo.Focus()
            Exit Sub
        End If
        Dim vl_Debit As Decimal = 0
        Dim vl_Credit As Decimal = 0
        ' TryParse leaves 0 when the text is blank or unreadable, so such input is rejected by the
        ' next check as a missing amount.
        Decimal.TryParse(m_Debit.Text, vl_Debit)
        Decimal.TryParse(m_Credit.Text, vl_Credit)
        ' Exactly one amount must be positive. Debit 50 with Credit blank passes, while both
        ' filled, both blank or any negative value is refused.
        If vl_Debit < 0 Or vl_Credit < 0 Or (vl_Debit = 0 And vl_Credit = 0) Or (vl_Debit <> 0 And vl_Credit <> 0) Then
            v_Msg = "Invalid Input - Enter either a Debit or a Credit amount greater than zero"
            v_MsgIcon = 3
            p_GetOkOnly()
            m_Debit.Focus()
            Exit Sub
        End If
        ' Only active accounts are loaded, so a number that belongs to an inactive account fails
        ' the lookup.
        Me.AccountsTableAdapter.FillByActive(Me.GeneralDataSet.Accounts, True)
        If pf_AccountFound(vl_AcctNo) = False Then
            v_Msg = "Invalid Input - Account Number " & vl_AcctNo & " not found in the Chart Of Accounts"
            v_MsgIcon = 3
            p_GetOkOnly()
            m_AcctNo.Focus()
            Exit Sub
        End If

        f_ReturnStrDate(True, m_PostDate.Value)
        ' The posting date is the string f_ReturnStrDate leaves in v_StrToDayDate, so it must be
        ' read right after that call.
        Dim vl_Date As String = v_StrToDayDate
        ' The "E" calls before and after the dialog bracket the single "M" line. That line carries
        ' the account, reference, amount as positive 0.00 text, date and note, and its last
        ' argument "D" or "C" gives the side.
        f_SetJournalEntry("E", "9", "", "", "", "", "", "", "")
        If vl_Debit <> 0 Then
            f_SetJournalEntry("M", "9", "D", vl_AcctNo, Trim(m_RefNo.Text), vl_Debit.ToString("0.00"), vl_Date, Trim(m_Note.Text), "D")
        Else
            f_SetJournalEntry("M", "9", "D", vl_AcctNo, Trim(m_RefNo.Text), vl_Credit.ToString("0.00"), vl_Date, Trim(m_Note.Text), "C")
        End If
        ' GLUpdates runs modally with "PostJournal9" and saves the line. Its outcome is read only
        ' after the dialog closes.
        Using FrmKeyGen As New GLUpdates
            FrmKeyGen.ReceiveVars("PostJournal9")
            FrmKeyGen.TopLevel = True
            FrmKeyGen.ShowDialog()
        End Using
        f_SetJournalEntry("E", "9", "", "", "", "", "", "", "")
        ' "NOGOOD" in slot (9, 1) means the line was not saved; in every other case no message is
        ' shown.
        If Trim(f_ReturnValuesC(9, 1)) = "NOGOOD" Then
            v_Msg = "Journal Entry was NOT saved... Check with administrator..."
            v_MsgIcon = 1
            p_GetOkOnly()
        End If
        ' Only the amounts are cleared, so the account, date, reference and note carry over to the
        ' next line.
        m_Debit.Text = ""
        m_Credit.Text = ""
        LoadJournal()
    End Sub

    ''' <summary>
    ''' Searches whatever the Accounts table currently holds, so the caller must fill it first.
    ''' Stored numbers are trimmed before the comparison.
    ''' </summary>
    Private Function pf_AccountFound(ByVal cAcctNo As String) As Boolean
        For Each vl_Row As DataRow In Me.GeneralDataSet.Accounts.Rows
            If Trim(vl_Row("c_acctno")) = cAcctNo Then Return True
        Next
        Return False
    End Function

    ''' <summary>
    ''' Posts every open entry: its debit and credit are added to its account, the difference to
    ''' the balance and period balance, and the entry is marked posted ("P"). Refused while the open
    ''' entries do not balance.
    ''' </summary>
    Private Sub CmdPost_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdPost.Click
        ' Reloads first so that the checks and the posting use the current open entries, not the
        ' rows last shown.
        LoadJournal()
        If Me.GeneralDataSet.Journal.Rows.Count = 0 Then
            v_Msg = "No open Journal Entries found to post..."
            v_MsgIcon = 3
            p_GetOkOnly()
            Exit Sub
        End If
        ' The comparison uses the two-decimal text, so 100.00 against 100.00 passes, while 100.00
        ' against 99.50 is refused.
        If m_TotDebit.Text <> m_TotCredit.Text Then
            v_Msg = "Journal is out of balance - Debits " & m_TotDebit.Text & " Credits " & m_TotCredit.Text & vbCr &
                    "The open entries must balance before posting..."
            v_MsgIcon = 1
            p_GetOkOnly()
            Exit Sub
        End If
        v_Msg = "This action will post all open Journal Entries to the General Ledger accounts..." & vbCr & "Are you sure? Post Journal"
        v_MsgIcon = 2
        p_GetYesNo()
        If v_ans <> "Yes" Then Exit Sub

        ' Here the full chart is loaded, not only active accounts, so an entry on an account
        ' deactivated after entry still finds it.
        Me.AccountsTableAdapter.Fill(Me.GeneralDataSet.Accounts)
        For Each vl_Row As DataRow In Me.GeneralDataSet.Journal.Rows
            Dim vl_Debit As Decimal = pf_Amount(vl_Row, "c_debit")
            Dim vl_Credit As Decimal = pf_Amount(vl_Row, "c_credit")
            ' The first account whose trimmed number matches gets the amounts. For example, a
            ' debit of 100 on a balance of 250 gives 350, and a credit of 40 on 250 gives 210. An
            ' entry with no matching account is still marked posted.
            For Each vl_Acct As DataRow In Me.GeneralDataSet.Accounts.Rows
                If Trim(vl_Acct("c_acctno")) = Trim(vl_Row("c_acctno")) Then
                    vl_Acct("c_debit") = pf_Amount(vl_Acct, "c_debit") + vl_Debit
                    vl_Acct("c_credit") = pf_Amount(vl_Acct, "c_credit") + vl_Credit
                    vl_Acct("c_balance") = pf_Amount(vl_Acct, "c_balance") + vl_Debit - vl_Credit
                    vl_Acct("c_periodbal") = pf_Amount(vl_Acct, "c_periodbal") + vl_Debit - vl_Credit
                    Exit For
                End If
            Next
            vl_Row("c_postcode") = "P"
        Next
        Try
            ' Account changes and the journal post codes are written together in one UpdateAll
            ' call; on failure the error is shown and the form still reloads.
            Me.TableAdapterManager.UpdateAll(Me.GeneralDataSet)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.OkOnly + MsgBoxStyle.Critical)
            v_Msg = "All Session changes may have been lost - You should make sure no other user is working in this process..."
            v_MsgIcon = 3
            p_GetOkOnly()
        End Try
        ' After a successful post no open entries remain, so the list and totals come back empty.
        LoadJournal()
    End Sub

    Private Sub CmdPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdPrint.Click
        ' The post code handed to PrintGL follows the mode: "O" for open entries and "P" for
        ' history, within the chosen date range.
        Dim vl_TypeOrder As String = "O"
        If vp_JournalType = "H" Then vl_TypeOrder = "P"
        Using frm As New PrintGL
            frm.ReceiveVars("J", "TranID", "L", vl_TypeOrder, m_FromDate.Value, m_ToDate.Value, "All", "", "", "")
            frm.TopLevel = True
            frm.ShowDialog()
        End Using
    End Sub

    Private Sub CmdLedger_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdLedger.Click
        Using frm As New Ledger
            frm.TopLevel = True
            frm.ShowDialog()
        End Using
    End Sub

    Private Sub CmdCancelEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdCancelEdit.Click
        Me.Close()
    End Sub

End Class
