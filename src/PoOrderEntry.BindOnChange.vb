Partial Public Class PoOrderEntry
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The bound header, line, item, vendor and payables boxes write into their rows as they
    ''' change (see BindingUtilities.p_BindOnChange), as the save paths fill new rows through them.
    ''' </summary>
    Private Sub Form_BindOnChange(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        p_BindOnChange(Me)
    End Sub

    ''' <summary>
    ''' Under Mono a list box changed by choosing an item of its list raises no TextChanged, so its
    ''' binding writes nothing into the order; while an order is added or edited the terms and ship
    ''' via lists write their choice themselves.
    ''' </summary>
    Private Sub HeaderList_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles C_termsComboBox.SelectedIndexChanged, C_shipviaComboBox.SelectedIndexChanged
        If vp_InputHasChg Or vp_AddingNewOrder Then CType(sender, ComboBox).DataBindings(0).WriteValue()
    End Sub

End Class
