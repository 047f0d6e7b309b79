''' <summary>
''' Level 1 rows of LookUp2: departments (type 02) and territories (type 03, with their salesman). The period
''' columns are kept by the period close and are not shown.
''' </summary>
Public Class LookUp2

    Private Sub LookUp2_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Rows added here belong to this screen's level, which the fill below selects.
        Me.SystemDataSet.LookUp2.c_levelidColumn.DefaultValue = "1"
        Me.LookUp2TableAdapter.FillByLevelID(Me.SystemDataSet.LookUp2, "1")
    End Sub
    Private Sub CmdSaveAll_Click(sender As Object, e As EventArgs) Handles CmdSaveAll.Click
        v_Msg = v_SaveMessage
        v_MsgIcon = 3
        p_GetYesNo()
        If v_ans = "Yes" Then
            Try
                Me.Validate()
                Me.LookUp2BindingSource.EndEdit()
                Me.TableAdapterManager.UpdateAll(Me.SystemDataSet)
            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.Critical)
                v_Msg = "All Session changes may have been lost - You should make sure no other user is working in this process..."
                v_MsgIcon = 3
                p_GetOkOnly()
            End Try
            ' Runs even after a failed update, so the grid shows what the database holds.
            Try
                Me.LookUp2TableAdapter.FillByLevelID(Me.SystemDataSet.LookUp2, "1")
            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.Critical)
            End Try
        End If
    End Sub

    Private Sub CmdCancelEdit_Click(sender As Object, e As EventArgs) Handles CmdCancelEdit.Click
        Me.Close()
    End Sub
End Class
