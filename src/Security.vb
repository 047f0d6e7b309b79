''' <summary>
''' The system passwords c_password1..25 of the GLsystem rows, which GLUpdates("GetPassword") hands to the
''' editors that ask for them.
''' </summary>
Public Class Security

    Private Sub Security_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.GLsystemTableAdapter.Fill(Me.GeneralDataSet.GLsystem)
    End Sub
    Private Sub CmdSaveAll_Click(sender As Object, e As EventArgs) Handles CmdSaveAll.Click
        v_Msg = v_SaveMessage
        v_MsgIcon = 3
        p_GetYesNo()
        If v_ans = "Yes" Then
            Try
                Me.Validate()
                Me.GLsystemBindingSource.EndEdit()
                Me.TableAdapterManager.UpdateAll(Me.GeneralDataSet)
            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.Critical)
                v_Msg = "All Session changes may have been lost - You should make sure no other user is working in this process..."
                v_MsgIcon = 3
                p_GetOkOnly()
            End Try
            ' Runs even after a failed update, so the grid shows what the database holds.
            Try
                Me.GLsystemTableAdapter.Fill(Me.GeneralDataSet.GLsystem)
            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.Critical)
            End Try
        End If
    End Sub

    Private Sub CmdCancelEdit_Click(sender As Object, e As EventArgs) Handles CmdCancelEdit.Click
        Me.Close()
    End Sub
End Class
