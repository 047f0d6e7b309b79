Partial Public Class OrdCustList
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The account's credit alert and lock boxes show under Mono (see
    ''' BindingUtilities.p_BindCheckStates), so the rest of the billing boxes get the loaded account.
    ''' </summary>
    Protected Overrides Sub OnLoad(ByVal e As System.EventArgs)
        p_BindCheckStates(Me)
        MyBase.OnLoad(e)
    End Sub

End Class
