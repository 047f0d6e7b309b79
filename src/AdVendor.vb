''' <summary>
''' Edits the Vendor table of InventoryDataSet in bound controls, filling it directly with
''' VendorTableAdapter on load and after each save. Save All runs the GLUpdates GetPassword dialog,
''' checks the typed password against slot 25, asks for confirmation, commits pending edits and
''' writes all changes with TableAdapterManager. Added and deleted rows reach the database only on
''' Save All.
''' </summary>
Public Class AdVendor

    Private Sub AdVendor_Load(sender As Object, e As EventArgs) Handles Me.Load
        TrdLoadTables()
    End Sub

    Private Sub CmdSaveAll_Click(sender As Object, e As EventArgs) Handles CmdSaveAll.Click
        Using dialog As New GLUpdates
            dialog.ReceiveVars("GetPassword")
            dialog.TopLevel = True
            dialog.ShowDialog()
        End Using

        ' Read once the GetPassword dialog has closed, so that dialog must run first.
        Dim v_Password As String = f_ReturnValuesC(25, 1)
        Dim myValue As String = InputBox("Please enter the Admin Editer Password:", "Editer Security", "")

        If myValue = v_Password Then
            v_Msg = v_SaveMessage
            v_MsgIcon = 3
            p_GetYesNo()
            If v_ans = "Yes" Then
                Try
                    Validate()
                    ' EndEdit commits the row being edited so UpdateAll includes it.
                    VendorBindingSource.EndEdit()
                    p_ProGressBar(True, "Updating Vendor File...", 2)
                    TableAdapterManager.UpdateAll(InventoryDataSet)
                    v_WorkProGressBar.Hide()
                Catch ex As Exception
                    v_WorkProGressBar.Hide()
                    MsgBox(ex.Message, MsgBoxStyle.Critical)
                    Exit Sub
                End Try
                ' Reached only when UpdateAll succeeded; on failure the edits stay on screen.
                TrdLoadTables()
            End If
        Else
            v_Msg = "Invalid Password... This process requires a unique password for security reasons... Please contact Administrator for that password..."
            v_MsgIcon = 3
            p_GetOkOnly()
        End If
    End Sub

    Private Sub CmdAddNewRec_Click(sender As Object, e As EventArgs) Handles CmdAddNewRec.Click
        VendorBindingSource.AddNew()
    End Sub

    Private Sub CmdDeleteRec_Click(sender As Object, e As EventArgs) Handles CmdDeleteRec.Click
        v_Msg = "Are you sure? " & "Delete this record"
        v_MsgIcon = 2
        p_GetYesNo()
        ' Only an explicit No cancels.
        If v_ans = "No" Then
            Exit Sub
        End If
        Try
            ' The database delete happens on Save All; an empty list makes this throw, which is
            ' reported.
            VendorBindingSource.RemoveCurrent()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

    Private Sub TrdLoadTables()
        ' Cleared first so the table holds only freshly read rows.
        Me.InventoryDataSet.Vendor.Clear()
        Try
            ' A failed fill is only reported, leaving the form open with an empty table.
            Me.VendorTableAdapter.Fill(Me.InventoryDataSet.Vendor)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub
End Class
