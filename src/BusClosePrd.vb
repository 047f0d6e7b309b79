''' <summary>
''' Close Period (BS): moves each active business status period balance into the bucket of the
''' current period, zeroes the period balance and advances the current period of every warehouse.
''' It is the first step of a period close; CloseGL refuses to close until it has run.
''' </summary>
Public Class BusClosePrd

    Private Sub BusClosePrd_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.BusStatusTableAdapter.FillByActive(Me.GeneralDataSet.BusStatus, True)
        Me.WarehouseTableAdapter.Fill(Me.SystemDataSet.Warehouse)
        Me.WarehouseBindingSource.Position = Me.WarehouseBindingSource.Find("c_sysid", "001")
        C_curtprdTextBox.ReadOnly = True
        C_lstcldateTextBox.ReadOnly = True
    End Sub

    Private Sub CmdApply_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdApply.Click
        Dim vl_Period As String = Trim(C_curtprdTextBox.Text)
        v_Msg = "This action will move the Business Status period balances into period " & vl_Period & ", zero the period balances and advance the current period..." & vbCr &
        "Are you sure? Close Business Status Period" : v_MsgIcon = 2 : p_GetYesNo()
        If v_ans = "No" Then Exit Sub

        Using vGLUpdates As New GLUpdates
            vGLUpdates.ReceiveVars("GetPassword")
            vGLUpdates.TopLevel = True
            vGLUpdates.ShowDialog()
        End Using
        If Not InputBox("Please enter the Close Password:", "Close BS Security", "") = f_ReturnValuesC(17, 1) Then
            v_Msg = "Invalid Password... This process requires a unique password for security reasons... Please contact Administrator for that password..." : v_MsgIcon = 3 : p_GetOkOnly() : Exit Sub
        End If

        ' Period "13" has no bucket in BusStatus; its balance is only zeroed.
        Dim vl_Bucket As String = "c_curt" & vl_Period
        For Each x_row As DataRow In Me.GeneralDataSet.BusStatus.Rows
            If Me.GeneralDataSet.BusStatus.Columns.Contains(vl_Bucket) Then
                x_row(vl_Bucket) = x_row("c_periodbal")
            End If
            x_row("c_periodbal") = "0.00"
        Next

        Dim vl_PeriodNo As Integer = 0
        Integer.TryParse(vl_Period, vl_PeriodNo)
        vl_PeriodNo += 1
        ' After period 12 it starts again at 01: CloseGL reads the current period as a month (1 to 12),
        ' and its close of period 12 goes on to the year close, which sets period 01.
        If vl_PeriodNo > 12 Then vl_PeriodNo = 1
        Dim vl_NewPeriod As String = vl_PeriodNo.ToString("00")
        For Each x_row As DataRow In Me.SystemDataSet.Warehouse.Rows
            x_row("c_curtprd") = vl_NewPeriod
        Next

        Try
            Me.Validate()
            BusStatusBindingSource.EndEdit()
            WarehouseBindingSource.EndEdit()
            Me.TableAdapterManager.UpdateAll(Me.GeneralDataSet)
            Me.TableAdapterManager1.UpdateAll(Me.SystemDataSet)
            v_cCurtPrd = vl_NewPeriod
            v_Msg = "Business Status Period " & vl_Period & " Closed... Current Period is now " & vl_NewPeriod
            v_MsgIcon = 3
            p_GetOkOnly()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.OkOnly + MsgBoxStyle.Critical)
        End Try
        Me.BusStatusTableAdapter.FillByActive(Me.GeneralDataSet.BusStatus, True)
        Me.WarehouseTableAdapter.Fill(Me.SystemDataSet.Warehouse)
        Me.WarehouseBindingSource.Position = Me.WarehouseBindingSource.Find("c_sysid", "001")
    End Sub

    Private Sub CmdCancelEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdCancelEdit.Click
        Me.Close()
    End Sub

End Class
