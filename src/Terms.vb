''' <summary>
''' Terms rows; order, shipping and payment screens offer the active rows of type 01, level 2, and look a
''' customer's terms up by the first three characters (c_codeid).
''' </summary>
Public Class Terms

    Private Sub Terms_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.TermsTableAdapter.Fill(Me.SystemDataSet.Terms)
    End Sub
    Private Sub CmdSaveAll_Click(sender As Object, e As EventArgs) Handles CmdSaveAll.Click
        v_Msg = v_SaveMessage
        v_MsgIcon = 3
        p_GetYesNo()
        If v_ans = "Yes" Then
            Try
                Me.Validate()
                Me.TermsBindingSource.EndEdit()
                Me.TableAdapterManager.UpdateAll(Me.SystemDataSet)
            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.Critical)
                v_Msg = "All Session changes may have been lost - You should make sure no other user is working in this process..."
                v_MsgIcon = 3
                p_GetOkOnly()
            End Try
            ' Runs even after a failed update, so the grid shows what the database holds.
            Try
                Me.TermsTableAdapter.Fill(Me.SystemDataSet.Terms)
            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.Critical)
            End Try
        End If
    End Sub

    Private Sub CmdCancelEdit_Click(sender As Object, e As EventArgs) Handles CmdCancelEdit.Click
        Me.Close()
    End Sub
End Class
