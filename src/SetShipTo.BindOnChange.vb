Partial Public Class SetShipTo
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The bound address boxes write into the poShipTo row as they change (see
    ''' BindingUtilities.p_BindOnChange), before Base_Load adds or finds the order's address.
    ''' </summary>
    Protected Overrides Sub OnLoad(ByVal e As System.EventArgs)
        p_BindOnChange(Me)
        MyBase.OnLoad(e)
    End Sub

End Class
