''' <summary>
''' Fills the SelOptions table on load; the grid and navigator edit its rows in memory. Save All asks yes
''' or no, writes the edits through the table adapter manager, then reloads the table even if the
''' write failed. Cancel closes without writing anything.
''' </summary>
Public Class UserSelOptions

    Private Sub UserSelOptions_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.SelOptionsTableAdapter.Fill(Me.SystemDataSet.SelOptions)
        Me.SelOptionsBindingSource.Sort = "c_typeid, c_codeid"

    End Sub
    Private Sub CmdSaveAll_Click(sender As Object, e As EventArgs) Handles CmdSaveAll.Click

        v_Msg = v_SaveMessage
        v_MsgIcon = 3
        p_GetYesNo()
        If v_ans = "Yes" Then
            Try
                Me.Validate()
                Me.SelOptionsBindingSource.EndEdit()
                Me.TableAdapterManager.UpdateAll(Me.SystemDataSet)
            Catch ex As System.Exception
                MsgBox(ex.Message, MsgBoxStyle.OkOnly Or MsgBoxStyle.Critical)
                v_Msg = "All Session changes may have been lost - You should make sure no other user is working in this process..."
                v_MsgIcon = 3
                p_GetOkOnly()
            End Try
            Try
                Me.SelOptionsTableAdapter.Fill(Me.SystemDataSet.SelOptions)
            Catch ex As System.Exception
                MsgBox(ex.Message, MsgBoxStyle.OkOnly Or MsgBoxStyle.Critical)
            End Try
        End If
    End Sub

    Private Sub CmdCancelEdit_Click(sender As Object, e As EventArgs) Handles CmdCancelEdit.Click
        Me.Close()
    End Sub
End Class
