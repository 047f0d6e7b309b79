''' <summary>
''' Runs the logon dialog. On load it fills the license, user and group tables, checks the license
''' totals against the master license row, and finds or assigns a license row for this workstation
''' identity. The form closes at once if that license step fails. Apply or Edit matches the typed
''' credentials to a Users row, then checks the account and its user group, optionally changes the
''' password, and shows the company dialog. When v_HasLogOn is set, it saves all table changes.
''' Results pass out through shared variables and through the p_PassValuesC/p_PassValuesL slots,
''' which are read back with f_ReturnValuesC/f_ReturnValuesL.
''' </summary>
Public Class SysLogon

    ''' <summary>
    ''' Stays True until UpdateAll succeeds in CmdApply_Click; Base_FormClosing reads it to decide
    ''' whether to clear v_HasLogOn.
    ''' </summary>
    Dim vp_CloseX As Boolean = True
    ''' <summary>
    ''' Starts False. When True, Load reads FRAME_USER_EMAIL and LoadUserLicense keys the license on
    ''' that value instead of the computer name.
    ''' </summary>
    Dim vp_IsFrame As Boolean = False
    ''' <summary>
    ''' Holds the identity read from FRAME_USER_EMAIL; LoadUserLicense uses it in place of the
    ''' computer name only when vp_IsFrame is True.
    ''' </summary>
    Dim vp_FrameUserName As String = "Nothing"

    Private Sub SysLogon_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' All tables must be filled before LoadUserLicense and SetUpClientLicID scan them row by
        ' row; an empty UserLicense table fails the count check (2).
        SysIDTableAdapter.Fill(AkSystemDataSet.SysID)

        GLsystemTableAdapter.Fill(GeneralDataSet.GLsystem)
        UserLicenseTableAdapter.Fill(SystemDataSet.UserLicense)
        UsersTableAdapter.Fill(SystemDataSet.Users)
        UserGroupsTableAdapter.Fill(SystemDataSet.UserGroups)

        ' Starts with Edit and Apply disabled and Cancel enabled; c_IsValidInput enables Edit and
        ' Apply once both text boxes pass.
        Call CmdsOnOff(True, False, False, True)

        ' Resets shared slots before LoadUserLicense runs. Char slot 2 is later overwritten with
        ' the user's c_warehouse. Boolean slot 0 is the license-ok flag, and slot 1 is the
        ' new-license flag read back in CmdApply_Click.
        p_PassValuesC(2, "NNNNN")
        p_PassValuesL(0, False)
        p_PassValuesL(1, False)

        If vp_IsFrame Then
            Dim vl_NotFound As Boolean = False
            vp_FrameUserName = Environment.GetEnvironmentVariable("FRAME_USER_EMAIL")
            ' If the variable is missing, a placeholder is stored and read back so
            ' vp_FrameUserName is not Nothing; the variable is then removed again, but the
            ' placeholder stays as the license identity.
            If vp_FrameUserName Is Nothing Then
                Environment.SetEnvironmentVariable("FRAME_USER_EMAIL", "UserEmailNotFound")
                vl_NotFound = True
                vp_FrameUserName = Environment.GetEnvironmentVariable("FRAME_USER_EMAIL")
            End If
            If vl_NotFound Then
                Environment.SetEnvironmentVariable("FRAME_USER_EMAIL", Nothing)
                If Environment.GetEnvironmentVariable("FRAME_USER_EMAIL") = Nothing Then
                    MsgBox("Deleted")
                End If
            End If
        End If

        ' LoadUserLicense sets boolean slot 0 True only after matching or assigning a license row;
        ' every failure path exits without setting it, so the False from the reset above closes
        ' the form here.
        LoadUserLicense()
        If f_ReturnValuesL(0, 1) = False Then
            Me.Close()
            Exit Sub
        Else
            ' Pre-fills the username with the value LoadUserLicense took from the license row;
            ' after a fresh assignment that column has just been blanked, so the box stays empty.
            C_usernameTextBox.Text = v_UserSelName
        End If

        ' Runs only when the license check passed, because the failure branch exits first.
        Call SetUpClientLicID()

    End Sub
    Private Sub AnyText_EnterKey(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles C_usernameTextBox.KeyPress, C_passwordTextBox.KeyPress
        ' Enter (character 13) is swallowed and replaced by a Tab, so it moves focus to the next
        ' control rather than reaching the text box.
        If e.KeyChar = ChrW(13) Then
            e.Handled = True
            SendTabKey("{TAB}")
            Exit Sub
        End If
    End Sub
    Private Sub CmdsOnOff(ByVal OnOff As Boolean, ByVal OnOffEdit As Boolean, ByVal OnOffApply As Boolean, ByVal OnOffCancel As Boolean)
        'OnOff should be used to show disabled or enabled to the Command Buttons
        CmdEdit.Enabled = OnOffEdit
        CmdApply.Enabled = OnOffApply
        CmdCancelEdit.Enabled = OnOffCancel
    End Sub
    ''' <summary>
    ''' Runs on every change in either box. A False result from f_IsInputEmpty on either field marks
    ''' the input invalid. The buttons are switched only when the state actually changes, which is
    ''' detected through CmdApply.Enabled.
    ''' </summary>
    Private Sub c_IsValidInput(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C_usernameTextBox.TextChanged, C_passwordTextBox.TextChanged
        Dim vl_validInput As Boolean = True
        Dim vl_SenderName As String = CType(sender, TextBox).Name
        v_Msg = "Invalid Input - Must be at least 3 characters long"

        If f_IsInputEmpty(C_usernameTextBox.Text) = False Then
            vl_validInput = False
        End If

        If f_IsInputEmpty(C_passwordTextBox.Text) = False Then
            vl_validInput = False
        End If

        If vl_validInput Then
            If CmdApply.Enabled = False Then
                Call CmdsOnOff(True, True, True, True)
            End If
        Else
            If CmdApply.Enabled = True Then
                Call CmdsOnOff(True, False, False, True)
            End If
        End If

    End Sub

    Private Sub CmdCancelEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdCancelEdit.Click
        Me.Close()
    End Sub
    ''' <summary>
    ''' Handles both Edit and Apply; SenderName tells them apart later, and only Edit offers the
    ''' password change. Each rejection shows a message, refocuses the username and disables Edit
    ''' and Apply until the text changes again.
    ''' </summary>
    Private Sub CmdApply_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdEdit.Click, CmdApply.Click
        Dim SenderName As String = CType(sender, Button).Name
        Dim vl_UserLogOn As Boolean = False
        Dim vl_UserAccountActive As Boolean = True
        Dim vl_UserHasLogOn As Boolean = False
        Dim v_UserGroupIDFound As String = ""
        Dim vl_AllowChanges As Boolean = False
        Dim vl_UserName As String = C_usernameTextBox.Text
        Dim vl_Password As String = C_passwordTextBox.Text
        ' Captured up front: True when LoadUserLicense assigned a license through the dialog in
        ' this session.
        Dim vl_NewLicense As Boolean = f_ReturnValuesL(1, 1)

        ' Takes the first non-deleted row whose trimmed username and password equal the typed text
        ' exactly, so the match is case-sensitive and the typed text is not trimmed. Exit For
        ' means later duplicate rows are ignored.
        For Each row As DataRow In SystemDataSet.Users
            If row.RowState <> DataRowState.Deleted Then
                If Trim(row.Item("c_username")) = vl_UserName And _
                   Trim(row.Item("c_password")) = vl_Password Then

                    vl_UserLogOn = True
                    If row.Item("c_active") = False Then
                        vl_UserAccountActive = False
                    End If
                    ' The previous c_logon is read before it is overwritten with "Y" below, so an
                    ' existing logon can be detected.
                    If Not IsDBNull(row.Item("c_logon")) Then
                        If Trim(row.Item("c_logon")) = "Y" Then
                            vl_UserHasLogOn = True
                        End If
                    End If
                    v_UserSelName = row.Item("c_selname")
                    v_UserGroupIDFound = row.Item("c_usergroup")
                    ' Marks the row as logged on in memory only; the change reaches the database
                    ' through UpdateAll, and only when v_HasLogOn is True.
                    row.Item("c_logon") = "Y"
                    vl_AllowChanges = CBool(row.Item("c_allowchg"))
                    ' The trimmed c_warehouse replaces the "NNNNN" that Load put in char slot 2,
                    ' and it is also kept in v_UserWareHouseAccess.
                    Call p_PassValuesC(2, Trim(row.Item("c_warehouse")))
                    v_UserWareHouseAccess = Trim(row.Item("c_warehouse"))
                    v_UserDefaults = Trim(row.Item("c_defaults"))
                    If Not IsDBNull(row.Item("c_stmpsrv")) Then
                        If Trim(row.Item("c_stmpsrv")) = "prosendemail" Then
                            v_UseProSendEmail = True
                        End If
                    End If
                    UsersBindingSource.EndEdit()
                    Exit For
                End If
            End If
        Next row

        ' Rejections are checked in order: no matching row, inactive account, then an existing
        ' logon. For an existing logon the user answers Yes or No, and No exits without resetting
        ' the buttons.
        If vl_UserLogOn = False Then
            v_Msg = "Username and Password combination not found... Please retry or cancel... Both username and password is case sensitive."
            v_MsgIcon = 1
            Call p_GetOkOnly()
            C_usernameTextBox.Focus()
            Call CmdsOnOff(True, False, False, True)
            Exit Sub
        Else
            If vl_UserAccountActive = False Then
                v_Msg = "For some reason this account has been Deactivated... Please check with Administrator... This username and password is a good combination."
                v_MsgIcon = 1
                Call p_GetOkOnly()
                C_usernameTextBox.Focus()
                Call CmdsOnOff(True, False, False, True)
                Exit Sub
            Else
                If vl_UserHasLogOn Then
                    v_Msg = "System indicates that this user is already logged on... It is not recommended to run more than one instance of EvmeRel on a single work station... Do you wish to continue logon?"
                    v_MsgIcon = 2
                    Call p_GetYesNo()
                    If v_ans = "No" Then
                        Exit Sub
                    End If
                End If
            End If
        End If

        ' The group id comes from the matched row; an empty value stops the logon before the
        ' UserGroups lookup.
        If f_IsStringEmpty(v_UserGroupIDFound) Then
            v_Msg = "For some reason this account has not been assigned to a Usergroup... Please check with Administrator... This username and password is a good combination."
            v_MsgIcon = 1
            Call p_GetOkOnly()
            C_usernameTextBox.Focus()
            Call CmdsOnOff(True, False, False, True)
            Exit Sub
        End If

        ' This reserved username needs a second password. The expected text joins f_ReturnPeriod
        ' of the current date with an application setting, so it changes with the date. AdPassword
        ' receives that text, and the entry is read back from char slot 25.
        If C_usernameTextBox.Text = "ElmeTra Software" Then
            Dim vl_ElmeTraTxt As String = f_ReturnPeriod(Date.Now) & My.MySettings.Default.AdminPassword
            Using AdPassword As New AdPassword
                AdPassword.ReceiveVars(vl_ElmeTraTxt)
                AdPassword.TopLevel = True
                AdPassword.ShowDialog()
            End Using
            If Trim(f_ReturnValuesC(25, 1)) <> vl_ElmeTraTxt Then
                v_Msg = "Invalid Password... This process requires a unique password for security reasons... Please contact Administrator for that password..."
                v_MsgIcon = 1
                Call p_GetOkOnly()
                C_usernameTextBox.Focus()
                Call CmdsOnOff(True, False, False, True)
                Exit Sub
            End If
        End If

        ' Set only after every credential check above has passed.
        v_cUserName = Trim(C_usernameTextBox.Text)

        Dim vl_UserGroupIDFound As Boolean = False
        Dim vl_UserGroupActive As Boolean = True

        For Each row As DataRow In SystemDataSet.UserGroups
            If row.RowState <> DataRowState.Deleted Then
                ' Only the first three characters of c_usergroup are compared, so a stored value
                ' "ADM01" matches the group row "ADM".
                If row.Item("c_usergroupid") = Mid(v_UserGroupIDFound, 1, 3) Then
                    vl_UserGroupIDFound = True
                    If row.Item("c_active") = False Then
                        vl_UserGroupActive = False
                    End If
                    ' The group's options string is copied to the shared v_UsersOptions; an empty
                    ' string is rejected further down.
                    v_UsersOptions = row.Item("c_options")
                    Exit For
                End If
            End If
        Next row

        If vl_UserGroupIDFound = False Then
            v_Msg = "UserGroup for this user account is not found... Please check with Administrator... This username and password is a good combination."
            v_MsgIcon = 1
            Call p_GetOkOnly()
            C_usernameTextBox.Focus()
            Call CmdsOnOff(True, False, False, True)
            Exit Sub
        Else
            If vl_UserGroupActive = False Then
                v_Msg = "For some reason the UserGroup assigned to this account has been Deactivated... Please check with Administrator... This username and password is a good combination."
                v_MsgIcon = 1
                Call p_GetOkOnly()
                C_usernameTextBox.Focus()
                Call CmdsOnOff(True, False, False, True)
                Exit Sub
            End If
        End If

        If f_IsStringEmpty(v_UsersOptions) Then
            v_Msg = "For some reason the UserGroup is not setup Properly, no options have been setup... Please check with Administrator... This username and password is a good combination."
            v_MsgIcon = 1
            Call p_GetOkOnly()
            C_usernameTextBox.Focus()
            Call CmdsOnOff(True, False, False, True)
            Exit Sub
        End If

        ' The password change is offered only when the user row's c_allowchg is true and Edit was
        ' pressed. The checks are independent, so one bad entry can raise more than one message,
        ' and each one sets vl_CanProcess False.
        If vl_AllowChanges And SenderName.StartsWith("CmdEdit") Then
            Dim vl_CanProcess As Boolean = True
            Dim vl_NewPassword As Object
            vl_NewPassword = InputBox("Enter a New Password:", "Change Password", "")
            If vl_NewPassword = "" Then
                v_Msg = "The Change Password Process has been Terminated... Continue to use your current password..."
                v_MsgIcon = 1
                Call p_GetOkOnly()
                vl_CanProcess = False
            End If
            If f_IsInputEmpty(vl_NewPassword) = False Then
                v_Msg = "Invalid password entry... The Change Password Process has been Terminated... Continue to use your current password..."
                v_MsgIcon = 1
                Call p_GetOkOnly()
                vl_CanProcess = False
            End If
            If vl_CanProcess Then
                Dim vl_NewPasswordCHK As Object
                vl_NewPasswordCHK = InputBox("Enter New Password Again:", "Comfirm Password", "")
                If vl_NewPasswordCHK = "" Then
                    v_Msg = "The Change Password Process has been Terminated... Continue to use your current password..."
                    v_MsgIcon = 1
                    Call p_GetOkOnly()
                    vl_CanProcess = False
                End If
                If f_IsInputEmpty(vl_NewPasswordCHK) = False Then
                    v_Msg = "Invalid password entry... The Change Password Process has been Terminated... Continue to use your current password..."
                    v_MsgIcon = 1
                    Call p_GetOkOnly()
                    vl_CanProcess = False
                End If
                ' The two entries must match exactly; a mismatch stops the change even if both
                ' passed f_IsInputEmpty.
                If vl_NewPassword <> vl_NewPasswordCHK Then
                    v_Msg = "Invalid password entry... The Change Password Process has been Terminated... Continue to use your current password..."
                    v_MsgIcon = 1
                    Call p_GetOkOnly()
                    vl_CanProcess = False
                End If
            End If
            If vl_CanProcess Then
                v_Msg = "This action will change your password... So you should use this new password next time you logon... Are you Sure?   Save this new password..."
                v_MsgIcon = 3
                Call p_GetYesNo()
                If v_ans = "Yes" Then
                    ' The row is found again by the old credentials, because the first loop kept
                    ' no reference to it. The new password is stored as typed, without trimming.
                    For Each row As DataRow In SystemDataSet.Users
                        If row.RowState <> DataRowState.Deleted Then
                            If Trim(row.Item("c_username")) = vl_UserName And _
                               Trim(row.Item("c_password")) = vl_Password Then
                                row.Item("c_password") = vl_NewPassword
                                UsersBindingSource.EndEdit()
                                Exit For
                            End If
                        End If
                    Next row
                End If
            End If
        End If

        ' Shown for every accepted logon, whether or not a password change happened or was
        ' abandoned.
        Call LoadWareHouse()

        ' Saving happens only when v_HasLogOn is True. Otherwise the form closes with vp_CloseX
        ' still True, and every in-memory change here is left unsaved.
        If v_HasLogOn Then
            If vl_NewLicense Then
                'this workstation was newly assigned a license, so load the User License Record
                For Each row As DataRow In SystemDataSet.UserLicense
                    If row.RowState <> DataRowState.Deleted Then
                        ' Matches the first three characters of v_UserIDlicense, which
                        ' LoadUserLicense built as "keyid,licenseno,identity". For example,
                        ' "004,L7,PC12" selects the row keyed "004".
                        If Trim(row.Item("c_keyid")) = Mid(v_UserIDlicense, 1, 3) Then
                            row.Item("c_username") = C_usernameTextBox.Text
                            row.Item("c_pmak") = "nothing"
                            row.Item("c_pmakdate") = "nothing"
                            row.Item("c_dteadded") = Date.Now
                            Dim vl_lic As Int16 = 0
                            If IsDBNull(row.Item("c_licensecnt")) Then
                                row.Item("c_licensecnt") = "0"
                            End If
                            ' The count is kept as text: DBNull becomes "0", which is parsed and
                            ' incremented, so "4" is saved as "5".
                            Int16.TryParse(Trim(row.Item("c_licensecnt")), vl_lic)
                            vl_lic = CType(vl_lic + 1, Int16)
                            row.Item("c_licensecnt") = vl_lic.ToString("N0")
                            row.Item("c_defaults") = "YYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYYY"
                            UserLicenseBindingSource.EndEdit()
                            Exit For
                        End If
                    End If
                Next row
            End If
            ' Validate commits pending control edits before UpdateAll writes every changed table
            ' in SystemDataSet. vp_CloseX is cleared only on success, so after an error the
            ' closing handler still clears v_HasLogOn.
            Try
                Validate()
                TableAdapterManager.UpdateAll(SystemDataSet)
                vp_CloseX = False
            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.Critical)
            End Try
        End If
        Me.Close()

    End Sub
    Private Sub LoadWareHouse()
        ' v_CompNo is preset to "ZZZ" before the company dialog is shown with the user's selection
        ' name.
        v_CompNo = "ZZZ"
        Using AssignComp As New AssignComp
            AssignComp.ReceiveVars(v_UserSelName)
            AssignComp.TopLevel = True
            AssignComp.ShowDialog()
            AssignComp.Dispose()
        End Using
    End Sub

    Private Sub LoadUserLicense()

        ' The allowed license total is c_keycnt1 × c_keycnt2 from GLsystem row "001", minus
        ' c_pmak05 from SysID row "0000". For example, 5 × 4 − 2 = 18. Unparsable values count as
        ' 0.
        Dim vl_NumLic As Int16 = 0
        Dim vl_KeyCnt1 As Int16 = 0
        Dim vl_KeyCnt2 As Int16 = 0

        ' The two defaults differ, so check (3) passes only when both values have been read from
        ' license rows.
        Dim vl_KeyCustNo As String = "321"
        Dim vl_KeyShipToNo As String = "123"

        For Each row As Object In GeneralDataSet.GLsystem.Rows
            If row.c_keyid = "001" Then
                Int16.TryParse(row.c_keycnt1, vl_KeyCnt1)
                Int16.TryParse(row.c_keycnt2, vl_KeyCnt2)
                vl_NumLic = CType(vl_KeyCnt1 * vl_KeyCnt2, Int16)
            End If
        Next

        For Each row As Object In AkSystemDataSet.SysID.Rows
            If row.c_keyid = "0000" Then
                Int16.TryParse(row.c_pmak05, vl_KeyCnt1)
                vl_NumLic = CType(vl_NumLic - vl_KeyCnt1, Int16)
            End If
        Next

        ' The license identity is the computer name, or the frame user name when vp_IsFrame is
        ' True.
        v_UserIDlicense = SystemInformation.ComputerName.ToString()
        If vp_IsFrame Then
            v_UserIDlicense = vp_FrameUserName
        End If

        ' vl_Search starts True, so a missing master row "000" is not caught by check (1). It
        ' fails check (2) instead, because vl_NumLicRecs stays at −1.
        Dim vl_Search As Boolean = True

        Dim vl_KeyIdMaster As String = "000"
        Dim vl_NumLicRecs As Integer = -1
        Dim vl_NumLicRows As Integer = 0
        ' The master row "000" supplies the expected count and c_custno. Every other non-deleted
        ' row counts as one license, and the c_shipno of the last one is kept. A DBNull count on
        ' the master stops the scan and fails check (1).
        For Each row As DataRow In SystemDataSet.UserLicense
            If row.RowState <> DataRowState.Deleted Then
                If Trim(row.Item("c_keyid")) = vl_KeyIdMaster Then
                    vl_Search = True
                    If IsDBNull(row.Item("c_licensecnt")) Then
                        vl_Search = False
                        Exit For
                    Else
                        Int16.TryParse(Trim(row.Item("c_licensecnt")), vl_NumLicRecs)
                        vl_KeyCustNo = row.Item("c_custno")
                    End If
                End If
                If Trim(row.Item("c_keyid")) <> vl_KeyIdMaster Then
                    vl_NumLicRows = vl_NumLicRows + 1
                    vl_KeyShipToNo = row.Item("c_shipno")
                End If
            End If
        Next

        If Not vl_Search Then
            v_Msg = "(1) For some reason the User License Master Record is not found, this is a Critical Error and this Logon is Terminated... Please check with Administrator..."
            v_MsgIcon = 1
            Call p_GetOkOnly()
            Exit Sub
        End If

        ' All three figures must agree; for example, a master count of 18, 18 license rows and a
        ' computed total of 18.
        If Not vl_NumLicRecs = vl_NumLicRows Or Not vl_NumLic = vl_NumLicRecs Then
            v_Msg = "(2) For some reason the User License Count does not match, this is a Critical Error and this Logon is Terminated... Please check with Administrator..."
            v_MsgIcon = 1
            Call p_GetOkOnly()
            vl_Search = False
            Exit Sub
        End If

        ' The customer number on the master row must equal the ship-to number of the last license
        ' row scanned.
        If Not vl_KeyCustNo = vl_KeyShipToNo Then
            v_Msg = "(3) For some reason the User License Count does not match, this is a Critical Error and this Logon is Terminated... Please check with Administrator..."
            v_MsgIcon = 1
            Call p_GetOkOnly()
            vl_Search = False
            Exit Sub
        End If

        vl_Search = False
        ' Looks for the license row already bound to this identity. On a match, v_UserIDlicense
        ' becomes "keyid,licenseno,identity" and the row's use count is raised in memory.
        For Each row As DataRow In SystemDataSet.UserLicense
            If row.RowState <> DataRowState.Deleted Then
                If Trim(row.Item("c_keyid")) <> vl_KeyIdMaster Then
                    If Not IsDBNull(row.Item("c_workstation")) Then
                        If Trim(row.Item("c_workstation")) = v_UserIDlicense Then
                            vl_Search = True
                            v_UserIDlicense = row.Item("c_keyid") & "," & row.Item("c_licenseno") & "," & v_UserIDlicense
                            v_UserSelName = Trim(row.Item("c_username"))
                            Dim vl_lic As Int16 = 0
                            If IsDBNull(row.Item("c_licensecnt")) Then
                                row.Item("c_licensecnt") = "0"
                            End If
                            Int16.TryParse(Trim(row.Item("c_licensecnt")), vl_lic)
                            vl_lic = CType(vl_lic + 1, Int16)
                            row.Item("c_licensecnt") = vl_lic.ToString("N0")
                            Exit For
                        End If
                    End If
                End If
            End If
        Next
        ' An existing binding succeeds without setting the new-license flag, so CmdApply_Click
        ' skips its license-row update.
        If vl_Search Then
            Call p_PassValuesL(0, vl_Search)
            Exit Sub
        End If

        Dim vl_KeyId As String = "ZZZ"
        ' "ZZZ" in char slot 0 is the marker for no choice; if AssignLic leaves it unchanged, the
        ' logon is refused.
        Call p_PassValuesC(0, vl_KeyId)

        Using AssignLic As New AssignLic
            AssignLic.ReceiveVars(v_UserIDlicense)
            AssignLic.TopLevel = True
            AssignLic.ShowDialog()
        End Using

        vl_KeyId = f_ReturnValuesC(0, 1)

        If vl_KeyId = "ZZZ" Then
            v_Msg = "Each user must be assigned a User License in order to access the system... This Logon is Terminated... Please check with Administrator..."
            v_MsgIcon = 1
            Call p_GetOkOnly()
            vl_Search = False
            Exit Sub
        Else
            vl_Search = False
            ' Binds the chosen row to this identity and blanks its username. Slot 1 set to True
            ' tells CmdApply_Click to fill in the username and reset that row's fields before
            ' saving.
            For Each row As DataRow In SystemDataSet.UserLicense
                If row.RowState <> DataRowState.Deleted Then
                    If Trim(row.Item("c_keyid")) = vl_KeyId Then
                        row.Item("c_workstation") = v_UserIDlicense
                        row.Item("c_username") = ""
                        UserLicenseBindingSource.EndEdit()
                        Call p_PassValuesL(1, True)
                        vl_Search = True
                        v_UserIDlicense = row.Item("c_keyid") & "," & row.Item("c_licenseno") & "," & v_UserIDlicense
                        ' Reads the column that was just blanked, so v_UserSelName becomes an
                        ' empty string.
                        v_UserSelName = row.Item("c_username")
                        Exit For
                    End If
                End If
            Next
        End If

        ' Reached when the key id returned by the dialog matches no non-deleted license row.
        If Not vl_Search Then
            v_Msg = "Unable to locate selected License KeyID " & vl_KeyId & "  This Logon is Terminated... Please check with Administrator..."
            v_MsgIcon = 1
            Call p_GetOkOnly()
            Exit Sub
        End If

        Call p_PassValuesL(0, vl_Search)

    End Sub

    Private Sub SysLogon_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        Me.BringToFront()
    End Sub

    Private Sub Base_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Any close that did not follow a successful save clears v_HasLogOn. This covers Cancel, a
        ' license failure during Load, an UpdateAll error, or v_HasLogOn already being False.
        If vp_CloseX Then
            v_HasLogOn = False
        End If
    End Sub

    ''' <summary>
    ''' Copies the trimmed c_custno of master row "000" into v_ClientLicenseID, unless that row's
    ''' c_sysid03 is "0000", in which case the variable keeps its current value.
    ''' </summary>
    Private Sub SetUpClientLicID()
        For Each row As DataRow In SystemDataSet.UserLicense
            If row.RowState <> DataRowState.Deleted Then
                If Trim(row.Item("c_keyid")) = "000" Then
                    If Trim(row.Item("c_sysid03")) = "0000" Then
                        Exit For
                    Else
                        v_ClientLicenseID = Trim(row.Item("c_custno"))
                        Exit For
                    End If
                End If
            End If
        Next
    End Sub
End Class
