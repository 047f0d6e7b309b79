''' <summary>
''' Remote work in process: lists the open lines of this warehouse, and the lines shipped from it for other warehouses, not yet done (order and kit lines in one read-only grid), and
''' prints the ship-to load sheet (F) or ship-to manifest (S) through PrintWIP for the chosen sort, search prefix, order types and ship
''' dates. The window uses open-window slot 6, freed when it closes.
''' </summary>
Public Class RemoteWIP

    Private Sub RemoteWIP_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        m_FromDateTimePicker.Value = Date.Today.AddMonths(-1)
        m_ToDateTimePicker.Value = Date.Today.AddMonths(1)
        Try
            Dim lc_KitPattern As String = Mid(v_CompNo, 1, 3) & "," & New String("%"c, 61)
            Me.DetailsTableAdapter.FillByWIP2(Me.OrdersDataSet.Details, Mid(v_CompNo, 1, 3), False, False, lc_KitPattern)
            Me.DetailKitTableAdapter.FillByWIP2(Me.OrdersDataSet.DetailKit, Mid(v_CompNo, 1, 3), False, False, lc_KitPattern)
            Me.OrdersDataSet.Details.Merge(Me.OrdersDataSet.DetailKit)
            Me.DetailsBindingSource.Sort = "c_invno"
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

    Private Sub CmdPrint_Click(sender As Object, e As EventArgs) Handles CmdPrint.Click
        Dim cReportType As String = "F"
        If m_ShipToManifestRadio.Checked Then cReportType = "S"
        Dim cSortKey As String = m_SortByComboBox.Text
        Dim cFilterKey As String = m_FilterTextBox.Text
        Dim cTypeOrder As String = m_TypeOrderComboBox.Text
        Dim cFromDate As Date = m_FromDateTimePicker.Value
        Dim cToDate As Date = m_ToDateTimePicker.Value
        Dim cRouteChk As String = "B"   ' B: lines with a route and without
        Dim cKeyID As String = ""
        Using PrintForm As New PrintWIP
            PrintForm.ReceiveVars(cReportType, cSortKey, cFilterKey, cTypeOrder, cFromDate, cToDate, cRouteChk, cKeyID)
            PrintForm.TopLevel = True
            PrintForm.ShowDialog()
        End Using
    End Sub

    Private Sub CmdCancelEdit_Click(sender As Object, e As EventArgs) Handles CmdCancelEdit.Click
        Me.Close()
    End Sub

    Private Sub All_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        v_OpenFormsL(6) = False
    End Sub
End Class
