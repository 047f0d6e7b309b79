Partial Public Class PoOrderEntry
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The bound header, line, item, vendor and payables boxes write into their rows as they
    ''' change (see BindingUtilities.p_BindOnChange), as the save paths fill new rows through them.
    ''' </summary>
    Private Sub Form_BindOnChange(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        p_BindOnChange(Me)
    End Sub

End Class
