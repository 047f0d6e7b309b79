''' <summary>
''' Misc lookup rows (ship via, colours, units and the like), told apart by c_typeid; screens offer the
''' active level-2 rows of their type. A grid on LookUp1 saved through the table adapter manager.
''' </summary>
Public Class LookUp1

    Private Sub LookUp1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.LookUp1TableAdapter.Fill(Me.SystemDataSet.LookUp1)
    End Sub
    Private Sub CmdSaveAll_Click(sender As Object, e As EventArgs) Handles CmdSaveAll.Click
        v_Msg = v_SaveMessage
        v_MsgIcon = 3
        p_GetYesNo()
        If v_ans = "Yes" Then
            Try
                Me.Validate()
                Me.LookUp1BindingSource.EndEdit()
                Me.TableAdapterManager.UpdateAll(Me.SystemDataSet)
            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.Critical)
                v_Msg = "All Session changes may have been lost - You should make sure no other user is working in this process..."
                v_MsgIcon = 3
                p_GetOkOnly()
            End Try
            ' Runs even after a failed update, so the grid shows what the database holds.
            Try
                Me.LookUp1TableAdapter.Fill(Me.SystemDataSet.LookUp1)
            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.Critical)
            End Try
        End If
    End Sub

    Private Sub CmdCancelEdit_Click(sender As Object, e As EventArgs) Handles CmdCancelEdit.Click
        Me.Close()
    End Sub
End Class
