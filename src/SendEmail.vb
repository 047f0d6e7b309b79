Imports System.Net
Imports System.Net.Mail
Imports System.Text
Imports Outlook = Microsoft.Office.Interop.Outlook

''' <summary>
''' Composes one message and sends it either by SMTP through System.Net.Mail or through Outlook. The
''' sender settings come from the Users row of the current or passed-in user, and the outcome goes
''' back to the caller through p_PassValuesL slot 5.
''' </summary>
Public Class SendEmail

    Private vp_cSelName As String = ""
    ''' <summary>
    ''' Defaults to the first three characters of v_UserSelName. Base_Load replaces it when
    ''' ReceiveVars passed a code other than "000".
    ''' </summary>
    Private vp_UserID As String = Mid(v_UserSelName, 1, 3)
    ''' <summary>
    ''' Gates the address checks in InputValidated. It starts True, turns False once the form is
    ''' shown or a send starts, and turns True again on Cancel and on close.
    ''' </summary>
    Private vp_Cancel As Boolean = True
    Private vp_STMPsrv As String = ""
    Private vp_UserName As String = ""
    Private vp_Password As String = ""
    Private vp_Port As String = ""
    Private vp_UserFullName As String = "Default"
    ''' <summary>
    ''' Value most recently handed to p_PassValuesL slot 5. The code sets it to False on every path
    ''' that ends without a confirmed send.
    ''' </summary>
    Private vp_cReturnStatus As Boolean = True
    ''' <summary>
    ''' Has two roles. During Base_Load it means "a matching user row with complete mail settings
    ''' was found". After a send attempt it means the SMTP send or the Outlook hand-off succeeded.
    ''' FormClosed reports failure whenever it is False.
    ''' </summary>
    Private vp_GoodEmailSent As Boolean = False
    Private vp_UseSSL As Boolean = False
    Private vp_UseTLS As Boolean = False
    ''' <summary>
    ''' When True, the dialog sends without user interaction: Base_Load calls StartSendExe directly,
    ''' a fixed body text replaces vp_Body, and the success prompt is skipped.
    ''' </summary>
    Private vp_AutoOn As Boolean = False
    ''' <summary>
    ''' "000" means no user code was passed, so vp_UserID keeps its value taken from v_UserSelName.
    ''' </summary>
    Private vp_UserIDCall As String = "000"

    Private m_IsOutlookInstalled As Boolean = False
    ''' <summary>
    ''' When True, StartSendExe routes the message to Outlook instead of SMTP, and SendToOutlook
    ''' sends it immediately rather than saving a draft.
    ''' </summary>
    Private vp_AutoOutlook As Boolean = False

    ''' <summary>
    ''' Must be called before the form loads, because Base_Load reads every one of these values. The
    ''' parameters are ByRef but are only read here.
    ''' </summary>
    Public Sub ReceiveVars(ByRef cSelName As String, ByRef cUserID As String, ByRef cAutoOn As Boolean, ByRef cAutoOutLook As Boolean)
        vp_cSelName = cSelName
        vp_UserIDCall = cUserID
        vp_AutoOn = cAutoOn
        vp_AutoOutlook = cAutoOutLook
    End Sub

    ''' <summary>
    ''' Prefills the fields from f_ReturnValuesC slots 5 to 10, loads the user's mail settings, and
    ''' rejects the dialog if anything required is missing. After that it either auto-sends or
    ''' probes for Outlook.
    ''' </summary>
    Private Sub Base_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        SetHeader.Text = vp_cSelName
        m_OutlookMsg.Text = ""

        ' --- 5 SendTo, 1 SendToEmail, 6 sendSubject, 7 sendBody, 8 sendAttachment, 9 sendcc, 10 sendbcc
        vp_SendTo.Text = Trim(f_ReturnValuesC(5, 1))         ' v_SendTo
        vp_Subject.Text = Trim(f_ReturnValuesC(6, 1))      ' v_Subject
        vp_Body.Text = Trim(f_ReturnValuesC(7, 1))       ' v_Body
        vp_Attachment.Text = Trim(f_ReturnValuesC(8, 1))   ' v_Attachment
        vp_Sendcc.Text = Trim(f_ReturnValuesC(9, 1))      ' v_SendTocc
        vp_SendBcc.Text = Trim(f_ReturnValuesC(10, 1))    ' v_SendTobcc

        ' --- 000 - is the default (Nothing in field - no code passed in method call)
        If vp_UserIDCall <> "000" Then vp_UserID = vp_UserIDCall        ' Passed in

        ' This message remains only when no row matches vp_UserID or v_HasLogOn is False, because
        ' the later checks overwrite it when their fields are empty.
        v_Msg = "CodeID not found... " & Trim(v_UserSelName) & "   Please see System Administrator..."
        If v_HasLogOn = True Then
            ' The fill may return several rows, so the loop below still compares c_userid after
            ' trimming and takes only the first non-deleted match.
            UsersTableAdapter.FillByUserID(SystemDataSet.Users, vp_UserID)
            With SystemDataSet.Users
                For Each dr As DataRow In .Rows
                    If dr.RowState <> DataRowState.Deleted Then
                        If Trim(dr("c_userid")) = vp_UserID Then
                            If IsDBNull(dr("c_emailadr")) = False Then
                                vp_SendFrom.Text = Trim(dr("c_emailadr"))
                            End If
                            If IsDBNull(dr("c_emailid")) = False Then
                                vp_UserName = Trim(dr("c_emailid"))
                            End If
                            If IsDBNull(dr("c_emailpw")) = False Then
                                vp_Password = Trim(dr("c_emailpw"))
                            End If
                            If IsDBNull(dr("c_emailport")) = False Then
                                vp_Port = Trim(dr("c_emailport"))
                            End If
                            If IsDBNull(dr("c_stmpsrv")) = False Then
                                vp_STMPsrv = Trim(dr("c_stmpsrv"))
                            End If
                            If IsDBNull(dr("c_fullname")) = False Then
                                vp_UserFullName = Trim(dr("c_fullname"))
                            End If

                            ' Characters 50, 48 and 18 of c_defaults are read as Y/N switches. Mid
                            ' returns "" when the string is shorter, and in that case the option
                            ' simply stays off.
                            If Mid(dr("c_defaults"), 50, 1) = "Y" Then
                                vp_UseSSL = True
                            End If

                            ' vp_UseTLS does not feed EnableSsl. SetUpEmail only uses it to force
                            ' Tls12 on ServicePointManager.
                            If Mid(dr("c_defaults"), 48, 1) = "Y" Then
                                vp_UseTLS = True
                            End If

                            ' --- 18 determines if user wants a copy of their sent email placed in the SendBcc Field
                            If vp_cSelName <> "Internal eMail" Then
                                ' Only the sender's own address is put into Bcc, and it replaces
                                ' any Bcc text prefilled from slot 10.
                                If Mid(dr("c_defaults"), 18, 1) = "Y" Then
                                    vp_SendBcc.Text = Trim(vp_SendFrom.Text)
                                End If
                            End If

                            ' The flag starts out True only when a matching row is found. The
                            ' checks below can still clear it.
                            vp_GoodEmailSent = True
                            Exit For
                        End If
                    End If
                Next
            End With
        End If
        Dim vl_RowFound As Boolean = vp_GoodEmailSent

        ' When a row matched, each failing check overwrites v_Msg, so only the last failure is reported. For example,
        ' if both the port and all recipients are empty, the user sees only the "NO Send To"
        ' message.
        If f_IsStringEmpty(vp_SendFrom.Text) Then
            v_Msg = "NO eMail Address Setup for this user... " & Trim(v_UserSelName) & "   Please see System Administrator..."
            vp_GoodEmailSent = False
        End If

        If f_IsStringEmpty(vp_STMPsrv) Then
            v_Msg = "NO STMP Server Name Setup for this user... " & Trim(v_UserSelName) & "   Please see System Administrator..."
            vp_GoodEmailSent = False
        End If

        If f_IsStringEmpty(vp_UserName) Then
            v_Msg = "NO eMail Username Setup for this user... " & Trim(v_UserSelName) & "   Please see System Administrator..."
            vp_GoodEmailSent = False
        End If

        If f_IsStringEmpty(vp_Password) Then
            v_Msg = "NO eMail Password Setup for this user... " & Trim(v_UserSelName) & "   Please see System Administrator..."
            vp_GoodEmailSent = False
        End If

        If f_IsStringEmpty(vp_Port) Then
            v_Msg = "NO eMail Port Setup for this user... " & Trim(v_UserSelName) & "   Please see System Administrator..."
            vp_GoodEmailSent = False
        End If

        ' Any one of To, CC or Bcc is enough here. SetUpEmail later copies the sender into To when
        ' To is blank.
        If f_IsStringEmpty(vp_SendTo.Text) And f_IsStringEmpty(vp_SendBcc.Text) And f_IsStringEmpty(vp_Sendcc.Text) Then
            v_Msg = "NO Send To eMail Address... " & Trim(v_UserSelName) & "   Please enter a valid SendTo eMail Address..."
            vp_GoodEmailSent = False
        End If

        If vl_RowFound = False Then
            v_Msg = "CodeID not found... " & Trim(v_UserSelName) & "   Please see System Administrator..."
        End If

        ' On any missing setting the dialog reports failure to slot 5 and closes itself before it
        ' is ever shown.
        If vp_GoodEmailSent = False Then
            v_MsgIcon = 3
            p_GetOkOnly()
            vp_cReturnStatus = False
            Call p_PassValuesL(5, vp_cReturnStatus)
            Me.Close()
            Exit Sub
        End If

        ' In auto mode the send runs inside Load, so the form closes before the user can interact
        ' with it.
        If vp_AutoOn Then
            Call StartSendExe()
        Else
            ' The label is preset to the negative text because Outlook_Check changes it only when
            ' it actually reaches Outlook.
            m_OutlookMsg.Text = "Outlook is NOT installed..."
            Call Outlook_Check()
        End If

    End Sub

    ''' <summary>
    ''' Reports failure to slot 5 before closing. FormClosed would report the same, since
    ''' vp_GoodEmailSent is not True on this path.
    ''' </summary>
    Private Sub CmdCancelEdit_Click(sender As Object, e As EventArgs) Handles CmdCancelEdit.Click
        vp_Cancel = True
        vp_cReturnStatus = False
        Call p_PassValuesL(5, vp_cReturnStatus)
        Me.Close()
    End Sub

    Private Sub CmdApply_Click(sender As Object, e As EventArgs) Handles CmdApply.Click
        Call StartSendExe()
    End Sub

    ''' <summary>
    ''' Common send path for the Send button and auto mode. It shows progress, chooses Outlook or
    ''' SMTP by vp_AutoOutlook, and then translates vp_GoodEmailSent into slot 5 and into closing or
    ''' staying open.
    ''' </summary>
    Private Sub StartSendExe()
        vp_Cancel = False
        ' --- Turn On Progress Dial...
        Call p_ProGressBar(True, "Sending eMail Message...", 2)


        If vp_AutoOn Then
            ' Auto mode discards any prefilled body and builds five lines joined by Chr(13), with
            ' vp_cSelName as the reference line.
            Dim vl_Line1 As String = "Please see attachment..."
            Dim vl_Line2 As String = "Reference - " & vp_cSelName
            Dim vl_Line3 As String = "------------------------------------------"
            Dim vl_Line4 As String = "Please call if you have any questions..."
            Dim vl_Line5 As String = "Thank You for your business..."
            vp_Body.Text = vl_Line1 & Chr(13) & vl_Line2 & Chr(13) & vl_Line3 & Chr(13) & vl_Line4 & Chr(13) & vl_Line5
        End If

        If vp_AutoOutlook Then
            SendToOutlook()
        Else
            SetUpEmail()
        End If

        ' --- Turn OFF Progress Dial...
        Call p_ProGressBar(False, "Sending eMail Message........", 2)
        ' The progress form is hidden explicitly here in addition to the p_ProGressBar(False)
        ' call.
        v_WorkProGressBar.Hide()

        ' Slot 5 is set to False first and raised to True only on success, so every failure leaves
        ' it False.
        vp_cReturnStatus = False
        Call p_PassValuesL(5, vp_cReturnStatus)
        If vp_GoodEmailSent = True Then
            vp_cReturnStatus = True
            Call p_PassValuesL(5, vp_cReturnStatus)
            v_Msg = "eMail has been sent..."
            v_MsgIcon = 4
            If vp_AutoOn = False Then Call p_GetOkOnly()
            Me.Close()
        Else
            ' After a failure outside auto mode the dialog stays open, so the user can correct the
            ' fields and try again. The SMTP path has already shown the error.
            If vp_AutoOn = True Then
                Me.Close()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Builds an HTML MailMessage from the form fields and sends it over SMTP. It sets
    ''' vp_GoodEmailSent to True only when client.Send returns without throwing.
    ''' </summary>
    Private Sub SetUpEmail()

        ' Body and signature lines are joined with "<br>" because IsBodyHtml is True. For example,
        ' body lines "Hi" and "Thanks" with signature "Bob" become "Hi<br>Thanks<br>Bob<br>".
        Dim vl_Lines As Integer = vp_Body.Lines.Count
        Dim vl_LinesDetail As String = ""
        Dim vl_Line As String = ""
        For vl_Ctr As Integer = 1 To vl_Lines
            vl_Line = vp_Body.Lines(vl_Ctr - 1)
            vl_LinesDetail = vl_LinesDetail & vl_Line & "<br>"
        Next

        Dim vl_SignLines As Integer = vp_Signature.Lines.Count
        vl_Line = ""
        For vl_Ctr As Integer = 1 To vl_SignLines
            vl_Line = vp_Signature.Lines(vl_Ctr - 1)
            vl_LinesDetail = vl_LinesDetail & vl_Line & "<br>"
        Next


        ' --- Check to see if user has entered a SendTo address
        If f_IsStringEmpty(vp_SendTo.Text) Then vp_SendTo.Text = vp_SendFrom.Text

        ' Because Base_Load already closes the form when vp_SendFrom is empty, this check can trip
        ' only if the sender field is also blank.
        If f_IsStringEmpty(vp_SendTo.Text) Then
            v_Msg = "The SendTo eMail address cannot be empty... Try again..."
            v_MsgIcon = 3
            Call p_GetOkOnly()
            vp_GoodEmailSent = False
            Exit Sub
        End If

        ' The loops below read the addresses from v_SendToAry after this call. Element 0 becomes
        ' the MailMessage's first To address, and scanning stops at the first empty element.
        Call p_LoadEmailArray(vp_SendTo.Text)

        ' --- USES System.Net.Mail 
        Dim fromAddress As MailAddress = Nothing
        ' The first recipient is built here, and the remaining addresses are each added inside a
        ' Try of their own.
        Dim toAddress As MailAddress = Nothing
        Try
            fromAddress = New MailAddress(Trim(vp_SendFrom.Text), vp_UserFullName, Encoding.UTF8) ' USES System.Net.Mail 
            toAddress = New MailAddress(Trim(v_SendToAry(0)))
        Catch ex As Exception
            vp_GoodEmailSent = False
            MsgBox(ex.Message, MsgBoxStyle.Critical)
            Exit Sub
        End Try
        Dim message As New MailMessage(fromAddress, toAddress)

        message.IsBodyHtml = True
        message.BodyEncoding = Encoding.UTF8

        message.Subject = Trim(vp_Subject.Text)
        message.Body = vl_LinesDetail
        ' Starts at 1 because element 0 was already used for toAddress. The CC and Bcc loops start
        ' at 0 because their lists are reloaded into the same array.
        For xx As Integer = 1 To 49
            If f_IsStringEmpty(v_SendToAry(xx)) Then Exit For
            Try
                message.To.Add(Trim(v_SendToAry(xx)))
            Catch ex As Exception
                ' Any malformed address stops the whole send before contacting the server. The
                ' message is not disposed on these early exits.
                vp_GoodEmailSent = False
                MsgBox(ex.Message, MsgBoxStyle.Critical)
                Exit Sub
            End Try
        Next

        If f_IsStringEmpty(vp_Sendcc.Text) = False Then
            Call p_LoadEmailArray(vp_Sendcc.Text)
            For xx As Integer = 0 To 49
                If f_IsStringEmpty(v_SendToAry(xx)) Then Exit For
                Try
                    message.CC.Add(Trim(v_SendToAry(xx)))
                Catch ex As Exception
                    vp_GoodEmailSent = False
                    MsgBox(ex.Message, MsgBoxStyle.Critical)
                    Exit Sub
                End Try
            Next
        End If

        If f_IsStringEmpty(vp_SendBcc.Text) = False Then
            Call p_LoadEmailArray(vp_SendBcc.Text)
            For xx As Integer = 0 To 49
                If f_IsStringEmpty(v_SendToAry(xx)) Then Exit For
                Try
                    message.Bcc.Add(Trim(v_SendToAry(xx)))
                Catch ex As Exception
                    vp_GoodEmailSent = False
                    MsgBox(ex.Message, MsgBoxStyle.Critical)
                    Exit Sub
                End Try
            Next
        End If

        If f_IsStringEmpty(vp_Attachment.Text) = False Then
            Try
                ' The path is taken as typed in the field, so a missing or locked file fails here
                ' and aborts the send.
                message.Attachments.Add(New Attachment(Trim(vp_Attachment.Text)))
            Catch ex As Exception
                vp_GoodEmailSent = False
                MsgBox(ex.Message, MsgBoxStyle.Critical)
                Exit Sub
            End Try
        End If

        Dim client As New SmtpClient
        ' Add credentials to override the default credentials as configured for the SMTP service.
        client.UseDefaultCredentials = False                  ' Allows us to use UserName, Password, Port and Host to Login...
        client.Host = vp_STMPsrv
        ' The empty third argument leaves the credential without a domain, so only the stored user
        ' name and password are offered.
        client.Credentials = New NetworkCredential(vp_UserName, vp_Password, "")
        ' vp_Port holds text from c_emailport and is converted implicitly to the integer port.
        client.Port = vp_Port
        client.DeliveryMethod = SmtpDeliveryMethod.Network ' Tells SMTP that we are going to send out message ot a network. 
        ' The timeout value is in milliseconds.
        client.Timeout = 30000                                      '''' 30 Sec
        client.EnableSsl = vp_UseSSL  ' Allows us to use the Secure Socket Layer
        ' ServicePointManager.SecurityProtocol is process-wide, so this also applies to every
        ' later connection made by the application.
        If vp_UseTLS Then System.Net.ServicePointManager.SecurityProtocol = SecurityProtocolType.Tls12


        ' The flag is set True before the attempt and cleared only if Send throws, so a send that
        ' returns normally counts as success.
        vp_GoodEmailSent = True
        Try
            client.Send(message)
        Catch ex As Exception
            vp_GoodEmailSent = False
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
        message.Dispose()
        client.Dispose()

    End Sub

    ''' <summary>
    ''' Re-evaluates the Send and Outlook buttons. Both need at least one recipient field and a
    ''' subject, and Outlook also needs a successful Outlook_Check. Body and signature are wired to
    ''' Leave because they do not affect the result.
    ''' </summary>
    Private Sub AnyTextChanged(sender As Object, e As EventArgs) Handles vp_SendBcc.TextChanged, vp_SendTo.TextChanged, vp_Sendcc.TextChanged, vp_Attachment.TextChanged, vp_Body.Leave, vp_Subject.TextChanged, vp_Signature.Leave
        Dim vl_FieldEntered As Boolean = True
        CmdApply.Enabled = False
        CmdOutlook.Enabled = False

        If f_IsStringEmpty(vp_SendTo.Text) And f_IsStringEmpty(vp_Sendcc.Text) And f_IsStringEmpty(vp_SendBcc.Text) Then vl_FieldEntered = False
        If f_IsStringEmpty(vp_Subject.Text) Then vl_FieldEntered = False

        If vl_FieldEntered Then
            CmdApply.Enabled = True
            If m_IsOutlookInstalled Then CmdOutlook.Enabled = True
        End If
    End Sub

    Private Sub SendEmail_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        vp_Cancel = True
        If vp_GoodEmailSent = False Then
            vp_cReturnStatus = False
            Call p_PassValuesL(5, vp_cReturnStatus)
        End If
    End Sub

    Private Sub SendEmail_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        vp_Cancel = False
    End Sub

    ''' <summary>
    ''' Checks each address in the field being left with f_IsValidEmail and stops at the first bad
    ''' one. The user may keep the entry or be sent back to the field. This is advisory only;
    ''' SetUpEmail re-parses the addresses through MailAddress.
    ''' </summary>
    Private Sub InputValidated(sender As Object, e As EventArgs) Handles vp_Sendcc.Validated, vp_SendBcc.Validated, vp_SendTo.Validated
        Dim vl_Answer As String
        ' The sender is cast to TextBox, so only the three text boxes in the Handles clause may
        ' use this handler.
        Dim vl_FieldName As String = CType(sender, Windows.Forms.TextBox).Name
        Dim vl_Line1 As String
        Dim vl_Line2 As String
        Dim vl_InvalidEmail As Boolean = False

        If vp_Cancel = False Then
            ' The names are compared by prefix, and none of the three names is a prefix of
            ' another, so the branches cannot overlap.
            If vl_FieldName.StartsWith("vp_SendTo") Then
                If Len(Trim(vp_SendTo.Text)) > 0 Then
                    Call p_LoadEmailArray(vp_SendTo.Text)
                    For xx As Integer = 0 To 49
                        If f_IsStringEmpty(v_SendToAry(xx)) Then Exit For
                        If f_IsValidEmail(v_SendToAry(xx)) = False Then
                            vl_InvalidEmail = True
                            Exit For
                        End If
                    Next
                End If
                If vl_InvalidEmail Then
                    vl_Line1 = "Check Send To email address... "
                    vl_Line2 = "Continue with what's entered?"
                    v_Msg = vl_Line1 & Chr(13) & vl_Line2
                    v_MsgIcon = 3
                    ' p_GetYesNo leaves its answer in v_Ans, and anything other than exactly "Yes"
                    ' returns focus to the field.
                    Call p_GetYesNo()           '' Reutrns v_Ans as Yes or No
                    vl_Answer = v_Ans
                    If vl_Answer <> "Yes" Then
                        vp_SendTo.Focus()
                        Exit Sub
                    End If
                End If
            Else
                If vl_FieldName.StartsWith("vp_Sendcc") Then
                    If Len(Trim(vp_Sendcc.Text)) > 0 Then
                        Call p_LoadEmailArray(vp_Sendcc.Text)
                        For xx As Integer = 0 To 49
                            If f_IsStringEmpty(v_SendToAry(xx)) Then Exit For
                            If f_IsValidEmail(v_SendToAry(xx)) = False Then
                                vl_InvalidEmail = True
                                Exit For
                            End If
                        Next
                    End If
                    If vl_InvalidEmail Then
                        vl_Line1 = "Check Send To CC email address... "
                        vl_Line2 = "Continue with what's entered?"
                        v_Msg = vl_Line1 & Chr(13) & vl_Line2
                        v_MsgIcon = 3
                        Call p_GetYesNo()           '' Reutrns v_Ans as Yes or No
                        vl_Answer = v_Ans
                        If vl_Answer <> "Yes" Then
                            vp_Sendcc.Focus()
                            Exit Sub
                        End If
                    End If
                Else
                    If vl_FieldName.StartsWith("vp_SendBcc") Then
                        If Len(Trim(vp_SendBcc.Text)) > 0 Then
                            Call p_LoadEmailArray(vp_SendBcc.Text)
                            For xx As Integer = 0 To 49
                                If f_IsStringEmpty(v_SendToAry(xx)) Then Exit For
                                If f_IsValidEmail(v_SendToAry(xx)) = False Then
                                    vl_InvalidEmail = True
                                    Exit For
                                End If
                            Next
                        End If
                        If vl_InvalidEmail Then
                            vl_Line1 = "Check Send To Bcc email address... "
                            vl_Line2 = "Continue with what's entered?"
                            v_Msg = vl_Line1 & Chr(13) & vl_Line2
                            v_MsgIcon = 3
                            Call p_GetYesNo()           '' Reutrns v_Ans as Yes or No
                            vl_Answer = v_Ans
                            If vl_Answer <> "Yes" Then
                                vp_SendBcc.Focus()
                                Exit Sub
                            End If
                        End If
                    End If
                End If
            End If
        End If

    End Sub

    Private Sub CmdAttachment_Click(sender As Object, e As EventArgs) Handles CmdAttachment.Click
        Dim dlg As OpenFileDialog = New OpenFileDialog
        ' --- Unless ShowDialog is called. nothing will be set for dlg.filename
        With dlg
            ' The filter offers Word, Excel and PDF files plus an all-files option. Only the
            ' chosen path is stored, and the file is opened later when the message is built.
            .Filter = "Word Files (*.DOC) |*.DOC|Excel Files (*.XLS) |*.XLS|Adobe Files (*.PDF) |*.PDF|All Files (*.*) |*.*"
            .Title = "Select File Attachment"
            .ReadOnlyChecked = True
            .AddExtension = True
            .Multiselect = False
        End With

        If dlg.ShowDialog() = Windows.Forms.DialogResult.OK Then
            vp_Attachment.Text = dlg.FileName
        End If

    End Sub

    Private Sub CmdOutlook_Click(sender As Object, e As EventArgs) Handles CmdOutlook.Click
        Call SendToOutlook()
    End Sub


