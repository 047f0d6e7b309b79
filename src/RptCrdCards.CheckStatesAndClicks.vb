Partial Public Class RptCrdCards
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The hidden On/Off box shows the card's c_printnow under Mono (see
    ''' BindingUtilities.p_BindCheckStates), before Load fills the cards; a click on an On/Off box
    ''' takes the dirty-state handler's way under Mono (p_ContentClickDirty).
    ''' </summary>
    Protected Overrides Sub OnLoad(ByVal e As System.EventArgs)
        p_BindCheckStates(Me)
        p_ContentClickDirty(CardTranDataGridView, AddressOf CardTranDataGridView_CurrentCellDirtyStateChanged)
        MyBase.OnLoad(e)
    End Sub

End Class
