''' <summary>
''' Fills the UnitInches table of the dataset on load, which the grid shows through its binding
''' source. Save All commits pending grid edits, writes all changes through the table adapter
''' manager, then refills the table from the store. Cancel closes the form.
''' </summary>
Public Class UnitInches

    Private Sub UnitInches_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Me.UnitInchesTableAdapter.Fill(Me.SystemDataSet.UnitInches)

    End Sub
    Private Sub CmdSaveAll_Click(sender As Object, e As EventArgs) Handles CmdSaveAll.Click
        v_Msg = v_SaveMessage
        v_MsgIcon = 3
        p_GetYesNo()

        If v_ans = "Yes" Then
            Try
                ' Validate and EndEdit must come first so the cell still being edited reaches the
                ' row before UpdateAll runs.
                Me.Validate()
                Me.UnitInchesBindingSource.EndEdit()
                TableAdapterManager.UpdateAll(Me.SystemDataSet)
            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.Critical)
                v_Msg = "All Session changes may have been lost - You should make sure no other user is working in this process..."
                v_MsgIcon = 3
                p_GetOkOnly()
            End Try
            ' Runs even after a failed update, so the refill replaces any edits that were not
            ' saved.
            Try
                UnitInchesTableAdapter.Fill(Me.SystemDataSet.UnitInches)
            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.Critical)
            End Try
        End If
    End Sub

    Private Sub CmdCancelEdit_Click(sender As Object, e As EventArgs) Handles CmdCancelEdit.Click
        Me.Close()
    End Sub
    Private Sub BuildChart()
        Dim Dt As DataTable

        Dt = Me.SystemDataSet.UnitInches


    End Sub
End Class
