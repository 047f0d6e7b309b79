''' <summary>
''' Fills the Catalog table on load; the grid and navigator edit its rows in memory. Save All asks yes
''' or no, writes the edits through the table adapter manager, then reloads the table even if the
''' write failed. Cancel closes without writing anything.
''' </summary>
Public Class Catalog

    Private Sub Catalog_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.CatalogTableAdapter.Fill(Me.SystemDataSet.Catalog)
        Me.CatalogBindingSource.Sort = "c_keyid"

    End Sub
    Private Sub CmdSaveAll_Click(sender As Object, e As EventArgs) Handles CmdSaveAll.Click

        v_Msg = v_SaveMessage
        v_MsgIcon = 3
        p_GetYesNo()
        If v_ans = "Yes" Then
            Try
                Me.Validate()
                Me.CatalogBindingSource.EndEdit()
                Me.TableAdapterManager.UpdateAll(Me.SystemDataSet)
            Catch ex As System.Exception
                MsgBox(ex.Message, MsgBoxStyle.OkOnly Or MsgBoxStyle.Critical)
                v_Msg = "All Session changes may have been lost - You should make sure no other user is working in this process..."
                v_MsgIcon = 3
                p_GetOkOnly()
            End Try
            Try
                Me.CatalogTableAdapter.Fill(Me.SystemDataSet.Catalog)
            Catch ex As System.Exception
                MsgBox(ex.Message, MsgBoxStyle.OkOnly Or MsgBoxStyle.Critical)
            End Try
        End If
    End Sub

    Private Sub CmdCancelEdit_Click(sender As Object, e As EventArgs) Handles CmdCancelEdit.Click
        Me.Close()
    End Sub
End Class
