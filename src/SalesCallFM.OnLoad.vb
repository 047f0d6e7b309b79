Partial Public Class SalesCallFM
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The bound ship-to and sales call boxes write into their rows as they change (see
    ''' BindingUtilities.p_BindOnChange), before Form_Load fills them and New and Apply log a call.
    ''' </summary>
    Protected Overrides Sub OnLoad(ByVal e As System.EventArgs)
        p_BindOnChange(Me)
        MyBase.OnLoad(e)
    End Sub

End Class
