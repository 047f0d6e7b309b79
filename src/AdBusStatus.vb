''' <summary>
''' Admin editer over the BusStatus table: rows are added, changed or deleted in the grid and written
''' back only by Save All, behind the editer password.
''' AdBusStatus2 is this editer with last year's buckets.
''' </summary>
Public Class AdBusStatus

    Private Sub AdBusStatus_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Fills BusStatus straight through its table adapter when the form opens.
        Me.BusStatusTableAdapter.Fill(Me.GeneralDataSet.BusStatus)
    End Sub

    Private Sub CmdAddNewRec_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdAddNewRec.Click
        BusStatusBindingSource.AddNew()
    End Sub

    Private Sub CmdDeleteRec_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdDeleteRec.Click
        ' An empty list exits before the prompt, so RemoveCurrent never runs without a current
        ' row.
        If BusStatusBindingSource.Count = 0 Then Exit Sub
        v_Msg = "Are you sure? Delete this record"
        v_MsgIcon = 2
        p_GetYesNo()
        ' Only "Yes" removes the row. The removal reaches the database only through Save All.
        If v_ans = "Yes" Then
            BusStatusBindingSource.RemoveCurrent()
        End If
    End Sub

    Private Sub CmdSaveAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdSaveAll.Click
        Using t_GLUpdates As New GLUpdates
            t_GLUpdates.ReceiveVars("GetPassword")
            t_GLUpdates.TopLevel = True
            t_GLUpdates.ShowDialog()
        End Using
        Dim t_Pwd As String = f_ReturnValuesC(25, 1)
        ' A mismatch shows the invalid-password message and exits before the save confirmation.
        If Not InputBox("Please enter the Admin Editer Password:", "Editer Security", "") = t_Pwd Then
            v_Msg = "Invalid Password... This process requires a unique password for security reasons... Please contact Administrator for that password..."
            v_MsgIcon = 3
            p_GetOkOnly()
            Exit Sub
        End If

        v_Msg = v_SaveMessage
        v_MsgIcon = 3
        p_GetYesNo()
        If Not v_ans = "Yes" Then Exit Sub

        Try
            ' Validate and EndEdit commit the open cell and row edits before UpdateAll writes
            ' them.
            Me.Validate()
            BusStatusBindingSource.EndEdit()
            Me.TableAdapterManager.UpdateAll(Me.GeneralDataSet)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.OkOnly + MsgBoxStyle.Critical)
        End Try
        ' Runs whether the update succeeded or failed; after a failure it follows the error
        ' message.
        Me.BusStatusTableAdapter.Fill(Me.GeneralDataSet.BusStatus)
    End Sub

    Private Sub CmdCancelEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdCancelEdit.Click
        Me.Close()
    End Sub

End Class
