''' <summary>
''' Fills the ChopMatrix table on load, and the grid and navigator bound to it edit those rows in
''' memory only. Save All asks yes or no, writes the edits through the table adapter manager, then
''' reloads the table even if the write failed. Cancel closes without writing anything.
''' </summary>
Public Class ChopMatrix

    Private Sub ChopMatrix_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.ChopMatrixTableAdapter.Fill(Me.SystemDataSet.ChopMatrix)

    End Sub
    Private Sub CmdSaveAll_Click(sender As Object, e As EventArgs) Handles CmdSaveAll.Click

        v_Msg = v_SaveMessage
        v_MsgIcon = 3
        p_GetYesNo()
        If v_ans = "Yes" Then
            Try
                ' Commits the cell and row still being edited so UpdateAll sees the last change.
                Me.Validate()
                Me.ChopMatrixBindingSource.EndEdit()
                Me.TableAdapterManager.UpdateAll(Me.SystemDataSet)
            Catch ex As System.Exception
                MsgBox(ex.Message, MsgBoxStyle.OkOnly Or MsgBoxStyle.Critical)
                v_Msg = "All Session changes may have been lost - You should make sure no other user is working in this process..."
                v_MsgIcon = 3
                p_GetOkOnly()
            End Try
            ' Runs even after a failed update, so unsaved edits are replaced by stored values.
            Try
                Me.ChopMatrixTableAdapter.Fill(Me.SystemDataSet.ChopMatrix)
            Catch ex As System.Exception
                MsgBox(ex.Message, MsgBoxStyle.OkOnly Or MsgBoxStyle.Critical)
            End Try
        End If
    End Sub

    Private Sub CmdCancelEdit_Click(sender As Object, e As EventArgs) Handles CmdCancelEdit.Click
        Me.Close()
    End Sub
End Class
