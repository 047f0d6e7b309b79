''' <summary>
''' Form Letters Setup: the merge fields the form letters offer, SelOptions rows of type "12" at
''' level 2 (PrtFormLetter replaces {c_option} in a letter with that column of the customer's
''' row). A grid on those rows saved through the TableAdapterManager.
''' </summary>
Public Class RptSetUp
    Private Sub RptSetUp_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Me.SelOptionsTableAdapter.FillByTypeID(Me.SystemDataSet.SelOptions, "12")
        AddHandler Me.SystemDataSet.SelOptions.TableNewRow, AddressOf SelOptions_TableNewRow
    End Sub
    ''' <summary>
    ''' A new row (Add) takes the next free code and the key, type and level the
    ''' letters look for.
    ''' </summary>
    Private Sub SelOptions_TableNewRow(sender As Object, e As DataTableNewRowEventArgs)
        Dim nCode As Integer = 0
        For Each row As DataRow In Me.SystemDataSet.SelOptions.Rows
            If row.RowState <> DataRowState.Deleted Then
                If Val(row.Item("c_codeid").ToString) > nCode Then nCode = Val(row.Item("c_codeid").ToString)
            End If
        Next
        Dim cCode As String = Format(nCode + 1, "000")
        e.Row.Item("c_codeid") = cCode
        e.Row.Item("c_keyid") = "12" & cCode
        e.Row.Item("c_typeid") = "12"
        e.Row.Item("c_level") = "2"
        e.Row.Item("c_active") = True
    End Sub
    ''' <summary>
    ''' Adds the new row to the table at once and makes it the grid's current row for editing.
    ''' </summary>
    Private Sub CmdAddNewRec_Click(sender As Object, e As EventArgs) Handles CmdAddNewRec.Click
        Dim row As DataRow = Me.SystemDataSet.SelOptions.NewRow()
        Me.SystemDataSet.SelOptions.Rows.Add(row)
        Me.SelOptionsBindingSource.Position = Me.SelOptionsBindingSource.Find("c_keyid", row.Item("c_keyid"))
    End Sub
    Private Sub CmdSaveAll_Click(sender As Object, e As EventArgs) Handles CmdSaveAll.Click
        v_Msg = v_SaveMessage
        v_MsgIcon = 3
        Main.p_GetYesNo()
        If v_ans = "Yes" Then
        Else
            Exit Sub
        End If

        Try
            Me.Validate()
            Me.SelOptionsBindingSource.EndEdit()
            Me.TableAdapterManager.UpdateAll(Me.SystemDataSet)

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
            v_Msg = "All Session changes may have been lost - You should make sure no other user is working in this process..."
            v_MsgIcon = 3
            Main.p_GetOkOnly()
        End Try

        Try
            Me.SelOptionsTableAdapter.FillByTypeID(Me.SystemDataSet.SelOptions, "12")

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try

    End Sub

    Private Sub CmdCancelEdit_Click(sender As System.Object, e As System.EventArgs) Handles CmdCancelEdit.Click
        Me.Close()
    End Sub
End Class