#Region "OUTLOOK"

    ''' <summary>
    ''' Hands the composed message to Outlook. It saves a draft and asks whether the user is
    ''' finished, or it sends immediately in vp_AutoOutlook mode. The outcome is recorded in
    ''' vp_GoodEmailSent for StartSendExe.
    ''' </summary>
    Private Sub SendToOutlook()

        Dim vl_Lines As Integer
        Dim vl_LinesDetail As String
        Dim vl_Line As String
        Dim vl_EmailDone As Boolean = False

        ' --- Make SureBody Information is Formatted Correctly
        vl_Lines = vp_Body.Lines.Count
        vl_LinesDetail = ""
        vl_Line = ""
        For vl_Ctr As Integer = 1 To vl_Lines
            vl_Line = vp_Body.Lines(vl_Ctr - 1)
            ' The lines are joined with vbCr instead of "<br>" because this text goes into the
            ' Outlook Body property rather than an HTML string.
            vl_LinesDetail = vl_LinesDetail & vl_Line & vbCr
        Next

        ' --- Make Sure Signature Information is Formatted Correctly
        vl_Lines = vp_Signature.Lines.Count
        vl_Line = ""
        For vl_Ctr As Integer = 1 To vl_Lines
            vl_Line = vp_Signature.Lines(vl_Ctr - 1)
            vl_LinesDetail = vl_LinesDetail & vl_Line & vbCr
        Next

        ' --- Reconfirm Outlook is Installed & Setup
        m_OutlookMsg.Text = "Outlook is NOT installed..."
        ' Outlook is probed again here because this path can be reached from auto mode, where
        ' Base_Load skipped Outlook_Check.
        Call Outlook_Check()

        If m_IsOutlookInstalled = False Then
            v_Msg = "Unable to Export this E-mail Message into Outlook... "
            v_MsgIcon = 3
            Call p_GetOkOnly()
            CmdOutlook.Enabled = False
            vp_GoodEmailSent = False
            Exit Sub
        End If

        ' A new Outlook.Application is created for each hand-off. The references are set to
        ' Nothing in Finally, but the Outlook process is not quit.
        Dim appOutlook As New Outlook.Application
        Dim mailItem As Outlook.MailItem

        Try
            mailItem = appOutlook.CreateItem(Outlook.OlItemType.olMailItem)
            mailItem.To = vp_SendTo.Text
            If f_IsStringEmpty(vp_Sendcc.Text) = False Then
                mailItem.CC = vp_Sendcc.Text
            End If
            If f_IsStringEmpty(vp_SendBcc.Text) = False Then
                mailItem.BCC = vp_SendBcc.Text
            End If
            ' The placeholder subject applies only when the field is empty, which can happen in
            ' auto mode because AnyTextChanged does not gate that path.
            mailItem.Subject = "Default Subject"
            If f_IsStringEmpty(vp_Subject.Text) = False Then
                mailItem.Subject = Trim(vp_Subject.Text)
            End If
            If f_IsStringEmpty(vp_Attachment.Text) = False Then
                mailItem.Attachments.Add(Trim(vp_Attachment.Text), System.Reflection.Missing.Value, System.Reflection.Missing.Value, System.Reflection.Missing.Value)
            End If
            mailItem.Body = "Enter your outlook body eMail"
            ' Lines.Count is zero only when the body box is empty. In that case the placeholder
            ' text is kept even if a signature exists.
            If vp_Body.Lines.Count > 0 Then mailItem.Body = Trim(vl_LinesDetail)
            mailItem.BodyFormat = Outlook.OlBodyFormat.olFormatHTML
            If vp_AutoOutlook Then
                mailItem.Send()
            Else
                ' A saved draft counts as success. The dialog closes only if the user answers Yes,
                ' so a No leaves it open for changes.
                mailItem.Save()
                Dim vl_Line1 As String = "Completed Successfully, See Outlook Drafts Folder."
                Dim vl_Line2 As String = "Are you done with this E-mail Message?"
                v_Msg = vl_Line1 & Chr(13) & vl_Line2
                v_MsgIcon = 3
                Call p_GetYesNo()           '' Reutrns v_Ans as Yes or No
                If v_Ans = "Yes" Then vl_EmailDone = True
            End If
            vp_GoodEmailSent = True
        Catch ex As Exception
            v_Msg = "Unable to Export this E-mail Message into Outlook... "
            v_MsgIcon = 3
            Call p_GetOkOnly()
            ' A failed hand-off disables the Outlook button for the rest of this dialog, until
            ' Outlook_Check runs again.
            CmdOutlook.Enabled = False
            vp_GoodEmailSent = False
        Finally
            mailItem = Nothing
            appOutlook = Nothing
        End Try

        If vl_EmailDone = True Then Me.Close()

    End Sub

    ''' <summary>
    ''' Sets m_IsOutlookInstalled and the Outlook button by trying to create an Outlook.Application.
    ''' The attempt is made only when character 21 of v_UserDefaults is "Y"; otherwise both stay
    ''' off.
    ''' </summary>
    Private Sub Outlook_Check()
        CmdOutlook.Enabled = False
        m_IsOutlookInstalled = False

        '1. Protect the application from crashing in case Outlook is not found 
        If Mid(v_UserDefaults, 21, 1) = "Y" Then
            Try
                ' When Outlook is not registered, creating the application throws. The Catch turns
                ' that into "not installed" instead of letting the form fail.
                Dim appOutlook As New Outlook.Application

                ' 2. Store Outlook version 
                m_OutlookMsg.Text = "Outlook is installed - Ver " & appOutlook.Version
                appOutlook = Nothing
                m_IsOutlookInstalled = True                             ' Determined YES
                ' This can enable the button before any recipient or subject is entered. The next
                ' AnyTextChanged re-applies the field rules.
                CmdOutlook.Enabled = True
            Catch ex As Exception
                '3. Disable Outlook interface inside the application 
                CmdOutlook.Enabled = False
                m_IsOutlookInstalled = False                        ' Determined NO
            End Try
        End If
    End Sub

#End Region

End Class
