''' <summary>
''' User groups and their option string (one Y/N per menu option, read at logon into v_UsersOptions);
''' Menu Options edits the current group's string in MnuOptions.
''' </summary>
Public Class UserGroup

    Private Sub UserGroup_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' A new group starts with every option off; Menu Options turns them on.
        Me.SystemDataSet.UserGroups.c_optionsColumn.DefaultValue = StrDup(250, "N")
        Me.UserGroupsTableAdapter.Fill(Me.SystemDataSet.UserGroups)
    End Sub
    Private Sub CmdSaveAll_Click(sender As Object, e As EventArgs) Handles CmdSaveAll.Click
        v_Msg = v_SaveMessage
        v_MsgIcon = 3
        p_GetYesNo()
        If v_ans = "Yes" Then
            Try
                Me.Validate()
                Me.UserGroupsBindingSource.EndEdit()
                Me.TableAdapterManager.UpdateAll(Me.SystemDataSet)
            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.Critical)
                v_Msg = "All Session changes may have been lost - You should make sure no other user is working in this process..."
                v_MsgIcon = 3
                p_GetOkOnly()
            End Try
            ' Runs even after a failed update, so the grid shows what the database holds.
            Try
                Me.UserGroupsTableAdapter.Fill(Me.SystemDataSet.UserGroups)
            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.Critical)
            End Try
        End If
    End Sub

    Private Sub CmdCancelEdit_Click(sender As Object, e As EventArgs) Handles CmdCancelEdit.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' MnuOptions reads the string from slot 0 and, on Apply, leaves the rebuilt string there; Cancel
    ''' leaves slot 0 as it was handed over.
    ''' </summary>
    Private Sub CmdMenuOptions_Click(sender As Object, e As EventArgs) Handles CmdMenuOptions.Click
        If Me.UserGroupsBindingSource.Current Is Nothing Then Exit Sub
        Dim dr As DataRow = CType(Me.UserGroupsBindingSource.Current, DataRowView).Row
        Dim vl_cOptions As String = ""
        If Not IsDBNull(dr.Item("c_options")) Then vl_cOptions = dr.Item("c_options")
        Dim vl_cSelName As String = ""
        If Not IsDBNull(dr.Item("c_usergroupid")) Then vl_cSelName = dr.Item("c_usergroupid")
        p_PassValuesC(0, vl_cOptions)
        Using xForm As New MnuOptions
            xForm.ReceiveVars(vl_cSelName)
            xForm.TopLevel = True
            xForm.ShowDialog()
        End Using
        dr.Item("c_options") = f_ReturnValuesC(0, 1)
    End Sub
End Class
