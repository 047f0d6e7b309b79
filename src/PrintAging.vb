Imports Microsoft.Reporting.WinForms
Imports System.IO

''' <summary>
''' Report form that turns the values given to ReceiveVars into one of five local reports. Load
''' picks a header and asks LoadDataThreadRpt1 to fill the needed tables on a worker thread. Timer1
''' then polls the shared v_cThreadRunning(1) flag once a second. Once the loader's callbacks have
''' merged the data and cleared that flag, the timer runs LoadReport, LoadReport2 or LoadReport3.
''' Those pick the RDLC, pass the warehouse header as parameters and refresh the viewer. In
''' automatic mode TimerAutoMate then writes a PDF and closes the form.
''' </summary>
Public Class PrintAging
    ''' <summary>
    ''' Text for the report's "OrderNum" parameter. It holds "OFF" by default, or the "from To to"
    ''' date range when the first filter-key character is "Y".
    ''' </summary>
    Dim vp_OrderNo As String = ""
    ''' <summary>
    ''' Key of the Warehouse row whose address, phones, messages and style head every report. It is
    ''' the first three characters of v_CompNo, so a company number "012A" gives "012". A shorter
    ''' company number is taken whole.
    ''' </summary>
    Dim vp_Warehouse As String = Mid(DeclareSystemVar.v_CompNo, 1, 3)   'For now, we pass the Company or Warehouse here...

    ''' <summary>
    ''' Set from c_addr1 of the matched warehouse row and sent as "MainCompName"; it keeps its value
    ''' from the last build if a later build finds no row.
    ''' </summary>
    Dim vp_MainCompName As String = ""
    ''' <summary>
    ''' Set from c_selname of the matched warehouse row and sent as "MainWarehouse" for the aging
    ''' and ledger reports.
    ''' </summary>
    Dim vp_MainWarehouse As String = ""
    ''' <summary>
    ''' Statement layout name read from c_rtstyle. LoadReport compares it with the exact strings
    ''' "Style I" to "Style IV", so any other spelling or spacing assigns no statement RDLC there.
    ''' </summary>
    Dim vp_Style As String = "Style I"

    ''' <summary>
    ''' Set by a LoadReport method when it stops early: no rows, no warehouse row, or slot 20
    ''' already flagged. The CmdReset methods then show v_Msg if slot 20 holds "1" and close the
    ''' form instead of showing the report.
    ''' </summary>
    Dim vp_SkipLoad As Boolean = False
    ''' <summary>
    ''' Overwritten from PrintHeader.Text at the start of each LoadReport method, so the report
    ''' title and the viewer's DisplayName follow the header chosen in Load.
    ''' </summary>
    Dim vp_MainTitle As String = "Title"
    ''' <summary>
    ''' Only the aging report uses it, as "WH = &lt;KeyID&gt;  Terr = &lt;TerrCode&gt;  CustNo =
    ''' &lt;CustNo&gt;". The parameter is not sent at all when the filter key is empty.
    ''' </summary>
    Dim vp_SubTitle As String = "SubTitle"
    Dim vp_SortKey As String = ""
    ''' <summary>
    ''' Positional flag string from the caller. Character 1 "Y" shows the date range and "N" drops
    ''' the date test in SetFilter. Character 4 "N" and character 7 "Y" let LoadReport3 drop
    ''' customers. Mid past the end of the string returns "", so a short key simply leaves those
    ''' checks off.
    ''' </summary>
    Dim vp_FilterKey As String = ""
    Dim vp_TerrCode As String = ""
    ''' <summary>
    ''' Defaults to the current date only until ReceiveVars overwrites it; the from and to dates
    ''' feed SetFilter and the "from To to" range text.
    ''' </summary>
    Dim vp_FromDate As Date = Date.Now()
    Dim vp_ToDate As Date = Date.Now()
    Dim vp_PaymentDate As Date = Date.Now()
    ''' <summary>
    ''' Single letter that drives the form. "A" is aging, "S" statement, "I" invoice ledger, "P"
    ''' period sales and "W" balance-forward statement. Any other value matches no header, no table
    ''' load and no RDLC.
    ''' </summary>
    Dim vp_ReportType As String = ""
    ''' <summary>
    ''' Customer used for the Billing fill in LoadReport2 and for the PDF file name
    ''' Statement_&lt;CustNo&gt;.pdf in automatic mode.
    ''' </summary>
    Dim vp_CustNo As String = ""
    Dim vp_KeyID As String = ""
    Dim vp_SentItemKeyID As String = ""
    Dim vp_AuxReportType As String = "X"
    ''' <summary>
    ''' Schema-only copy of OrdersDataSet used by LoadReport as a staging area. Rows are imported
    ''' into it in sorted order, then merged back after the live Invoice table is cleared.
    ''' </summary>
    Dim OrdersDataSetClone As DataSet
    ''' <summary>
    ''' Same staging role for the PrdBalFwd table in LoadReport3. Its PrdBalFwd table is cleared
    ''' after every use so the next import starts empty.
    ''' </summary>
    Dim CustomerDataSetClone As DataSet

    ''' <summary>
    ''' When True, LoadReport and LoadReport3 start TimerAutoMate after refreshing, so the report is
    ''' saved as a PDF with no user action. LoadReport2 never starts it.
    ''' </summary>
    Dim vp_IsAutoMate As Boolean = False
    ''' <summary>
    ''' Read by TimerAutoMate_Tick; True makes the next tick switch that timer off without saving
    ''' anything.
    ''' </summary>
    Dim vp_TimerIsOff As Boolean = True
    Dim vp_Waitcnt As Short = 0

    ''' <summary>
    ''' Tick counter shared by both timers. Timer1 uses it to count seconds spent waiting for the
    ''' loader. It is reset to 0 before TimerAutoMate reuses it to count half-second ticks. The two
    ''' uses never overlap, because Timer1 is disabled before any LoadReport method can start
    ''' TimerAutoMate.
    ''' </summary>
    Dim vp_TimerCounter As Integer = 0
    ''' <summary>
    ''' Chooses which builder Timer1 runs: "1" runs LoadReport for A, S and I, "2" runs LoadReport2
    ''' for P, and "3" runs LoadReport3 for W.
    ''' </summary>
    Dim vp_TimerCall As String = "1"
    ''' <summary>
    ''' Cleared by the first CmdReset method, so a tick that is already queued switches Timer1 off
    ''' instead of building the report a second time.
    ''' </summary>
    Dim vp_TimerOnOff As Boolean = False

    'Datasets and Dataview handles...
    Dim m_DataSetClone1 As DataSet
    ''' <summary>
    ''' Receives the data sets handed over by the loader's completion event. TrdMergeTables reads
    ''' Invoice from clone 2 and PrdBalFwd from clone 1.
    ''' </summary>
    Dim m_DataSetClone2 As DataSet
    Dim m_DataSetClone3 As DataSet
    Dim m_DataSetClone4 As DataSet
    ''' <summary>
    ''' Per-character load flags. TrdLoadTables writes "y" at position 2 for Invoice or position 4
    ''' for PrdBalFwd, keeps position 13 and sets position 14 to "L". TrdMergeTables merges only
    ''' tables flagged "y", and m_CompleteHandle merges only when position 14 is "L". With the reset
    ''' value and report type W the string becomes "123y56789012TL".
    ''' </summary>
    Dim m_DataTablesUpd As String = "123456789012TL"

    ''' <summary>
    ''' Must be called before the form is shown, because Load reads vp_ReportType to choose the
    ''' header, the tables to load and the timer path. The parameters are ByRef but are only read.
    ''' Every value is also stored through p_PassValuesC in slots 10 to 18. Slot 20 receives "2",
    ''' the slot that LoadReport and LoadReport3 read back before building.
    ''' </summary>
    Public Sub ReceiveVars(ByRef cReportType As String, ByRef cSortKey As String, ByRef cFilterKey As String _
                          , ByRef cTerrCode As String, ByRef cFromDate As Date, ByRef cToDate As Date _
                          , ByRef cCustNo As String, ByRef cKeyID As String _
                          , ByRef cPaymentDate As Date, ByVal cAutoMate As Boolean)
        vp_ReportType = cReportType
        vp_SortKey = cSortKey
        vp_FilterKey = cFilterKey
        vp_TerrCode = cTerrCode
        vp_FromDate = cFromDate
        vp_ToDate = cToDate
        vp_CustNo = cCustNo
        vp_KeyID = cKeyID
        vp_PaymentDate = cPaymentDate
        vp_IsAutoMate = cAutoMate

        'We send this so that the Filter by Payment Applied Date is not triggered !!!!
        Call p_PassValuesC(10, vp_ReportType)
        Call p_PassValuesC(11, vp_SortKey)
        Call p_PassValuesC(12, vp_FilterKey)
        Call p_PassValuesC(13, vp_TerrCode)
        Call p_PassValuesC(14, vp_FromDate)
        Call p_PassValuesC(15, vp_ToDate)
        Call p_PassValuesC(16, vp_CustNo)
        Call p_PassValuesC(17, vp_KeyID)
        Call p_PassValuesC(18, vp_PaymentDate)

        'We will use this to determine if we should continue with the load of the report...
        Call p_PassValuesC(20, "2")
    End Sub

    ''' <summary>
    ''' Runs before the form appears. It refuses to start while a loader thread still holds
    ''' v_cThreadRunning(1). Otherwise it resets the table flags, starts the background load and
    ''' arms Timer1, so the report is built on later ticks rather than inside Load.
    ''' </summary>
    Private Sub PrintOrders_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.m_PrtVersion.Text = "Default - v1.4"
        ' The header text becomes the report title later. "W" shares the statement heading with
        ' "S" but is built from PrdBalFwd rows by LoadReport3 instead of Invoice rows.
        Select Case vp_ReportType
            Case "A"
                Me.PrintHeader.Text = "Open AR Aging"
            Case "S"
                Me.PrintHeader.Text = "Statement Of Account"
            Case "I"
                Me.PrintHeader.Text = "Invoice Ledger"
            Case "P"
                Me.PrintHeader.Text = "Period Sales"
            Case "W"
                Me.PrintHeader.Text = "Statement Of Account"
        End Select

        ' The running flag is shared program-wide; a second report started during a load is turned
        ' away with v_ThreadRunMessage and closed before any table is touched.
        If v_cThreadRunning(1) = True Then  'Check to see if a Thread is Running... If so alert the user and Quit !!!
            v_Msg = v_ThreadRunMessage
            v_MsgIcon = 1
            Call p_GetOkOnly()
            Me.Close()
            Exit Sub
        End If

        '''''''''''''''''
        'LOAD DATA HERE ... Always sequence here is >>> 1) Invoice 2) Orderdetl
        '''''''''''''''''
        m_DataTablesUpd = ("123456789012TL")    'Resets all DataTables as updated
        ' Starts the asynchronous fill. Its result arrives later through
        ' LoadDataThreadRpt1_LoadDataSetComplete, which is why the report is built from the timer
        ' and not here. For "P" no load is started, and Billing is filled directly in LoadReport2.
        Call TrdLoadTables()

        'We use a Timer to allow for processing after the form has "Loaded"...set @ 1 Second...
        'We need this Timer since the Report Viewer seems to wait for this form to load before
        'sending its stuff to the page Set for display...  This creates a child to parent cross thead
        'problem within the process...  This counter gets around the problem...
        vp_TimerCall = "1"
        ' The timer path follows the report type: P goes to LoadReport2, W to LoadReport3, and
        ' every other type keeps "1" for LoadReport.
        If vp_ReportType = "P" Then
            vp_TimerCall = "2"
        End If

        If vp_ReportType = "W" Then
            vp_TimerCall = "3"
        End If

        ' At 1000 ms a tick equals one second of waiting, which makes the 7200-tick limit in
        ' CmdReSet_Timer1_Tick a two-hour timeout.
        Timer1.Interval = 1000
        vp_TimerCounter = 0
        vp_TimerOnOff = True
        Timer1.Enabled = True
    End Sub

    ''' <summary>
    ''' The bound helper controls must stay on the form, because the sort loops read the current
    ''' row's c_invno and c_keyid through their bindings. They are only hidden, after the first
    ''' display of the form.
    ''' </summary>
    Private Sub PrintOrder_Shown(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Shown
        Me.C_companyTextBox.Visible = False
        Me.C_invnoTextBox.Visible = False
        Me.BillingC_addr1TextBox.Visible = False
        Me.BillingC_addr2TextBox.Visible = False
        Me.BillingC_addr3TextBox.Visible = False
        Me.BillingC_addr4TextBox.Visible = False
        Me.BillingC_cityTextBox.Visible = False
        Me.BillingC_stateTextBox.Visible = False
        Me.BillingC_zipTextBox.Visible = False
        Me.BillingC_companyTextBox.Visible = False

        Me.BillingC_contactTextBox.Visible = False
        Me.BillingC_custnoTextBox.Visible = False
        Me.BillingC_locphoneTextBox.Visible = False
        Me.BillingC_prtstateCheckBox.Visible = False
        Me.BillingC_tolphoneTextBox.Visible = False
        Me.PrdBalC_keyidTextBox.Visible = False
    End Sub


    '*******************************************************************************
    ' PROCEDURE: SetFilter
    '
    ' PURPOSE: Set Filter data according to passed parameter.
    '
    ' Copy from PrintMaint.
    '
    '*******************************************************************************
    Private Sub SetFilter(ByVal s_WhatFile As String)
        ' Builds a DataView filter on InvoiceBindingSource: status code "P" and c_dteship between
        ' the from and to dates. Only the argument "M" applies it. With filter-key character 1 "N"
        ' the date test is dropped, leaving "(c_statcode LIKE 'P')". The dates are joined to the
        ' text with +, so the comparison uses their culture-dependent string form.
        Dim bp_DateTo As Date, bp_DateFrom As Date
        Dim q1_StatCode As String
        Dim s_Miscellaneous As String, s_Invoice As String, s_Order As String
        Dim bp_NOPayment As Boolean

        '---------------------------------------
        ' VALIDATE DATE AND STATE CODE RANGE
        '---------------------------------------
        bp_NOPayment = True
        ' The from date goes through f_ReturnFilterDateTimes with True and the to date with False.
        ' The two results become the bounds of the c_dteship range.
        bp_DateFrom = f_ReturnFilterDateTimes(bp_NOPayment, vp_FromDate)

        bp_NOPayment = False
        bp_DateTo = f_ReturnFilterDateTimes(bp_NOPayment, vp_ToDate)

        bp_NOPayment = False
        f_ReturnFilterDateTimes(bp_NOPayment, vp_PaymentDate)

        q1_StatCode = "P"   'State Code...

        '''''''''''''''''''''''''''
        'INVOICE FILE ONLY....
        '''''''''''''''''''''''''''
        s_Miscellaneous = "(" + "c_statcode" + " LIKE '" + q1_StatCode + "'" & " AND " _
                            + "c_dteship" + " >= '" + bp_DateFrom + "'" & " AND " _
                            + "c_dteship" + " <= '" + bp_DateTo + "')"

        ' The string built above is rebuilt the same way inside this branch, and only this branch
        ' assigns Filter, so any other argument leaves the current filter as it was.
        If s_WhatFile = "M" Then    'Now set to Miscellaneous Files...
            s_Miscellaneous = "(" + "c_statcode" + " LIKE '" + q1_StatCode + "'" & " AND " _
                                + "c_dteship" + " >= '" + bp_DateFrom + "'" & " AND " _
                                + "c_dteship" + " <= '" + bp_DateTo + "')"

            'Now see if the filter should be disabled...
            If Mid(vp_FilterKey, 1, 1) = "N" Then
                s_Miscellaneous = "(" + "c_statcode" + " LIKE '" + q1_StatCode + "')"
            End If
            ' Setting Filter re-evaluates the binding source's view, so InvoiceBindingSource.Count
            ' and the rows LoadReport walks shrink to the matching invoices.
            Me.InvoiceBindingSource.Filter = s_Miscellaneous
        End If
    End Sub

    ''' <summary>
    ''' Fires every second after Load. While the loader flag is set, the tick only counts. Once the
    ''' flag is clear, the next tick calls the builder chosen by vp_TimerCall, which turns the timer
    ''' off before doing any work.
    ''' </summary>
    Private Sub CmdReSet_Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        If vp_TimerOnOff = False Then
            Timer1.Enabled = False
            Exit Sub
        End If

        vp_TimerCounter += 1
        If v_cThreadRunning(1) = True Then 'Thread Running...
            ' 7200 ticks at 1000 ms each is 7,200 seconds, two hours, after which the user is told
            ' and the form closes.
            If vp_TimerCounter > 7200 Then 'Sends a MsgBox Alert after 2 Hour of waiting...
                Timer1.Enabled = False
                v_Msg = "TimeOut - " + v_ThreadRunMessage
                v_MsgIcon = 1
                Call p_GetOkOnly()
                Me.Close()
            End If
        Else

            'The different reports have different 
            Select Case vp_TimerCall
                Case "1"
                    Call CmdReset_SubUpd01()
                Case "2"
                    Call CmdReset_SubUpd02()
                Case "3"
                    Call CmdReset_SubUpd03()
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Shared shape of the three CmdReset methods. They stop the timer first so no second build can
    ''' start, then build the report and hide the progress bar. Finally they either close, showing
    ''' v_Msg when slot 20 is "1", or refresh the viewer.
    ''' </summary>
    Private Sub CmdReset_SubUpd01()
        vp_TimerOnOff = False
        Timer1.Enabled = False
        Call LoadReport()
        v_WorkProGressBar.Hide()

        'Check for Online screen message from LoadReport() to wait a second so that the 'LocalReport' user can see if !
        If vp_SkipLoad = True Then
            ' Slot 20 is "1" when the builder stored a message in v_Msg, for no rows or a missing
            ' warehouse. An early stop for an already-flagged slot closes silently unless the slot
            ' already held "1".
            If f_ReturnValuesC(20, 1) = "1" Then
                v_MsgIcon = 3
                Call p_GetOkOnly()
            End If
            Me.Close()
            Exit Sub
        End If


        ReportViewer1.RefreshReport()
    End Sub

    ''' <summary>
    ''' Same sequence for period sales, which has no slot 20 check at its start and never starts the
    ''' automatic PDF save.
    ''' </summary>
    Private Sub CmdReset_SubUpd02()
        vp_TimerOnOff = False
        Timer1.Enabled = False
        Call LoadReport2()
        v_WorkProGressBar.Hide()

        'Check for Online screen message from LoadReport() to wait a second so that the 'LocalReport' user can see if !
        If vp_SkipLoad = True Then
            If f_ReturnValuesC(20, 1) = "1" Then
                v_MsgIcon = 3
                Call p_GetOkOnly()
            End If
            Me.Close()
            Exit Sub
        End If

        ReportViewer1.RefreshReport()
    End Sub

    ''' <summary>
    ''' Same sequence for the balance-forward statement built by LoadReport3.
    ''' </summary>
    Private Sub CmdReset_SubUpd03()
        vp_TimerOnOff = False
        Timer1.Enabled = False
        Call LoadReport3()
        v_WorkProGressBar.Hide()

        'Check for Online screen message from LoadReport() to wait a second so that the 'LocalReport' user can see if !
        If vp_SkipLoad = True Then
            If f_ReturnValuesC(20, 1) = "1" Then
                v_MsgIcon = 3
                Call p_GetOkOnly()
            End If
            Me.Close()
            Exit Sub
        End If

        ReportViewer1.RefreshReport()
    End Sub

    Private Sub LoadReport()
        Dim bp_AddressOld As String, bp_AddressNew As String
        vp_MainTitle = PrintHeader.Text
        Call p_ProGressBar(True, "Finalizing Report - Sorting Final Report Data...", 2)

        ' The same membership test TrdLoadTables applies to report types; here it stops the build
        ' when slot 20 already holds "1" or "2".
        If f_IsThisCharPresent("12", f_ReturnValuesC(20, 1)) = True Then   'Already here...
            vp_SkipLoad = True
            Exit Sub
        End If

        ' Marks a build as under way. From here on every early exit writes "1", so
        ' CmdReset_SubUpd01 shows the stored v_Msg.
        Call p_PassValuesC(20, "0")         'Passes only if we are going to attemp to load the Report - Not already there !
        '----------------------------
        ' VARIABLE DECLARATION
        '----------------------------
        Dim b_NoRecord As Boolean
        Dim i_RecNum As Short
        Dim q1_ArCode As String
        Dim m_Address2 As String, m_Address3 As String, m_Address4 As String, m_LocPhone As String _
                                                            , m_TolPhone As String, m_LocFaxPhone As String, m_TolFaxPhone As String _
                                                            , m_Message04 As String, m_Message05 As String, m_Message06 As String
        Dim r_WareHouse As DataTable

        'RECORD NUMBER...
        b_NoRecord = True
        ' Count reflects the binding source's view, so any Filter on it applies. It is stored in a
        ' Short, so more than 32,767 rows would overflow this assignment.
        i_RecNum = InvoiceBindingSource.Count

        '############################################################
        Call p_ProGressBar(False, "Finalizing Report for display... Record Cnt: " + i_RecNum.ToString("N0"), 0)
        '############################################################    Show current record number...

        If i_RecNum > 0 Then
            b_NoRecord = False
        End If

        If b_NoRecord = True Then
            v_Msg = "(A) No Open Accounts Receivables found to report for Criteria given..."
            Call p_PassValuesC(20, "1")
            vp_SkipLoad = True
            Exit Sub
        End If

        '-----------------------------------------
        'EXTRACT INVOICE RECORDS TO RE-SORT LIST
        '-----------------------------------------
        ' Prepare a specific Order for Printing...
        '-----------------------------------------
        If vp_ReportType = "S" Then         'Statement...
            ' Clone copies the schema without rows, and the two Clear calls make sure the staging
            ' Invoice table is empty before any import.
            OrdersDataSetClone = OrdersDataSet.Clone()
            OrdersDataSetClone.Clear()
            OrdersDataSetClone.Tables("Invoice").Clear()

            ' VB arrays are declared by upper bound, so this holds i_RecNum + 1 slots; only the
            ' first i_RecNum are filled.
            Dim bp_InvItems(i_RecNum) As Object
            Dim bp_LastInvNum As String
            Dim bp_DSTable01 As DataTable
            Dim bp_DSTable02 As DataTable

            ' Sorting by customer then ship date and stepping the view with MoveNext captures
            ' invoice numbers in that order through C_invnoTextBox, whose binding follows the
            ' current position. Rows (C2, 3 May, 105), (C1, 9 May, 101) and (C1, 2 May, 110) are
            ' read as 110, 101, 105.
            InvoiceBindingSource.Sort = "c_custno,c_dteship"
            InvoiceBindingSource.MoveFirst()
            For i = 0 To (i_RecNum - 1)
                bp_InvItems(i) = C_invnoTextBox.Text
                ' Stepping is skipped after the last row, so the position stays on the final
                ' record rather than trying to move past it.
                If i < i_RecNum - 1 Then
                    InvoiceBindingSource.MoveNext()
                End If
            Next
            bp_LastInvNum = ""
            bp_DSTable01 = OrdersDataSetClone.Tables("Invoice")
            bp_DSTable02 = OrdersDataSet.Invoice

            For i = 0 To (i_RecNum - 1)
                ' An empty invoice number ends the copy, so that row and every later one is left
                ' out of the statement.
                If Trim(bp_InvItems(i)) = "" Then
                    Exit For
                End If

                bp_LastInvNum = Trim(bp_InvItems(i))
                ' Each invoice number scans the whole Invoice table, and the first row with that
                ' number is imported, so work grows with the square of the row count.
                For Each row In bp_DSTable02.Rows
                    If Trim(row.c_invno) = bp_LastInvNum Then
                        ' For AR code "A" the collected amount is set to the total sale before the
                        ' import. Because row is the live row, OrdersDataSet.Invoice changes too,
                        ' just before it is cleared.
                        If Trim(row.c_arcode) = "A" Then
                            row.c_colamt = row.c_totsale
                        End If

                        bp_DSTable01.ImportRow(row)
                        Exit For
                    End If
                Next
            Next

            ' Clear then Merge replaces the live rows with the imported copies in their new order.
            ' The binding source is then sorted on c_custno only, keeping customers grouped.
            InvoiceBindingSource.Sort = "c_custno"
            OrdersDataSet.Invoice.Clear()
            OrdersDataSet.Invoice.Merge(OrdersDataSetClone.Tables("Invoice"))
        End If

        '---------------------------
        ' EXTRACT WAREHOUSE NAME
        '---------------------------
        bp_AddressOld = "ZNULL"
        bp_AddressNew = "ZNULL"
        m_Address2 = "ZNULL"
        m_Address3 = "ZNULL"
        m_Address4 = "ZNULL"
        m_LocPhone = "ZNULL"
        m_TolPhone = "ZNULL"
        m_LocFaxPhone = "ZNULL"
        m_TolFaxPhone = "ZNULL"
        m_Message04 = "ZNULL"
        m_Message05 = "ZNULL"
        m_Message06 = "ZNULL"

        q1_ArCode = "ZNULL"

        ' The Warehouse adapter has ClearBeforeFill set in the designer, so this fill replaces the
        ' table's rows with those for vp_Warehouse.
        WarehouseTableAdapter.FillBySysID(SystemDataSet.Warehouse, vp_Warehouse)

        b_NoRecord = True
        r_WareHouse = SystemDataSet.Warehouse

        For Each row As DataRow In r_WareHouse.Rows
            ' Re-checks c_sysid in the loop and takes only the first match, so the header comes
            ' from a single row even if the fill returns several.
            If row("c_sysid") = vp_Warehouse Then
                b_NoRecord = False
                vp_MainCompName = Trim(row("c_addr1"))              'Passed to Print...

                vp_MainWarehouse = Trim(row("c_selname"))           'Passed to Print...

                '-------------------------------
                ' EXTRACT COMPANY ADDRESS DATA
                '-------------------------------
                If Not IsDBNull(row("c_addr2")) Then                    'This passes all the time...
                    m_Address2 = Trim(row("c_addr2"))
                End If
                If Not IsDBNull(row("c_addr3")) Then
                    m_Address3 = Trim(row("c_addr3"))
                End If
                If Not IsDBNull(row("c_addr4")) Then
                    m_Address4 = Trim(row("c_addr4"))
                End If
                If Not IsDBNull(row("c_locphone")) Then
                    ' Each phone label is padded to 20 characters ("Office Local Phone: ", "Office
                    ' Toll Free:   ", "Fax (Local):        ", "Fax (Toll Free):    "), so the
                    ' numbers start at the same column.
                    m_LocPhone = "Office Local Phone: " + Trim(row("c_locphone"))
                End If
                If Not IsDBNull(row("c_tolphone")) Then
                    m_TolPhone = "Office Toll Free:   " + Trim(row("c_tolphone"))
                End If
                If Not IsDBNull(row("c_locfaxphone")) Then
                    m_LocFaxPhone = "Fax (Local):        " + Trim(row("c_locfaxphone"))
                End If
                If Not IsDBNull(row("c_tolfaxphone")) Then
                    m_TolFaxPhone = "Fax (Toll Free):    " + Trim(row("c_tolfaxphone"))
                End If
                '----------------------------
                ' EXTRACT COMPANY MESSAGE 
                '----------------------------
                If Not IsDBNull(row("c_msg04")) Then
                    m_Message04 = Trim(row("c_msg04"))
                End If
                If Not IsDBNull(row("c_msg05")) Then
                    m_Message05 = Trim(row("c_msg05"))
                End If
                If Not IsDBNull(row("c_msg06")) Then
                    m_Message06 = Trim(row("c_msg06"))
                End If
                ' Read last from the row; it decides which statement RDLC is chosen below.
                vp_Style = Trim(row("c_rtstyle"))                                   'Passed to Print...

                Exit For
            End If
        Next

        ' Without a warehouse row no header can be built; the message goes through slot 20 "1" so
        ' CmdReset_SubUpd01 shows it before closing.
        If b_NoRecord = True Then
            v_Msg = "Warehouse Code - " + vp_Warehouse + " NOT Found... please contact System Administrator..."
            vp_SkipLoad = True
            Call p_PassValuesC(20, "1")
            Exit Sub
        End If

        '---------------------------------------
        ' DECLARE FILTER KEYS TO DISPLAY IN RPT
        '---------------------------------------
        vp_OrderNo = "OFF"
        ' f_ReturnStrDate leaves its result in the global v_StrToDayDate, so each result must be
        ' copied out before the next call overwrites it.
        If Mid(vp_FilterKey, 1, 1) = "Y" Then
            Call f_ReturnStrDate(False, vp_FromDate)
            Dim bp_DateFrom As String = v_StrToDayDate
            Call f_ReturnStrDate(False, vp_ToDate)
            Dim bp_DateTo As String = v_StrToDayDate
            vp_OrderNo = bp_DateFrom + " To " + bp_DateTo
        End If

        ' Startup folder used to build file URIs for the statement logos; EnableExternalImages,
        ' set in the designer, lets the local report load those files.
        Dim bp_StartPath As String = Application.StartupPath
        Dim bp_LogoPath As String = ""
        Dim bp_LogoExist As Boolean = False
        '-----------------------------------------
        ' SELECT AN OUTPUT RDLC AS PER PARAMETER
        '-----------------------------------------
        Select Case vp_ReportType
            ' The report type picks the embedded RDLC, and for statements vp_Style picks among
            ' four layouts.
            Case "A"
                ReportViewer1.LocalReport.ReportEmbeddedResource = "EvmeRel.ArAging.rdlc"

            Case "S"
                '-----------------------------------------
                ' OPEN STATEMENT
                '-----------------------------------------
                If vp_Style = "Style I" Then
                    ReportViewer1.LocalReport.ReportEmbeddedResource = "EvmeRel.ArStatement.rdlc"
                End If

                If vp_Style = "Style II" Then
                    ReportViewer1.LocalReport.ReportEmbeddedResource = "EvmeRel.ArStatement2.rdlc"
                    bp_LogoPath = "file:///" + Trim(bp_StartPath) + "\Logos\StmStyle2.jpg"
                    bp_LogoExist = True
                End If

                If vp_Style = "Style III" Then
                    ReportViewer1.LocalReport.ReportEmbeddedResource = "EvmeRel.ArStatement3.rdlc"
                    bp_LogoPath = "file:///" + Trim(bp_StartPath) + "\Logos\StmStyle3.jpg"
                    bp_LogoExist = True
                End If

                '-----------------------------------------
                ' OPEN STATEMENT
                '-----------------------------------------
                If vp_Style = "Style IV" Then
                    ReportViewer1.LocalReport.ReportEmbeddedResource = "EvmeRel.ArStatement4.rdlc"
                End If

            ' The ledger uses the same OrderNum, company, warehouse and title parameters as the
            ' aging report.
            Case "I"
                ReportViewer1.LocalReport.ReportEmbeddedResource = "EvmeRel.ArLedger.rdlc"
        End Select

        '------------------------------------------
        ' PASS PARAMETER VALUES TO SELECTED REPORT
        '------------------------------------------
        Dim bp_Parameters As New List(Of ReportParameter)
        ' Each RDLC gets exactly the parameters it declares, because SetParameters rejects names
        ' the loaded report does not define; the three blocks below must match their RDLC files.
        If vp_ReportType = "A" Then               'OPEN AR AGING...
            bp_Parameters.Add(New ReportParameter("OrderNum", vp_OrderNo))
            '-----------------------------------------
            ' PASS HEADER INFORMATION
            '-----------------------------------------
            bp_Parameters.Add(New ReportParameter("MainCompName", vp_MainCompName))
            bp_Parameters.Add(New ReportParameter("MainWarehouse", vp_MainWarehouse))
            bp_Parameters.Add(New ReportParameter("MainTitle", vp_MainTitle))
            ' SubTitle is sent only when the filter key has content, so an empty key leaves it
            ' unset.
            If f_IsStringEmpty(vp_FilterKey) = False Then
                vp_SubTitle = "WH = " + vp_KeyID + "  Terr = " + vp_TerrCode + "  CustNo = " + vp_CustNo
                bp_Parameters.Add(New ReportParameter("SubTitle", vp_SubTitle))
            End If
        End If

        If vp_ReportType = "S" Then               'STATEMENT...
            '-----------------------------------------
            ' PASS HEADER INFORMATION
            '-----------------------------------------
            bp_Parameters.Add(New ReportParameter("MainCompName", vp_MainCompName))
            bp_Parameters.Add(New ReportParameter("MainAddr2", m_Address2))
            bp_Parameters.Add(New ReportParameter("MainAddr3", m_Address3))
            bp_Parameters.Add(New ReportParameter("MainAddr4", m_Address4))
            bp_Parameters.Add(New ReportParameter("MainTitle", vp_MainTitle))
            '-----------------------------------------
            ' PASS BODY INFORMATION
            '-----------------------------------------
            bp_Parameters.Add(New ReportParameter("MainPh1", m_LocPhone))
            bp_Parameters.Add(New ReportParameter("MainPh2", m_TolPhone))
            bp_Parameters.Add(New ReportParameter("MainPh3", m_LocFaxPhone))
            bp_Parameters.Add(New ReportParameter("MainPh4", m_TolFaxPhone))

            bp_Parameters.Add(New ReportParameter("StmMsg1", m_Message04))
            bp_Parameters.Add(New ReportParameter("StmMsg2", m_Message05))
            bp_Parameters.Add(New ReportParameter("StmMsg3", m_Message06))

            ' Only styles II and III set a logo path, so only their RDLCs receive "MainLogoPath1".
            If bp_LogoExist = True Then
                bp_Parameters.Add(New ReportParameter("MainLogoPath1", bp_LogoPath))
            End If
        End If

        If vp_ReportType = "I" Then               'INVOICE LEDGER...
            bp_Parameters.Add(New ReportParameter("OrderNum", vp_OrderNo))
            '-----------------------------------------
            ' PASS HEADER INFORMATION
            '-----------------------------------------
            bp_Parameters.Add(New ReportParameter("MainCompName", vp_MainCompName))
            bp_Parameters.Add(New ReportParameter("MainWarehouse", vp_MainWarehouse))
            bp_Parameters.Add(New ReportParameter("MainTitle", vp_MainTitle))
        End If
        ' Parameters are set after the RDLC resource is chosen. DisplayName, which the viewer also
        ' uses as the default export name, follows the header.
        ReportViewer1.LocalReport.SetParameters(bp_Parameters)
        ReportViewer1.LocalReport.DisplayName = vp_MainTitle
        ReportViewer1.LocalReport.Refresh()
        ReportViewer1.RefreshReport()

        'We will use this to use the Report Server to automatically Print to any defined printer...
        If vp_IsAutoMate = True Then
            vp_TimerCounter = 0
            vp_TimerIsOff = False
            TimerAutoMate.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Builds the period sales report. Billing is read synchronously for vp_CustNo, three yearly
    ''' totals are summed from its period columns, and the warehouse header is read. The three
    ''' totals then replace the statement messages. Unlike the other builders it does not check slot
    ''' 20 first.
    ''' </summary>
    Private Sub LoadReport2()
        Dim bp_AddressOld As String, bp_AddressNew As String   'v5.2.3 - 05/23/06
        vp_MainTitle = PrintHeader.Text
        Call p_ProGressBar(True, "Finalizing Report - Sorting Final Report Data...", 2)

        '----------------------------
        ' VARIABLE DECLARATION
        '----------------------------
        Dim b_NoRecord As Boolean
        Dim i_RecNum As Short
        Dim q1_ArCode As String
        Dim m_Address1 As String, m_Address2 As String, m_Address3 As String, m_Address4 As String, m_LocPhone As String _
                                                            , m_TolPhone As String, m_LocFaxPhone As String, m_TolFaxPhone As String _
                                                            , m_Message04 As String, m_Message05 As String, m_Message06 As String
        Dim r_WareHouse As DataTable

        ' Marks a build as under way; each early exit below writes "1" so CmdReset_SubUpd02 shows
        ' v_Msg.
        Call p_PassValuesC(20, "0")         'Passes only if we are going to attemp to load the Report - Not already there !

        b_NoRecord = True
        m_Address1 = "ZNULL"
        m_Address2 = "ZNULL"
        m_Address3 = "ZNULL"
        m_Address4 = "ZNULL"
        m_LocPhone = "ZNULL"
        m_TolPhone = "ZNULL"
        m_LocFaxPhone = "ZNULL"
        m_TolFaxPhone = "ZNULL"
        m_Message04 = "ZNULL"
        m_Message05 = "ZNULL"
        m_Message06 = "ZNULL"

        '------------------------------------
        ' EXTRACT AGING INFORMATION HEADER
        '------------------------------------
        Dim bp_HComAR01 As Decimal = 0
        Dim bp_HComAR02 As Decimal = 0
        Dim bp_HComAR03 As Decimal = 0

        ' Runs on the UI thread, and ClearBeforeFill means only this customer's billing rows
        ' remain in the table.
        BillingTableAdapter.FillByCustNo(CustomerDataSet.Billing, vp_CustNo)

        Dim i_RecNum2 As Short = 0
        i_RecNum2 = BillingBindingSource.Count

        '############################################################
        Call p_ProGressBar(False, "Finalizing Report for display... Record Cnt: " + i_RecNum2.ToString("N0"), 0)
        '############################################################    Show current record number...

        If i_RecNum2 > 0 Then
            b_NoRecord = False
        End If

        If b_NoRecord = True Then
            v_Msg = "(A) No Account records found to report for Criteria given..."
            Call p_PassValuesC(20, "1")
            vp_SkipLoad = True
            Exit Sub
        End If

        Dim bp_TotAR As Decimal = 0
        Dim bp_TotAR2 As Decimal = 0
        Dim bp_TotYTDAR As Decimal = 0
        Dim bp_DSTable01 As DataTable = CustomerDataSet.Billing

        ' Each row's sums replace those of the previous row, so with several billing rows only the
        ' last one's totals reach the report. Twelve c_curt values of 100 each give 1,200.
        For Each row In bp_DSTable01.Rows
            bp_TotAR = row.c_curt01 + row.c_curt02 + row.c_curt03 + row.c_curt04 + row.c_curt05
            bp_TotAR = bp_TotAR + row.c_curt06 + row.c_curt07 + row.c_curt08 + row.c_curt09
            bp_TotAR = bp_TotAR + row.c_curt10 + row.c_curt11 + row.c_curt12

            bp_TotAR2 = row.c_last01 + row.c_last02 + row.c_last03 + row.c_last04 + row.c_last05
            bp_TotAR2 = bp_TotAR2 + row.c_last06 + row.c_last07 + row.c_last08 + row.c_last09
            bp_TotAR2 = bp_TotAR2 + row.c_last10 + row.c_last11 + row.c_last12

            bp_TotYTDAR = row.c_prev01 + row.c_prev02 + row.c_prev03 + row.c_prev04 + row.c_prev05
            bp_TotYTDAR = bp_TotYTDAR + row.c_prev06 + row.c_prev07 + row.c_prev08 + row.c_prev09
            bp_TotYTDAR = bp_TotYTDAR + row.c_prev10 + row.c_prev11 + row.c_prev12
        Next

        '''''''''''''''''''''''''''''
        ' EXTRACT WAREHOUSE NAME
        '''''''''''''''''''''''''''''
        WarehouseTableAdapter.FillBySysID(SystemDataSet.Warehouse, vp_Warehouse)

        b_NoRecord = True
        r_WareHouse = SystemDataSet.Warehouse

        For Each row As DataRow In r_WareHouse.Rows
            If row("c_sysid") = vp_Warehouse Then
                b_NoRecord = False
                vp_MainCompName = Trim(row("c_addr1"))              'Passed to Print...

                vp_MainWarehouse = Trim(row("c_selname"))           'Passed to Print...

                '-------------------------------
                ' EXTRACT COMPANY ADDRESS DATA
                '-------------------------------
                If Not IsDBNull(row("c_addr2")) Then                    'This passes all the time...
                    m_Address2 = Trim(row("c_addr2"))
                End If
                If Not IsDBNull(row("c_addr3")) Then
                    m_Address3 = Trim(row("c_addr3"))
                End If
                If Not IsDBNull(row("c_addr4")) Then
                    m_Address4 = Trim(row("c_addr4"))
                End If
                If Not IsDBNull(row("c_locphone")) Then
                    m_LocPhone = "Office Local Phone: " + Trim(row("c_locphone"))
                End If
                If Not IsDBNull(row("c_tolphone")) Then
                    m_TolPhone = "Office Toll Free:   " + Trim(row("c_tolphone"))
                End If
                If Not IsDBNull(row("c_locfaxphone")) Then
                    m_LocFaxPhone = "Fax (Local):        " + Trim(row("c_locfaxphone"))
                End If
                If Not IsDBNull(row("c_tolfaxphone")) Then
                    m_TolFaxPhone = "Fax (Toll Free):    " + Trim(row("c_tolfaxphone"))
                End If
                '----------------------------
                ' EXTRACT COMPANY MESSAGE 
                '----------------------------
                If Not IsDBNull(row("c_msg04")) Then
                    m_Message04 = Trim(row("c_msg04"))
                End If
                If Not IsDBNull(row("c_msg05")) Then
                    m_Message05 = Trim(row("c_msg05"))
                End If
                If Not IsDBNull(row("c_msg06")) Then
                    m_Message06 = Trim(row("c_msg06"))
                End If
                vp_Style = Trim(row("c_rtstyle"))                                   'Passed to Print...

                Exit For
            End If
        Next

        ' The totals overwrite the warehouse messages just read. In this report StmMsg1 to StmMsg3
        ' therefore carry the c_curt, c_last and c_prev totals with two decimals and group
        ' separators, e.g. 12345.5 becomes "12,345.50" under en-US.
        m_Message04 = bp_TotAR.ToString("N2")
        m_Message05 = bp_TotAR2.ToString("N2")
        m_Message06 = bp_TotYTDAR.ToString("N2")

        If b_NoRecord = True Then
            v_Msg = "Warehouse Code - " + vp_Warehouse + " NOT Found... please contact System Administrator..."
            vp_SkipLoad = True
            Call p_PassValuesC(20, "1")
            Exit Sub
        End If

        '---------------------------------------
        ' DECLARE FILTER KEYS TO DISPLAY IN RPT
        '---------------------------------------
        vp_OrderNo = "OFF"
        If Mid(vp_FilterKey, 1, 1) = "Y" Then
            Call f_ReturnStrDate(False, vp_FromDate)
            Dim bp_DateFrom As String = v_StrToDayDate
            Call f_ReturnStrDate(False, vp_ToDate)
            Dim bp_DateTo As String = v_StrToDayDate
            vp_OrderNo = bp_DateFrom + " To " + bp_DateTo
        End If

        Dim bp_StartPath As String = Application.StartupPath
        Dim bp_LogoPath As String = ""
        Dim bp_LogoExist As Boolean = False
        '-----------------------------------------
        ' SELECT AN OUTPUT RDLC AS PER PARAMETER
        '-----------------------------------------
        Select Case vp_ReportType
            ' Period sales has a single layout regardless of vp_Style.
            Case "P"
                ReportViewer1.LocalReport.ReportEmbeddedResource = "EvmeRel.cPeriodSales.rdlc"
        End Select

        '------------------------------------------
        ' PASS PARAMETER VALUES TO SELECTED REPORT
        '------------------------------------------
        Dim bp_Parameters As New List(Of ReportParameter)
        ' Same header and body parameter names as the statement, with the messages replaced by the
        ' totals.
        If vp_ReportType = "P" Then               'PERIOD SALES...
            '-----------------------------------------
            ' PASS HEADER INFORMATION
            '-----------------------------------------
            bp_Parameters.Add(New ReportParameter("MainCompName", vp_MainCompName))
            bp_Parameters.Add(New ReportParameter("MainAddr2", m_Address2))
            bp_Parameters.Add(New ReportParameter("MainAddr3", m_Address3))
            bp_Parameters.Add(New ReportParameter("MainAddr4", m_Address4))
            bp_Parameters.Add(New ReportParameter("MainTitle", vp_MainTitle))
            '-----------------------------------------
            ' PASS BODY INFORMATION
            '-----------------------------------------
            bp_Parameters.Add(New ReportParameter("MainPh1", m_LocPhone))
            bp_Parameters.Add(New ReportParameter("MainPh2", m_TolPhone))
            bp_Parameters.Add(New ReportParameter("MainPh3", m_LocFaxPhone))
            bp_Parameters.Add(New ReportParameter("MainPh4", m_TolFaxPhone))

            bp_Parameters.Add(New ReportParameter("StmMsg1", m_Message04))
            bp_Parameters.Add(New ReportParameter("StmMsg2", m_Message05))
            bp_Parameters.Add(New ReportParameter("StmMsg3", m_Message06))
        End If

        ' Parameters, title and refresh follow the same order as in LoadReport, after the resource
        ' is set.
        ReportViewer1.LocalReport.SetParameters(bp_Parameters)
        ReportViewer1.LocalReport.DisplayName = vp_MainTitle
        ReportViewer1.LocalReport.Refresh()
        ReportViewer1.RefreshReport()
    End Sub

    ''' <summary>
    ''' Builds the balance-forward statement from PrdBalFwd rows. It reorders them and reads the
    ''' warehouse header. Customer address lines are copied into each "M" row. Customers the filter
    ''' key excludes are dropped before the RDLC and parameters are set.
    ''' </summary>
    Private Sub LoadReport3()
        Dim bp_AddressOld As String, bp_AddressNew As String   'v5.2.3 - 05/23/06
        vp_MainTitle = PrintHeader.Text
        Call p_ProGressBar(True, "Finalizing Report - Sorting Final Report Data...", 4)

        ' Same slot 20 check as in LoadReport; a value of "1" or "2" stops the build.
        If f_IsThisCharPresent("12", f_ReturnValuesC(20, 1)) = True Then   'Already here...
            vp_SkipLoad = True
            Exit Sub
        End If

        Call p_PassValuesC(20, "0")         'Passes only if we are going to attemp to load the Report - Not already there !
        '----------------------------
        ' VARIABLE DECLARATION
        '----------------------------
        Dim b_NoRecord As Boolean
        Dim i_RecNum As Short
        Dim q1_ArCode As String
        Dim m_Address2 As String, m_Address3 As String, m_Address4 As String, m_LocPhone As String _
                                                            , m_TolPhone As String, m_LocFaxPhone As String, m_TolFaxPhone As String _
                                                            , m_Message04 As String, m_Message05 As String, m_Message06 As String
        Dim r_WareHouse As DataTable

        '''''''''''''''''''''''''''''''''''''''''''''''''
        ' SORTING RECORDS FOR EACH PAYMENT START
        '''''''''''''''''''''''''''''''''''''''''''''''''
        'We have to handle the sort for the Prelim Invoices first !!!

        'RECORD NUMBER...
        b_NoRecord = True
        ' The count comes from the binding source view; zero rows end the build with the "(A)"
        ' message.
        i_RecNum = PrdBalFwdBindingSource.Count

        '############################################################
        Call p_ProGressBar(False, "(1) Finalizing Report (Sorting)... Record Cnt: " + i_RecNum.ToString("N0"), 3)
        '############################################################    Show current record number...

        If i_RecNum > 0 Then
            b_NoRecord = False
        End If

        If b_NoRecord = True Then
            v_Msg = "(A) No Open Accounts Receivables found to report for Criteria given..."
            Call p_PassValuesC(20, "1")
            vp_SkipLoad = True
            Exit Sub
        End If

        ' Schema-only staging copy; the clears guarantee its PrdBalFwd table is empty before rows
        ' are imported.
        CustomerDataSetClone = CustomerDataSet.Clone()
        CustomerDataSetClone.Clear()
        CustomerDataSetClone.Tables("PrdBalFwd").Clear()
        ' Same capture technique as the statement: the view is sorted by customer and transaction
        ' date, and c_keyid is read through PrdBalC_keyidTextBox at each position.
        PrdBalFwdBindingSource.Sort = "c_custno,c_trandte"
        PrdBalFwdBindingSource.MoveFirst()
        Dim bp_PBFItems(i_RecNum) As Object
        Dim bp_LastKeyID As String
        Dim bp_DSTable01 As DataTable
        Dim bp_DSTable02 As DataTable
        Dim bp_DSTable03 As DataTable


        For i = 0 To (i_RecNum - 1)     'Load the code to look for from the binding list...
            bp_PBFItems(i) = PrdBalC_keyidTextBox.Text
            If i < i_RecNum - 1 Then
                PrdBalFwdBindingSource.MoveNext()
            End If
        Next

        bp_LastKeyID = ""
        bp_DSTable01 = CustomerDataSetClone.Tables("PrdBalFwd")
        bp_DSTable02 = CustomerDataSet.PrdBalFwd
        bp_DSTable03 = CustomerDataSet.Billing          'Billing Tables with Customer Addresses...

        For i = 0 To (i_RecNum - 1)
            ' An empty key ends the copy, leaving that row and all later ones out.
            If Trim(bp_PBFItems(i)) = "" Then            'Nothing more to send...
                Exit For
            End If

            bp_LastKeyID = Trim(bp_PBFItems(i))          'Cleans up the Key...

            For Each row In bp_DSTable02.Rows            'Now I get a match...
                If Trim(row.c_keyid) = bp_LastKeyID Then
                    ' Rows whose c_cashid is "NOACT" are not imported, so they vanish when the
                    ' live table is replaced below.
                    If Trim(row.c_cashid) = "NOACT" Then   'Did not filter on type file... 
                        Exit For
                    End If

                    bp_DSTable01.ImportRow(row)
                    Exit For
                End If
            Next
        Next

        ' Clear then Merge puts the imported rows back in sorted order; after this, bp_DSTable02
        ' holds the reordered rows the address pass walks.
        PrdBalFwdBindingSource.Sort = "c_custno"        'Results will have the sorted orders now...
        CustomerDataSet.PrdBalFwd.Clear()
        CustomerDataSet.PrdBalFwd.Merge(CustomerDataSetClone.Tables("PrdBalFwd"))

        'Finally...
        '''''''''''''''''''''''''''''''''''''''''''''
        ' SORTING RECORDS FOR EACH PAYMENT COMPLETE
        '''''''''''''''''''''''''''''''''''''''''''''''''
        '---------------------------
        ' EXTRACT WAREHOUSE NAME
        '---------------------------
        bp_AddressOld = "ZNULL"
        bp_AddressNew = "ZNULL"
        m_Address2 = "ZNULL"
        m_Address3 = "ZNULL"
        m_Address4 = "ZNULL"
        m_LocPhone = "ZNULL"
        m_TolPhone = "ZNULL"
        m_LocFaxPhone = "ZNULL"
        m_TolFaxPhone = "ZNULL"
        m_Message04 = "ZNULL"
        m_Message05 = "ZNULL"
        m_Message06 = "ZNULL"

        q1_ArCode = "ZNULL"

        ' Refills Warehouse for vp_Warehouse; ClearBeforeFill removes rows from earlier fills.
        WarehouseTableAdapter.FillBySysID(SystemDataSet.Warehouse, vp_Warehouse)

        b_NoRecord = True
        r_WareHouse = SystemDataSet.Warehouse

        For Each row As DataRow In r_WareHouse.Rows
            If row("c_sysid") = vp_Warehouse Then
                b_NoRecord = False
                vp_MainCompName = Trim(row("c_addr1"))              'Passed to Print...

                vp_MainWarehouse = Trim(row("c_selname"))           'Passed to Print...

                '-------------------------------
                ' EXTRACT COMPANY ADDRESS DATA
                '-------------------------------
                If Not IsDBNull(row("c_addr2")) Then                    'This passes all the time...
                    m_Address2 = Trim(row("c_addr2"))
                End If
                If Not IsDBNull(row("c_addr3")) Then
                    m_Address3 = Trim(row("c_addr3"))
                End If
                If Not IsDBNull(row("c_addr4")) Then
                    m_Address4 = Trim(row("c_addr4"))
                End If
                If Not IsDBNull(row("c_locphone")) Then
                    m_LocPhone = "Office Local Phone: " + Trim(row("c_locphone"))
                End If
                If Not IsDBNull(row("c_tolphone")) Then
                    m_TolPhone = "Office Toll Free:   " + Trim(row("c_tolphone"))
                End If
                If Not IsDBNull(row("c_locfaxphone")) Then
                    m_LocFaxPhone = "Fax (Local):        " + Trim(row("c_locfaxphone"))
                End If
                If Not IsDBNull(row("c_tolfaxphone")) Then
                    m_TolFaxPhone = "Fax (Toll Free):    " + Trim(row("c_tolfaxphone"))
                End If
                '----------------------------
                ' EXTRACT COMPANY MESSAGE 
                '----------------------------
                If Not IsDBNull(row("c_msg04")) Then
                    m_Message04 = Trim(row("c_msg04"))
                End If
                If Not IsDBNull(row("c_msg05")) Then
                    m_Message05 = Trim(row("c_msg05"))
                End If
                If Not IsDBNull(row("c_msg06")) Then
                    m_Message06 = Trim(row("c_msg06"))
                End If
                vp_Style = Trim(row("c_rtstyle"))                                   'Passed to Print...

                Exit For
            End If
        Next

        ' A missing warehouse row stops the build with the message passed through slot 20 "1".
        If b_NoRecord = True Then
            v_Msg = "Warehouse Code - " + vp_Warehouse + " NOT Found... please contact System Administrator..."
            vp_SkipLoad = True
            Call p_PassValuesC(20, "1")
            Exit Sub
        End If

        '''''''''''''''''''''''''''''''''''''''''
        ''' ADD ADDRESS DATA AND SEND TO REPORT
        '''''''''''''''''''''''''''''''''''''''''
        'RECORD NUMBER...
        i_RecNum = PrdBalFwdBindingSource.Count
        '############################################################
        Call p_ProGressBar(False, "(2) Finalizing Report (Address)... Record Cnt: " + i_RecNum.ToString("N0"), 2)
        '############################################################    Show current record number...

        Dim bp_CustName As String = ""
        Dim bp_CBalanace As Decimal = 0
        Dim bp_Address1 As String = "", bp_Address2 As String = "", bp_Address3 As String = "", bp_Address4 As String = ""
        Dim bp_City As String = "", bp_State As String = "", bp_Zip As String = ""
        Dim bp_Contact As String = "", bp_TolPhone As String = "", bp_LocPhone As String = ""
        Dim bp_CustPrt As Boolean = False, bp_IsPrinted As Boolean = False
        Dim bp_Country As String = ""                           'US MOD

        bp_IsPrinted = False

        Dim bp_CustNum As String = ""
        ' Holds up to 40,000 customer numbers to drop. Unfilled slots are Nothing, and
        ' Trim(Nothing) returns "", which the loops treat as the end of the list.
        Dim bp_CustList(40000) As Object
        ' Only rows with type code "M" get an address. Each one refills CustomerDataSet.Billing
        ' with its customer's rows, replacing the rows of the previous customer.
        For Each row In bp_DSTable02.Rows
            If row.c_typecode = "M" Then
                bp_CustNum = Trim(row.c_custno)
                BillingTableAdapter.FillByCustNo(CustomerDataSet.Billing, bp_CustNum)

                For Each row3 In bp_DSTable03.Rows
                    ' The first billing row for the customer supplies the address; every path
                    ' through this block leaves the loop with Exit For.
                    If row3.c_custno = bp_CustNum Then
                        bp_CustName = row3.c_company            'Does not really matter here since Camp Loads it !
                        bp_Address1 = row3.c_addr1
                        bp_Address2 = row3.c_addr2
                        bp_Address3 = row3.c_addr3
                        bp_Address4 = row3.c_addr4

                        bp_City = row3.c_city
                        bp_State = row3.c_state
                        bp_Zip = row3.c_zip

                        bp_Contact = row3.c_contact
                        bp_TolPhone = row3.c_tolphone
                        bp_LocPhone = row3.c_locphone

                        '--------------------------------------
                        ' EVALUATE TO SEE IF TO PRINT RECORD
                        '--------------------------------------
                        bp_CustPrt = False
                        ' Filter character 7 "Y" drops customers whose c_prtstate is False.
                        If Mid(vp_FilterKey, 7, 1) = "Y" Then
                            If row3.c_prtstate = False Then
                                bp_CustPrt = True
                            End If
                        End If

                        If Mid(vp_FilterKey, 11, 1) = "Y" Then
                            If row3.c_emailstm = True Then
                            End If
                        End If

                        ' Filter character 4 "N" drops customers whose balance is zero or
                        ' negative. TryParse sets the result to 0 when the text does not parse, so
                        ' such customers are dropped too.
                        If Mid(vp_FilterKey, 4, 1) = "N" Then
                            Decimal.TryParse(row3.c_cbalance, bp_CBalanace)
                            If bp_CBalanace < 0 Then
                                bp_CustPrt = True
                            End If
                            If bp_CBalanace = 0 Then
                                bp_CustPrt = True
                            End If
                        End If

                        'New Format 09/06/12
                        If f_IsEnull(row3.c_company) = True Then
                            bp_CustName = DBNull.Value.ToString          'System.Data.DBNull....
                        End If
                        If f_IsEnull(row3.c_addr1) = True Then
                            bp_Address1 = DBNull.Value.ToString          'System.Data.DBNull....
                        End If
                        If f_IsEnull(row3.c_addr2) = True Then
                            bp_Address2 = DBNull.Value.ToString          'System.Data.DBNull....
                        End If
                        If f_IsEnull(row3.c_addr3) = True Then
                            bp_Address3 = DBNull.Value.ToString          'System.Data.DBNull....
                        End If
                        If f_IsEnull(row3.c_addr4) = True Then
                            bp_Address4 = DBNull.Value.ToString          'System.Data.DBNull....
                        End If
                        If f_IsEnull(row3.c_city) = True Then
                            bp_City = DBNull.Value.ToString          'System.Data.DBNull....
                        End If
                        If f_IsEnull(row3.c_state) = True Then
                            bp_State = DBNull.Value.ToString          'System.Data.DBNull....
                        End If
                        If f_IsEnull(row3.c_zip) = True Then
                            bp_Zip = DBNull.Value.ToString          'System.Data.DBNull....
                        End If
                        If f_IsEnull(row3.c_contact) = True Then
                            bp_Contact = DBNull.Value.ToString          'System.Data.DBNull....
                        End If
                        If f_IsEnull(row3.c_tolphone) = True Then
                            bp_TolPhone = DBNull.Value.ToString          'System.Data.DBNull....
                        End If
                        If f_IsEnull(row3.c_locphone) = True Then
                            bp_LocPhone = DBNull.Value.ToString          'System.Data.DBNull....
                        End If
                        '------------------------------------------
                        ' ENHANCEMENT - v5.2.3 - 05/23/06 [46]
                        '------------------------------------------
                        'MODIFY COMPANY ADDRESS DISPLAY WITH COUNTRY TABLE

                        Select Case v_cCountry
                            '------------------------
                            ' COUNTRY - USA
                            '------------------------
                            Case "United States"
                                ' With city "Dayton", state "Ohio", zip "45402", addr2 "Suite 4"
                                ' and addr3 empty, addr3 becomes "Dayton, Oh 45402" and addr4
                                ' "ZNULL", since the state is cut to two characters.
                                If f_IsStringEmpty(bp_Zip) = False Then
                                    If f_IsStringEmpty(bp_Address2) = True Then
                                        bp_Address2 = Trim(bp_City) + ", " + Mid(bp_State, 1, 2) + " " + bp_Zip
                                        bp_Address3 = "ZNULL"
                                        bp_Address4 = "ZNULL"
                                    End If
                                    If f_IsStringEmpty(bp_Address3) = True Then
                                        bp_Address3 = Trim(bp_City) + ", " + Mid(bp_State, 1, 2) + " " + bp_Zip
                                        bp_Address4 = "ZNULL"
                                    End If
                                    If f_IsStringEmpty(bp_Address4) = True Then
                                        bp_Address4 = Trim(bp_City) + ", " + Mid(bp_State, 1, 2) + " " + bp_Zip
                                    End If
                                Else
                                    ' Without a zip no city line is written, and empty lines from
                                    ' the first empty one onward become ZNULL.
                                    If f_IsStringEmpty(bp_Address2) = True Then
                                        bp_Address2 = "ZNULL"
                                        bp_Address3 = "ZNULL"
                                        bp_Address4 = "ZNULL"
                                    End If
                                    If f_IsStringEmpty(bp_Address3) = True Then
                                        bp_Address3 = "ZNULL"
                                        bp_Address4 = "ZNULL"
                                    End If
                                    If f_IsStringEmpty(bp_Address4) = False Then
                                    Else
                                        bp_Address4 = "ZNULL"
                                    End If
                                End If
                            '------------------------
                            ' COUNTRY - Canada
                            '------------------------
                            Case "Canada"
                                ' Same placement rule as the United States, but with no comma
                                ' after the city.
                                If f_IsStringEmpty(bp_Zip) = False Then
                                    If f_IsStringEmpty(bp_Address2) = True Then
                                        bp_Address2 = Trim(bp_City) + " " + Mid(bp_State, 1, 2) + " " + bp_Zip
                                        bp_Address3 = "ZNULL"
                                        bp_Address4 = "ZNULL"
                                    End If
                                    If f_IsStringEmpty(bp_Address3) = True Then
                                        bp_Address3 = Trim(bp_City) + " " + Mid(bp_State, 1, 2) + " " + bp_Zip
                                        bp_Address4 = "ZNULL"
                                    End If
                                    If f_IsStringEmpty(bp_Address4) = True Then
                                        bp_Address4 = Trim(bp_City) + " " + Mid(bp_State, 1, 2) + " " + bp_Zip
                                    End If
                                Else
                                    If f_IsStringEmpty(bp_Address2) = True Then
                                        bp_Address2 = "ZNULL"
                                        bp_Address3 = "ZNULL"
                                        bp_Address4 = "ZNULL"
                                    End If
                                    If f_IsStringEmpty(bp_Address3) = True Then
                                        bp_Address3 = "ZNULL"
                                        bp_Address4 = "ZNULL"
                                    End If
                                    If f_IsStringEmpty(bp_Address4) = False Then
                                    Else
                                        bp_Address4 = "ZNULL"
                                    End If
                                End If
                            '------------------------
                            ' COUNTRY - Australia
                            '------------------------
                            Case "Australia"
                                ' The state is cut to three characters, except that values
                                ' starting "SA", "NT" or "WA" keep just those two letters: "NSW"
                                ' stays "NSW" and "WA6" becomes "WA".
                                If f_IsStringEmpty(bp_Zip) = False Then
                                    Dim bp_TempState As String = Mid(bp_State, 1, 3)
                                    If Mid(bp_State, 1, 2) = "SA" Then
                                        bp_TempState = "SA"
                                    End If
                                    If Mid(bp_State, 1, 2) = "NT" Then
                                        bp_TempState = "NT"
                                    End If
                                    If Mid(bp_State, 1, 2) = "WA" Then
                                        bp_TempState = "WA"
                                    End If
                                    If f_IsStringEmpty(bp_Address2) = True Then
                                        bp_Address2 = Trim(bp_City) + " " + bp_TempState + " " + bp_Zip
                                        bp_Address3 = "ZNULL"
                                        bp_Address4 = "ZNULL"
                                    End If
                                    If f_IsStringEmpty(bp_Address3) = True Then
                                        bp_Address3 = Trim(bp_City) + " " + bp_TempState + " " + bp_Zip
                                        bp_Address4 = "ZNULL"
                                    End If
                                    If f_IsStringEmpty(bp_Address4) = True Then
                                        bp_Address4 = Trim(bp_City) + " " + bp_TempState + " " + bp_Zip
                                    End If
                                Else
                                    If f_IsStringEmpty(bp_Address2) = True Then
                                        bp_Address2 = "ZNULL"
                                        bp_Address3 = "ZNULL"
                                        bp_Address4 = "ZNULL"
                                    End If
                                    If f_IsStringEmpty(bp_Address3) = True Then
                                        bp_Address3 = "ZNULL"
                                        bp_Address4 = "ZNULL"
                                    End If
                                    If f_IsStringEmpty(bp_Address4) = False Then
                                    Else
                                        bp_Address4 = "ZNULL"
                                    End If
                                End If
                            '------------------------
                            ' COUNTRY - UK
                            '------------------------
                            Case "United Kingdom"
                                ' The full trimmed state is used, so a county name such as "Kent"
                                ' is kept whole.
                                If f_IsStringEmpty(bp_Zip) = False Then
                                    If f_IsStringEmpty(bp_Address2) = True Then
                                        bp_Address2 = Trim(bp_City) + " " + Trim(bp_State) + " " + bp_Zip
                                        bp_Address3 = "ZNULL"
                                        bp_Address4 = "ZNULL"
                                    End If
                                    If f_IsStringEmpty(bp_Address3) = True Then
                                        bp_Address3 = Trim(bp_City) + " " + Trim(bp_State) + " " + bp_Zip
                                        bp_Address4 = "ZNULL"
                                    End If
                                    If f_IsStringEmpty(bp_Address4) = True Then
                                        bp_Address4 = Trim(bp_City) + " " + Trim(bp_State) + " " + bp_Zip
                                    End If
                                Else
                                    If f_IsStringEmpty(bp_Address2) = True Then
                                        bp_Address2 = "ZNULL"
                                        bp_Address3 = "ZNULL"
                                        bp_Address4 = "ZNULL"
                                    End If
                                    If f_IsStringEmpty(bp_Address3) = True Then
                                        bp_Address3 = "ZNULL"
                                        bp_Address4 = "ZNULL"
                                    End If
                                    If f_IsStringEmpty(bp_Address4) = True Then
                                        bp_Address4 = "ZNULL"
                                    End If
                                End If
                            ' Other countries keep the address lines exactly as read from Billing.
                            Case Else
                        End Select
                        '------------------------------------------
                        'ENHANCEMENT - v5.2.3 - 05/23/06 [46]
                        '------------------------------------------

                        row.c_company = bp_CustName
                        ' The name and formatted lines are written into the live "M" row, which is
                        ' where the RDLC reads the customer address from.
                        row.c_addr1 = bp_Address1
                        row.c_addr2 = bp_Address2
                        row.c_addr3 = bp_Address3
                        row.c_addr4 = bp_Address4

                        ' A customer that passes the filter keeps its row status and the loop
                        ' moves to the next "M" row.
                        If bp_CustPrt = False Then
                            Exit For
                        End If

                        ' A dropped customer's "M" row is marked "R", and its number is stored in
                        ' the first free list slot.
                        row.c_statcode = "R"                    'Mark to remove from the report Print...
                        For i As Integer = 0 To 39999
                            If Trim(bp_CustList(i)) = "" Then
                                bp_CustList(i) = bp_CustNum
                                Exit For
                            End If
                        Next
                        Exit For
                    End If
                Next
            End If
        Next

        'CHECK TO SEE WHAT CUSTOMERS TO ZAP AND NOT PRINT TO STM IF LISTED... IF ANY...

        '############################################################
        Call p_ProGressBar(False, "(3) Finalizing Report for display... Record Cnt: " + i_RecNum.ToString("N0"), 1)
        '############################################################    Show current record number...
        CustomerDataSetClone.Tables("PrdBalFwd").Clear()
        ' From here bp_IsPrinted means at least one row was marked "R", and only then is the table
        ' rebuilt.
        bp_IsPrinted = False
        For i As Integer = 0 To 39999       'Pass thru all customers...
            If Trim(bp_CustList(i)) = "" Then
                Exit For
            End If
            bp_CustNum = Trim(bp_CustList(i))

            ' Every row of a listed customer is marked, not only its "M" row, so the whole
            ' customer block drops out. Each listed customer scans the full table.
            For Each row3 In bp_DSTable02.Rows      'to find if any "M" in the file for the customer to mark for print...
                If bp_CustNum = row3.c_custno Then
                    row3.c_statcode = "R"               'Remove it by changing the Stat Code...
                    bp_IsPrinted = True
                End If
            Next
        Next

        '############################################################
        Call p_ProGressBar(False, "(4) Finalizing Report for display... Record Cnt: " + i_RecNum.ToString("N0"), 0)
        '############################################################    Show current record number...

        If bp_IsPrinted = True Then
            ' Only rows still "O" survive, so rows with any other status code are left out as
            ' well. This happens only when at least one customer was dropped.
            For Each row In bp_DSTable02.Rows       'Only print the non-Printed ones... Then we are finished !
                If Trim(row.c_statcode) = "O" Then
                    bp_DSTable01.ImportRow(row)
                End If
            Next
            CustomerDataSet.PrdBalFwd.Clear()
            CustomerDataSet.PrdBalFwd.Merge(CustomerDataSetClone.Tables("PrdBalFwd"))
        End If

        CustomerDataSetClone.Tables("PrdBalFwd").Clear()


        'RECORD NUMBER...
        i_RecNum = PrdBalFwdBindingSource.Count
        ' "(B)" marks the case where rows existed but every one was filtered away, unlike the
        ' "(A)" case of no rows at all.
        If i_RecNum = 0 Then
            v_Msg = "(B) No Open Accounts Receivables found to report for Criteria given..."
            Call p_PassValuesC(20, "1")
            vp_SkipLoad = True
            Exit Sub
        End If

        '---------------------------------------
        ' DECLARE FILTER KEYS TO DISPLAY IN RPT
        '---------------------------------------
        vp_OrderNo = "OFF"
        If Mid(vp_FilterKey, 1, 1) = "Y" Then
            Call f_ReturnStrDate(False, vp_FromDate)
            Dim bp_DateFrom As String = v_StrToDayDate
            Call f_ReturnStrDate(False, vp_ToDate)
            Dim bp_DateTo As String = v_StrToDayDate
            vp_OrderNo = bp_DateFrom + " To " + bp_DateTo
        End If

        Dim bp_StartPath As String = Application.StartupPath
        Dim bp_LogoPath As String = ""
        Dim bp_LogoExist As Boolean = False
        '-----------------------------------------
        ' SELECT AN OUTPUT RDLC AS PER PARAMETER
        '-----------------------------------------
        Select Case vp_ReportType
            ' The balance-forward report ends up with the ArStamentFwd layout. Styles II and III
            ' also set a logo path, which is then sent as a parameter.
            Case "W"
                '-----------------------------------------
                ' OPEN STATEMENT FORWARD
                '-----------------------------------------
                If vp_Style = "Style I" Then
                    ReportViewer1.LocalReport.ReportEmbeddedResource = "EvmeRel.ArStamentFwd.rdlc"
                End If

                If vp_Style = "Style II" Then
                    ReportViewer1.LocalReport.ReportEmbeddedResource = "EvmeRel.ArStatement2.rdlc"
                    bp_LogoPath = "file:///" + Trim(bp_StartPath) + "\Logos\StmStyle2.jpg"
                    bp_LogoExist = True
                End If

                If vp_Style = "Style III" Then
                    ReportViewer1.LocalReport.ReportEmbeddedResource = "EvmeRel.ArStatement3.rdlc"
                    bp_LogoPath = "file:///" + Trim(bp_StartPath) + "\Logos\StmStyle3.jpg"
                    bp_LogoExist = True
                End If

                ReportViewer1.LocalReport.ReportEmbeddedResource = "EvmeRel.ArStamentFwd.rdlc"

        End Select

        '------------------------------------------
        ' PASS PARAMETER VALUES TO SELECTED REPORT
        '------------------------------------------
        Dim bp_Parameters As New List(Of ReportParameter)
        ' Same header and body parameter set as the statement, with the logo parameter only for
        ' styles II and III.
        If vp_ReportType = "W" Then               'STATEMENT FORWARD...
            '-----------------------------------------
            ' PASS HEADER INFORMATION
            '-----------------------------------------
            bp_Parameters.Add(New ReportParameter("MainCompName", vp_MainCompName))
            bp_Parameters.Add(New ReportParameter("MainAddr2", m_Address2))
            bp_Parameters.Add(New ReportParameter("MainAddr3", m_Address3))
            bp_Parameters.Add(New ReportParameter("MainAddr4", m_Address4))
            bp_Parameters.Add(New ReportParameter("MainTitle", vp_MainTitle))
            '-----------------------------------------
            ' PASS BODY INFORMATION
            '-----------------------------------------
            bp_Parameters.Add(New ReportParameter("MainPh1", m_LocPhone))
            bp_Parameters.Add(New ReportParameter("MainPh2", m_TolPhone))
            bp_Parameters.Add(New ReportParameter("MainPh3", m_LocFaxPhone))
            bp_Parameters.Add(New ReportParameter("MainPh4", m_TolFaxPhone))

            bp_Parameters.Add(New ReportParameter("StmMsg1", m_Message04))
            bp_Parameters.Add(New ReportParameter("StmMsg2", m_Message05))
            bp_Parameters.Add(New ReportParameter("StmMsg3", m_Message06))

            If bp_LogoExist = True Then
                bp_Parameters.Add(New ReportParameter("MainLogoPath1", bp_LogoPath))
            End If
        End If

        ReportViewer1.LocalReport.SetParameters(bp_Parameters)
        ReportViewer1.LocalReport.DisplayName = vp_MainTitle
        ReportViewer1.LocalReport.Refresh()
        ReportViewer1.RefreshReport()

        'We will use this to use the Report Server to automatically Print to any defined printer...
        If vp_IsAutoMate = True Then
            vp_TimerCounter = 0
            vp_TimerIsOff = False
            TimerAutoMate.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' TimerAutoMate fires every 500 ms. With the counter reset to 0, the save happens on the
    ''' seventh tick, about 3.5 seconds after the report was refreshed, and the form then closes.
    ''' </summary>
    Private Sub TimerAutoMate_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimerAutoMate.Tick
        If vp_TimerIsOff = True Then
            TimerAutoMate.Enabled = False
            Exit Sub
        End If

        vp_TimerCounter += 1
        If vp_TimerCounter > 6 Then
            TimerAutoMate.Enabled = False

            '''''''''''''''''''''''''''''''''''''''''''''''
            'SENDS TO THE USER'S DOCUMENT FILES DIRECTORY
            '''''''''''''''''''''''''''''''''''''''''''''''
            Dim bp_Warnings As Warning() = Nothing
            Dim bp_StreamIDs() As String = Nothing
            Dim bp_MimeType As String = Nothing
            Dim bp_Encoding As String = Nothing
            Dim bp_FileNameExt As String = Nothing
            ' Renders the whole local report to one PDF byte array from the same data and
            ' parameters the viewer shows.
            Dim bp_PDFBytes As Byte() = ReportViewer1.LocalReport.Render("PDF", Nothing, bp_MimeType, bp_Encoding, bp_FileNameExt, bp_StreamIDs, bp_Warnings)
            Dim bp_PDFPath As String = Trim(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments))
            ' Customer "C100" gives Documents\Statement_C100.pdf, and an empty customer number
            ' gives Statement_.pdf. FileMode.Create overwrites an existing file of that name, so
            ' each run replaces the previous PDF.
            bp_PDFPath = bp_PDFPath + "\Statement_" + Trim(vp_CustNo) + ".pdf"
            Dim bp_PDFStream As New IO.FileStream(bp_PDFPath, IO.FileMode.Create)
            bp_PDFStream.Write(bp_PDFBytes, 0, bp_PDFBytes.Length)
            bp_PDFStream.Dispose()

            Me.Close()
        End If
    End Sub

    ''' <summary>
    ''' Requests the background fill each report type needs and sets the matching flags in
    ''' m_DataTablesUpd. "P" requests nothing, so Timer1 finds the flag clear and goes straight to
    ''' LoadReport2.
    ''' </summary>
    Private Sub TrdLoadTables()
        Dim bp_Cnt As Short = 6

        If vp_ReportType = "I" Then                 'Load only the invoice and Invoice Detail Tables...
            ' The ledger loads only Invoice, flagged at position 2.
            m_DataTablesUpd = ("1y3456789012" + Mid(m_DataTablesUpd, 13, 1) + "L")      'Indicate to load [I] Data...
            Call p_ProGressBar(True, "Loading Report Data...", bp_Cnt + 4)
            Call LoadDataThreadRpt1.WhatThread("PrintInvLedger", "na", "Invoice", "na", "na", "na", "na", "na" _
                    , "na", "na", "na", "na", "Load")       'Spawns Trd and passes variables...
        End If

        ' Aging and statements load Invoice and OpenCredit, flagged at positions 2 and 3;
        ' TrdMergeTables reads only position 2.
        If f_IsThisCharPresent("AS", vp_ReportType) = True Then                 'Load the Invoice and Charge Match Files...
            m_DataTablesUpd = ("1yy456789012" + Mid(m_DataTablesUpd, 13, 1) + "L")      'Indicate to load [I and C] Data...
            Call p_ProGressBar(True, "Loading Report Data...", bp_Cnt + 4)
            Call LoadDataThreadRpt1.WhatThread("PrintAging", "na", "Invoice", "OpenCredit", "na", "na", "na", "na" _
                    , "na", "na", "na", "na", "Load")       'Spawns Trd and passes variables...
        End If

        If vp_ReportType <> "P" Then
            If vp_ReportType = "W" Then
                ' The balance-forward statement loads PrdBalFwd, flagged at position 4.
                m_DataTablesUpd = ("123y56789012" + Mid(m_DataTablesUpd, 13, 1) + "L")      'Indicate to load [I] Data...
                Call p_ProGressBar(True, "Loading Report Data...", bp_Cnt)
                Call LoadDataThreadRpt1.WhatThread("CustomerAR", "na", "na", "na", "PrdBalFwd", "na", "na", "na", "na" _
                        , "na", "na", "na", "Load")       'Spawns Trd and passes variables...
            End If
        End If
    End Sub

    '################################
    ' LOAD/CLONE/MERGE SECTION BEGIN   
    '################################
    '--------------------------------
    ' LOADDATASETCOMPLETE CALLBACK METHOD
    '
    ' ON SUCCESSFUL COMPLETION OF DATASET LOAD,
    ' CLONED IN THREAD, NOW MERGE WITH ORG.
    '
    '-------------------------------- 
    Private Delegate Sub m_CompleteHandler(ByRef t_CloneName1 As DataSet, ByRef t_CloneName2 As DataSet _
                                , ByRef t_CloneName3 As DataSet, ByRef t_CloneName4 As DataSet)

    ''' <summary>
    ''' Runs on the UI thread through BeginInvoke. It keeps the first two data sets, merges the
    ''' flagged tables, and clears the running flag last, so Timer1 never sees the flag clear before
    ''' the data is in place.
    ''' </summary>
    Private Sub m_CompleteHandle(ByRef t_CloneName1 As DataSet, ByRef t_CloneName2 As DataSet _
                                , ByRef t_CloneName3 As DataSet, ByRef t_CloneName4 As DataSet)
        m_DataSetClone1 = t_CloneName1
        m_DataSetClone2 = t_CloneName2

        'Merge Trd processed  DataTable objects...
        If Mid(m_DataTablesUpd, 14, 1) = "L" Then
            ' Every string TrdLoadTables builds carries over the reset value "T" at position 13,
            ' so after a normal load the True branch is taken.
            If Mid(m_DataTablesUpd, 13, 1) = "T" Then
                Call TrdMergeTables(True)           'Invoice Last + now Detail files...
            Else
                Call TrdMergeTables(False)          'Catalog or Style loaded alone...
            End If
        End If

        v_cThreadRunning(1) = False               'Thread completed cleanly...
    End Sub

    '--------------------------------
    ' LOADDATASETERROR CALLBACK METHOD
    '
    ' ON LOADDATASET ERROR
    '
    '-------------------------------- 
    Private Delegate Sub m_ErrorHandler(ByRef t_TableName As String)

    ''' <summary>
    ''' Clears the running flag so later forms are not blocked, reports the table name, and closes
    ''' this form.
    ''' </summary>
    Private Sub m_ErrorHandle(ByRef t_TableName As String)

        vp_TimerOnOff = False
        Timer1.Enabled = False
        v_cThreadRunning(1) = False               'Thread completed cleanly...

        'Report error to User...

        v_WorkProGressBar.Hide()
        v_Msg = "Error trying to load table - " + Trim(t_TableName) + vbCrLf + "This program will be closed..."
        v_MsgIcon = 1
        Call p_GetOkOnly()

        Me.Close()
    End Sub

    '--------------------------------
    ' LOADDATASETPROGRESSBAR CALLBACK METHOD
    '
    ' PROGRESSBAR UPDATE 
    '
    '-------------------------------- 
    Private Delegate Sub m_ProgressBarHandler(ByVal t_Title As String)

    ''' <summary>
    ''' Passes the loader's text to the shared progress bar on the UI thread.
    ''' </summary>
    Private Sub m_ProgressBarHandle(ByVal t_Title As String)

        Call p_ProGressBar(False, t_Title, 0)
    End Sub

    '--------------------------------
    ' LOADDATASETCANCEL CALLBACK METHOD
    '
    ' ON USER PROGRESSBAR CANCEL 
    '
    '-------------------------------- 
    Private Delegate Sub m_CancelHandler()

    ''' <summary>
    ''' User cancel: clears the running flag, tells the user and closes the form.
    ''' </summary>
    Private Sub m_CancelHandle()

        vp_TimerOnOff = False
        Timer1.Enabled = False
        v_cThreadRunning(1) = False               'Thread completed cleanly...

        'Report cancel to User...

        v_WorkProGressBar.Hide()
        v_Msg = "This operation has been cancelled..." + vbCrLf _
                + "This program will be closed..."
        v_MsgIcon = 1
        Call p_GetOkOnly()

        Me.Close()
    End Sub

    '--------------------------------
    ' CALLBACK EVENTS
    '
    ' BRIDGE Camp(Child) to Main form(Parent) CALLBACK EVENTS... THREAD CROSS REFERENCING 
    '-------------------------------- 
    Private Sub LoadDataThreadRpt1_LoadDataSetComplete(ByRef t_CloneName1 As DataSet, ByRef t_CloneName2 As DataSet _
                                , ByRef t_CloneName3 As DataSet, ByRef t_CloneName4 As DataSet) _
                            Handles LoadDataThreadRpt1.LoadDataSetComplete

        ' Loader events are raised off the UI thread, so BeginInvoke queues the handler on the
        ' form's thread without blocking the worker. The data sets are therefore merged on the
        ' thread that owns the bound controls.
        Me.BeginInvoke(New m_CompleteHandler(AddressOf m_CompleteHandle) _
                            , New Object() {t_CloneName1, t_CloneName2, t_CloneName3, t_CloneName4})
    End Sub

    ''' <summary>
    ''' Error events are marshalled the same way before the form is closed.
    ''' </summary>
    Private Sub LoadDataThreadRpt1_LoadDataSetError(ByRef t_TableName As String) Handles LoadDataThreadRpt1.LoadDataSetError
        Me.BeginInvoke(New m_ErrorHandler(AddressOf m_ErrorHandle), New Object() {t_TableName})
    End Sub

    ''' <summary>
    ''' Progress updates are queued to the UI thread so the progress bar is only touched there.
    ''' </summary>
    Private Sub LoadDataThreadRpt1_UpdProgressBar(ByVal t_Title As String) Handles LoadDataThreadRpt1.UpdProgressBar
        Me.BeginInvoke(New m_ProgressBarHandler(AddressOf m_ProgressBarHandle), New Object() {t_Title})
    End Sub

    ''' <summary>
    ''' Cancel carries no data, so an empty argument array is passed.
    ''' </summary>
    Private Sub LoadDataThreadRpt1_LoadDataSetCancel() Handles LoadDataThreadRpt1.LoadDataSetCancel
        Me.BeginInvoke(New m_CancelHandler(AddressOf m_CancelHandle), New Object() {})
    End Sub

    '--------------------------------
    ' TRDMERGETABLES 
    '
    ' MERGE DataSetS, ON SUCCESSFUL COMPLETION OF LOADDATASET 
    '
    ' 05/30/06 - v5.2.3 [64] Fix Print Form Error!!!
    '-------------------------------- 
    Private Sub TrdMergeTables(ByRef cFirstRun As Boolean)

        ' Merges only the tables flagged "y" in m_DataTablesUpd. It then clears each merged clone
        ' table, so the same rows are not merged again, and hides the progress bar.
        Call p_ProGressBar(False, "Finalizing Report Data Load...", 0)

        '''''''''''''''''''''''''''''''''''''''''
        ' CHECK REQUIRED TABLES TO MERGE 
        '''''''''''''''''''''''''''''''''''''''''
        'Which is which is the order thease arrive is inconsistant...
        If Mid(m_DataTablesUpd, 2, 1) = "y" Then
            ' Merge adds the loaded Invoice rows to OrdersDataSet, which the Invoice binding
            ' source and report data source show.
            Me.OrdersDataSet.Invoice.Merge(m_DataSetClone2.Tables("Invoice"))
            m_DataSetClone2.Tables("Invoice").Clear()
        End If

        'Which is which is the order thease arrive is inconsistant...
        If Mid(m_DataTablesUpd, 4, 1) = "y" Then
            ' Merge adds the loaded PrdBalFwd rows to CustomerDataSet for LoadReport3 to reorder.
            Me.CustomerDataSet.PrdBalFwd.Merge(m_DataSetClone1.Tables("PrdBalFwd"))
            m_DataSetClone1.Tables("PrdBalFwd").Clear()
        End If

        Call p_ProGressBar(False, "Completed Process......", 0)
        v_WorkProGressBar.Hide()
    End Sub

End Class
