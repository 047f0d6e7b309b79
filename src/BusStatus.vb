''' <summary>
''' Shows the active business status accounts with their balance, period balance and the balances
''' of the periods already closed (read only).
''' </summary>
Public Class BusStatus

    Private Sub BusStatus_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.BusStatusTableAdapter.FillByActive(Me.GeneralDataSet.BusStatus, True)
    End Sub

    Private Sub CmdCancelEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdCancelEdit.Click
        Me.Close()
    End Sub

End Class
