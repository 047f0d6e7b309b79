Partial Public Class AddWebOrders
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The bound item boxes can show the item's check boxes under Mono (see
    ''' BindingUtilities.p_BindCheckStates), before Form_Load reads the order's web orders.
    ''' </summary>
    Protected Overrides Sub OnLoad(ByVal e As System.EventArgs)
        p_BindCheckStates(Me)
        MyBase.OnLoad(e)
    End Sub

End Class
