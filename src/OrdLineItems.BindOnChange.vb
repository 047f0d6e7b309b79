Partial Public Class OrdLineItems
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The bound line and item boxes write into their rows as they change (see
    ''' BindingUtilities.p_BindOnChange), before the timer's LoadItem fills a new line.
    ''' </summary>
    Private Sub Form_BindOnChange(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        p_BindOnChange(Me)
    End Sub

End Class
