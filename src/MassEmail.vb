Imports System.IO
Imports System.Math
Imports System.Net.Mail

''' <summary>
''' Drives a mass e-mail run in three stages. Load pulls Billing and ShipTo rows on a background
''' loader and filters them into CustomerDataSet. The user then writes the subject, body and
''' signature. Send either walks the filtered rows in batches through SetUpEmail over SMTP, or
''' writes the address lists to a file and starts ProSendEmail. The result goes back to the caller
''' through p_PassValuesL slot 5, and vp_GoodEmailSent carries the outcome of the most recent send
''' between methods.
''' </summary>
Public Class MassEmail

#Region "   Variables    "

    ''' <summary>
    ''' True once a body has been imported through the link. SetUpEmail then sends vp_Body.Text as
    ''' it stands instead of turning each line into HTML with &lt;br&gt;.
    ''' </summary>
    Private vp_ImportedBody As Boolean = False
    Private vp_cSelName As String = "Mass eMail (NewsLetter)"
    ''' <summary>
    ''' First three characters of the signed-in selection name. Used both to find the Users row and
    ''' as the user id handed to ProSendEmail.
    ''' </summary>
    Private vp_UserID As String = Mid(v_UserSelName, 1, 3)
    ''' <summary>
    ''' While True, InputValidated skips every address check. It becomes False only in the Shown
    ''' handler, and goes back to True on cancel, on close or after a send.
    ''' </summary>
    Private vp_Cancel As Boolean = True
    Private vp_STMPsrv As String = ""
    Private vp_UserName As String = ""
    Private vp_Password As String = ""
    Private vp_Port As String = ""
    Private vp_UserFullName As String = "Default"
    ''' <summary>
    ''' Status passed back to the caller through p_PassValuesL(5, ...). False means the mail run did
    ''' not complete.
    ''' </summary>
    Private vp_cReturnStatus As Boolean = True
    ''' <summary>
    ''' Outcome flag shared by load, send and close. It is set True when the user's mail settings
    ''' are found, then overwritten by each SetUpEmail call, so after a batch run it reflects only
    ''' the last message sent.
    ''' </summary>
    Private vp_GoodEmailSent As Boolean = False
    Private vp_UseSSL As Boolean = False
    Private vp_UseTLS As Boolean = False
    Private vp_ProSendEmailFirstTimeIn As Boolean = True
    Private vp_TotalEmailCnt As Integer = 0
    Private vp_TotBillCnt As Integer = 0
    Private vp_TotSrvCnt As Integer = 0
    ''' <summary>
    ''' Rises by 101 for each row sent. When it reaches v_WaitMaxCnt * vp_WaitcntTimes, the send
    ''' loop pauses on SysTimeOut so the user can abort, and the count goes back to zero.
    ''' </summary>
    Private vp_Waitcnt As Int16 = 0
    Private vp_WaitcntTimes As Int16 = 5
    ''' <summary>
    ''' Set by an attachment failure or by answering No in test mode. It stops both send loops and
    ''' keeps the exception review from being offered.
    ''' </summary>
    Private vp_FatalError As Boolean = False
    ''' <summary>
    ''' Number of addresses added to Bcc after the first before a batch is sent. Each message
    ''' therefore carries vp_SendMax + 1 recipients: 6 with the default of 5, and 1 when the value
    ''' is 0 (BCC off).
    ''' </summary>
    Private vp_SendMax As Int16 = 0
    Private vp_SendMaxDefault As Int16 = 5
    Private vp_DefUserID As String = "000"
    ''' <summary>
    ''' Turned on from GLsystem at load. In test mode a send only shows the To and Bcc lists and
    ''' asks whether to continue.
    ''' </summary>
    Private vp_eMailTestModeOn As Boolean = False
    Private vp_SendTestEmail As Boolean = False
    '
    Private m_DataSetClone1 As DataSet
    Private m_DataSetClone2 As DataSet
    Private m_DataSetClone3 As DataSet
    '
    Private m_DataTablesUpd As String = "123456789012TL"
#End Region

