Partial Public Class Inventory
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' A combo box bound to an empty column shows no entry (see BindingUtilities.p_BindComboNoEntry),
    ''' so a new item's first Type and Width, picked by index, reach the row.
    ''' </summary>
    Private Sub Form_BindComboNoEntry(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        p_BindComboNoEntry(Me)
    End Sub

End Class
