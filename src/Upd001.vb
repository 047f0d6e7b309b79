Public Class Upd001
    ''' <summary>
    ''' Shared result flag between the two update steps and Load: it decides whether the Warehouse
    ''' step runs and whether Apply is enabled.
    ''' </summary>
    Dim vp_GoodUpdate As Boolean = False
    Dim vp_UpdNo As String = "0"       ' Latest Update No
    ''' <summary>
    ''' Both steps change only the in-memory dataset; nothing reaches the database until Apply. Both
    ''' buttons stay disabled while the steps run, and Apply is enabled only when both succeed.
    ''' </summary>
    Private Sub Base_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        vp_UpdNo = "1"
        mUpdateNo.Text = "Installer ID: " & vp_UpdNo
        FormHeader.Text = "LookUp2 Table (Zero Out Periods)"
        mWorkingHeader.Text = "Updating LookUp2 Table... Please Wait...."
        CmdApply.Enabled = False
        CmdCancel.Enabled = False
        Call SubUpdLookUp2()
        If vp_GoodUpdate = True Then
            Call SubUpdWarehouse()
        End If
        If vp_GoodUpdate = True Then
            mWorkingHeader.Text = "Installer has completed..."
            CmdApply.Enabled = True
            CmdCancel.Enabled = True
            CmdApply.Focus()
        Else
            mWorkingHeader.Text = "Problem trying to update.. Call ElmeTra Software..."
            CmdCancel.Enabled = True
        End If
    End Sub
    Private Sub SubUpdLookUp2()
        Dim vTab1 As DataTable
        Try
            ' ClearBeforeFill is True, so the LookUp2 table is replaced by this query's rows each
            ' time.
            Call LookUp2TableAdapter.FillByNotStates(SystemDataSet.LookUp2, "3")
            vTab1 = SystemDataSet.LookUp2
            Dim v5 As Object
            ' Rows are reached through a late-bound Object, so each column name is resolved only
            ' at run time; an error is caught below.
            For Each v5 In vTab1.Rows
                v5.c_last01 = "0.00"
                v5.c_last02 = "0.00"
                v5.c_last03 = "0.00"
                v5.c_last04 = "0.00"
                v5.c_last05 = "0.00"
                v5.c_last06 = "0.00"
                v5.c_last07 = "0.00"
                v5.c_last08 = "0.00"
                v5.c_last09 = "0.00"
                v5.c_last10 = "0.00"
                v5.c_last11 = "0.00"
                v5.c_last12 = "0.00"

                v5.c_curt01 = "0.00"
                v5.c_curt02 = "0.00"
                v5.c_curt03 = "0.00"
                v5.c_curt04 = "0.00"
                v5.c_curt05 = "0.00"
                v5.c_curt06 = "0.00"
                v5.c_curt07 = "0.00"
                v5.c_curt08 = "0.00"
                v5.c_curt09 = "0.00"
                v5.c_curt10 = "0.00"
                v5.c_curt11 = "0.00"
                v5.c_curt12 = "0.00"
                v5.c_curt13 = "0.00"
                ' The flag is set only inside the loop, so an empty result leaves it False, which
                ' skips the Warehouse step and keeps Apply disabled.
                vp_GoodUpdate = True
            Next
        Catch ex As Exception
            MsgBox(ex.Message, CType(MsgBoxStyle.OkOnly + MsgBoxStyle.Critical, MsgBoxStyle))
            vp_GoodUpdate = False
        End Try
    End Sub
    Private Sub SubUpdWarehouse()
        ' Reset so that success depends only on finding the row whose c_sysid is "001".
        vp_GoodUpdate = False
        Dim vTab1 As DataTable
        Try
            Call WarehouseTableAdapter.FillBySysID(SystemDataSet.Warehouse, "001")
            vTab1 = SystemDataSet.Warehouse
            Dim v5 As Object
            For Each v5 In vTab1.Rows
                If v5.c_sysid = "001" Then
                    ' The shared counter is raised during Load, before the user picks Apply or
                    ' Cancel.
                    DeclareSystemVar.v_cUpdVersion = DeclareSystemVar.v_cUpdVersion + 1
                    ' N0 gives a whole number with group separators, so 4 becomes "4" and 1234
                    ' becomes "1,234" under a comma-grouping culture.
                    v5.c_installid = DeclareSystemVar.v_cUpdVersion.ToString("N0")
                    vp_GoodUpdate = True
                    Exit For
                End If
            Next
        Catch ex As Exception
            MsgBox(ex.Message, CType(MsgBoxStyle.OkOnly + MsgBoxStyle.Critical, MsgBoxStyle))
            vp_GoodUpdate = False
        End Try
    End Sub
    Private Sub CmdApply_Click(sender As Object, e As EventArgs) Handles CmdApply.Click
        Me.Validate()
        Me.WarehouseBindingSource.EndEdit()
        Me.LookUp2BindingSource.EndEdit()
        ' Writes both the LookUp2 and Warehouse changes, because the manager holds both adapters.
        Try
            Me.TableAdapterManager.UpdateAll(Me.SystemDataSet)
        Catch ex As Exception
            MsgBox(ex.Message, CType(MsgBoxStyle.OkOnly + MsgBoxStyle.Critical, MsgBoxStyle))
            Exit Sub
        End Try
        Me.Close()
    End Sub
    Private Sub CmdCancel_Click(sender As Object, e As EventArgs) Handles CmdCancel.Click
        ' Closes without UpdateAll, so the row edits are never saved.
        Me.Close()
    End Sub
End Class