#Region "   Base Form Load/ Validation Checks    "

    ''' <summary>
    ''' Puts the form back to its state before any load, reads the test-mode setting and the user's
    ''' SMTP settings, and closes the form at once when a required mail setting is missing.
    ''' </summary>
    Private Sub Base_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        '
        SetHeader.Text = vp_cSelName
        m_TotCntTextBox.Text = ""
        m_PanelProgress.Visible = False
        m_BillCheckBox.CheckState = CheckState.Checked
        m_SrvCheckBox.CheckState = CheckState.Checked
        m_ActiveCheckBox.CheckState = CheckState.Checked
        m_UseBccCheckBox.CheckState = CheckState.Checked
        m_BccLabel.Text = "Send Multiple"
        vp_SendMax = vp_SendMaxDefault 'Leave Here so always resets on form open
        '
        vp_SendTo.Text = ""
        vp_Subject.Text = ""
        vp_Body.Text = ""
        vp_Attachment.Text = ""
        vp_Sendcc.Text = ""
        vp_SendBcc.Text = ""
        ' Editing and send controls start disabled. TrdMergeTables enables editing after a load,
        ' and AnyTextChanged enables Send and Test.
        CmdApply.Enabled = False
        CmdAttachment.Enabled = False
        CmdTestEmail.Enabled = False
        vp_Subject.Enabled = False
        vp_Attachment.Enabled = False
        vp_Body.Enabled = False
        vp_Signature.Enabled = False
        m_LinkImportBody.Enabled = False
        '
        Me.GLsystemTableAdapter.Fill(Me.GeneralDataSet.GLsystem)               'Fill Data Set
        Dim DataTableTemp As DataTable = GeneralDataSet.GLsystem
        '
        For Each Row As Object In DataTableTemp.Rows
            ' Only the GLsystem row keyed "002" is read. Its c_keycnt1 must parse to exactly 9 to
            ' turn on test mode; a non-numeric value leaves the mode off, because a failed
            ' TryParse yields 0.
            If Row.c_keyid = "002" Then
                Dim vp_TestMode As Integer = 0
                Integer.TryParse(Row.c_keycnt1, vp_TestMode)
                If vp_TestMode = 9 Then vp_eMailTestModeOn = True
            End If
        Next
        '
        v_Msg = "CodeID not found... " + Trim(v_UserSelName) + "   Please see System Administrator..."
        ' Keeps the id captured at load for the later ProSendEmail checks.
        vp_DefUserID = vp_UserID
        ' vp_GoodEmailSent becomes True only when a row that is not deleted and whose trimmed
        ' c_userid matches is found. Without a log-on or a matching row it stays False, and the
        ' form closes further down.
        If v_HasLogOn Then
            Me.UsersTableAdapter.FillByUserID(Me.SystemDataSet.Users, vp_UserID)
            Dim UsersDataTable As DataTable = Me.SystemDataSet.Users
            For Each Row As DataRow In UsersDataTable.Rows
                If Row.RowState <> DataRowState.Deleted AndAlso Trim(Row.Item("c_userid")) = vp_UserID Then
                    If Not IsDBNull(Row.Item("c_emailadr")) Then vp_SendFrom.Text = Trim(Row.Item("c_emailadr"))
                    If Not IsDBNull(Row.Item("c_emailid")) Then vp_UserName = Trim(Row.Item("c_emailid"))
                    If Not IsDBNull(Row.Item("c_emailpw")) Then vp_Password = Trim(Row.Item("c_emailpw"))
                    If Not IsDBNull(Row.Item("c_emailport")) Then vp_Port = Trim(Row.Item("c_emailport"))
                    If Not IsDBNull(Row.Item("c_stmpsrv")) Then vp_STMPsrv = Trim(Row.Item("c_stmpsrv"))
                    If Not IsDBNull(Row.Item("c_fullname")) Then vp_UserFullName = Trim(Row.Item("c_fullname"))
                    ' Characters 50 and 48 of c_defaults hold "Y" flags for SSL and TLS. Mid
                    ' returns an empty string when the text is shorter than that, which leaves
                    ' both off.
                    If Mid(Row.Item("c_defaults"), 50, 1) = "Y" Then vp_UseSSL = True
                    If Mid(Row.Item("c_defaults"), 48, 1) = "Y" Then vp_UseTLS = True
                    vp_GoodEmailSent = True
                    Exit For
                End If
            Next Row
        End If
        '
        If f_IsStringEmpty(vp_SendFrom.Text) Then
            ' These checks run one after another and each failure clears vp_GoodEmailSent. A
            ' missing sender, server, username, password or port alone is enough to close the
            ' form.
            v_Msg = "NO eMail Address Setup for this user... " + Trim(v_UserSelName) + "   Please see System Administrator..."
            vp_GoodEmailSent = False
        End If
        If f_IsStringEmpty(vp_STMPsrv) Then
            v_Msg = "NO SMTP Server Name Setup for this user... " + Trim(v_UserSelName) + "   Please see System Administrator..."
            vp_GoodEmailSent = False
        End If
        ' Users who do not use ProSendEmail get the ProSendEmail hint label blanked.
        If Not p_IsProSendEmail(vp_DefUserID) Then
            m_ProSendEmailLabel.Text = ""
        End If
        If f_IsStringEmpty(vp_UserName) Then
            v_Msg = "NO eMail Username Setup for this user... " + Trim(v_UserSelName) + "   Please see System Administrator..."
            vp_GoodEmailSent = False
        End If
        If f_IsStringEmpty(vp_Password) Then
            v_Msg = "NO eMail Password Setup for this user... " + Trim(v_UserSelName) + "   Please see System Administrator..."
            vp_GoodEmailSent = False
        End If
        If f_IsStringEmpty(vp_Port) Then
            v_Msg = "NO eMail Port Setup for this user... " + Trim(v_UserSelName) + "   Please see System Administrator..."
            vp_GoodEmailSent = False
        End If
        If f_IsStringEmpty(vp_SendTo.Text) And f_IsStringEmpty(vp_SendBcc.Text) And f_IsStringEmpty(vp_Sendcc.Text) Then
            v_Msg = "NO Send To eMail Address... " + Trim(v_UserSelName) + "   Please enter a valid SendTo eMail Address..."
        End If
        '
        If vp_GoodEmailSent = False Then
            ' p_PassValuesL(5, False) tells the caller the run failed before the form closes from
            ' inside Load.
            v_MsgIcon = 3
            p_GetOkOnly()
            vp_cReturnStatus = False
            p_PassValuesL(5, vp_cReturnStatus)
            Me.Close()
        End If
        '
    End Sub

    ''' <summary>
    ''' Checks every address in one of the hidden To, CC or Bcc boxes, chosen by the sender's
    ''' control name. p_LoadEmailArray splits the text into the shared v_SendToAry, and the scan
    ''' stops at the first empty entry. At the first invalid address the user may keep the text or
    ''' go back to the box.
    ''' </summary>
    Private Sub InputValidated(ByVal sender As Object, ByVal e As EventArgs)
        Dim ControlName As String = DirectCast(sender, TextBox).Name
        '
        If vp_Cancel Then
            '
        Else
            Select Case True
                Case ControlName.StartsWith("vp_SendTo")
                    Dim vp_BadEmaiFound As Boolean = False
                    If Len(Trim(vp_SendTo.Text)) > 0 Then
                        p_LoadEmailArray(vp_SendTo.Text)
                        ' Only indices 0 to 49 are read, so addresses after the fiftieth are never
                        ' checked.
                        For i = 0 To 49
                            If f_IsStringEmpty(v_SendToAry(i)) Then
                                Exit For
                            Else
                                If ValidationUtilities.f_IsValidEmail(v_SendToAry(i)) Then
                                    'Good Email
                                Else
                                    vp_BadEmaiFound = True
                                    Exit For
                                End If
                            End If
                        Next i
                    End If
                    '
                    If vp_BadEmaiFound Then
                        v_Msg = "Check Send To email address... " + vbCr + "Continue with what's entered?"
                        v_MsgIcon = 3
                        p_GetYesNo()
                        ' Yes keeps the text as entered. Any other answer returns focus to the box
                        ' and leaves the handler.
                        If v_ans = "Yes" Then
                            '
                        Else
                            vp_SendTo.Focus()
                            Exit Sub
                        End If
                    End If
                    '
                Case ControlName.StartsWith("vp_Sendcc")
                    Dim vp_BadEmaiFound As Boolean = False
                    If Len(Trim(vp_Sendcc.Text)) > 0 Then
                        p_LoadEmailArray(vp_Sendcc.Text)
                        For i = 0 To 49
                            If f_IsStringEmpty(v_SendToAry(i)) Then
                                Exit For
                            Else
                                If ValidationUtilities.f_IsValidEmail(v_SendToAry(i)) Then
                                    'Good Email
                                Else
                                    vp_BadEmaiFound = True
                                    Exit For
                                End If
                            End If
                        Next i
                    End If
                    '
                    If vp_BadEmaiFound Then
                        v_Msg = "Check Send To CC email address... " + vbCr + "Continue with what's entered?"
                        v_MsgIcon = 3
                        p_GetYesNo()
                        If v_ans = "Yes" Then
                            '
                        Else
                            vp_Sendcc.Focus()
                            Exit Sub
                        End If
                    End If
                    '
                Case ControlName.StartsWith("vp_SendBcc")
                    Dim vp_BadEmaiFound As Boolean = False
                    If Len(Trim(vp_SendBcc.Text)) > 0 Then
                        p_LoadEmailArray(vp_SendBcc.Text)
                        For i = 0 To 49
                            If f_IsStringEmpty(v_SendToAry(i)) Then
                                Exit For
                            Else
                                If ValidationUtilities.f_IsValidEmail(v_SendToAry(i)) Then
                                    'Good Email
                                Else
                                    vp_BadEmaiFound = True
                                    Exit For
                                End If
                            End If
                        Next i
                    End If
                    '
                    If vp_BadEmaiFound Then
                        v_Msg = "Check Send To Bcc email address... " + vbCr + "Continue with what's entered?"
                        v_MsgIcon = 3
                        p_GetYesNo()
                        If v_ans = "Yes" Then
                            '
                        Else
                            vp_SendBcc.Focus()
                            Exit Sub
                        End If
                    End If
                    '
            End Select
        End If
        '
    End Sub

