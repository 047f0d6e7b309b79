Partial Public Class RptCrdCards
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The hidden On/Off box shows the card's c_printnow under Mono (see
    ''' BindingUtilities.p_BindCheckStates), before Load fills the cards.
    ''' </summary>
    Protected Overrides Sub OnLoad(ByVal e As System.EventArgs)
        p_BindCheckStates(Me)
        MyBase.OnLoad(e)
    End Sub

    ''' <summary>
    ''' For Mono: its grid never raises CurrentCellDirtyStateChanged, so a click on an On/Off box
    ''' (raised after the box has toggled) takes that handler's way into the row.
    ''' </summary>
    Private Sub CardTranDataGridView_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles CardTranDataGridView.CellContentClick
        If Type.GetType("Mono.Runtime") IsNot Nothing Then CardTranDataGridView_CurrentCellDirtyStateChanged(sender, e)
    End Sub

End Class
