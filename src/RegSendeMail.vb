''' <summary>
''' Registration mail after a licence key is applied. The address, subject and key arrive in
''' f_ReturnValuesC slots 5 to 7 (8 to 10, attachment/cc/bcc, come empty); Send hands the
''' message to the computer's mail program. Whether it went out goes back through
''' p_PassValuesL slot 5.
''' </summary>
Public Class RegSendeMail

    Private vp_cSelName As String = ""

    Public Sub ReceiveVars(ByRef cSelName As String)
        vp_cSelName = cSelName
    End Sub

    Private Sub RegSendeMail_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        SetHeader.Text = vp_cSelName
        ' --- 5 SendTo, 6 sendSubject, 7 sendBody
        vp_SendTo.Text = Trim(f_ReturnValuesC(5, 1))
        vp_Subject.Text = Trim(f_ReturnValuesC(6, 1))
        vp_Body.Text = Trim(f_ReturnValuesC(7, 1))
        ' Not registered until the message has been handed on.
        Call p_PassValuesL(5, False)
    End Sub

    Private Sub CmdApply_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdApply.Click
        Dim vl_MailTo As String = "mailto:" & Trim(vp_SendTo.Text) & _
                                  "?subject=" & Uri.EscapeDataString(vp_Subject.Text) & _
                                  "&body=" & Uri.EscapeDataString(vp_Body.Text)
        Try
            System.Diagnostics.Process.Start(vl_MailTo)
            Call p_PassValuesL(5, True)
            Me.Close()
        Catch ex As Exception
            ' The dialog stays open, so the user can try again or cancel.
            v_Msg = "The eMail program could not be started... " & ex.Message
            v_MsgIcon = 3
            Call p_GetOkOnly()
        End Try
    End Sub

    Private Sub CmdCancelEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdCancelEdit.Click
        Call p_PassValuesL(5, False)
        Me.Close()
    End Sub
End Class
