''' <summary>
''' The combo box lists (styles 01, countries 02, sale types 03 ... form letter fields 12), told apart by
''' c_typeid; the combos offer the active level-2 rows of their type.
''' </summary>
Public Class SelOptions

    Private Sub SelOptions_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.SelOptionsTableAdapter.Fill(Me.SystemDataSet.SelOptions)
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
            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.Critical)
                v_Msg = "All Session changes may have been lost - You should make sure no other user is working in this process..."
                v_MsgIcon = 3
                p_GetOkOnly()
            End Try
            ' Runs even after a failed update, so the grid shows what the database holds.
            Try
                Me.SelOptionsTableAdapter.Fill(Me.SystemDataSet.SelOptions)
            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.Critical)
            End Try
        End If
    End Sub

    Private Sub CmdCancelEdit_Click(sender As Object, e As EventArgs) Handles CmdCancelEdit.Click
        Me.Close()
    End Sub
End Class
