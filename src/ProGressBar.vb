''' <summary>
''' The one progress window every screen shares (DeclareSystemVar.v_WorkProGressBar). Main.p_ProGressBar
''' shows it and moves the bar; the screens hide it when their work is done. Cancel raises
''' v_CancelLoadDataSet, which the loading threads check between steps.
''' </summary>
Public Class ProGressBar

    Private Sub m_CmdCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles m_CmdCancel.Click
        v_CancelLoadDataSet = True
        m_CmdCancel.Enabled = False
        m_CancelText.Text = "Cancelling - Please wait..."
        m_CancelText.Refresh()
    End Sub

End Class
