Imports Microsoft.Reporting.WinForms
Public Class PrintAddrLabels
    ''' <summary>
    ''' Warehouse code used for the Warehouse lookup in LoadReport: the first three characters of
    ''' v_CompNo.
    ''' </summary>
    Dim vp_Warehouse As String = Mid(v_CompNo, 1, 3)
    Dim vp_MainCompName As String = ""
    Dim vp_MainWarehouse As String = ""
    Dim vp_SkipLoad As Boolean = False
    Dim vp_MainTitle As String = "Title"
    Dim vp_SubTitle As String = "SubTitle"
    Dim vp_ReportType As String = ""
    ''' <summary>
    ''' Holds the caller's DataSet object as passed, not a copy; only its "Billing" table is read,
    ''' in LoadReport.
    ''' </summary>
    Dim CustDataSetClone As DataSet
    ''' <summary>
    ''' Must be called before the form is shown, because the Load handler and LoadReport read the
    ''' stored report type and DataSet.
    ''' </summary>
    Public Sub ReceiveVars(ByRef cReportType As String, ByRef cDataSet As DataSet, ByRef cPrtInvNo As String)
        vp_ReportType = cReportType
        CustDataSetClone = cDataSet
        vp_PrtInvNo = cPrtInvNo
    End Sub
    Private Sub PrintOrders_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        m_PrtVersion.Text = "Default - v1.0"
        ' Only type "C" sets a header; any other type leaves the designer text "Label1", which
        ' LoadReport later uses as the report title.
        Select Case vp_ReportType
            Case "C"
                PrintHeader.Text = "Address Labels"
            Case Else

        End Select
        ' If background thread 1 is already running, the form reports v_ThreadRunMessage and
        ' closes without arming the timer.
        If v_cThreadRunning(1) Then
            v_Msg = v_ThreadRunMessage
            v_MsgIcon = 1
            p_GetOkOnly()
            Me.Close()
            Exit Sub
        End If
        ' Report loading is deferred to Timer1 so the form can finish loading first; vp_TimerCall
        ' "1" selects CmdReset_SubUpd01 on the first usable tick.
        Timer1.Interval = 500
        vp_TimerCall = "1"
        vp_TimerCounter = 0
        vp_TimerOnOff = True
        Timer1.Enabled = True
    End Sub

    Private Sub PrintOrder_Shown(sender As Object, e As EventArgs) Handles MyBase.Shown
    End Sub
    ''' <summary>
    ''' Shared state for the timer: vp_TimerOnOff gates every tick, vp_TimerCounter counts ticks
    ''' while waiting, vp_TimerCall picks the step to run.
    ''' </summary>
    Dim vp_Waitcnt As Int16 = 0
    Dim vp_TimerCounter As Integer = 0
    Dim vp_TimerCall As String = "1"
    Dim vp_TimerOnOff As Boolean = False
    Dim vp_PrtInvNo As String = "No"
    ''' <summary>
    ''' While thread 1 runs, each tick only counts; at 500 ms per tick, 7200 ticks is one hour
    ''' before the timeout message closes the form.
    ''' </summary>
    Private Sub CmdReSet_Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        If vp_TimerOnOff = False Then
            Timer1.Enabled = False
            Exit Sub
        End If
        vp_TimerCounter = vp_TimerCounter + 1
        If v_cThreadRunning(1) Then
            If vp_TimerCounter > 7200 Then
                Timer1.Enabled = False
                v_Msg = "TimeOut - " & v_ThreadRunMessage
                v_MsgIcon = 1
                p_GetOkOnly()
                Me.Close()
            End If
            Exit Sub
        End If
        Select Case vp_TimerCall
            Case "1"
                CmdReset_SubUpd01()
        End Select
    End Sub
    Private Sub CmdReset_SubUpd01()
        ' The timer is switched off before LoadReport so a later tick cannot start a second load.
        vp_TimerOnOff = False
        Timer1.Enabled = False
        LoadReport()
        v_WorkProGressBar.Hide()
        ' vp_SkipLoad is set by LoadReport when there is nothing to print; value "1" in slot 20
        ' means v_Msg holds a message to show first.
        If vp_SkipLoad Then
            If f_ReturnValuesC(20, 1) = "1" Then
                v_MsgIcon = 3
                p_GetOkOnly()
            End If
            Me.Close()
            Exit Sub
        End If
        Me.ReportViewer1.RefreshReport()
    End Sub
    ''' <summary>
    ''' Copies the caller's billing rows in, checks the warehouse, writes the city line into each
    ''' row's address lines, then picks the report definition and title.
    ''' </summary>
    Private Sub LoadReport()
        Dim vp_Found As Boolean
        vp_MainTitle = PrintHeader.Text
        p_ProGressBar(True, "Finalizing Report - Sorting Final Report Data...", 2)
        'Fill in the Billing table records only
        Me.CustomerDataSet.Billing.Clear()
        ' Clear then Merge puts the caller's Billing rows into the form's CustomerDataSet, which
        ' the viewer reads through BillingBindingSource.
        Me.CustomerDataSet.Billing.Merge(CustDataSetClone.Tables("Billing"))

        ' Slot 20 starts at "0" and becomes "1" on each early exit, which CmdReset_SubUpd01 reads
        ' to decide whether to show v_Msg.
        p_PassValuesC(20, "0")
        ' vp_Found works in reverse here: True means nothing was found yet and the report is
        ' skipped.
        vp_Found = True
        Dim vp_Count As Integer = 0
        vp_Count = Me.BillingBindingSource.Count
        p_ProGressBar(False, "Finalizing Report for display... Record Cnt: " & vp_Count.ToString("N0"), 0)
        If vp_Count > 0 Then vp_Found = False
        If vp_Found Then
            v_Msg = "(A) No Orders found to report for Criteria given..."
            p_PassValuesC(20, "1")
            vp_SkipLoad = True
            Exit Sub
        End If
        ' The fill is already filtered by sysid; the loop still compares c_sysid and takes the
        ' first match, keeping its trimmed c_addr1 and c_selname.
        Me.WarehouseTableAdapter.FillBySysID(Me.SystemDataSet.Warehouse, vp_Warehouse)
        vp_Found = True
        For Each xArray As Object In Me.SystemDataSet.Warehouse.Rows
            If xArray.c_sysid = vp_Warehouse Then
                vp_Found = False
                vp_MainCompName = Trim(xArray.c_addr1)
                vp_MainWarehouse = Trim(xArray.c_selname)
                Exit For
            End If
        Next
        If vp_Found Then
            v_Msg = "Warehouse Code - " & vp_Warehouse & " NOT Found... please contact System Administrator..."
            vp_SkipLoad = True
            p_PassValuesC(20, "1")
            Exit Sub
        End If

        vp_Found = True
        Dim vp_CountryA As Boolean = True
        ' A value of "ZNULL" marks an empty address line; the city line goes into the first empty
        ' one of c_addr2 and c_addr3, else overwrites c_addr4, and lines after it are marked
        ' "ZNULL".
        For Each xArray As Object In Me.CustomerDataSet.Billing.Rows
            vp_CountryA = True
            ' The While body runs once, since vp_CountryA is cleared at its start; Exit While ends
            ' the row, and Continue For skips a row left unchanged.
            While vp_CountryA
                vp_CountryA = False
                Select Case v_cCountry
                    Case "United States"
                        If Trim(xArray.c_zip) = "ZNULL" Then Continue For
                        If Trim(xArray.c_addr2) = "ZNULL" Then
                            ' With city "Northton", state "ZZ" and zip "11111", c_addr2 becomes
                            ' "Northton, ZZ 11111" and c_addr3 and c_addr4 become "ZNULL".
                            xArray.c_addr2 = Trim(xArray.c_city) & ", " & Mid(xArray.c_state, 1, 2) & " " & xArray.c_zip
                            xArray.c_addr3 = "ZNULL"
                            xArray.c_addr4 = "ZNULL"
                            Exit While
                        End If
                        If Trim(xArray.c_addr3) = "ZNULL" Then
                            xArray.c_addr3 = Trim(xArray.c_city) & ", " & Mid(xArray.c_state, 1, 2) & " " & xArray.c_zip
                            xArray.c_addr4 = "ZNULL"
                            Exit While
                        End If
                        xArray.c_addr4 = Trim(xArray.c_city) & ", " & Mid(xArray.c_state, 1, 2) & " " & xArray.c_zip
                        Exit While
                    Case "Canada"
                        If Trim(xArray.c_zip) = "ZNULL" Then Continue For
                        If Trim(xArray.c_addr2) = "ZNULL" Then
                            ' Same as the United States layout but without the comma after the
                            ' city.
                            xArray.c_addr2 = Trim(xArray.c_city) & " " & Mid(xArray.c_state, 1, 2) & " " & xArray.c_zip
                            xArray.c_addr3 = "ZNULL"
                            xArray.c_addr4 = "ZNULL"
                            Exit While
                        End If
                        If Trim(xArray.c_addr3) = "ZNULL" Then
                            xArray.c_addr3 = Trim(xArray.c_city) & " " & Mid(xArray.c_state, 1, 2) & " " & xArray.c_zip
                            xArray.c_addr4 = "ZNULL"
                            Exit While
                        End If
                        xArray.c_addr4 = Trim(xArray.c_city) & " " & Mid(xArray.c_state, 1, 2) & " " & xArray.c_zip
                        Exit While
                    Case "Australia"
                        If Trim(xArray.c_zip) = "ZNULL" Then Continue For
                        Dim tAString As String
                        ' Three letters of the state are kept, but a state starting "SA", "NT" or
                        ' "WA" keeps two, so "SA Region" gives "SA" while "Victoria" gives "Vic".
                        tAString = Mid(xArray.c_state, 1, 3)
                        If Mid(xArray.c_state, 1, 2) = "SA" Then tAString = "SA"
                        If Mid(xArray.c_state, 1, 2) = "NT" Then tAString = "NT"
                        If Mid(xArray.c_state, 1, 2) = "WA" Then tAString = "WA"
                        If Trim(xArray.c_addr2) = "ZNULL" Then
                            xArray.c_addr2 = Trim(xArray.c_city) & " " & Trim(tAString) & " " & xArray.c_zip
                            xArray.c_addr3 = "ZNULL"
                            xArray.c_addr4 = "ZNULL"
                            Exit While
                        End If
                        If Trim(xArray.c_addr3) = "ZNULL" Then
                            xArray.c_addr3 = Trim(xArray.c_city) & " " & Trim(tAString) & " " & xArray.c_zip
                            xArray.c_addr4 = "ZNULL"
                            Exit While
                        End If
                        xArray.c_addr4 = Trim(xArray.c_city) & " " & Trim(tAString) & " " & xArray.c_zip
                        Exit While
                    Case "United Kingdom"
                        ' The full trimmed state is used; a row whose zip is "ZNULL" falls out of
                        ' the Select with its address lines unchanged.
                        If Trim(xArray.c_zip) <> "ZNULL" Then
                            If Trim(xArray.c_addr2) = "ZNULL" Then
                                xArray.c_addr2 = Trim(xArray.c_city) & " " & Trim(xArray.c_state) & " " & xArray.c_zip
                                xArray.c_addr3 = "ZNULL"
                                xArray.c_addr4 = "ZNULL"
                                Exit While
                            End If
                            If Trim(xArray.c_addr3) = "ZNULL" Then
                                xArray.c_addr3 = Trim(xArray.c_city) & " " & Trim(xArray.c_state) & " " & xArray.c_zip
                                xArray.c_addr4 = "ZNULL"
                                Exit While
                            End If
                            xArray.c_addr4 = Trim(xArray.c_city) & " " & Trim(xArray.c_state) & " " & xArray.c_zip
                            Exit While
                        End If
                    ' For any other configured country no row is changed.
                    Case Else : Continue For
                End Select
            End While
        Next

        ' Only type "C" picks an embedded report; otherwise the designer's empty
        ' ReportEmbeddedResource stays in place.
        Select Case vp_ReportType
            Case "C"
                ReportViewer1.LocalReport.ReportEmbeddedResource = "EvmeRel.LabBilling.rdlc"
        End Select
        ReportViewer1.LocalReport.DisplayName = vp_MainTitle
    End Sub
End Class