#End Region

#Region "   Data Loading Section    "

    ''' <summary>
    ''' Refuses to start while loader slot 1 is busy, and closes the form in that case. Otherwise it
    ''' resets the flag string and starts a background load.
    ''' </summary>
    Private Sub LoadData()
        '
        If v_cThreadRunning(1) Then
            v_Msg = v_ThreadRunMessage
            v_MsgIcon = 1
            p_GetOkOnly()
            Me.Close()
            Exit Sub
        End If
        ' Restores the flag string so that character 13 is "T" and character 14 is "L" before
        ' TrdLoadTables overwrites characters 1 and 2. m_CompleteHandle therefore calls
        ' TrdMergeTables(True).
        m_DataTablesUpd = "123456789012TL"
        '
        Me.TrdLoadTables()
        '
    End Sub

    Private Sub CmdLoad_Click(sender As Object, e As EventArgs) Handles CmdLoad.Click
        LoadData()
    End Sub

#End Region

#Region "   Button Click Events     "

    ''' <summary>
    ''' With BCC on, each message carries up to vp_SendMaxDefault + 1 addresses, all hidden in Bcc.
    ''' With BCC off, one message goes out per address, with that address in To.
    ''' </summary>
    Private Sub m_UseBccCheckBox_Click(sender As Object, e As EventArgs) Handles m_UseBccCheckBox.Click
        If m_UseBccCheckBox.CheckState = CheckState.Checked Then
            m_BccLabel.Text = "Send Multiple"
            vp_SendMax = vp_SendMaxDefault
        Else
            m_BccLabel.Text = "Send Single"
            vp_SendMax = 0
        End If
    End Sub

    ''' <summary>
    ''' Reports a failed run to the caller before closing.
    ''' </summary>
    Private Sub CmdCancelEdit_Click(ByVal sender As Object, ByVal e As EventArgs) Handles CmdCancelEdit.Click
        vp_Cancel = True
        '
        vp_cReturnStatus = False
        p_PassValuesL(5, vp_cReturnStatus)
        '
        Me.Close()
    End Sub

    ''' <summary>
    ''' Asks for a separate password and locks the screen. It then either hands off to ProSendEmail,
    ''' or sends batches over SMTP through SetUpEmail, first for Billing rows and then for ShipTo
    ''' rows. At the end it offers the exception review.
    ''' </summary>
    Private Sub CmdApply_Click(ByVal sender As Object, ByVal e As EventArgs) Handles CmdApply.Click
        '
        Using GLU As New GLUpdates
            ' GLUpdates in "GetPassword" mode leaves the expected password in slot 19 of the
            ' shared return values, which is read just below.
            GLU.ReceiveVars("GetPassword")                    'Updates GL form
            GLU.TopLevel = True
            GLU.ShowDialog()
        End Using
        '
        Dim vp_MassEMailPassword As String = f_ReturnValuesC(19, 1)
        Dim cMessage As String = "Please enter the Send Mass eMail Password:"
        Dim Title As String = "Mass eMail Security"
        Dim [Default] As String = ""
        '
        If InputBox(Prompt:=cMessage, Title:=Title, DefaultResponse:=[Default]) = vp_MassEMailPassword Then
            'Good Password
        Else
            v_Msg = "Invalid Password... This process requires a unique password for security reasons... Please contact Administrator for that password..."
            v_MsgIcon = 3
            p_GetOkOnly()
            Exit Sub
        End If
        '
        CmdApply.Enabled = False
        ' Every editing and send control stays disabled from here on. The SMTP run ends by closing
        ' the form; the ProSendEmail path leaves the form locked until the user quits.
        CmdAttachment.Enabled = False
        CmdLoad.Enabled = False
        CmdTestEmail.Enabled = False
        vp_Subject.Enabled = False
        vp_Attachment.Enabled = False
        vp_Body.Enabled = False
        vp_Signature.Enabled = False
        m_UseBccCheckBox.Enabled = False
        m_LinkImportBody.Enabled = False
        '
        If p_IsProSendEmail(vp_DefUserID) Then
            ' ProSendEmail users never reach the SMTP loop. The address file is written once, and
            ' the external mailer is launched.
            SetUpProSendEmail()
            '
            v_Msg = "You should Quit If Mass Emailing has completed from within ProSendEmail... "
            v_MsgIcon = 3
            p_GetOkOnly()
            Exit Sub
        End If
        '
        m_PanelProgress.Visible = True
        ' Recomputes the total from the current check boxes, so the progress header shows the
        ' count that will actually be sent.
        CalTotalCntToSend()
        m_ProGressHeader.Text = "Sending Mass eMail - Record Cnt: " + vp_TotalEmailCnt.ToString("N0")
        Dim SendCounter As Integer = 0
        Dim BillingDataTable As DataTable = Me.CustomerDataSet.Billing           'Fill Data Table (Subclass of the Data Set)
        Dim ShipToDataTable As DataTable = Me.CustomerDataSet.ShipTo             'Fill Data Table (Subclass of the Data Set)
        Dim vpDidNotSendAll As Boolean = False
        Dim vp_ListStart As Boolean = True
        Dim vp_NotFirstInList As Boolean = True
        Dim vp_InAList As Boolean = False
        Dim vp_SendMax_Cnt As Int16 = 0
        '
        If m_BillCheckBox.CheckState = CheckState.Checked Then
            ' Batch state is reset for each table. vp_ListStart sends the next row into To,
            ' vp_NotFirstInList starts a new Bcc list, and vp_InAList marks a partial batch not
            ' yet sent.
            vp_ListStart = True
            vp_NotFirstInList = True
            vp_InAList = False
            vp_SendMax_Cnt = 0
            '
            For Each Row As Object In BillingDataTable.Rows
                ' Throttle: after enough rows a SysTimeOut dialog appears. If it reports an abort
                ' through f_ReturnValuesL(9, 1), the loop ends, but a partial batch is still sent
                ' after the loop.
                vp_Waitcnt = vp_Waitcnt + 101
                If vp_Waitcnt >= v_WaitMaxCnt * vp_WaitcntTimes Then
                    Using sTimOut = New SysTimeOut With {.TopLevel = True}
                        sTimOut.ShowDialog()
                    End Using
                    vp_Waitcnt = 0
                    If f_ReturnValuesL(9, 1) Then       'ABORT a subroutine here
                        Exit For
                    End If
                    m_ProGressHeader.Text = "Sending Mass eMail - " + SendCounter.ToString("N0") + " Of " + vp_TotalEmailCnt.ToString("N0")
                End If
                '
                vp_InAList = True
                ' The first row of a batch fills To and later rows are added to Bcc, separated by
                ' semicolons. SetUpEmail later moves To into Bcc when BCC is on.
                If vp_ListStart Then
                    vp_SendTo.Text = Trim(Row.c_email)
                    vp_ListStart = False
                Else
                    If vp_NotFirstInList Then
                        vp_SendBcc.Text = Trim(Row.c_email)
                        vp_NotFirstInList = False
                    Else
                        vp_SendBcc.Text = Trim(vp_SendBcc.Text) + ";" + Trim(Row.c_email)
                    End If
                End If
                '
                vp_SendMax_Cnt = vp_SendMax_Cnt + 1
                ' Worked example with vp_SendMax 5: rows 1 to 6 give one To and five Bcc
                ' addresses. The sixth row raises vp_SendMax_Cnt to 6, which is more than 5, so
                ' the batch is sent. With vp_SendMax 0, every row is sent alone.
                If vp_SendMax_Cnt > vp_SendMax Then
                    SetUpEmail()
                    vp_InAList = False
                    If vp_GoodEmailSent = False Then
                        ' On failure, only the row that closed the batch is marked with
                        ' c_emaillist False in the loaded table. These marks are what
                        ' MassEmailExcp shows for review.
                        Row.c_emaillist = False
                        vpDidNotSendAll = True
                        If vp_FatalError Then
                            Exit For
                        End If
                    End If
                    '
                    vp_ListStart = True
                    vp_NotFirstInList = True
                    vp_SendBcc.Text = ""
                    vp_SendMax_Cnt = 0
                End If
                ' SendCounter counts every row processed, whether sent or failed, and drives the
                ' progress text.
                SendCounter = SendCounter + 1
            Next Row
            '
            If vp_InAList Then SetUpEmail()
        End If
        '
        If m_SrvCheckBox.CheckState = CheckState.Checked And vp_FatalError = False Then
            ' ShipTo is skipped after a fatal error. Bcc is cleared here because the last Billing
            ' send may have left addresses in it.
            vp_ListStart = True
            vp_NotFirstInList = True
            vp_InAList = False
            vp_SendBcc.Text = ""
            vp_SendMax_Cnt = 0
            '
            For Each Row2 As Object In ShipToDataTable.Rows
                vp_Waitcnt = vp_Waitcnt + 101
                If vp_Waitcnt >= v_WaitMaxCnt * vp_WaitcntTimes Then
                    Using sTimOut = New SysTimeOut With {.TopLevel = True}
                        sTimOut.ShowDialog()
                    End Using
                    vp_Waitcnt = 0
                    If f_ReturnValuesL(9, 1) Then       'ABORT a subroutine here
                        Exit For
                    End If
                    m_ProGressHeader.Text = "Sending Mass eMail - " + SendCounter.ToString("N0") + " Of " + vp_TotalEmailCnt.ToString("N0")
                End If
                '
                vp_InAList = True
                If vp_ListStart Then
                    vp_SendTo.Text = Trim(Row2.c_email)
                    vp_ListStart = False
                Else
                    If vp_NotFirstInList Then
                        vp_SendBcc.Text = Trim(Row2.c_email)
                        vp_NotFirstInList = False
                    Else
                        vp_SendBcc.Text = Trim(vp_SendBcc.Text) + ";" + Trim(Row2.c_email)
                    End If
                End If
                '
                vp_SendMax_Cnt = vp_SendMax_Cnt + 1
                If vp_SendMax_Cnt > vp_SendMax Then
                    SetUpEmail()
                    vp_InAList = False
                    If vp_GoodEmailSent = False Then
                        ' Same marking as in the Billing loop, applied to the ShipTo row.
                        Row2.c_emaillist = False
                        vpDidNotSendAll = True
                        If vp_FatalError Then
                            Exit For
                        End If
                    End If
                    '
                    vp_ListStart = True
                    vp_NotFirstInList = True
                    vp_SendBcc.Text = ""
                    vp_SendMax_Cnt = 0
                End If
                SendCounter = SendCounter + 1
            Next Row2
            '
            If vp_InAList Then SetUpEmail()
        End If
        '
        m_ProGressHeader.Text = "Sending Mass eMail - " + SendCounter.ToString("N0") + " Of " + vp_TotalEmailCnt.ToString("N0")
        ' The review is offered only when some batch failed and no fatal error stopped the run.
        ' MassEmailExcp receives the whole CustomerDataSet with the marked rows.
        If vpDidNotSendAll And vp_FatalError = False Then
            v_Msg = "System indicates that some email addresses did NOT go out..." + vbCr + "Would you like to review the exceptions?"
            v_MsgIcon = 3
            p_GetYesNo()
            If v_ans = "Yes" Then
                Using MELExcp As New MassEmailExcp
                    MELExcp.ReceiveVars(Me.CustomerDataSet)             'Receive CustomerDataSet - Back from Each Form Close
                    MELExcp.TopLevel = True
                    MELExcp.ShowDialog()
                End Using
            End If
        End If
        '
        vp_Cancel = True
        ' vp_GoodEmailSent is overwritten by every send, so the status and message here depend on
        ' the last SetUpEmail call.
        If vp_GoodEmailSent Then
            vp_cReturnStatus = True
            p_PassValuesL(5, vp_cReturnStatus)
            '
            v_Msg = "Mass eMail has completed without exceptions..."
            v_MsgIcon = 4
            p_GetOkOnly()
        End If
        '
        '' ***** End of Mass eMail Subroutine Load
        Me.Close()
    End Sub

    ''' <summary>
    ''' Sends one message to the sender's own address. vp_SendTestEmail keeps SetUpEmail from moving
    ''' To into Bcc and from clearing To.
    ''' </summary>
    Private Sub CmdTestEmail_Click(sender As Object, e As EventArgs) Handles CmdTestEmail.Click
        v_Msg = "This action will Send a Test eMail to Yourself... " + vbCr + "Are you sure? Send eMail to yourself?"
        v_MsgIcon = 3
        p_GetYesNo()
        ' Any answer other than "No" goes ahead.
        If v_ans <> "No" Then
            vp_SendTo.Text = vp_SendFrom.Text
            p_ProGressBar(True, "Sending eMail Message...", 2)
            vp_SendTestEmail = True
            SetUpEmail()
            vp_SendTestEmail = False
            p_ProGressBar(False, "Sending eMail Message........", 2)
            v_WorkProGressBar.Hide()
            If vp_GoodEmailSent Then
                v_Msg = "eMail has been sent..."
                v_MsgIcon = 4
            Else
                v_Msg = "Error... unable to Send eMail..."
                v_MsgIcon = 3
            End If
            p_GetOkOnly()
        End If
    End Sub

    ''' <summary>
    ''' Builds and sends one MailMessage from the hidden To, CC and Bcc boxes, and sets
    ''' vp_GoodEmailSent to the result. vp_FatalError is set only for an attachment failure or a No
    ''' answer in test mode.
    ''' </summary>
    Private Sub SetUpEmail()
        Dim NumberOfLines As Integer = Enumerable.Count(vp_Body.Lines)
        Dim EmailBodyText As String = ""
        Dim TempString As String = ""
        ' A typed body becomes HTML by adding <br> after each line: lines "Hi" and "Sale" become
        ' "Hi<br>Sale<br>". The signature lines are added the same way.
        If vp_ImportedBody Then
            'Nothing to do...
        Else
            For i = 1 To NumberOfLines
                TempString = vp_Body.Lines(i - 1)
                EmailBodyText = EmailBodyText + TempString + "<br>"
            Next
        End If
        '
        NumberOfLines = Enumerable.Count(vp_Signature.Lines)
        TempString = ""
        For i = 1 To NumberOfLines
            TempString = vp_Signature.Lines(i - 1)
            EmailBodyText = EmailBodyText + TempString + "<br>"
        Next
        '
        If f_IsStringEmpty(vp_SendTo.Text) Then
            ' An empty To fails the message without sending anything. v_Msg is set but not shown
            ' here.
            v_Msg = "The SendTo eMail address cannot be empty... Try again..."
            v_MsgIcon = 3
            vp_GoodEmailSent = False
            Exit Sub
        End If
        ' In BCC mode the To address joins the Bcc list and a fixed address takes its place, so
        ' the MailMessage constructor below has a To. That fixed To is removed before sending.
        If m_UseBccCheckBox.CheckState = CheckState.Checked And vp_SendTestEmail = False Then
            vp_SendBcc.Text = Trim(vp_SendBcc.Text) + ";" + Trim(vp_SendTo.Text)
            vp_SendTo.Text = "NoReply@noreply.example"
        End If
        ' The first parsed To entry goes into the constructor, and entries 1 to 49 are added after
        ' it.
        p_LoadEmailArray(vp_SendTo.Text)
        Dim MailFrom As New MailAddress(Trim(vp_SendFrom.Text), vp_UserFullName, System.Text.Encoding.UTF8)
        Dim MailTo As New MailAddress(Trim(v_SendToAry(0)))
        Dim MsgM As New MailMessage(MailFrom, MailTo)
        MsgM.IsBodyHtml = True
        MsgM.BodyEncoding = System.Text.Encoding.UTF8
        MsgM.Subject = Trim(vp_Subject.Text)
        If vp_ImportedBody Then
            MsgM.Body = vp_Body.Text
        Else
            MsgM.Body = EmailBodyText
        End If
        '
        For i = 1 To 49
            If f_IsStringEmpty(v_SendToAry(i)) Then
                Exit For
            Else
                Try
                    MsgM.To.Add(Trim(v_SendToAry(i)))
                Catch ex As Exception
                    ' If MailAddressCollection.Add rejects any address, the whole message fails
                    ' without a send.
                    vp_GoodEmailSent = False
                    Exit Sub
                End Try
            End If
        Next
        '
        If Not f_IsStringEmpty(vp_Sendcc.Text) Then
            p_LoadEmailArray(vp_Sendcc.Text)
            For i = 0 To 49
                If f_IsStringEmpty(v_SendToAry(i)) Then
                    Exit For
                Else
                    Try
                        MsgM.CC.Add(Trim(v_SendToAry(i)))
                    Catch ex As Exception
                        vp_GoodEmailSent = False
                        Exit Sub
                    End Try
                End If
            Next i
        End If
        '
        If Not f_IsStringEmpty(vp_SendBcc.Text) Then
            p_LoadEmailArray(vp_SendBcc.Text)
            For i = 0 To 49
                If f_IsStringEmpty(v_SendToAry(i)) Then
                    Exit For
                Else
                    Try
                        MsgM.Bcc.Add(Trim(v_SendToAry(i)))
                    Catch ex As Exception
                        vp_GoodEmailSent = False
                        Exit Sub
                    End Try
                End If
            Next i
        End If
        '
        If Not f_IsStringEmpty(vp_Attachment.Text) Then
            ' A missing or unreadable attachment file is fatal. It is reported, and vp_FatalError
            ' ends both send loops, because every later message uses the same path.
            Try
                Dim attachment As System.Net.Mail.Attachment
                attachment = New System.Net.Mail.Attachment(Trim(vp_Attachment.Text))
                MsgM.Attachments.Add(attachment)
            Catch ex As Exception
                vp_GoodEmailSent = False
                v_WorkProGressBar.Hide()
                MsgBox("(Attachment)" + ex.Message, MsgBoxStyle.OkOnly Or MsgBoxStyle.Critical)
                vp_FatalError = True
                Exit Sub
            End Try
        End If
        Dim MailCs = New SmtpClient()
        MailCs.Host = vp_STMPsrv
        MailCs.UseDefaultCredentials = False
        MailCs.Credentials = New System.Net.NetworkCredential(vp_UserName, vp_Password, "")
        ' The port text is converted implicitly to the Integer property.
        MailCs.Port = vp_Port
        MailCs.DeliveryMethod = Net.Mail.SmtpDeliveryMethod.Network
        ' Timeout is in milliseconds, so each send waits up to 30 seconds.
        MailCs.Timeout = 30000
        MailCs.EnableSsl = vp_UseSSL        'this is for other servers like gmail
        If vp_UseTLS Then
            ' ServicePointManager.SecurityProtocol applies to the whole process. Once a TLS user
            ' sends, every later connection in the process is limited to TLS 1.2.
            System.Net.ServicePointManager.SecurityProtocol = Net.SecurityProtocolType.Tls12
        End If
        ' Set before sending, so only a Send exception or a No answer in test mode marks this
        ' message as failed.
        vp_GoodEmailSent = True
        Try
            '
            If m_UseBccCheckBox.CheckState = CheckState.Checked And vp_SendTestEmail = False Then
                ' Removes the fixed To, so the message goes out to Bcc recipients only. Test sends
                ' keep the sender in To.
                MsgM.To.Clear()
            End If
            '
            If vp_eMailTestModeOn Then
                ' Test mode never contacts the server. It shows the To and Bcc lists, and a No
                ' answer stops the whole run through vp_FatalError.
                MsgBox(Trim(MsgM.To.ToString))
                MsgBox(Trim(MsgM.Bcc.ToString))
                v_Msg = "You're in Test Mode... " + vbCr + "Continue to next Send?"
                v_MsgIcon = 3
                p_GetYesNo()
                If v_ans = "No" Then
                    vp_GoodEmailSent = False
                    vp_FatalError = True
                End If
            Else
                MailCs.Send(MsgM)
            End If
            '
        Catch ex As Exception
            vp_GoodEmailSent = False
        End Try
        ' Disposing the message also releases the file stream of any attachment.
        MsgM.Dispose()
        MailCs = Nothing
    End Sub

    ''' <summary>
    ''' Hands the run to ProSendEmail. On the first call it writes the selected addresses to
    ''' psEbody.txt under the program folder. It then launches the external mailer with fixed
    ''' mailing parameters.
    ''' </summary>
    Private Sub SetUpProSendEmail()
        '
        '' OK, 1st check to determine it the CustomerDataSet has been updated to disk file yet...
        If vp_ProSendEmailFirstTimeIn Then
            Dim NumberOfLines As Integer = Enumerable.Count(vp_Body.Lines)
            Dim eMailBodyIn As TextWriter = New StreamWriter(Trim(System.Windows.Forms.Application.StartupPath) + "\ProSendEmail\psEbody.txt")
            Dim BillingDataTable As DataTable = Me.CustomerDataSet.Billing           'Fill Data Table (Subclass of the Data Set)
            Dim ShipToDataTable As DataTable = Me.CustomerDataSet.ShipTo             'Fill Data Table (Subclass of the Data Set)
            Dim SendCounter As Int16 = 0
            Dim cFound As Boolean = False
            '
            vp_SendMax = 5
            cFound = False
            vp_SendBcc.Text = ""
            vp_SendTo.Text = ""
            vp_Sendcc.Text = ""      'Just Initializing Them Here...
            '
            If m_BillCheckBox.CheckState = CheckState.Checked Then
                vp_SendBcc.Text = ""
                SendCounter = 0
                For Each Row As Object In BillingDataTable.Rows
                    If Trim(vp_SendBcc.Text) = "" Then
                        vp_SendBcc.Text = Trim(Row.c_email)
                    Else
                        vp_SendBcc.Text = Trim(vp_SendBcc.Text) + ";" + Trim(Row.c_email)
                    End If
                    SendCounter = SendCounter + 1
                    ' cFound marks a partly filled line, so that the rest is written after the
                    ' loop.
                    cFound = True
                    If SendCounter > vp_SendMax Then
                        eMailBodyIn.WriteLine(vp_SendBcc.Text)
                        vp_SendBcc.Text = ""
                        SendCounter = 0
                        cFound = False
                    End If
                Next Row
                If cFound Then eMailBodyIn.WriteLine(vp_SendBcc.Text)
            End If
            If m_SrvCheckBox.CheckState = CheckState.Checked Then
                vp_SendBcc.Text = ""
                SendCounter = 0
                For Each Row2 As Object In ShipToDataTable.Rows
                    If Trim(vp_SendBcc.Text) = "" Then
                        vp_SendBcc.Text = Trim(Row2.c_email)
                    Else
                        vp_SendBcc.Text = Trim(vp_SendBcc.Text) + ";" + Trim(Row2.c_email)
                    End If
                    SendCounter = SendCounter + 1
                    cFound = True
                    If SendCounter > vp_SendMax Then
                        eMailBodyIn.WriteLine(vp_SendBcc.Text)
                        vp_SendBcc.Text = ""
                        SendCounter = 0
                        cFound = False
                    End If
                Next Row2
                If cFound Then eMailBodyIn.WriteLine(vp_SendBcc.Text)
            End If
            eMailBodyIn.Close()
            eMailBodyIn.Dispose()
            ' The file is written only once per form; pressing Send again reuses it.
            vp_ProSendEmailFirstTimeIn = False
        End If
        '
        vp_SendTo.Text = "NoReply@noreply.example"
        Dim ps_UserID As String = vp_UserID
        Dim ps_SubCode As String = "Mailing"
        Dim ps_SendTo As String = Trim(vp_SendTo.Text)
        Dim ps_SendCC As String = ""
        Dim ps_SendBcc As String = ""
        Dim ps_Subject As String = Trim(vp_Subject.Text)
        Dim ps_Attachment As String = ""
        If Not f_IsStringEmpty(vp_Attachment.Text) Then ps_Attachment = Trim(vp_Attachment.Text)
        Dim ps_eMailType As String = "Yes-MASS"
        Dim ps_ProgName As String = "Mailing"
        '
        If f_IsStringEmpty(ps_SendCC) Then ps_SendCC = "ZNULL"
        If f_IsStringEmpty(ps_SendBcc) Then ps_SendBcc = "ZNULL"
        If f_IsStringEmpty(ps_Attachment) Then ps_Attachment = "ZNULL"
        If f_IsStringEmpty(ps_Subject) Then ps_Subject = "Enter Subject"
        '
        If vp_eMailTestModeOn Then
            MsgBox(Trim(ps_SendTo))
            MsgBox(Trim(ps_SendBcc))
            v_Msg = "You're in Test Mode... " + vbCr + "Continue to next Send?"
            v_MsgIcon = 3
            p_GetYesNo()
            If v_ans = "No" Then
                vp_GoodEmailSent = False
                vp_FatalError = True
                Exit Sub
            End If
        Else
            p_ExeProSendEmail(ps_UserID, ps_SubCode, ps_SendTo, ps_SendCC, ps_SendBcc, ps_Subject, ps_Attachment, ps_eMailType, ps_ProgName)
            ' Success is recorded as soon as the mailer is launched; its result is not checked
            ' here.
            vp_GoodEmailSent = True
        End If
        '
    End Sub

    ''' <summary>
    ''' Re-checks Send and Test whenever the subject, attachment or body is validated, or the body
    ''' or signature loses focus. Both buttons need a subject, a body and at least one account type
    ''' checked. Test is always off for ProSendEmail users.
    ''' </summary>
    Private Sub AnyTextChanged(sender As Object, e As EventArgs) Handles vp_Subject.Validated, vp_Attachment.Validated, vp_Body.Validated, vp_Body.Leave, vp_Signature.Leave
        Dim OkToEnableSendButton As Boolean = True
        CmdApply.Enabled = False
        CmdTestEmail.Enabled = False

        If f_IsStringEmpty(vp_Subject.Text) Then OkToEnableSendButton = False
        If f_IsStringEmpty(vp_Body.Text) Then OkToEnableSendButton = False
        If m_BillCheckBox.CheckState = CheckState.Unchecked And m_SrvCheckBox.CheckState = CheckState.Unchecked Then OkToEnableSendButton = False
        '
        If OkToEnableSendButton Then
            CmdApply.Enabled = True
            CmdTestEmail.Enabled = True
        End If
        '
        If p_IsProSendEmail(vp_DefUserID) Then
            CmdTestEmail.Enabled = False
        End If
        '
    End Sub

    ''' <summary>
    ''' Closing by any path reports failure to the caller unless the last send succeeded.
    ''' </summary>
    Private Sub SendEmail_FormClosed(ByVal sender As Object, ByVal e As FormClosedEventArgs) Handles MyBase.FormClosed
        vp_Cancel = True
        '
        If vp_GoodEmailSent Then
        Else
            vp_cReturnStatus = False
            p_PassValuesL(5, vp_cReturnStatus)
        End If
        '
    End Sub

    ''' <summary>
    ''' Address checks begin only once the form is shown. The To, CC and Bcc boxes stay hidden
    ''' because they serve only as buffers for the send routines.
    ''' </summary>
    Private Sub SendEmail_Shown(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Shown
        vp_Cancel = False
        vp_SendTo.Visible = False
        vp_Sendcc.Visible = False
        vp_SendBcc.Visible = False
        m_PanelProgress.Visible = False
        '
    End Sub

    ''' <summary>
    ''' Lets the user pick one attachment file and stores its full path. A cancelled dialog leaves
    ''' the box unchanged.
    ''' </summary>
    Private Sub CmdAttachment_Click(ByVal sender As Object, ByVal e As EventArgs) Handles CmdAttachment.Click
        Dim BrowseFile As OpenFileDialog
        BrowseFile = New OpenFileDialog
        With BrowseFile
            .Filter = "Word Files (*.DOC) |*.DOC|Excel Files (*.XLS) |*.XLS|Adobe Files (*.PDF) |*.PDF|All Files (*.*) |*.*"
            .Title = "Select File Attachment"
            .ReadOnlyChecked = True
            .AddExtension = True
            .Multiselect = False

            If (.ShowDialog() = DialogResult.OK) Then
                vp_Attachment.Text = BrowseFile.FileName
            End If
        End With
    End Sub

    '
    '' Optional Select Portion
    Private Sub m_ActiveCheckBox_Click(sender As Object, e As EventArgs) Handles m_ActiveCheckBox.Click
        ' Indeterminate means inactive accounts only. TrdMergeTables applies the choice, so it
        ' takes effect only on the next Load.
        If m_ActiveCheckBox.CheckState = CheckState.Checked Then m_ActiveHeader.Text = "Only Active..."
        If m_ActiveCheckBox.CheckState = CheckState.Indeterminate Then m_ActiveHeader.Text = "Only In-Active..."
        If m_ActiveCheckBox.CheckState = CheckState.Unchecked Then m_ActiveHeader.Text = "Both..."
    End Sub

    Private Sub m_BillCheckBox_Click(sender As Object, e As EventArgs) Handles m_BillCheckBox.Click
        CalTotalCntToSend()
    End Sub

    Private Sub m_SrvCheckBox_Click(sender As Object, e As EventArgs) Handles m_SrvCheckBox.Click
        CalTotalCntToSend()
    End Sub

    ''' <summary>
    ''' Adds the loaded counts of the checked account types. For example, 120 Billing and 30 ShipTo
    ''' give 150, or 120 with ShipTo unchecked. The counts come from the last TrdMergeTables.
    ''' </summary>
    Private Sub CalTotalCntToSend()
        vp_TotalEmailCnt = 0
        '
        If m_BillCheckBox.CheckState = CheckState.Checked Then
            vp_TotalEmailCnt = vp_TotalEmailCnt + vp_TotBillCnt
        End If
        If m_SrvCheckBox.CheckState = CheckState.Checked Then
            vp_TotalEmailCnt = vp_TotalEmailCnt + vp_TotSrvCnt
        End If
        '
        m_TotCntTextBox.Text = "Total To Send... " + vp_TotalEmailCnt.ToString("N0")
    End Sub

    ''' <summary>
    ''' SelEmailBody returns its choice in v_eMailBodyInHTML, where the string "Nothing" means no
    ''' selection. An import replaces the body text and makes SetUpEmail send it as ready HTML,
    ''' which also leaves the signature out of the message.
    ''' </summary>
    Private Sub LinkImportBody_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles m_LinkImportBody.LinkClicked
        Using SelEBody As New SelEmailBody
            SelEBody.TopLevel = True
            SelEBody.ShowDialog()
        End Using
        If v_eMailBodyInHTML <> "Nothing" Then
            vp_Body.Text = v_eMailBodyInHTML
            ' Clears the shared value so a later dialog cannot reuse it.
            v_eMailBodyInHTML = ""
            vp_ImportedBody = True
            vp_Body.Focus()
        End If
    End Sub

#End Region

#Region "   Edited Thread Section "
    '
    Private Sub TrdLoadTables()
        'Just Starting... Clear out the data tables...
        Me.CustomerDataSet.Billing.Clear()
        ' Both target tables are emptied before loading, so a reload never stacks rows on top of
        ' an earlier load.
        Me.CustomerDataSet.ShipTo.Clear()
        '
        m_DataTablesUpd = "yy3456789012" + Mid(m_DataTablesUpd, 13, 1) + "L"
        '
        p_ProGressBar(True, "Loading Customer Data...", 4)
        ' After the flags set characters 1 and 2 to "y" and character 14 to "L", this starts the
        ' background load of Billing and ShipTo. The results come back through the LoadDataThread1
        ' events.
        LoadDataThread1.WhatThread("Customer", "Billing", "ShipTo",
                                     "na", "na", "na", "na",
                                     "na", "na", "na", "na", "na", "Load")
    End Sub

    ''' <summary>
    ''' These delegates let the loader's events run again on the UI thread through BeginInvoke.
    ''' </summary>
    Private Delegate Sub m_CompleteHandler(ByRef t_CloneName1 As DataSet, ByRef t_CloneName2 As DataSet,
                                           ByRef t_CloneName3 As DataSet, ByRef t_CloneName4 As DataSet)
    '
    Private Sub m_CompleteHandle(ByRef t_CloneName1 As DataSet, ByRef t_CloneName2 As DataSet,      ' Data Set Being Loaded
                                 ByRef t_CloneName3 As DataSet, ByRef t_CloneName4 As DataSet)      '
        '
        If Mid(m_DataTablesUpd, 14, 1) = "L" Then
            ' The loaded tables arrive in the first clone. Only that clone is kept, and only when
            ' character 14 is "L".
            m_DataSetClone1 = t_CloneName1
            If Mid(m_DataTablesUpd, 13, 1) = "T" Then
                'We can run the update subroutine...
                TrdMergeTables(True)
            Else
                'We have to wait until the other update is complete first...
                TrdMergeTables(False)
            End If
        End If
        ' Frees loader slot 1 so LoadData can run again.
        v_cThreadRunning(1) = False
        '
    End Sub

    Private Delegate Sub m_ErrorHandler(ByRef t_TableName As String)
    '
    Private Sub m_ErrorHandle(ByRef t_TableName As String)
        ' A load error or a cancel frees the slot, hides the progress bar and closes the form.
        v_cThreadRunning(1) = False
        v_WorkProGressBar.Hide()
        v_Msg = "Error trying to load table - " + Trim(t_TableName) + vbCrLf + "This program will be closed..."
        v_MsgIcon = 1
        p_GetOkOnly()
        Me.Close()
    End Sub

    Private Delegate Sub m_ProgressBarHandler(ByVal t_Title As String)
    '
    Private Sub m_ProgressBarHandle(ByVal t_Title As String)
        '
        p_ProGressBar(False, t_Title, 0)
        '
    End Sub

    Private Delegate Sub m_CancelHandler()
    '
    Private Sub m_CancelHandle()
        v_cThreadRunning(1) = False
        v_WorkProGressBar.Hide()
        v_Msg = "This operation has been cancelled..." + vbCrLf + "This program will be closed..."
        v_MsgIcon = 1
        p_GetOkOnly()
        Me.Close()
        Exit Sub
        '
    End Sub

    Private Sub LoadDataThread1_LoadDataSetComplete(ByRef t_CloneName1 As DataSet, ByRef t_CloneName2 As DataSet, ByRef t_CloneName3 As DataSet, ByRef t_CloneName4 As DataSet) Handles LoadDataThread1.LoadDataSetComplete
        ' Loader events are raised off the UI thread. BeginInvoke queues the handler on the UI
        ' thread without waiting, and passes the ByRef arguments as values in an object array.
        Me.BeginInvoke(New m_CompleteHandler(AddressOf m_CompleteHandle), New Object() {t_CloneName1, t_CloneName2, t_CloneName3, t_CloneName4})
    End Sub

    Private Sub LoadDataThread1_LoadDataSetError(ByRef t_TableName As String) Handles LoadDataThread1.LoadDataSetError
        Me.BeginInvoke(New m_ErrorHandler(AddressOf m_ErrorHandle), New Object() {t_TableName})
    End Sub

    Private Sub LoadDataThread1_UpdProgressBar(t_Title As String) Handles LoadDataThread1.UpdProgressBar
        Me.BeginInvoke(New m_ProgressBarHandler(AddressOf m_ProgressBarHandle), New Object() {t_Title})
    End Sub

    Private Sub LoadDataThread1_LoadDataSetCancel() Handles LoadDataThread1.LoadDataSetCancel
        Me.BeginInvoke(New m_CancelHandler(AddressOf m_CancelHandle), New Object() {})
    End Sub

#End Region

#Region "   End Section "
    '
    Private Sub TrdMergeTables(ByRef cFirstRun As Boolean)
        'Transfer Data from the loaded clone to the Data Tables
        p_ProGressBar(False, "Finalizing Customer Load...", 0)
        ' Copies Billing and ShipTo rows from the clone into CustomerDataSet. Only rows with
        ' c_emaillist True that match the active filter are kept. The three filter states exclude
        ' each other, so each row is imported at most once.
        Dim DataTempA As DataTable
        Dim DataTempB As DataTable
        '
        If Mid(m_DataTablesUpd, 1, 1) = "y" Then
            Me.CustomerDataSet.Billing.Clear()
            ' If Billing is unchecked at load time, the table stays empty and its count is 0.
            ' Checking the box later sends nothing until the next Load.
            If m_BillCheckBox.CheckState = CheckState.Checked Then
                DataTempA = Me.CustomerDataSet.Billing
                DataTempB = m_DataSetClone1.Tables("Billing")
                For Each DetailRow As Object In DataTempB.Rows
                    If DetailRow.c_emaillist = True Then
                        If m_ActiveCheckBox.CheckState = CheckState.Checked And DetailRow.c_active = True Then
                            DataTempA.ImportRow(DetailRow)
                        End If
                        If m_ActiveCheckBox.CheckState = CheckState.Indeterminate And DetailRow.c_active = False Then
                            DataTempA.ImportRow(DetailRow)
                        End If
                        If m_ActiveCheckBox.CheckState = CheckState.Unchecked Then
                            DataTempA.ImportRow(DetailRow)
                        End If
                    End If
                Next
            End If
            ' Clone rows are discarded once they have been copied.
            m_DataSetClone1.Tables("Billing").Clear()
        End If
        '
        If Mid(m_DataTablesUpd, 2, 1) = "y" Then
            Me.CustomerDataSet.ShipTo.Clear()
            If m_SrvCheckBox.CheckState = CheckState.Checked Then
                DataTempA = Me.CustomerDataSet.ShipTo
                DataTempB = m_DataSetClone1.Tables("ShipTo")
                For Each DetailRow As Object In DataTempB.Rows
                    If DetailRow.c_emaillist = True Then
                        If m_ActiveCheckBox.CheckState = CheckState.Checked And DetailRow.c_active = True Then
                            DataTempA.ImportRow(DetailRow)
                        End If
                        If m_ActiveCheckBox.CheckState = CheckState.Indeterminate And DetailRow.c_active = False Then
                            DataTempA.ImportRow(DetailRow)
                        End If
                        If m_ActiveCheckBox.CheckState = CheckState.Unchecked Then
                            DataTempA.ImportRow(DetailRow)
                        End If
                    End If
                Next
            End If
            m_DataSetClone1.Tables("ShipTo").Clear()
        End If
        p_ProGressBar(False, "Completed Process......", 0)
        '
        Dim t_temp1 As Integer = BillingBindingSource.Count       'Total Records...
        ' The counts come from the binding sources over the filtered tables, so they match the
        ' rows the send loops go through.
        vp_TotBillCnt = t_temp1
        m_TotBillTextBox.Text = t_temp1.ToString("N0")
        t_temp1 = ShipToBindingSource.Count       'Total Records...
        vp_TotSrvCnt = t_temp1
        vp_TotalEmailCnt = vp_TotBillCnt + vp_TotSrvCnt
        m_TotSrvTextBox.Text = t_temp1.ToString("N0")
        '
        v_WorkProGressBar.Hide()
        ' Editing opens only after a successful load. Send and Test still wait for AnyTextChanged.
        CmdAttachment.Enabled = True
        vp_Subject.Enabled = True
        vp_Attachment.Enabled = True
        vp_Body.Enabled = True
        vp_Signature.Enabled = True
        m_LinkImportBody.Enabled = True
        '
        vp_Subject.Focus()
        ' The total is recomputed from the check boxes instead of keeping the raw sum set above.
        vp_TotalEmailCnt = 0
        CalTotalCntToSend()
    End Sub

#End Region

End Class
