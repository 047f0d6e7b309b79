''' <summary>
''' Approve To Pay: the open payables and credits with their Approved box; Save All writes the
''' approvals, and Process Payments pays only approved ones.
''' </summary>
Public Class ApproveToPay

    Private Sub ApproveToPay_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.ApMasterTableAdapter.FillByStatCode(Me.GeneralDataSet.apMaster, "O")
    End Sub

    Private Sub CmdSaveAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdSaveAll.Click
        v_Msg = v_SaveMessage
        v_MsgIcon = 3
        p_GetYesNo()
        ' Any answer other than "Yes" leaves the edits in the dataset unwritten.
        If v_ans <> "Yes" Then Exit Sub
        Try
            ' Validate and EndEdit commit the cell being edited into its row first, so UpdateAll
            ' also writes the last change.
            Me.Validate()
            Me.ApMasterBindingSource.EndEdit()
            Me.TableAdapterManager.UpdateAll(Me.GeneralDataSet)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
            v_Msg = "All Session changes may have been lost - You should make sure no other user is working in this process..."
            v_MsgIcon = 3
            p_GetOkOnly()
        End Try
        ' Runs after a failed write too, replacing the dataset's rows with those stored and so
        ' discarding any edits that were not written.
        Me.ApMasterTableAdapter.FillByStatCode(Me.GeneralDataSet.apMaster, "O")
    End Sub

    Private Sub CmdCancelEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdCancelEdit.Click
        Me.Close()
    End Sub

    Private Sub ApproveToPay_FormClosed(ByVal sender As Object, ByVal e As FormClosedEventArgs) Handles Me.FormClosed
        ' Clears this entry however the form is closed.
        v_OpenFormsL(16) = False
    End Sub

End Class
