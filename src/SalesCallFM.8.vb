Partial Public Class SalesCallFM
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The bound ship-to and sales call boxes write into their rows as they change (see
    ''' BindingUtilities.p_BindOnChange), before Form_Load fills them and New and Apply log a call.
    ''' An empty date leaves its picker as it is, as on Windows, where Mono would throw.
    ''' </summary>
    Protected Overrides Sub OnLoad(ByVal e As System.EventArgs)
        p_BindOnChange(Me)
        AddHandler C_ncdateDateTimePicker.DataBindings("Value").Format, AddressOf p_NullDateKeepsPicker
        AddHandler C_SlsCall_dtepostedDateTimePicker.DataBindings("Value").Format, AddressOf p_NullDateKeepsPicker
        MyBase.OnLoad(e)
    End Sub

    Private Sub p_NullDateKeepsPicker(ByVal sender As Object, ByVal e As ConvertEventArgs)
        If IsDBNull(e.Value) Then e.Value = CType(CType(sender, Binding).Control, DateTimePicker).Value
    End Sub

End Class
