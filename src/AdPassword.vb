''' <summary>
''' Asks for a security password. The entry goes back through f_ReturnValuesC slot 25, where the
''' caller compares it with the password it handed over through ReceiveVars.
''' </summary>
Public Class AdPassword
    ''' <summary>
    ''' The password the caller expects; the caller, not this form, makes the comparison.
    ''' </summary>
    Private vp_cPassword As String = ""

    Public Sub ReceiveVars(ByRef cPassword As String)
        vp_cPassword = cPassword
    End Sub

    Private Sub AdPassword_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Slot 25 is cleared first, so a Cancel or a closed window never leaves an earlier value
        ' (GLUpdates "GetPassword" also writes slot 25) for the caller to match.
        p_PassValuesC(25, "")
        m_Password.Text = ""
    End Sub

    Private Sub CmdApply_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdApply.Click
        p_PassValuesC(25, m_Password.Text)
        Me.Close()
    End Sub

    Private Sub CmdCancelEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdCancelEdit.Click
        Me.Close()
    End Sub
End Class
