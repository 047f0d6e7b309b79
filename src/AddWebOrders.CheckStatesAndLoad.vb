Partial Public Class AddWebOrders
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The bound item boxes can show the item's check boxes under Mono (see
    ''' BindingUtilities.p_BindCheckStates), before Form_Load reads the order's web orders.
    ''' </summary>
    Protected Overrides Sub OnLoad(ByVal e As System.EventArgs)
        p_BindCheckStates(Me)
        MyBase.OnLoad(e)
        ' For Mono: no timer ticks while a tick runs, so the OrderUpdates dialogs the import opens
        ' (each closes itself from its own timer) would never close; the deferred load is posted.
        Timer1.Enabled = False
        BeginInvoke(New EventHandler(AddressOf Timer1_Tick), Timer1, EventArgs.Empty)
    End Sub

End Class
