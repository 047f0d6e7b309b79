Imports System
Imports System.String
Imports System.Threading
Imports Microsoft.Reporting.WinForms


''' <summary>
''' Shows order-detail rows that the caller has already filtered as label pages. ReceiveVars must
''' run before the form loads, because Load reads the report type and LoadReport reads the passed
''' DataSet. Load polls a 500 ms timer while background job 1 is running. When that job ends, the
''' tick handler runs CmdReset_SubUpd01 once, and it calls LoadReport. LoadReport copies the rows
''' into the bound Details table, finds the company name in the Warehouse table and sets the report
''' definition and its parameters. If no rows or no warehouse match are found, vp_SkipLoad is set
''' and a message is queued in slot 20, and the form then shows the message and closes.
''' </summary>
Public Class PrintItemLabels
    ''' <summary>
    ''' The first three characters of v_CompNo serve as the warehouse sysid, both for FillBySysID
    ''' and for the row match in LoadReport.
    ''' </summary>
    Dim vp_Warehouse As String = Mid(v_CompNo, 1, 3)
    Dim vp_MainCompName As String = ""
    Dim vp_MainWarehouse As String = ""
    Dim vp_SkipLoad As Boolean = False
    Dim vp_MainTitle As String = "Title"
    Dim vp_SubTitle As String = "SubTitle"
    Dim vp_ReportType As String = ""
    Dim OrdersDataSetClone As DataSet
    Dim vp_Waitcnt As Short = 0
    Dim vp_TimerCounter As Integer = 0
    Dim vp_TimerCall As String = "1"
    Dim vp_TimerOnOff As Boolean = False
    Dim vp_PrtInvNo As String = "No"

    ''' <summary>
    ''' The DataSet reference is stored as given, so the caller's Details table is read later, when
    ''' LoadReport runs.
    ''' </summary>
    Sub ReceiveVars(ByRef cReportType As String, ByRef cDataSet As DataSet,
                    ByRef cPrtInvNo As String)
        vp_ReportType = cReportType
        OrdersDataSetClone = cDataSet
        vp_PrtInvNo = cPrtInvNo
    End Sub
    Private Sub PrintOrders_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        m_PrtVersion.Text = "Default - v1.1"

        Select Case vp_ReportType
            Case "M"
                PrintHeader.Text = "Orders Item Labels"
            Case "I"
                PrintHeader.Text = "Item Number Labels"
        End Select

        ' If the job is already running when the form loads, the form closes at once with the
        ' message instead of waiting.
        If v_cThreadRunning(1) Then

            v_Msg = v_ThreadRunMessage
            v_MsgIcon = 1
            Call p_GetOkOnly()

            Me.Close()

            Return
        End If

        ' At 500 ms per tick, the 7200-tick limit in the tick handler gives about one hour of
        ' waiting.
        Timer1.Interval = 500
        vp_TimerCall = "1"
        vp_TimerCounter = 0
        vp_TimerOnOff = True
        Timer1.Enabled = True

    End Sub

    Private Sub PrintOrder_Shown(sender As Object, e As EventArgs) Handles MyBase.Shown

        C_keyidTextBox.Visible = False
        C_companyTextBox.Visible = False
        C_invnoTextBox.Visible = False
        C_routeTextBox.Visible = False
        C_shipviaTextBox.Visible = False
        C_addressTextBox.Visible = False

    End Sub

    Private Sub CmdReSet_Timer1_Tick(ByVal sender As System.Object, e As System.EventArgs) Handles Timer1.Tick

        ' Ticks that arrive after the work has started only turn the timer off.
        If vp_TimerOnOff = False Then
            Timer1.Enabled = False
            Return
        End If

        vp_TimerCounter = vp_TimerCounter + 1

        If v_cThreadRunning(1) Then

            If vp_TimerCounter > 7200 Then
                Timer1.Enabled = False
                v_Msg = "TimeOut - " & v_ThreadRunMessage
                v_MsgIcon = 1
                Call p_GetOkOnly()

                Me.Close()

                Return
            End If
            Return
        End If

        ' Only "1" starts any work; any other value leaves the timer ticking.
        Select Case vp_TimerCall
            Case "1"
                Call CmdReset_SubUpd01()
        End Select

    End Sub
    Private Sub CmdReset_SubUpd01()

        ' Both are turned off before loading, so the report loads only once.
        vp_TimerOnOff = False
        Timer1.Enabled = False

        '1. Execute Subroutine to update or display...
        Call LoadReport()
        v_WorkProGressBar.Hide()

        ' Both failure paths in LoadReport set slot 20 to "1", so the message queued in v_Msg is
        ' shown before the form closes.
        If vp_SkipLoad Then
            If f_ReturnValuesC(20, 1) = "1" Then
                v_MsgIcon = 3
                Call p_GetOkOnly()
            End If
            Me.Close()
            Return
        End If


        ReportViewer1.RefreshReport()

    End Sub

    Private Sub LoadReport()

        vp_MainTitle = PrintHeader.Text
        Call p_ProGressBar(True, "Finalizing Report - Sorting Final Report Data...", 2)

        'This merges actual data from user-filtered table to the report table
        OrdersDataSet.Details.Clear()
        ' Clearing first stops rows from an earlier load from being mixed in; the merge fills the
        ' table behind DetailsBindingSource, which feeds the report.
        OrdersDataSet.Details.Merge(OrdersDataSetClone.Tables("Details"))

        ' Resetting the flag here stops a stale "1" from showing an old message.
        Call p_PassValuesC(20, "0")

        Dim vp_NoRecords As Boolean = True
        Dim vp_RcdCnt As Int16 = 0

        vp_RcdCnt = DetailsBindingSource.Count
        Call p_ProGressBar(False, "Finalizing Report for display... Record Cnt: " & vp_RcdCnt.ToString("N0"), 0)

        If vp_RcdCnt > 0 Then
            vp_NoRecords = False
        End If

        If vp_NoRecords Then
            v_Msg = "(A) No Orders found to report for Criteria given..."
            Call p_PassValuesC(20, "1")

            vp_SkipLoad = True
            Return
        End If

        Me.WarehouseTableAdapter.FillBySysID(Me.SystemDataSet.Warehouse, vp_Warehouse)

        vp_NoRecords = True
        Dim row As Object
        ' Only the first row whose c_sysid matches is used.
        For Each row In Me.SystemDataSet.Warehouse.Rows
            If row.c_sysid = vp_Warehouse Then
                vp_NoRecords = False
                vp_MainCompName = Strings.Trim(row.c_addr1)
                vp_MainWarehouse = Strings.Trim(row.c_selname)
                Exit For
            End If
        Next

        If vp_NoRecords Then

            v_Msg = "Warehouse Code - " & vp_Warehouse & " NOT Found... please contact System Administrator..."
            vp_SkipLoad = True
            Call p_PassValuesC(20, "1")
            Return
        End If

        vp_NoRecords = True

        ' Any other report type leaves the empty resource name set by the designer.
        Select Case vp_ReportType
            Case "M"
                ReportViewer1.LocalReport.ReportEmbeddedResource = "EvmeRel.ItemLabels.rdlc"
            Case "I"
                ReportViewer1.LocalReport.ReportEmbeddedResource = "EvmeRel.ItemLabels.rdlc"
        End Select

        Dim reportParameters As New List(Of ReportParameter)()
        reportParameters.Add(New ReportParameter("MainCompName", vp_MainCompName))
        reportParameters.Add(New ReportParameter("PrtInvNo", vp_PrtInvNo))
        ' The parameters are set after the resource is chosen, because they belong to that report
        ' definition.
        Me.ReportViewer1.LocalReport.SetParameters(reportParameters)

        ReportViewer1.LocalReport.DisplayName = vp_MainTitle

    End Sub

End Class
