''' <summary>
''' Users: logon name and password (case-sensitive at logon), display name (c_selname, first three characters
''' = user id), group (first three characters = group id), and the warehouse access string that
''' Warehouse Access edits in WareOptions (one Y/N per warehouse row).
''' </summary>
Public Class UsersForm

    Private Sub UsersForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Logon reads these of every new user: not logged on, all personal defaults on, no warehouse yet,
        ' not active and no changes allowed until ticked.
        Me.SystemDataSet.Users.c_logonColumn.DefaultValue = "N"
        Me.SystemDataSet.Users.c_defaultsColumn.DefaultValue = StrDup(50, "Y")
        Me.SystemDataSet.Users.c_warehouseColumn.DefaultValue = ""
        Me.SystemDataSet.Users.c_activeColumn.DefaultValue = False
        Me.SystemDataSet.Users.c_allowchgColumn.DefaultValue = False
        Me.UsersTableAdapter.Fill(Me.SystemDataSet.Users)
    End Sub
    Private Sub CmdSaveAll_Click(sender As Object, e As EventArgs) Handles CmdSaveAll.Click
        v_Msg = v_SaveMessage
        v_MsgIcon = 3
        p_GetYesNo()
        If v_ans = "Yes" Then
            Try
                Me.Validate()
                Me.UsersBindingSource.EndEdit()
                Me.TableAdapterManager.UpdateAll(Me.SystemDataSet)
            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.Critical)
                v_Msg = "All Session changes may have been lost - You should make sure no other user is working in this process..."
                v_MsgIcon = 3
                p_GetOkOnly()
            End Try
            ' Runs even after a failed update, so the grid shows what the database holds.
            Try
                Me.UsersTableAdapter.Fill(Me.SystemDataSet.Users)
            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.Critical)
            End Try
        End If
    End Sub

    Private Sub CmdCancelEdit_Click(sender As Object, e As EventArgs) Handles CmdCancelEdit.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' WareOptions reads the string from slot 0 and, on Apply, leaves the rebuilt string there.
    ''' </summary>
    Private Sub CmdWareOptions_Click(sender As Object, e As EventArgs) Handles CmdWareOptions.Click
        If Me.UsersBindingSource.Current Is Nothing Then Exit Sub
        Dim dr As DataRow = CType(Me.UsersBindingSource.Current, DataRowView).Row
        Dim vl_cOptions As String = ""
        If Not IsDBNull(dr.Item("c_warehouse")) Then vl_cOptions = dr.Item("c_warehouse")
        Dim vl_cSelName As String = ""
        If Not IsDBNull(dr.Item("c_selname")) Then vl_cSelName = dr.Item("c_selname")
        p_PassValuesC(0, vl_cOptions)
        Using xForm As New WareOptions
            xForm.ReceiveVars(vl_cSelName)
            xForm.TopLevel = True
            xForm.ShowDialog()
        End Using
        dr.Item("c_warehouse") = f_ReturnValuesC(0, 1)
    End Sub
End Class
