Partial Public Class PriceChg
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The bound rule boxes write into the GlobalPrice row as they change (see
    ''' BindingUtilities.p_BindOnChange), before Apply saves the new rule. The hidden item key box
    ''' only shows the current item: writing it back would hold that row in an edit under Mono, and
    ''' the price update's change to it would be lost.
    ''' </summary>
    Protected Overrides Sub OnLoad(ByVal e As System.EventArgs)
        p_BindOnChange(Me)
        ItemC_keyidTextBox.DataBindings("Text").DataSourceUpdateMode = DataSourceUpdateMode.Never
        MyBase.OnLoad(e)
    End Sub

End Class
