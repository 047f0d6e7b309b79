Public Class ChartAccounts
    ''' <summary>
    ''' Set to True only while CmdAddNewRec_Click sets the default check box states on a new row, so
    ''' that c_IsValidInput skips its checks and InputsOnOff keeps CmdSetBal disabled during that
    ''' short window.
    ''' </summary>
    Dim vp_AddingNewItem As Boolean = False
    ''' <summary>
    ''' Marks that the current row was created by AddNew and has not yet been applied;
    ''' CmdApply_Click reads it to decide whether to zero that row's period and balance columns,
    ''' then clears it.
    ''' </summary>
    Dim vp_AddingNewItem2 As Boolean = False
    ''' <summary>
    ''' Gates C_AnyTextChanged: edits only enable Apply while this is True, so text changes caused
    ''' by navigation or data binding do nothing.
    ''' </summary>
    Dim vp_InputHasChg As Boolean = False ' To be used by Validation to avoid Program looping issues...
    ''' <summary>
    ''' Unsaved-changes flag for the in-memory table: while False, CmdsOnOff keeps Save All disabled
    ''' and closing the form asks nothing; Apply, Sync and delete set it, and a completed Save All
    ''' clears it.
    ''' </summary>
    Dim vp_AllowSaveAll As Boolean = False
    ''' <summary>
    ''' Holds the account number taken from the input box at Apply time; ZeroPeriods uses it to find
    ''' the row, and CmdApply_Click uses it to move back to that row after EndEdit.
    ''' </summary>
    Dim vp_KeyID2 As String = "" ' To be use as a Secondary Key for ADD new when user is adding another non-null item... So we can save the SORTKEY
    ''' <summary>
    ''' Computed once in the Load handler; enables the Apply button and row-header double-click
    ''' editing.
    ''' </summary>
    Dim vp_IsThisAdmin As Boolean = False

    Private Sub ChartAccounts_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim p_CharLen As Int16 : p_CharLen = Len(Trim(v_UserSelName))
        ' Admin needs all of these at once: the first character of v_UsersOptions is "Y", the
        ' trimmed v_UserSelName is exactly 20 characters, and the two Mid checks match;
        ' Mid(v_CompNo, 1, 3) compares only the first three characters of the company number.
        If GetChar(v_UsersOptions, 1) = "Y" And p_CharLen = 20 Then
            If Mid(v_UserSelName, 5, 16) = "ElmeTra Software" And Mid(v_CompNo, 1, 3) = "001" Then
                vp_IsThisAdmin = True
            End If
        End If

        ' GenLedgerDataSet.Accounts is only read, as the source for SyncWithGen;
        ' GeneralDataSet.Accounts is the table that is edited, bound to the controls and saved.
        ' Both adapters clear before fill, so a refill replaces the rows.
        Me.AccountsTableAdapter1.Fill(Me.GenLedgerDataSet.Accounts)
        Me.AccountsTableAdapter.Fill(Me.GeneralDataSet.Accounts)

        ' Starting state: inputs locked, navigation and sync available, Apply and Set disabled.
        InputsOnOff(False)
        CmdsOnOff(True, True, False, False)
    End Sub

    ''' <summary>
    ''' OnOff drives navigation, the position box and Save All; OnOffEdit drives Sync and the grid;
    ''' OnOffApply drives Apply; OnOffCancel drives the Set balance button. Save All and Apply are
    ''' then forced off when vp_AllowSaveAll or vp_IsThisAdmin is False, whatever the arguments say.
    ''' </summary>
    Private Sub CmdsOnOff(ByVal OnOff As Boolean, ByVal OnOffEdit As Boolean, ByVal OnOffApply As Boolean, ByVal OnOffCancel As Boolean)
        CmdMoveFirstRec.Enabled = OnOff
        CmdMovePrvRec.Enabled = OnOff
        CmdMoveLastRec.Enabled = OnOff
        CmdMoveNextRec.Enabled = OnOff
        CmdSaveAll.Enabled = OnOff
        If vp_AllowSaveAll = False Then
            CmdSaveAll.Enabled = False
        End If
        BindingNavigatorPositionItem.Enabled = OnOff
        CmdApply.Enabled = OnOffApply
        If vp_IsThisAdmin = False Then
            CmdApply.Enabled = False
        End If
        CmdSync.Enabled = OnOffEdit
        CmdSetBal.Enabled = OnOffCancel
        AccountsDataGridView.Enabled = OnOffEdit
        Dim vp_curRec As Double : vp_curRec = BindingNavigatorPositionItem.Text
    End Sub

    ''' <summary>
    ''' Debit, credit and balance are locked on every call, even with OnOff True; only
    ''' CmdSetBal_Click unlocks them.
    ''' </summary>
    Private Sub InputsOnOff(ByVal OnOff As Boolean)
        C_acctnoTextBox.Enabled = OnOff
        C_activeCheckBox.Enabled = OnOff
        C_descripTextBox.Enabled = OnOff
        C_accttypeTextBox.Enabled = OnOff
        C_crdnegativeCheckBox.Enabled = OnOff
        C_sortseqTextBox.Enabled = OnOff
        C_debitTextBox.Enabled = False
        C_creditTextBox.Enabled = False
        C_balanceTextBox.Enabled = False
        If vp_AddingNewItem = True Then
            CmdSetBal.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' The hidden box stays bound to c_curt13, so c_IsValidInput can still write the balance into
    ''' it.
    ''' </summary>
    Private Sub Form_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Shown
        C_curt13TextBox.Visible = False
    End Sub

    Private Sub CmdCancelEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        vp_InputHasChg = False
        AccountsBindingSource.CancelEdit()
        CmdsOnOff(True, True, False, False)
        InputsOnOff(False)
        vp_AddingNewItem2 = False
    End Sub

    ''' <summary>
    ''' Commits the edited row to the in-memory table only; nothing reaches the database until Save
    ''' All.
    ''' </summary>
    Private Sub CmdApply_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdApply.Click
        ' Set before CmdsOnOff so that this call turns Save All on.
        vp_AllowSaveAll = True
        vp_InputHasChg = False
        CmdsOnOff(True, True, False, False)
        InputsOnOff(False)
        Try
            ''This application is saving all table records at once and the program determines
            ''what record is being save by the Sort Key. I want to be able to determine what
            ''record is being changed
            vp_KeyID2 = C_acctnoTextBox.Text ' I will use this during ADD NEW to be able to position on correct record...
            ' The account number is read before EndEdit and used after it, so the row can be found
            ' again even when the grid's sort moves it once it is committed.
            AccountsBindingSource.EndEdit()
            ' Only rows created by AddNew get their period and balance columns zeroed; edits to
            ' existing rows keep their amounts.
            If vp_AddingNewItem2 = True Then
                'This actions are User initialized Actions and should be done on each record
                ' Otherwise it will be repeated...
                ZeroPeriods()
            End If
            vp_AddingNewItem2 = False
            ' Repositions by account number instead of by index, because the committed row's index
            ' may have changed.
            AccountsBindingSource.Position = AccountsBindingSource.Find("c_acctno", vp_KeyID2)
            AccountsDataGridView.Refresh()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.OkOnly Or MsgBoxStyle.Critical)
        End Try
    End Sub

    Private Sub AllCmdMove_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
        Handles CmdMoveFirstRec.Click, CmdMoveNextRec.Click, CmdMoveLastRec.Click, CmdMovePrvRec.Click
        ' While a new row's defaults are being set, a navigation click keeps vp_InputHasChg True;
        ' otherwise navigation resets it so later binding-driven text changes do not enable Apply.
        If vp_AddingNewItem = True Then
            vp_InputHasChg = True
            Exit Sub
        End If
        vp_InputHasChg = False
    End Sub

    Private Sub CmdAddNewRec_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            AccountsBindingSource.AddNew()
            vp_InputHasChg = False
            ''With the first line added, the Validation at c_IsValidInput gets as sender the 
            ''Control in focus to begin with.
            ''With the AddNew line, the focus is lost and the wrong control is the one that sends
            ''the sender value and that generates a trap at the first If-Then of that Routine...
            vp_AddingNewItem = True
            vp_AddingNewItem2 = True
            C_activeCheckBox.CheckState = CheckState.Checked
            C_crdnegativeCheckBox.CheckState = CheckState.Checked
            vp_AddingNewItem = False
            vp_InputHasChg = True
            CmdsOnOff(False, False, False, True)
            InputsOnOff(True)
            C_acctnoTextBox.Focus()
        Catch ex1 As Exception
            MessageBox.Show(ex1.Message)
        End Try
    End Sub

    Private Sub CmdDeleteRec_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim sel As Boolean = True
        v_Msg = "You should consider setting this option to Inactive instead of deleting it... " &
        "or simply edit this record if you plan to add a new one to this type..." & vbCr &
        "Are you sure? Delete this record"
        v_MsgIcon = 2
        p_GetYesNo()
        If v_ans <> "No" Then
            Using frmAx = New GLUpdates()
                frmAx.ReceiveVars("GetPassword")
                frmAx.TopLevel = True
                frmAx.ShowDialog()
            End Using
            Dim vp_Password As String
            vp_Password = f_ReturnValuesC(10, 1)
            Dim vp_ans As String
            vp_ans = InputBox("Please enter the Delete Password:", "Delete Security", "")
            If Not vp_ans = vp_Password Then
                v_Msg = "Invalid Password... This process requires a unique password for security reasons... Please contact Administrator for that password..."
                v_MsgIcon = 3
                p_GetOkOnly()
                Exit Sub
            End If
            If sel = True Then
                Try
                    AccountsBindingSource.RemoveCurrent()
                    vp_AllowSaveAll = True
                    CmdsOnOff(True, True, False, False)
                Catch ex As Exception
                    MsgBox(ex.Message, MsgBoxStyle.OkOnly Or MsgBoxStyle.Critical)
                End Try
            End If
        End If
    End Sub

    Private Sub CmdEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        vp_InputHasChg = True
        InputsOnOff(True)
        CmdsOnOff(False, False, False, True)
        C_acctnoTextBox.Focus()
    End Sub

    ''' <summary>
    ''' A close is only questioned when there are unapplied Save All changes; an answer of "No" in
    ''' v_ans cancels the close and keeps the form open.
    ''' </summary>
    Private Sub All_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) _
    Handles MyBase.FormClosing
        If vp_AllowSaveAll = True Then
            v_Msg = v_ExitMessage
            v_MsgIcon = 2
            p_GetYesNo()
            If v_ans = "No" Then
                e.Cancel = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' Writes every pending insert, update and delete in GeneralDataSet to the database, but only
    ''' after the entered text matches the password read back from f_ReturnValuesC and the user
    ''' confirms.
    ''' </summary>
    Private Sub CmdSaveAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
    Handles CmdSaveAll.Click
        ' Before messing with the Data Source, validate the main password...
        Dim vp_Password As String
        ' The GLUpdates dialog runs with "GetPassword" first; the stored password is read only
        ' after it closes, so this order must be kept.
        Using frmAx = New GLUpdates()
            frmAx.ReceiveVars("GetPassword")
            frmAx.TopLevel = True
            frmAx.ShowDialog()
        End Using
        vp_Password = f_ReturnValuesC(10, 1)
        Dim vp_ans As String
        vp_ans = InputBox("Please enter the System Password:", "Save All Security", "")
        ' A mismatch, including a cancelled InputBox that returns an empty string, ends the
        ' handler before the data is touched.
        If Not vp_ans = vp_Password Then
            v_Msg = "Invalid Password... This process requires a unique password for security reasons... Please contact Administrator for that password..."
            v_MsgIcon = 3
            p_GetOkOnly()
            Exit Sub
        End If
        v_Msg = v_SaveMessage
        v_MsgIcon = 3
        p_GetYesNo()
        If v_ans = "Yes" Then
            Try
                ' Validate pushes pending values from the focused control into the binding, and
                ' EndEdit commits the current row, so that UpdateAll sees the last edit.
                Me.Validate()
                AccountsBindingSource.EndEdit()
                ' TableAdapterManager is set to InsertUpdateDelete order in the designer and has
                ' only the Accounts adapter assigned.
                TableAdapterManager.UpdateAll(Me.GeneralDataSet)

            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.OkOnly Or MsgBoxStyle.Critical)
                v_Msg = "All Session changes may have been lost - You should make sure no other user is working in this process..."
                v_MsgIcon = 3
                p_GetOkOnly()
            End Try
            ' The refill runs whether or not UpdateAll succeeded, so after a failure the in-memory
            ' rows are replaced with what the database holds, which is what the warning above
            ' refers to.
            Try
                Me.AccountsTableAdapter.Fill(Me.GeneralDataSet.Accounts)
            Catch ex3 As Exception
                MsgBox(ex3.Message, MsgBoxStyle.OkOnly Or MsgBoxStyle.Critical)
            End Try
            ' Save All is turned off again here, and closing will not ask about changes until
            ' another Apply, Sync or delete.
            vp_AllowSaveAll = False
            CmdsOnOff(True, True, False, False)
            InputsOnOff(False)
        End If
    End Sub

    ''' <summary>
    ''' Leave handler for the description, type, account number, sort sequence and amount boxes; the sender's Name picks
    ''' which check runs, and v_Msg is reset before each check so the shown message fits the failed
    ''' rule.
    ''' </summary>
    Private Sub c_IsValidInput(ByVal sender As System.Object, ByVal e As System.EventArgs) _
    Handles C_descripTextBox.Leave, C_accttypeTextBox.Leave, C_acctnoTextBox.Leave, _
    C_sortseqTextBox.Leave, C_debitTextBox.Leave, C_creditTextBox.Leave, C_balanceTextBox.Leave
        ' Skipped while AddNew is setting defaults, because at that moment the control that lost
        ' focus is not one being validated.
        If vp_AddingNewItem = True Then
            Exit Sub
        End If
        Dim sValueToValidate As String
        sValueToValidate = CType(sender, TextBox).Name
        v_Msg = "Invalid Input - Must be at least 3 characters long"
        If sValueToValidate.StartsWith("C_descrip") = True Then
            Dim sVlInp As String
            sVlInp = C_descripTextBox.Text
            If f_IsInputEmpty(sVlInp) = False Then
                v_MsgIcon = 3
                p_GetOkOnly()
                C_descripTextBox.Focus()
            End If
        End If
        v_Msg = "Invalid Input - Must be at least 8 characters long"
        If sValueToValidate.StartsWith("C_acctno") = True Then
            Dim iValLen As Int16
            iValLen = Len(C_acctnoTextBox.Text)
            ' The length must be exactly 8; with MaxLength 8 on the box, only shorter entries
            ' fail, for example "1000" has length 4.
            If iValLen <> 8 Then
                v_MsgIcon = 3
                p_GetOkOnly()
                C_acctnoTextBox.Focus()
            End If
        End If
        v_Msg = "Invalid Input - Must be A,L,E,R,C or X"
        If sValueToValidate.StartsWith("C_accttype") = True Then
            ' The type must be one of these six letters; the box forces upper case, so a typed "a"
            ' arrives as "A".
            Dim sAllow As String = "ALERCX"
            If f_IsThisCharPresent(sAllow, C_accttypeTextBox.Text) = False Then
                v_MsgIcon = 3
                p_GetOkOnly()
                C_accttypeTextBox.Focus()
            End If
        End If
        v_Msg = "Invalid Input - Must be at 3 Numeric"
        If sValueToValidate.StartsWith("C_sortseq") = True Then
            If f_IsValidID3d(C_sortseqTextBox.Text) = False Then
                v_MsgIcon = 3
                p_GetOkOnly()
                C_acctnoTextBox.Focus()
            End If
        End If
        v_Msg = "Invalid Input - Must enter a positive value..."
        If sValueToValidate.StartsWith("C_debitTextBox") = True Then
            If f_IsLessThanZeroDec(C_debitTextBox.Text) = True Then
                v_MsgIcon = 3
                p_GetOkOnly()
                C_debitTextBox.Focus()
            End If
        End If
        If sValueToValidate.StartsWith("C_creditTextBox") = True Then
            If f_IsLessThanZeroDec(C_creditTextBox.Text) = True Then
                v_MsgIcon = 3
                p_GetOkOnly()
                C_creditTextBox.Focus()
            End If
        End If
        v_Msg = "Invalid Input - Must enter a Numeric value..."
        ' Balance rule: a negative balance is rejected; a positive one must match the debit and
        ' credit; otherwise debit and credit are reset to zero.
        If sValueToValidate.StartsWith("C_balanceTextBox") = True Then
            If f_IsLessThanZeroDec(C_balanceTextBox.Text) = True Then
                v_MsgIcon = 3
                p_GetOkOnly()
                C_balanceTextBox.Focus()
            Else
                If f_IsGreaterThanZeroDec(C_balanceTextBox.Text) = True Then
                    Dim p_Balance As Decimal : p_Balance = 0.0
                    Dim p_Debit As Decimal : p_Debit = 0.0
                    Dim p_Credit As Decimal : p_Credit = 0.0
                    ' A box whose text does not parse leaves its value at 0 for the comparison.
                    Decimal.TryParse(CType(C_debitTextBox.Text, String), p_Debit)
                    Decimal.TryParse(CType(C_creditTextBox.Text, String), p_Credit)
                    Decimal.TryParse(CType(C_balanceTextBox.Text, String), p_Balance)
                    v_Msg = "Invalid Input - Balance must balance the Debit and Credit Values..."
                    ' With credit-negative checked, balance = debit - credit: debit 500.00 and
                    ' credit 200.00 require 300.00. Unchecked, balance = credit - debit, so the
                    ' same figures require -300.00, which the negative check above rejects.
                    If C_crdnegativeCheckBox.CheckState = CheckState.Checked Then
                        If Not p_Balance = p_Debit - p_Credit Then
                            v_MsgIcon = 3
                            p_GetOkOnly()
                            C_balanceTextBox.Focus()
                            Exit Sub
                        End If
                    Else
                        If Not p_Balance = p_Credit - p_Debit Then
                            v_MsgIcon = 3
                            p_GetOkOnly()
                            C_balanceTextBox.Focus()
                            Exit Sub
                        End If
                    End If
                Else
                    ' When f_IsGreaterThanZeroDec is False for the balance, the debit and credit
                    ' boxes are set to zero.
                    C_debitTextBox.Text = "0.00"
                    C_creditTextBox.Text = "0.00"
                End If
                ' Reached only when the balance passed its check; the balance text is copied into
                ' the hidden c_curt13 box.
                C_curt13TextBox.Text = C_balanceTextBox.Text
            End If
        End If
    End Sub


    ''' <summary>
    ''' Enables Apply on any edit to the bound text boxes or a click on either check box, as long as
    ''' editing has been started.
    ''' </summary>
    Private Sub C_AnyTextChanged(ByVal sender As Object, ByVal e As System.EventArgs) _
    Handles C_descripTextBox.TextChanged, C_accttypeTextBox.TextChanged, C_acctnoTextBox.TextChanged, _
    C_activeCheckBox.Click, C_crdnegativeCheckBox.Click
        If vp_InputHasChg = True Then
            Dim p_NoChanges As Boolean : p_NoChanges = True
            ' An Indeterminate check box, which is how a null in the bound bit column shows, keeps
            ' Apply disabled until it is set to checked or unchecked.
            If C_activeCheckBox.CheckState = CheckState.Indeterminate Then p_NoChanges = False
            If C_crdnegativeCheckBox.CheckState = CheckState.Indeterminate Then p_NoChanges = False
            If p_NoChanges = True Then
                ' Sets CmdApply.Enabled directly instead of going through CmdsOnOff, so the admin
                ' override in CmdsOnOff is not applied here.
                CmdApply.Enabled = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' Resets the monthly current-year and last-year columns and the debit, credit, balance and
    ''' period balance of the one row whose account number equals vp_KeyID2.
    ''' </summary>
    Private Sub ZeroPeriods()
        Dim cTa1 As System.Data.DataTable : cTa1 = Me.GeneralDataSet.Accounts
        For Each c1 As DataRow In cTa1.Rows
            ' Exit For stops at the first match, so if two rows share an account number only the
            ' first is reset.
            If c1("c_acctno") = vp_KeyID2 Then
                c1.Item("c_curt01") = "0.00"
                c1.Item("c_curt02") = "0.00"
                c1.Item("c_curt03") = "0.00"
                c1.Item("c_curt04") = "0.00"
                c1.Item("c_curt05") = "0.00"
                c1.Item("c_curt06") = "0.00"
                c1.Item("c_curt07") = "0.00"
                c1.Item("c_curt08") = "0.00"
                c1.Item("c_curt09") = "0.00"
                c1.Item("c_curt10") = "0.00"
                c1.Item("c_curt11") = "0.00"
                c1.Item("c_curt12") = "0.00"
                c1.Item("c_curt13") = "0.00"
                c1.Item("c_last01") = "0.00"
                c1.Item("c_last02") = "0.00"
                c1.Item("c_last03") = "0.00"
                c1.Item("c_last04") = "0.00"
                c1.Item("c_last05") = "0.00"
                c1.Item("c_last06") = "0.00"
                c1.Item("c_last07") = "0.00"
                c1.Item("c_last08") = "0.00"
                c1.Item("c_last09") = "0.00"
                c1.Item("c_last10") = "0.00"
                c1.Item("c_last11") = "0.00"
                c1.Item("c_last12") = "0.00"
                c1.Item("c_debit") = "0.00"
                c1.Item("c_credit") = "0.00"
                c1.Item("c_balance") = "0.00"
                c1.Item("c_periodbal") = "0.00"
                Exit For
            End If
        Next

    End Sub

    ''' <summary>
    ''' Same reset as ZeroPeriods but for every row in the table, including rows that had amounts
    ''' before a sync.
    ''' </summary>
    Private Sub ZeroAllPeriods()
        Dim cTa1 As System.Data.DataTable : cTa1 = Me.GeneralDataSet.Accounts
        For Each c1 As DataRow In cTa1.Rows
            c1.Item("c_curt01") = "0.00"
            c1.Item("c_curt02") = "0.00"
            c1.Item("c_curt03") = "0.00"
            c1.Item("c_curt04") = "0.00"
            c1.Item("c_curt05") = "0.00"
            c1.Item("c_curt06") = "0.00"
            c1.Item("c_curt07") = "0.00"
            c1.Item("c_curt08") = "0.00"
            c1.Item("c_curt09") = "0.00"
            c1.Item("c_curt10") = "0.00"
            c1.Item("c_curt11") = "0.00"
            c1.Item("c_curt12") = "0.00"
            c1.Item("c_curt13") = "0.00"
            c1.Item("c_last01") = "0.00"
            c1.Item("c_last02") = "0.00"
            c1.Item("c_last03") = "0.00"
            c1.Item("c_last04") = "0.00"
            c1.Item("c_last05") = "0.00"
            c1.Item("c_last06") = "0.00"
            c1.Item("c_last07") = "0.00"
            c1.Item("c_last08") = "0.00"
            c1.Item("c_last09") = "0.00"
            c1.Item("c_last10") = "0.00"
            c1.Item("c_last11") = "0.00"
            c1.Item("c_last12") = "0.00"
            c1.Item("c_debit") = "0.00"
            c1.Item("c_credit") = "0.00"
            c1.Item("c_balance") = "0.00"
            c1.Item("c_periodbal") = "0.00"
        Next
    End Sub

    ''' <summary>
    ''' The only place that unlocks the three amount boxes; the next InputsOnOff call locks them
    ''' again.
    ''' </summary>
    Private Sub CmdSetBal_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdSetBal.Click
        C_debitTextBox.Enabled = True
        C_creditTextBox.Enabled = True
        C_balanceTextBox.Enabled = True
    End Sub

    ''' <summary>
    ''' Merges the GenLedger chart of accounts into GeneralDataSet.Accounts in memory: a matching
    ''' account number gets its descriptive fields updated, an unknown one is appended as a new row,
    ''' and then all period amounts are zeroed.
    ''' </summary>
    Private Sub SyncWithGen()
        p_ProGressBar(True, "Syncing with the GenLedger Chart-Of-Accounts...", 2)

        Dim cTa1 As System.Data.DataTable : cTa1 = Me.GenLedgerDataSet.Accounts
        Dim cTa2 As System.Data.DataTable : cTa2 = Me.GeneralDataSet.Accounts
        ' One unattached row is prepared ahead and filled for each source row; it is added only
        ' when no match is found.
        Dim oTa2 As System.Data.DataRow : oTa2 = Me.GeneralDataSet.Accounts.NewRow

        p_ProGressBar(False, "Syncing with the GenLedger Chart-Of-Accounts...", 1)

        Dim p_Found As Boolean : p_Found = False
        For Each oTa1 As DataRow In cTa1.Rows
            ' Nulls in the source row are replaced with empty strings, or "000" for the sort
            ' sequence, before copying; this changes the GenLedger rows in memory, though nothing
            ' in this form saves GenLedgerDataSet.
            p_Found = False
            ''Some Fields are allow to be "Nothing" As Null
            ''I need to be sure that are set to the apropiate values 
            ''For now all are CHAR so set all to ""
            If IsDBNull(oTa1.Item("c_acctno")) Then
                oTa1.Item("c_acctno") = ""
            End If
            If IsDBNull(oTa1.Item("c_sortseq")) Then
                oTa1.Item("c_sortseq") = "000"
            End If
            If IsDBNull(oTa1.Item("c_descrip")) Then
                oTa1.Item("c_descrip") = ""
            End If
            If IsDBNull(oTa1.Item("c_accttype")) Then
                oTa1.Item("c_accttype") = ""
            End If
            If IsDBNull(oTa1.Item("c_subtype")) Then
                oTa1.Item("c_subtype") = ""
            End If

            ' And setting all Values in the NewRow or existing one at once...
            oTa2.Item("c_acctno") = oTa1.Item("c_acctno")
            oTa2.Item("c_sortseq") = oTa1.Item("c_sortseq")
            oTa2.Item("c_descrip") = oTa1.Item("c_descrip")
            oTa2.Item("c_accttype") = oTa1.Item("c_accttype")
            oTa2.Item("c_crdnegative") = oTa1.Item("c_crdnegative") ' BackEnd Only Field
            oTa2.Item("c_active") = oTa1.Item("c_active")  ' BackEnd Only Field
            ' New rows start with every amount at zero; existing rows are zeroed later by
            ' ZeroAllPeriods.
            oTa2.Item("c_debit") = "0.00"
            oTa2.Item("c_credit") = "0.00"
            oTa2.Item("c_balance") = "0.00"
            oTa2.Item("c_periodbal") = "0.00"
            oTa2.Item("c_curt01") = "0.00"
            oTa2.Item("c_curt02") = "0.00"
            oTa2.Item("c_curt03") = "0.00"
            oTa2.Item("c_curt04") = "0.00"
            oTa2.Item("c_curt05") = "0.00"
            oTa2.Item("c_curt06") = "0.00"
            oTa2.Item("c_curt07") = "0.00"
            oTa2.Item("c_curt08") = "0.00"
            oTa2.Item("c_curt09") = "0.00"
            oTa2.Item("c_curt10") = "0.00"
            oTa2.Item("c_curt11") = "0.00"
            oTa2.Item("c_curt12") = "0.00"
            oTa2.Item("c_curt13") = "0.00"
            oTa2.Item("c_last01") = "0.00"
            oTa2.Item("c_last02") = "0.00"
            oTa2.Item("c_last03") = "0.00"
            oTa2.Item("c_last04") = "0.00"
            oTa2.Item("c_last05") = "0.00"
            oTa2.Item("c_last06") = "0.00"
            oTa2.Item("c_last07") = "0.00"
            oTa2.Item("c_last08") = "0.00"
            oTa2.Item("c_last09") = "0.00"
            oTa2.Item("c_last10") = "0.00"
            oTa2.Item("c_last11") = "0.00"
            oTa2.Item("c_last12") = "0.00"

            '' I have the complete structure of GenLedger Chart-Of-Account loaded on the oTa2 Row... how would I find WichRecord is being pointed at by oTa1?
            For Each x As Object In cTa2.Rows
                ' Rows are compared through late binding on x, so the match is by account number
                ' only. For example, GenLedger holds 1000 and 2000 and this table holds 1000: row
                ' 1000 is updated in place and 2000 is appended.
                If oTa1("c_acctno") = x.c_acctno Then
                    ''Just need to update some Fields...
                    x.c_sortseq = oTa1.Item("c_sortseq")
                    x.c_descrip = oTa1.Item("c_descrip")
                    x.c_accttype = oTa1.Item("c_accttype")
                    x.c_crdnegative = oTa1.Item("c_crdnegative")
                    x.c_active = oTa1.Item("c_active")
                    p_Found = True
                    Exit For
                End If
            Next

            ' A DataRow can be added to a table only once, so after adding, a fresh NewRow is made
            ' for the next source row; the last prepared row, if unused, is never added.
            If p_Found = False Then
                cTa2.Rows.Add(oTa2)

                oTa2 = Me.GeneralDataSet.Accounts.NewRow
            End If

        Next

        ' Runs after the merge, so every account, old or new, leaves the sync with zero balances.
        ZeroAllPeriods()

        p_ProGressBar(False, "Updating Counter........", 0)
        ' The progress bar form is hidden here after the final progress update.
        v_WorkProGressBar.Hide()
    End Sub

    ''' <summary>
    ''' Handles the Sync button: marks the table as having unsaved changes, runs the merge, and
    ''' enables Save All through CmdsOnOff.
    ''' </summary>
    Private Sub CmdZeroPeriods_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
    Handles CmdSync.Click
        vp_AllowSaveAll = True
        vp_InputHasChg = False
        SyncWithGen()
        CmdsOnOff(True, True, False, False)
        AccountsDataGridView.Refresh()
        ' Sync is disabled after it runs until a later CmdsOnOff call, such as after Apply or Save
        ' All, enables it again.
        CmdSync.Enabled = False
    End Sub

    ''' <summary>
    ''' Admin-only way into edit mode: inputs unlock, navigation, Sync and the grid lock, Set
    ''' becomes available, and vp_InputHasChg lets the next edit enable Apply.
    ''' </summary>
    Private Sub AccountsDataGridView_RowHeaderMouseDoubleClick(ByVal sender As Object,
    ByVal e As DataGridViewCellMouseEventArgs) Handles AccountsDataGridView.RowHeaderMouseDoubleClick
        If vp_IsThisAdmin = True Then
            vp_InputHasChg = True
            InputsOnOff(True)
            CmdsOnOff(False, False, False, True)
            C_acctnoTextBox.Focus()
        End If
    End Sub


End Class
