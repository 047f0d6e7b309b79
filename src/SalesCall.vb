Public Class SalesCall
    Private Sub SalesCall_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' Loads every sales-call row into the data set; the adapter clears the table first, so
        ' reloading never duplicates rows.
        Me.SalesCallTableAdapter.Fill(Me.SystemDataSet.SalesCall)
        Exit Sub

    End Sub
    Private Sub CmdSaveAll_Click(sender As Object, e As EventArgs) Handles CmdSaveAll.Click
        v_Msg = v_SaveMessage
        v_MsgIcon = 3
        Main.p_GetYesNo()
        ' Only a v_ans of exactly "Yes" continues; any other answer leaves with edits still
        ' pending.
        If v_ans = "Yes" Then
        Else
            Exit Sub
        End If

        Try
            ' Validate and EndEdit push the grid's in-progress cell edit into the data set,
            ' otherwise UpdateAll would miss it.
            Me.Validate()
            Me.SalesCallBindingSource.EndEdit()
            Me.TableAdapterManager.UpdateAll(Me.SystemDataSet)

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
            v_Msg = "All Session changes may have been lost - You should make sure no other user is working in this process..."
            v_MsgIcon = 3
            Main.p_GetOkOnly()
        End Try

        Try
            ' Runs even after a failed update, so the grid shows the database contents and unsaved
            ' edits are dropped.
            Me.SalesCallTableAdapter.Fill(Me.SystemDataSet.SalesCall)

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try

    End Sub

    Private Sub CmdCancelEdit_Click(sender As System.Object, e As System.EventArgs) Handles CmdCancelEdit.Click
        Me.Close()
    End Sub
End Class
