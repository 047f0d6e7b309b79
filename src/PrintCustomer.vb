Imports System.IO
Imports Microsoft.Reporting.WinForms
''' <summary>
''' Reports window driven by a fixed sequence. ReceiveVars stores the criteria first. Load then
''' starts a background table load and a 500 ms timer. The loader's events are marshalled back to
''' the UI thread, where the loaded tables are merged into CustomerDataSet and the shared running
''' flag is cleared. The next timer tick sees the flag cleared and calls LoadReport, which counts
''' rows, optionally builds form letters, picks the .rdlc and sets its parameters. Finally the
''' viewer is refreshed. The report reads its data through the six binding sources wired to
''' ReportViewer1's data sources.
''' </summary>
Public Class PrintCustomer
    ''' <summary>
    ''' Text shown in the report's OrderNum parameter. It holds the date range, "Time Off", or "As
    ''' Of:" plus the from date, depending on the filter key and the report type.
    ''' </summary>
    Private vp_OrderNo As String = ""
    ''' <summary>
    ''' Taken from the first three characters of v_CompNo when the form is constructed. It is the
    ''' c_sysid used to look up the header warehouse row in LoadReport.
    ''' </summary>
    Private vp_Warehouse As String = Mid(v_CompNo, 1, 3)
    Private vp_MainCompName As String = ""
    Private vp_MainWarehouse As String = ""
    ''' <summary>
    ''' Set by LoadReport when it stops early (status slot 20 already set, no records, or warehouse
    ''' not found). CmdReset_SubUpd01 then closes the form instead of showing a report.
    ''' </summary>
    Private vp_SkipLoad As Boolean = False
    ''' <summary>
    ''' Two-digit letter number that selects the FrmLetter_NN.rtf template. Values 05 through 08
    ''' make BuildFormLetter use ShipTo rows instead of Billing rows.
    ''' </summary>
    Private vp_FormLetterNo As String = "01"
    Dim vp_AppStartUpPath As String = System.Windows.Forms.Application.StartupPath
    Private vp_MainTitle As String = "Title"
    Private vp_SubTitle As String = "SubTitle"
    Private vp_SrvKey As String = ""
    Private vp_FilterKey As String = ""
    Private vp_TerrCode As String = ""
    Private vp_FromDate As Date = Date.Now
    Private vp_ToDate As Date = Date.Now
    Private vp_ReportType As String = ""
    Private vp_RouteChk As String = ""
    Private vp_ClassChk As String = ""
    Private vp_DeptChk As String = ""
    Private vp_KeyID As String = ""
    Private vp_SentItemKeyID As String = ""
    Private vp_SentCustName As String = ""
    Private vp_AuxReportType As String = "X"
    ''' <summary>
    ''' Only used by the "RT" branch of LoadReport as a holding copy of the CustomerDataSet schema,
    ''' for re-ordering Billing rows.
    ''' </summary>
    Private CustDataSetClone As DataSet
    ''' <summary>
    ''' Tick counter for Timer1. It is reset in Load and compared against the 7200-tick timeout.
    ''' </summary>
    Private vp_Waitcnt As Int16 = 0
    Private vp_TimerCounter As Integer = 0
    ''' <summary>
    ''' Selects which step the timer runs once the background load has finished. Only "1" (build the
    ''' report) is handled.
    ''' </summary>
    Private vp_TimerCall As String = "1"
    Private vp_PrtTotApplications As Boolean = False
    ''' <summary>
    ''' Master switch for Timer1. The tick handler disables the timer as soon as this is False, so
    ''' clearing it stops all further ticks.
    ''' </summary>
    Private vp_TimerOnOff As Boolean = False
    'Tread Variables Declared
    Private m_DataSetClone1 As DataSet
    ''' <summary>
    ''' Receives the second data set handed back by the loader. TrdMergeTables clears its Master
    ''' table after a sales call load.
    ''' </summary>
    Private m_DataSetClone2 As DataSet
    Private m_DataSetClone3 As DataSet
    Private m_DataSetClone4 As DataSet
    ' This Var (m_DataTablesUpd) is used for loading and merging tables
    Private m_DataTablesUpd As String = "123456789012TL"
    ''' <summary>
    ''' Delegate signatures match the LoadDataThreadRpt1 events, so each event can be re-posted to
    ''' the UI thread through BeginInvoke with the same arguments.
    ''' </summary>
    Private Delegate Sub m_CompleteHandler(ByRef t_CloneName1 As DataSet, ByRef t_CloneName2 As DataSet, ByRef t_CloneName3 As DataSet, ByRef t_CloneName4 As DataSet) ' Delegate subs for completion of Query Process
    Private Delegate Sub m_ErrorHandler(ByRef t_TableName As String) ' Delegate subs for thread for error creating or loading dataset
    Private Delegate Sub m_ProgressBarHandler(t_Title As String)
    Private Delegate Sub m_CancelHandler() ' Delegate sub for handling when a process is canceled..
    ''' <summary>
    ''' Must be called before the form is shown, because Load branches on vp_ReportType and
    ''' TrdLoadTables branches on vp_FilterKey. Besides storing the criteria locally, it mirrors
    ''' them into the shared value slots 10 to 19 so other windows can read them back.
    ''' </summary>
    Public Sub ReceiveVars(ByVal cReportType As String, ByVal cSrvKey As String, ByVal cFilterKey As String,
                           ByVal cTypeOrder As String, ByVal cFromDate As Date, ByVal cToDate As Date,
                           ByVal cRouteChk As String, ByVal cKeyID As String,
                           ByVal cTechChk As String, ByVal cDeptChk As String)
        vp_ReportType = cReportType
        vp_SrvKey = cSrvKey
        vp_FilterKey = cFilterKey
        vp_TerrCode = cTypeOrder
        vp_FromDate = cFromDate
        vp_ToDate = cToDate
        ' Setting additional options for reports and misc operations if needed..
        vp_RouteChk = cRouteChk
        vp_KeyID = cKeyID
        vp_ClassChk = cTechChk
        vp_DeptChk = cDeptChk
        ' Slots 24, 25 and 9 of the shared value store supply the account key, the account name
        ' for the history subtitle, and the form letter number.
        vp_SentItemKeyID = Trim(f_ReturnValuesC(24, 1))
        vp_SentCustName = Trim(f_ReturnValuesC(25, 1))
        vp_FormLetterNo = Trim(f_ReturnValuesC(9, 1))
        ' Setting vars to retreive values from other windows / forms or classes
        p_PassValuesC(10, vp_ReportType)
        p_PassValuesC(11, vp_SrvKey)
        p_PassValuesC(12, vp_FilterKey)
        p_PassValuesC(13, vp_TerrCode)
        p_PassValuesC(14, vp_FromDate)
        p_PassValuesC(15, vp_ToDate)
        p_PassValuesC(16, vp_RouteChk)
        p_PassValuesC(17, vp_KeyID)
        p_PassValuesC(18, vp_ClassChk)
        p_PassValuesC(19, vp_DeptChk)
        ' Setting general prog return variables..
        p_PassValuesC(20, "2")
        ' Slot 25 is read above as the account name and then overwritten here with the item key
        ' id.
        p_PassValuesC(25, vp_SentItemKeyID)
    End Sub
    ''' <summary>
    ''' Fills the data that every report type may need, sets the header text, then starts the
    ''' background load and the polling timer. The load is refused, and the form closed, if thread
    ''' slot 1 is already busy.
    ''' </summary>
    Private Sub PrintOrders_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' SelOptions rows of type "12" hold the placeholder names that BuildFormLetter
        ' substitutes. Only the active rows with c_level "2" are used.
        Me.SelOptionsTableAdapter.FillByTypeID(Me.SystemDataSet.SelOptions, "12")
        ' WDOmaster is filled before any letters are built. BuildFormLetter appends its letter
        ' rows to this table, and the form letter report reads the table through
        ' OrdersDataSet_WDOmaster.
        Me.WDOmasterTableAdapter.Fill(Me.OrdersDataSet.WDOmaster)
        ' Main Version of displayed report version
        m_PrtVersion.Text = "Default - v1.2"
        '==========================================================
        Select Case vp_ReportType
            Case "A"
                PrintHeader.Text = "Billing Accounts Listing"
                ' Character 4 of the filter key chooses between ship-to ("S") and billing data.
                ' The same position later picks the row count and the .rdlc file.
                If Mid(vp_FilterKey, 4, 1) = "S" Then
                    PrintHeader.Text = "Ship To Accounts Listing"
                End If
            Case "L"
                PrintHeader.Text = "Billing Address Labels"
                If Mid(vp_FilterKey, 4, 1) = "S" Then
                    PrintHeader.Text = "Ship To Address Labels"
                End If
            Case "H"
                PrintHeader.Text = "AR History Report"
            Case "C"
                PrintHeader.Text = "Sales Call Profile Sheet"
            Case "F"
                PrintHeader.Text = "Billing Form Letters"
                If Mid(vp_FilterKey, 4, 1) = "S" Then
                    PrintHeader.Text = "ShipTo Form Letters"
                End If
        End Select
        ' Thread slot 1 is shared with other windows. If a load is still running there, this
        ' window closes rather than start a second load over the same flag.
        If v_cThreadRunning(1) = True Then
            v_Msg = v_ThreadRunMessage
            v_MsgIcon = 1
            p_GetOkOnly()
            Me.Close()
            Exit Sub
        End If
        ' The mask is reset to its default before TrdLoadTables, because TrdLoadTables keeps
        ' character 13 of the current value when it builds the new mask.
        m_DataTablesUpd = "123456789012TL"
        ' Start load of Prog Data for Thread No. = 1
        TrdLoadTables()
        ' At 500 ms per tick, the 7200-tick limit in the tick handler gives the background load
        ' one hour before it times out.
        Timer1.Interval = 500
        vp_TimerCall = "1"
        vp_TimerCounter = 0
        vp_TimerOnOff = True
        Timer1.Enabled = True
    End Sub
    ''' <summary>
    ''' The hidden text boxes are only carriers for data binding. C_custnoTextBox exposes the
    ''' current Billing row's c_custno, and the Letter boxes write into the current WDOmaster row.
    ''' They are hidden once the form is visible.
    ''' </summary>
    Private Sub PrintOrder_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        C_custnoTextBox.Visible = False
        C_shipnoTextBox.Visible = False
        RichTextBox1.Visible = False
        LetterC_keyidTextBox.Visible = False
        LetterC_companyTextBox.Visible = False
        LetterC_addr1TextBox.Visible = False
        LetterC_addr2TextBox.Visible = False
        LetterC_addr3TextBox.Visible = False
        LetterC_addr4TextBox.Visible = False
        LetterC_noteTextBox.Visible = False
    End Sub
    ''' <summary>
    ''' Polls the shared running flag. While the loader is busy it only counts ticks, up to the
    ''' timeout. The first tick after the flag clears runs the step named by vp_TimerCall, which
    ''' turns the timer off.
    ''' </summary>
    Private Sub CmdReSet_Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        If vp_TimerOnOff = False Then
            Timer1.Enabled = False
            Exit Sub
        End If
        vp_TimerCounter = vp_TimerCounter + 1
        ' Allow for a max of 7200 timer ticks until timeout..
        If v_cThreadRunning(1) = True Then
            If vp_TimerCounter > 7200 Then
                Timer1.Enabled = False
                v_Msg = "TimeOut - " & v_ThreadRunMessage
                v_MsgIcon = 1
                p_GetOkOnly()
                Me.Close()
                Exit Sub
            End If
        Else
            Select Case vp_TimerCall
                Case "1"
                    Call CmdReset_SubUpd01()
            End Select
        End If
    End Sub
    ''' <summary>
    ''' Stops the timer first, so a slow LoadReport cannot be re-entered by another tick. It then
    ''' builds the report, hides the shared progress bar, and either closes the form (when
    ''' LoadReport flagged a skip) or refreshes the viewer.
    ''' </summary>
    Private Sub CmdReset_SubUpd01()
        vp_TimerOnOff = False
        Timer1.Enabled = False
        'Start to process the current selected reports specifications...
        Call LoadReport()
        'return from excution.....
        v_WorkProGressBar.Hide()
        If vp_SkipLoad = True Then
            ' The message is only shown when LoadReport left status "1", which means v_Msg was
            ' already filled with a no-records or missing-warehouse notice.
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
    ''' Merges a customer-data template into one letter per customer row. Each letter is stored as a
    ''' new WDOmaster row through the bound Letter text boxes. The Billing and ShipTo tables are
    ''' cleared at the end.
    ''' </summary>
    Private Sub BuildFormLetter(ByRef cTotRec As Int16)
        Dim vp_FLTyp As String = "1"
        ' Letters 05 to 08 are ship-to letters (type "2"). All other numbers are billing letters
        ' (type "1"). The type decides both the source table and which placeholders are filled.
        If vp_FormLetterNo = "05" Or vp_FormLetterNo = "06" _
        Or vp_FormLetterNo = "07" Or vp_FormLetterNo = "08" Then
            vp_FLTyp = "2"
        End If
        Dim Work_Letter As String = "FrmLetter_" & Trim(vp_FormLetterNo) & ".rtf"
        Dim File_Path As String = Trim(vp_AppStartUpPath) & "\LetterSys\" & Work_Letter
        ' The template is copied to the user's Documents folder as Temp_FrmLetter_NN.rtf. That
        ' copy is loaded for the first letter and reloaded after each letter to restore the
        ' placeholders.
        Dim File_Temp_Path As String = Trim(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments)) & "\Temp_" & Work_Letter
        ' When the template is missing, the method shows a message and returns before any rows are
        ' added. LoadReport still goes on to show the form letter report.
        If My.Computer.FileSystem.FileExists(File_Path) Then
            FileCopy(File_Path, File_Temp_Path)
            Try
                RichTextBox1.LoadFile(File_Temp_Path, RichTextBoxStreamType.RichText)
            Catch ex As Exception
                MsgBox(ex.Message & " (1)", MsgBoxStyle.OkOnly Or MsgBoxStyle.Critical)
                Me.Close()
                Exit Sub
            End Try
        Else
            v_Msg = "This Form Letter Document - " & Work_Letter & " ... cannot be found in the default path (1)..."
            v_MsgIcon = 1
            p_GetOkOnly()
            Exit Sub
        End If
        ' Get count of total lines for RichTextBox.. the assign the RTB to a string...
        Dim lineCount = RichTextBox1.Lines.Count
        Dim indexOfScriptFirstLine = RichTextBox1.Lines(0)
        Dim vp_LetterOpt As String = ""
        Dim vp_ReplaceValue As String = ""
        Dim vp_FindValue As String = ""
        ' The outer loop runs over customers and the inner loop runs over placeholder definitions,
        ' so every active placeholder is replaced in the template once per customer before that
        ' customer's letter is saved.
        Dim OptionsLevel2Rows As DataTable = SystemDataSet.SelOptions
        Dim CustomerSource As DataTable = CustomerDataSet.Billing
        If vp_FLTyp = "2" Then
            CustomerSource = CustomerDataSet.ShipTo
        End If
        For Each r_FLcust As DataRow In CustomerSource.Rows
            For Each r_FLnoty As DataRow In OptionsLevel2Rows.Rows
                'See if record is deleted...
                If r_FLnoty.RowState <> DataRowState.Deleted Then
                    ' Only active level-2 option rows act as placeholders. Each c_option value,
                    ' for example "c_addr1", is looked for in the text as "{c_addr1}".
                    If Trim(r_FLnoty("c_level")) = "2" And r_FLnoty("c_active") = True Then
                        vp_LetterOpt = Trim(r_FLnoty("c_option"))
                        vp_FindValue = "{" & Trim(r_FLnoty("c_option")) & "}"
                        ' The replacement starts blank, so a placeholder for a field that is null,
                        ' equal to the "ZNULL" marker, or not valid for this letter type is
                        ' removed from the letter rather than left in it.
                        vp_ReplaceValue = ""
                        Select Case vp_LetterOpt
                            Case "c_custno"
                                vp_ReplaceValue = Trim(r_FLcust("c_custno"))
                            Case "c_shipno"
                                ' c_shipno exists only on ship-to rows. In a billing letter this
                                ' placeholder becomes blank.
                                If vp_FLTyp = "2" Then
                                    vp_ReplaceValue = Trim(r_FLcust("c_shipno"))
                                End If
                            Case "c_company"
                                If Not IsDBNull(r_FLcust("c_company")) AndAlso Trim(r_FLcust("c_company")) <> "ZNULL" Then
                                    vp_ReplaceValue = Trim(r_FLcust("c_company"))
                                End If
                            Case "c_addr1"
                                If Not IsDBNull(r_FLcust("c_addr1")) AndAlso Trim(r_FLcust("c_addr1")) <> "ZNULL" Then
                                    vp_ReplaceValue = Trim(r_FLcust("c_addr1"))
                                End If
                            Case "c_addr2"
                                If Not IsDBNull(r_FLcust("c_addr2")) AndAlso Trim(r_FLcust("c_addr2")) <> "ZNULL" Then
                                    vp_ReplaceValue = Trim(r_FLcust("c_addr2"))
                                End If
                            Case "c_addr3"
                                If Not IsDBNull(r_FLcust("c_addr3")) AndAlso Trim(r_FLcust("c_addr3")) <> "ZNULL" Then
                                    vp_ReplaceValue = Trim(r_FLcust("c_addr3"))
                                End If
                            Case "c_addr4"
                                If Not IsDBNull(r_FLcust("c_addr4")) AndAlso Trim(r_FLcust("c_addr4")) <> "ZNULL" Then
                                    vp_ReplaceValue = Trim(r_FLcust("c_addr4"))
                                End If
                            Case "c_contact"
                                If Not IsDBNull(r_FLcust("c_contact")) AndAlso Trim(r_FLcust("c_contact")) <> "ZNULL" Then
                                    vp_ReplaceValue = Trim(r_FLcust("c_contact"))
                                End If
                            Case "c_locphone"
                                If Not IsDBNull(r_FLcust("c_locphone")) AndAlso Trim(r_FLcust("c_locphone")) <> "ZNULL" Then
                                    vp_ReplaceValue = Trim(r_FLcust("c_locphone"))
                                End If
                            Case "c_mobilephone"
                                If Not IsDBNull(r_FLcust("c_mobilephone")) AndAlso Trim(r_FLcust("c_mobilephone")) <> "ZNULL" Then
                                    vp_ReplaceValue = Trim(r_FLcust("c_mobilephone"))
                                End If
                            Case "c_website"
                                If Not IsDBNull(r_FLcust("c_website")) AndAlso Trim(r_FLcust("c_website")) <> "ZNULL" Then
                                    vp_ReplaceValue = Trim(r_FLcust("c_website"))
                                End If
                            Case "c_email"
                                If Not IsDBNull(r_FLcust("c_email")) AndAlso Trim(r_FLcust("c_email")) <> "ZNULL" Then
                                    vp_ReplaceValue = Trim(r_FLcust("c_email"))
                                End If
                            Case "c_cbalance"
                                ' Balances, collection amounts and the c_misc fields are filled
                                ' only for billing letters. Routes, owner, manager and call dates
                                ' are filled only for ship-to letters.
                                If vp_FLTyp = "1" Then
                                    If Not IsDBNull(r_FLcust("c_cbalance")) Then
                                        vp_ReplaceValue = Trim(r_FLcust("c_cbalance"))
                                    End If
                                End If
                            Case "c_route1"
                                If vp_FLTyp = "2" Then
                                    If Not IsDBNull(r_FLcust("c_route1")) AndAlso Trim(r_FLcust("c_route1")) <> "ZNULL" Then
                                        vp_ReplaceValue = Trim(r_FLcust("c_route1"))
                                    End If
                                End If
                            Case "c_owner"
                                If vp_FLTyp = "2" Then
                                    If Not IsDBNull(r_FLcust("c_owner")) AndAlso Trim(r_FLcust("c_owner")) <> "ZNULL" Then
                                        vp_ReplaceValue = Trim(r_FLcust("c_owner"))
                                    End If
                                End If
                            Case "c_manager"
                                If vp_FLTyp = "2" Then
                                    If Not IsDBNull(r_FLcust("c_manager")) AndAlso Trim(r_FLcust("c_manager")) <> "ZNULL" Then
                                        vp_ReplaceValue = Trim(r_FLcust("c_manager"))
                                    End If
                                End If
                            Case "c_colamt"
                                If vp_FLTyp = "1" Then
                                    If Not IsDBNull(r_FLcust("c_colamt")) Then
                                        vp_ReplaceValue = Trim(r_FLcust("c_colamt"))
                                    End If
                                End If
                            Case "c_dteadded"
                                If Not IsDBNull(r_FLcust("c_dteadded")) Then
                                    ' f_ReturnStrDate writes its result to the shared
                                    ' v_StrToDayDate, so that value must be read right after the
                                    ' call.
                                    f_ReturnStrDate(False, r_FLcust("c_dteadded"))
                                    vp_ReplaceValue = v_StrToDayDate
                                End If
                            Case "c_misc1"
                                If vp_FLTyp = "1" Then
                                    If Not IsDBNull(r_FLcust("c_misc1")) AndAlso Trim(r_FLcust("c_misc1")) <> "ZNULL" Then
                                        vp_ReplaceValue = Trim(r_FLcust("c_misc1"))
                                    End If
                                End If
                            Case "c_misc2"
                                If vp_FLTyp = "1" Then
                                    If Not IsDBNull(r_FLcust("c_misc2")) AndAlso Trim(r_FLcust("c_misc2")) <> "ZNULL" Then
                                        vp_ReplaceValue = Trim(r_FLcust("c_misc2"))
                                    End If
                                End If
                            Case "c_misc3"
                                If vp_FLTyp = "1" Then
                                    If Not IsDBNull(r_FLcust("c_misc3")) AndAlso Trim(r_FLcust("c_misc3")) <> "ZNULL" Then
                                        vp_ReplaceValue = Trim(r_FLcust("c_misc3"))
                                    End If
                                End If
                            Case "c_misc4"
                                If vp_FLTyp = "1" Then
                                    If Not IsDBNull(r_FLcust("c_misc4")) AndAlso Trim(r_FLcust("c_misc4")) <> "ZNULL" Then
                                        vp_ReplaceValue = Trim(r_FLcust("c_misc4"))
                                    End If
                                End If
                            Case "c_misc5"
                                If vp_FLTyp = "1" Then
                                    If Not IsDBNull(r_FLcust("c_misc5")) AndAlso Trim(r_FLcust("c_misc5")) <> "ZNULL" Then
                                        vp_ReplaceValue = Trim(r_FLcust("c_misc5"))
                                    End If
                                End If
                            Case "c_lcdate"
                                If vp_FLTyp = "2" Then
                                    If Not IsDBNull(r_FLcust("c_lcdate")) Then
                                        f_ReturnStrDate(False, r_FLcust("c_lcdate"))
                                        vp_ReplaceValue = v_StrToDayDate
                                    End If
                                End If
                            Case "c_ncdate"
                                If vp_FLTyp = "2" Then
                                    If Not IsDBNull(r_FLcust("c_ncdate")) Then
                                        f_ReturnStrDate(False, r_FLcust("c_ncdate"))
                                        vp_ReplaceValue = v_StrToDayDate
                                    End If
                                End If
                        End Select
                        ' Each pass finds the first remaining "{name}" (case-sensitive) and
                        ' overwrites the selection. Because the replaced text no longer matches,
                        ' the next Find moves on to the next occurrence. The loop ends at the
                        ' first miss, or after 51 replacements. For example, two "{c_company}"
                        ' tokens take three passes: two replacements and one miss.
                        For i As Int16 = 0 To 50
                            RichTextBox1.Find(vp_FindValue, RichTextBoxFinds.MatchCase)
                            If InStr(RichTextBox1.Text, vp_FindValue) > 0 Then RichTextBox1.Select(InStr(RichTextBox1.Text, vp_FindValue) - 1, Len(vp_FindValue)) ' Mono's Find does not select what it finds
                            If Trim(RichTextBox1.SelectedText) = vp_FindValue Then
                                RichTextBox1.SelectedText = vp_ReplaceValue
                            Else
                                Exit For
                            End If
                        Next
                    End If
                End If
            Next
            'Save record to Database in a new record and reset Rich Text Box...
            WDOmasterBindingSource.AddNew()
            If vp_FLTyp = "1" Then
                LetterC_keyidTextBox.Text = r_FLcust("c_custno")
            Else
                LetterC_keyidTextBox.Text = r_FLcust("c_shipno")
            End If
            LetterC_companyTextBox.Text = r_FLcust("c_company").ToString()
            LetterC_addr1TextBox.Text = r_FLcust("c_addr1").ToString()
            LetterC_addr2TextBox.Text = r_FLcust("c_addr2").ToString()
            LetterC_addr3TextBox.Text = r_FLcust("c_addr3").ToString()
            LetterC_addr4TextBox.Text = r_FLcust("c_addr4").ToString()
            ' c_note holds at most 3500 characters, which matches the bound text box's MaxLength.
            ' A longer letter is replaced by a notice instead of being cut.
            If Len(Trim(RichTextBox1.Text)) > 3500 Then
                LetterC_noteTextBox.Text = "Form Letter contains more then the 3500 character limit..."
            Else
                LetterC_noteTextBox.Text = RichTextBox1.Text
            End If
            WDOmasterBindingSource.EndEdit()
            ' Reset back to original Form Letter, for looping and cycling thru each..
            RichTextBox1.LoadFile(File_Temp_Path, RichTextBoxStreamType.RichText)
            lineCount = RichTextBox1.Lines.Count
            indexOfScriptFirstLine = RichTextBox1.Lines(0)
        Next
        'End of Processing Form Letter
        Me.CustomerDataSet.Billing.Clear()
        Me.CustomerDataSet.ShipTo.Clear()
    End Sub
    ''' <summary>
    ''' Picks the row count for the report type, stops with a message when there is nothing to
    ''' print, builds form letters when asked, loads the header warehouse, chooses the .rdlc and
    ''' sets its parameters. Every early exit sets vp_SkipLoad, so the caller closes the form.
    ''' </summary>
    Private Sub LoadReport()
        vp_MainTitle = PrintHeader.Text
        p_ProGressBar(True, "Finalizing Report - Sorting Final Report Data...", 2)
        '==================================================================================
        Dim cInv_ApplChk As String = "12"
        ' If status slot 20 already holds "1" or "2", nothing is built and the form is marked to
        ' close. Otherwise the slot is reset to "0" for this run.
        If f_IsThisCharPresent(cInv_ApplChk, f_ReturnValuesC(20, 1)) = True Then
            vp_SkipLoad = True
            Exit Sub
        Else
            p_PassValuesC(20, "0")
            ' Start reading thru the Transaction Tables to setup Report fields and table..
            Dim ActionTransfer As Boolean = True
            Dim TotalRecords As Int16 = 0
            ' Listings, labels and letters count the billing or ship-to rows according to
            ' character 4 of the filter key. History counts History rows.
            If f_IsThisCharPresent("ALF", vp_ReportType) = True Then
                If Mid(vp_FilterKey, 4, 1) = "B" Then
                    TotalRecords = BillingBindingSource.Count
                Else
                    TotalRecords = ShipToBindingSource.Count
                End If
            End If
            If f_IsThisCharPresent("H", vp_ReportType) = True Then
                TotalRecords = HistoryBindingSource.Count
            End If
            If f_IsThisCharPresent("C", vp_ReportType) = True Then
                TotalRecords = SalesCallTranBindingSource.Count
                ' The sales call sheet clears ActionTransfer unconditionally, so it is produced
                ' even when SalesCallTran has no rows. For other types, a zero count leaves
                ' ActionTransfer True and triggers the "(A)" message.
                ActionTransfer = False
            End If
            p_ProGressBar(False, "Finalizing Report for display... Record Cnt: " & TotalRecords.ToString("N0"), 0)
            If TotalRecords > 0 Then
                ActionTransfer = False
            End If
            If ActionTransfer = True Then
                v_Msg = "(A) No Account records found to report for Criteria given..."
                ' Status "1" makes CmdReset_SubUpd01 show v_Msg before closing.
                p_PassValuesC(20, "1")
                vp_SkipLoad = True
                Exit Sub
            End If
            If vp_ReportType = "F" Then
                Call BuildFormLetter(TotalRecords)
            End If
            If f_IsThisCharPresent("RT", vp_ReportType) = True Then
                ' Rebuilds Billing in c_selname order. It walks the sorted binding source and
                ' reads each current c_custno through the bound C_custnoTextBox, copies the
                ' matching rows into a schema clone in that order, then clears Billing and merges
                ' the ordered rows back.
                CustDataSetClone = CustomerDataSet.Clone
                CustDataSetClone.Clear()
                Dim r_CustSurceView As DataTable
                Dim r_CustDestView As DataTable
                BillingBindingSource.Sort = "c_selname"
                BillingBindingSource.MoveFirst()
                ' A VB array declared with TotalRecords as its upper bound has TotalRecords + 1
                ' slots. Only the first TotalRecords slots are filled.
                Dim ArrayNo(TotalRecords) As Object
                Dim StrArray As Object
                For i As Integer = 0 To TotalRecords - 1
                    ArrayNo(i) = C_custnoTextBox.Text
                    ' MoveNext is skipped on the last pass so the position does not step past the
                    ' final row.
                    If i < (TotalRecords - 1) Then
                        BillingBindingSource.MoveNext()
                    End If
                Next
                Dim vp_CustNo As String = ""
                CustDataSetClone.Tables("Billing").Clear()
                r_CustDestView = CustDataSetClone.Tables("Billing")
                r_CustSurceView = CustomerDataSet.Billing
                For i As Integer = 0 To TotalRecords - 1
                    StrArray = ArrayNo(i)
                    ' A blank customer number ends the copy. Rows after it are not carried over.
                    If Trim(StrArray) = "" Then
                        Exit For
                    Else
                        vp_CustNo = Trim(StrArray)
                        For Each r_CustSur As Object In r_CustSurceView.Rows
                            If Trim(r_CustSur.c_custno) = vp_CustNo Then
                                r_CustDestView.ImportRow(r_CustSur)
                            End If
                        Next
                    End If
                Next
                Me.CustomerDataSet.Billing.Clear()
                r_CustSurceView.Merge(r_CustDestView)
            End If
            'Process Data from here on...
        End If
        '==================================================================================
        Dim Wrh_Phone1 As String = "ZNULL"
        Dim Wrh_Phone2 As String = "ZNULL"
        Dim Wrh_Phone3 As String = "ZNULL"
        Dim Wrh_Phone4 As String = "ZNULL"
        Dim Wrh_Phone5 As String = "ZNULL"
        Dim Wrh_Phone6 As String = "ZNULL"
        Dim Wrh_Phone7 As String = "ZNULL"
        ' FillBySysID loads the rows for the code taken from v_CompNo. The loop below still checks
        ' c_sysid itself and uses the first matching row.
        Me.WarehouseTableAdapter.FillBySysID(Me.SystemDataSet.Warehouse, vp_Warehouse)
        Dim ForLoopExitAction2 As Boolean = True
        Dim BillingTable As DataTable = SystemDataSet.Warehouse
        For Each ActiveBillingRow As DataRow In BillingTable.Rows
            If ActiveBillingRow("c_sysid") = vp_Warehouse Then
                ForLoopExitAction2 = False
                vp_MainCompName = Trim(ActiveBillingRow("c_addr1"))
                vp_MainWarehouse = Trim(ActiveBillingRow("c_selname"))
                If IsDBNull(ActiveBillingRow("c_addr2")) = False Then
                    Wrh_Phone1 = Trim(ActiveBillingRow("c_addr2"))
                End If
                If IsDBNull(ActiveBillingRow("c_addr3")) = False Then
                    Wrh_Phone2 = Trim(ActiveBillingRow("c_addr3"))
                End If
                If IsDBNull(ActiveBillingRow("c_addr4")) = False Then
                    Wrh_Phone3 = Trim(ActiveBillingRow("c_addr4"))
                End If
                If IsDBNull(ActiveBillingRow("c_locphone")) = False Then
                    Wrh_Phone4 = "Office Local Phone: " & Trim(ActiveBillingRow("c_locphone"))
                End If
                If IsDBNull(ActiveBillingRow("c_tolphone")) = False Then
                    Wrh_Phone5 = "Office Toll Free:   " & Trim(ActiveBillingRow("c_tolphone"))
                End If
                If IsDBNull(ActiveBillingRow("c_locfaxphone")) = False Then
                    Wrh_Phone6 = "Fax (Local):        " & Trim(ActiveBillingRow("c_locfaxphone"))
                End If
                If IsDBNull(ActiveBillingRow("c_tolfaxphone")) = False Then
                    Wrh_Phone7 = "Fax (Toll Free):    " & Trim(ActiveBillingRow("c_tolfaxphone"))
                End If
                If IsDBNull(ActiveBillingRow("c_msg04")) = False Then
                    Dim vp_Wrh3 As String = Trim(ActiveBillingRow("c_msg04"))
                End If
                If IsDBNull(ActiveBillingRow("c_msg05")) = False Then
                    Dim vp_Wrh4 As String = Trim(ActiveBillingRow("c_msg05"))
                End If
                If IsDBNull(ActiveBillingRow("c_msg06")) = False Then
                    Dim vp_Wrh5 As String = Trim(ActiveBillingRow("c_msg06"))
                End If
                Exit For
            End If
        Next
        ' Without a matching warehouse row the report has no header. The method sets status "1"
        ' and the skip flag so the message is shown and the form closes.
        If ForLoopExitAction2 = True Then
            v_Msg = "Warehouse Code - " & vp_Warehouse & " NOT Found... please contact System Administrator..."
            vp_SkipLoad = True
            p_PassValuesC(20, "1")
            Exit Sub
        End If
        '==================================================================================
        Dim ForLoopExitAction As Boolean = True
        ' Both dates are converted to text through the shared v_StrToDayDate, so each value is
        ' copied out before the next call overwrites it.
        f_ReturnStrDate(False, vp_FromDate)
        Dim vp_FromDateStr As String = v_StrToDayDate
        f_ReturnStrDate(False, vp_ToDate)
        Dim vp_ToDateStr As String = v_StrToDayDate
        vp_OrderNo = vp_FromDateStr & " To " & vp_ToDateStr
        ' A filter key whose third character is "N" replaces the date range with "Time Off".
        If Mid(vp_FilterKey, 3, 1) = "N" Then
            vp_OrderNo = "Time Off"
        End If
        Select Case vp_ReportType
            Case "A"
                If Mid(vp_FilterKey, 4, 1) = "B" Then
                    Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "EvmeRel.AcctBilling.rdlc"
                Else
                    Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "EvmeRel.AcctService.rdlc"
                End If
            Case "L"
                If Mid(vp_FilterKey, 4, 1) = "B" Then
                    Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "EvmeRel.LabBilling.rdlc"
                Else
                    Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "EvmeRel.LabService.rdlc"
                End If
            Case "H"
                Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "EvmeRel.AcctHistory.rdlc"
                ' History shows a single as-of date, the from date, instead of a range.
                vp_OrderNo = "As Of: " & vp_FromDateStr
            Case "C"
                Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "EvmeRel.SlsCallSheet.rdlc"
            Case "F"
                ' Billing and ship-to form letters use the same layout, because both have been
                ' turned into WDOmaster rows by BuildFormLetter.
                If Mid(vp_FilterKey, 4, 1) = "B" Then
                    Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "EvmeRel.FrmLetter1.rdlc"
                Else
                    Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "EvmeRel.FrmLetter1.rdlc"
                End If
        End Select
        ' Set report parameters..
        If f_IsThisCharPresent("AHCF", vp_ReportType) = True Then
            Dim params As New List(Of ReportParameter)
            params.Add(New ReportParameter("OrderNum", vp_OrderNo))
            params.Add(New ReportParameter("MainCompName", vp_MainCompName))
            params.Add(New ReportParameter("MainWarehouse", vp_MainWarehouse))
            params.Add(New ReportParameter("MainTitle", vp_MainTitle))
            If f_IsThisCharPresent("AHC", vp_ReportType) = True Then
                ' Default subtitle. For example, KeyID "001", territory "N", route "R1" and class
                ' "C" give "WH = 001  Terr = N  Route = R1  Class = C". Billing listings drop
                ' territory and route, and add " - Only No Sales" when character 7 of the filter
                ' key is "Y".
                vp_SubTitle = "WH = " & vp_KeyID & "  Terr = " & vp_TerrCode
                vp_SubTitle = vp_SubTitle & "  Route = " & vp_RouteChk & "  Class = " & vp_ClassChk
                If Mid(vp_FilterKey, 4, 1) = "B" Then
                    vp_SubTitle = "WH = " & vp_KeyID & "  Class = " & vp_ClassChk
                    If Mid(vp_FilterKey, 7, 1) = "Y" Then
                        vp_SubTitle = "WH = " & vp_KeyID & "  Class = " & vp_ClassChk & " - Only No Sales"
                    End If
                End If
                ' History and the call sheet replace the subtitle built above. Only the call sheet
                ' also receives the HeadAry header text from v_SalesCallH.
                If f_IsThisCharPresent("H", vp_ReportType) = True Then
                    vp_SubTitle = "Account #: " & vp_SentItemKeyID & " " & vp_SentCustName
                End If
                If f_IsThisCharPresent("C", vp_ReportType) = True Then
                    vp_SubTitle = "Nothing for now "
                    params.Add(New ReportParameter("HeadAry", v_SalesCallH))
                End If
                params.Add(New ReportParameter("SubTitle", vp_SubTitle))
            End If
            ' Form letters receive the warehouse address lines and labelled phone and fax lines
            ' read above, with the "ZNULL" marker wherever a column was null.
            If f_IsThisCharPresent("F", vp_ReportType) = True Then
                params.Add(New ReportParameter("MainAddr2", Wrh_Phone1))
                params.Add(New ReportParameter("MainAddr3", Wrh_Phone2))
                params.Add(New ReportParameter("MainAddr4", Wrh_Phone3))
                params.Add(New ReportParameter("MainPh1", Wrh_Phone4))
                params.Add(New ReportParameter("MainPh2", Wrh_Phone5))
                params.Add(New ReportParameter("MainPh3", Wrh_Phone6))
                params.Add(New ReportParameter("MainPh4", Wrh_Phone7))
            End If
            Me.ReportViewer1.LocalReport.SetParameters(params)
        End If
        ' The viewer's display name follows the header text chosen in Load.
        Me.ReportViewer1.LocalReport.DisplayName = vp_MainTitle
    End Sub
    '=====================================================================================
    '=====================================================================================
    ' Code Change Start
    Private Sub TrdLoadTables()
        Dim ProGressBarAmt As Int16 = 2
        If f_IsThisCharPresent("ALF", vp_ReportType) = True Then
            If Mid(vp_FilterKey, 4, 1) = "B" Then
                ' Load data into local Dataset var tables...
                m_DataTablesUpd = "y23456789012" & Mid(m_DataTablesUpd, 13, 1) & "L"
                p_ProGressBar(True, "Loading Report Data...", ProGressBarAmt + 3)
                LoadDataThreadRpt1.WhatThread("PrintCust", "Billing", "na", "na", "na", "na", "na", "na", "na", "na", "na", "na", "Load")
            End If
            If Mid(vp_FilterKey, 4, 1) = "S" Then
                ' Load data into local Dataset var tables...
                m_DataTablesUpd = "1y3456789012" & Mid(m_DataTablesUpd, 13, 1) & "L"
                p_ProGressBar(True, "Loading Report Data...", ProGressBarAmt + 3)
                LoadDataThreadRpt1.WhatThread("PrintCust", "na", "ShipTo", "na", "na", "na", "na", "na", "na", "na", "na", "na", "Load")
            End If
        End If
        If f_IsThisCharPresent("H", vp_ReportType) = True Then
            ' Load data into local Dataset var tables...
            m_DataTablesUpd = "12y456789012" & Mid(m_DataTablesUpd, 13, 1) & "L"
            p_ProGressBar(True, "Loading Report Data...", ProGressBarAmt + 3)
            LoadDataThreadRpt1.WhatThread("PrintCust", "na", "na", "History", "na", "na", "na", "na", "na", "na", "na", "na", "Load")
        End If
        If f_IsThisCharPresent("C", vp_ReportType) = True Then
            ProGressBarAmt = 3
            ' The sales call sheet loads Billing, ShipTo, SalesCallTran and Master together. The
            ' merge reads flags 1, 2 and 4, which copy Billing, ShipTo and SalesCallTran and clear
            ' the Master table of the second returned set.
            m_DataTablesUpd = "yy3yy6789012" & Mid(m_DataTablesUpd, 13, 1) & "L"
            p_ProGressBar(True, "Loading Report Data...", ProGressBarAmt + 6)
            LoadDataThreadRpt1.WhatThread("SlsCallSheet", "Billing", "ShipTo", "na", "SalesCallTran", "Master", "na", "na", "na", "na", "na", "na", "Load")
        End If
    End Sub
    ''' <summary>
    ''' Runs on the UI thread through BeginInvoke. It keeps the first two returned data sets, merges
    ''' when the mask ends in "L", and only then clears the running flag that the timer is waiting
    ''' on.
    ''' </summary>
    Private Sub m_CompleteHandle(ByRef t_CloneName1 As DataSet, ByRef t_CloneName2 As DataSet, ByRef t_CloneName3 As DataSet, ByRef t_CloneName4 As DataSet)
        m_DataSetClone1 = t_CloneName1
        m_DataSetClone2 = t_CloneName2
        If Mid(m_DataTablesUpd, 14, 1) = "L" Then
            If Mid(m_DataTablesUpd, 13, 1) = "T" Then
                Call TrdMergeTables(True)
            Else
                Call TrdMergeTables(False)
            End If
        End If
        v_cThreadRunning(1) = False
    End Sub
    ''' <summary>
    ''' Load failures end this window. The flag is cleared first so other windows can use thread
    ''' slot 1 again.
    ''' </summary>
    Private Sub m_ErrorHandle(ByRef t_TableName As String)
        vp_TimerOnOff = False
        Timer1.Enabled = False
        v_cThreadRunning(1) = False
        v_WorkProGressBar.Hide()
        v_Msg = "Error trying to load table - " & Trim(t_TableName) & vbNewLine &
                "This program will be closed..."
        v_MsgIcon = 1
        p_GetOkOnly()
        Me.Close()
    End Sub
    ''' <summary>
    ''' Progress text from the loader only updates the shared bar. It does not touch the tables.
    ''' </summary>
    Private Sub m_ProgressBarHandle(t_Title As String)
        p_ProGressBar(False, t_Title, 0)
    End Sub
    ''' <summary>
    ''' A cancelled load closes the window the same way as an error, after clearing the flag and
    ''' hiding the bar.
    ''' </summary>
    Private Sub m_CancelHandle()
        vp_TimerOnOff = False
        Timer1.Enabled = False
        v_cThreadRunning(1) = False
        v_WorkProGressBar.Hide()
        v_Msg = "This operation has been cancelled..." & vbNewLine &
            "This program will be closed..."
        v_MsgIcon = 1
        p_GetOkOnly()
        Me.Close()
    End Sub
    ''' <summary>
    ''' The loader raises its events off the UI thread. BeginInvoke posts each handler to the form's
    ''' thread without waiting, so the data set and controls are changed only there.
    ''' </summary>
    Private Sub LoadDataThreadRpt1_LoadDataSetComplete(ByRef t_CloneName1 As DataSet, ByRef t_CloneName2 As DataSet, ByRef t_CloneName3 As DataSet, ByRef t_CloneName4 As DataSet) Handles LoadDataThreadRpt1.LoadDataSetComplete
        '==============================================================================================
        Me.BeginInvoke(New m_CompleteHandler(AddressOf m_CompleteHandle), New Object() {t_CloneName1, t_CloneName2, t_CloneName3, t_CloneName4})
    End Sub
    Private Sub LoadDataThreadRpt1_LoadDataSetError(ByRef t_TableName As String) Handles LoadDataThreadRpt1.LoadDataSetError
        '==============================================================================================
        Me.BeginInvoke(New m_ErrorHandler(AddressOf m_ErrorHandle), New Object() {t_TableName})
    End Sub
    Private Sub LoadDataThreadRpt1_UpdProgressBar(t_Title As String) Handles LoadDataThreadRpt1.UpdProgressBar
        '==============================================================================================
        Me.BeginInvoke(New m_ProgressBarHandler(AddressOf m_ProgressBarHandle), New Object() {t_Title})
    End Sub
    Private Sub LoadDataThreadRpt1_LoadDataSetCancel() Handles LoadDataThreadRpt1.LoadDataSetCancel
        '==============================================================================================
        Me.BeginInvoke(New m_CancelHandler(AddressOf m_CancelHandle), New Object() {})
    End Sub
    ''' <summary>
    ''' Copies the freshly loaded tables into the report's CustomerDataSet, then empties the
    ''' loader's copies. The cFirstRun argument is not read.
    ''' </summary>
    Private Sub TrdMergeTables(ByRef cFirstRun As Boolean)
        p_ProGressBar(False, "Finalizing Report Data Load...", 0)
        ' Merge loaded data tables to main dataset table and update them..
        ' Clear Report's dataset table in order to properly merge with new data
        Me.CustomerDataSet.Billing.Clear()
        Me.CustomerDataSet.ShipTo.Clear()
        Me.CustomerDataSet.History.Clear()
        Me.CustomerDataSet.SalesCallTran.Clear()
        If Mid(m_DataTablesUpd, 1, 1) = "y" Then
            Me.CustomerDataSet.Billing.Merge(m_DataSetClone1.Tables("Billing"))
            m_DataSetClone1.Tables("Billing").Clear()
        End If
        If Mid(m_DataTablesUpd, 2, 1) = "y" Then
            Me.CustomerDataSet.ShipTo.Merge(m_DataSetClone1.Tables("ShipTo"))
            m_DataSetClone1.Tables("ShipTo").Clear()
        End If
        If Mid(m_DataTablesUpd, 3, 1) = "y" Then
            Me.CustomerDataSet.History.Merge(m_DataSetClone1.Tables("History"))
            m_DataSetClone1.Tables("History").Clear()
        End If
        If Mid(m_DataTablesUpd, 4, 1) = "y" Then
            Me.CustomerDataSet.SalesCallTran.Merge(m_DataSetClone1.Tables("SalesCallTran"))
            m_DataSetClone1.Tables("SalesCallTran").Clear()
            ' Master is loaded alongside SalesCallTran, but it is never merged here. It is only
            ' cleared.
            m_DataSetClone2.Tables("Master").Clear()
        End If
        p_ProGressBar(False, "Completed Process......", 0)
        ' The bar is hidden here, and CmdReset_SubUpd01 shows it again while the report is being
        ' finalized.
        v_WorkProGressBar.Hide()
    End Sub
    ' Code Change End
    '=====================================================================================
End Class
