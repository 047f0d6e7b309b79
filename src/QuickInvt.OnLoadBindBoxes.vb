Partial Public Class QuickInvt
    Inherits System.Windows.Forms.Form

    ''' <summary>An emptied number box leaves its column empty (see BindingUtilities.p_BindBoxes).</summary>
    Private Sub Form_BindBoxes(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        p_BindBoxes(Me)
    End Sub

End Class
