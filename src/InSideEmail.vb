''' <summary>
''' Keeps To, CC and BCC addresses in the vp_ fields. The read-only text boxes only mirror those
''' fields, so every change has to update both.
''' </summary>
Public Class InSideEmail


    Dim vp_SendTo As String = ""            'values
    Dim vp_Sendcc As String = ""            'values
    Dim vp_SendBcc As String = ""            'values
    Dim vp_Subject As String = "Internal eMail"            'values
    ''' <summary>
    ''' Stays True until the load handler has filled the grid and cleared the address lines, so row
    ''' double-clicks during load are ignored.
    ''' </summary>
    Dim vp_SkipEvents As Boolean = True            'values ' set for not running events like selectindexchaged.


#Region "Other Form Subs and Functions for the Phase"


    Private Sub InSideEmail_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' The grid is filled first and then filtered on c_active, so only active users can be
        ' picked. Inactive rows stay in the dataset.
        UsersTableAdapter.Fill(SystemDataSet.Users)
        UsersBindingSource.Filter = "c_active = True"
        ' Leaves To selected and both buttons disabled until the first address is picked.
        Call ReSetSend()
        vp_SkipEvents = False

    End Sub

    Private Sub All_FormClosing(sender As Object, e As FormClosingEventArgs) Handles MyBase.FormClosing
        DeclareSystemVar.v_OpenFormsL(12) = False      'reset open form to false
    End Sub
    ''' <summary>
    ''' Clears the vp_ fields and the text boxes together, because the boxes never feed back into
    ''' the fields.
    ''' </summary>
    Private Sub ReSetSend()
        RadioTo.Checked = True
        vp_SendTo = ""
        vp_Sendcc = ""
        vp_SendBcc = ""
        m_SendTo.Text = ""
        m_SendToCC.Text = ""
        m_SendTobCC.Text = ""
        CmdEmail.Enabled = False
        CmdReset.Enabled = False
    End Sub

    Private Sub CmdEmail_Click(sender As Object, e As EventArgs) Handles CmdEmail.Click
        ' Passes the recipients and subject through the shared slots of Main. Slots 5, 6, 8, 9 and
        ' 10 are read back below.
        Main.p_PassValuesC(5, vp_SendTo)            'SendTo
        Main.p_PassValuesC(6, vp_Subject)          'subject of email.
        Main.p_PassValuesC(7, "")           'pathname of file to send
        Main.p_PassValuesC(8, "")           'email adr of the  Customer
        Main.p_PassValuesC(9, vp_Sendcc)           'send cc to
        Main.p_PassValuesC(10, vp_SendBcc)           'send bbc to
        Dim vl_Title As String = "Internal eMail"           'title screen
        ' The first three characters of the selected user name decide the route. If a mail server
        ' is set up, the message is sent directly and the dialog below is skipped.
        If Main.p_IsProSendEmail(Mid(DeclareSystemVar.v_UserSelName, 1, 3)) Then   'FAIP for exist eMail Server 
            Dim vl_CurrentID As String = Mid(DeclareSystemVar.v_UserSelName, 1, 3)   'prefix of user ID
            Dim vl_DocType As String = "Inside"           'type of document sending
            Dim vl_EmailAddr As String = Trim(Main.f_ReturnValuesC(5, 1))           'receive email address
            Dim vl_SendCCTo As String = Trim(Main.f_ReturnValuesC(9, 1))           'CC email address
            Dim vl_SendBCCTo As String = Trim(Main.f_ReturnValuesC(10, 1))           'BCC email address
            Dim vl_Subject As String = Trim(Main.f_ReturnValuesC(6, 1))           'Subject
            ' Slot 8 was set to an empty string above, so after trimming this always becomes ZNULL
            ' here.
            Dim vl_AttachFile As String = Trim(Main.f_ReturnValuesC(8, 1))           'Use zNull for not attached file
            Dim vl_DeleteAttach As String = "No"           'zNull=no, else yes
            Dim vl_MsgBody As String = "ZNULL"        'body message  use ZNULL = null or blank for generated from software
            ' Empty CC, BCC and attachment values are replaced with the ZNULL marker that
            ' p_ExeProSendEmail receives.
            If ValidationUtilities.f_IsStringEmpty(vl_SendCCTo) Then
                vl_SendCCTo = "ZNULL"
            End If
            If ValidationUtilities.f_IsStringEmpty(vl_SendBCCTo) Then
                vl_SendBCCTo = "ZNULL"
            End If
            If ValidationUtilities.f_IsStringEmpty(vl_AttachFile) Then
                vl_AttachFile = "ZNULL"
            End If
            ' vp_Subject is fixed to "Internal eMail", so this fallback applies only if slot 6
            ' comes back blank.
            If ValidationUtilities.f_IsStringEmpty(vl_Subject) Then
                vl_Subject = "Enter Subject"
            End If
            Main.p_ExeProSendEmail(vl_CurrentID, vl_DocType, vl_EmailAddr, vl_SendCCTo, vl_SendBCCTo, vl_Subject, vl_AttachFile, vl_DeleteAttach, vl_MsgBody)
            Exit Sub
        End If
        ' Fallback route: the standard e-mail dialog is shown modally, and Using disposes it once
        ' it closes.
        Using vl_Form = New SendEmail()            'open up email module
            vl_Form.ReceiveVars(vl_Title, "000", False, False)
            vl_Form.TopLevel = True
            vl_Form.ShowDialog()
        End Using
        Dim vl_ValueL() As Integer = {5, 1}
        Main.f_ReturnValuesL(vl_ValueL)
    End Sub

    Private Sub CmdReset_Click(sender As Object, e As EventArgs) Handles CmdReset.Click
        Call ReSetSend()
    End Sub

    ''' <summary>
    ''' Cells(2) is the c_emailadr column, because it is third in the grid's column order. Null or
    ''' blank addresses change nothing and leave the buttons as they were.
    ''' </summary>
    Private Sub LoadEmail()
        Dim vl_Email As String = ""
        If Not IsDBNull(UsersDataGridView.CurrentRow.Cells(2).Value) Then           'skip if nothing in the valuemember
            vl_Email = Trim(UsersDataGridView.CurrentRow.Cells(2).Value)
            If Not ValidationUtilities.f_IsStringEmpty(vl_Email) Then
                ' To holds one address. After the first pick, the selection moves to CC, so later
                ' picks append. For example, picking a@x, then b@y, then c@z gives To "a@x" and CC
                ' "b@y;c@z". Picking again with To checked replaces the To address.
                If RadioTo.Checked Then
                    vp_SendTo = vl_Email
                    RadioCC.Checked = True
                Else
                    If RadioCC.Checked Then
                        If ValidationUtilities.f_IsStringEmpty(vp_Sendcc) Then
                            vp_Sendcc = vl_Email
                        Else
                            vp_Sendcc = vp_Sendcc + ";" + vl_Email
                        End If
                    End If
                    If RadioBcc.Checked Then
                        If ValidationUtilities.f_IsStringEmpty(vp_SendBcc) Then
                            vp_SendBcc = vl_Email
                        Else
                            vp_SendBcc = vp_SendBcc + ";" + vl_Email
                        End If
                    End If
                End If
                ' Any accepted address enables sending and reset. The text boxes are then
                ' refreshed from the fields.
                CmdEmail.Enabled = True
                CmdReset.Enabled = True
                m_SendTo.Text = vp_SendTo
                m_SendToCC.Text = vp_Sendcc
                m_SendTobCC.Text = vp_SendBcc
            End If
        End If
    End Sub
    ''' <summary>
    ''' Only a double-click on the row header adds an address. The row it uses is CurrentRow, not a
    ''' row index taken from e.
    ''' </summary>
    Private Sub UsersDataGridView_RowHeaderMouseDoubleClick(sender As Object, e As DataGridViewCellMouseEventArgs) Handles UsersDataGridView.RowHeaderMouseDoubleClick
        If vp_SkipEvents Then
            Exit Sub
        End If
        Call LoadEmail()
    End Sub
#End Region
End Class
