Partial Public Class OrderEntry
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The bound header, line and item boxes write into their rows as they change (see
    ''' BindingUtilities.p_BindOnChange), as the new-order and line paths fill new rows through them.
    ''' </summary>
    Private Sub Form_BindOnChange(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        p_BindOnChange(Me)
    End Sub

End Class
