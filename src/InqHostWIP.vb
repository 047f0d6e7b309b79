''' <summary>
''' Shows the open order lines and open kit lines that hold one item (work in process), read only.
''' ReceiveVars takes the run type, the item number and the item's key; the Load handler fills the
''' order lines by that key with status "O" and merges the kit lines into the same grid.
''' </summary>
Public Class InqHostWIP

    Private vp_RunType As String = ""
    Private vp_ItemNo As String = ""
    Private vp_KeyID As String = ""

    Public Sub ReceiveVars(ByVal cRunType As String, ByVal cItemNo As String, ByVal cKeyID As String)
        vp_RunType = cRunType
        vp_ItemNo = cItemNo
        vp_KeyID = cKeyID
    End Sub

    Private Sub InqHostWIP_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        m_ItemNoLabel.Text = vp_ItemNo
        Try
            Me.DetailsTableAdapter.FillByAlocSet(Me.OrdersDataSet.Details, vp_KeyID, "O")
            Me.DetailKitTableAdapter.FillByAlocSet(Me.OrdersDataSet.DetailKit, vp_KeyID, "O")
            Me.OrdersDataSet.Details.Merge(Me.OrdersDataSet.DetailKit)
            Me.DetailsBindingSource.Sort = "c_invno"
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

    Private Sub CmdCancelEdit_Click(sender As Object, e As EventArgs) Handles CmdCancelEdit.Click
        Me.Close()
    End Sub
End Class
