Partial Public Class PrintCustomer
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' For Mono: the hidden Letter boxes write into the new WDOmaster row as they change (see
    ''' BindingUtilities.p_BindOnChange), before BuildFormLetter fills each letter through them.
    ''' </summary>
    Protected Overrides Sub OnLoad(ByVal e As System.EventArgs)
        p_BindOnChange(Me)
        MyBase.OnLoad(e)
    End Sub

End Class
