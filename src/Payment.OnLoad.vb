Partial Public Class Payment
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The bound customer, payment and distribution boxes write into their rows as they change (see
    ''' BindingUtilities.p_BindOnChange), before Post and Apply fill a payment through them.
    ''' </summary>
    Protected Overrides Sub OnLoad(ByVal e As System.EventArgs)
        p_BindOnChange(Me)
        MyBase.OnLoad(e)
    End Sub

End Class
