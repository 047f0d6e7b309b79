''' <summary>
''' Check Register: every check written (process payments "C", manual payments "W"); the Cleared box
''' is ticked as checks clear the bank and written back by Save All.
''' </summary>
Public Class apRegister

    Private Sub apRegister_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.ApRegisterTableAdapter.Fill(Me.GeneralDataSet.apRegister)
    End Sub

    Private Sub CmdSaveAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdSaveAll.Click
        v_Msg = v_SaveMessage
        v_MsgIcon = 3
        p_GetYesNo()
        If v_ans <> "Yes" Then Exit Sub
        Try
            Me.Validate()
            Me.ApRegisterBindingSource.EndEdit()
            Me.TableAdapterManager.UpdateAll(Me.GeneralDataSet)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
            v_Msg = "All Session changes may have been lost - You should make sure no other user is working in this process..."
            v_MsgIcon = 3
            p_GetOkOnly()
        End Try
        Me.ApRegisterTableAdapter.Fill(Me.GeneralDataSet.apRegister)
    End Sub

    Private Sub CmdCancelEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdCancelEdit.Click
        Me.Close()
    End Sub

End Class
