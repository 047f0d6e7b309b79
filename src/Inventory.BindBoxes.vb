Partial Public Class Inventory
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' A combo box bound to an empty column shows no entry, so a new item's first Type and Width,
    ''' picked by index, reach the row; an emptied number box leaves its column empty (see
    ''' BindingUtilities.p_BindBoxes).
    ''' </summary>
    Private Sub Form_BindBoxes(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        p_BindBoxes(Me)
    End Sub

End Class
