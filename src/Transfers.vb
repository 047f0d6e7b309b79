''' <summary>
''' Transfers: lists the transfer lines (order type "T") between warehouses not deleted and not yet received, in a read-only grid.
''' The window uses open-window slot 9, freed when it closes.
''' </summary>
Public Class Transfers

    Private Sub Transfers_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            Me.DetailsTableAdapter.FillBytypeOrder(Me.InventoryDataSet.Details, "T", "D", False)
            Me.DetailsBindingSource.Sort = "c_invno"
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

    Private Sub CmdCancelEdit_Click(sender As Object, e As EventArgs) Handles CmdCancelEdit.Click
        Me.Close()
    End Sub

    Private Sub All_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        v_OpenFormsL(9) = False
    End Sub
End Class
