Partial Public Class PurgeHist
    Inherits System.Windows.Forms.Form


#Region "DetailKit table processing 13"
    ''' <summary>
    ''' Walks every row of OrdersDataSet.DetailKit and marks for deletion the rows whose trimmed
    ''' c_invno equals "DELETE". The counters and text boxes are updated on each row. Rows are only
    ''' marked through DataRow.Delete, so nothing leaves the database until the DataSet is saved.
    ''' </summary>
    Private Sub SubUpd13()
        m_Working.Text = "Working...."
        Dim cT12 As DataTable
        cT12 = OrdersDataSet.DetailKit
        m_Working12.Text = "Working..."
        ' The total comes from the binding source's view, while the loop walks every row of the
        ' table itself.
        vp_TotCnt = DetailKitBindingSource.Count
        m_TotCnt.Text = vp_TotCnt.ToString("N0")
        vp_TotPro = 0
        vp_TotUpd = 0
        m_TotUpd.Text = vp_TotUpd.ToString("N0")
        For Each oRoww As DataRow In cT12.Rows
            vp_Waitcnt = (vp_Waitcnt + 1)
            ' The wait pop-up appears once vp_Waitcnt reaches v_WaitMaxCnt times vp_WaitcntTimes.
            ' For example, with 100 and 2 it appears after the 200th row, and the count then
            ' starts again from 0.
            If vp_Waitcnt >= (v_WaitMaxCnt * vp_WaitcntTimes) Then
                Using SysTimeOutPopUp As New SysTimeOut
                    SysTimeOutPopUp.TopLevel = True
                    SysTimeOutPopUp.ShowDialog()
                End Using
                vp_Waitcnt = 0
                ' When f_ReturnValuesL(9, 1) is True after the pop-up closes, the loop stops and
                ' the remaining rows are left unmarked. The counts shown still reflect only the
                ' rows handled so far.
                If f_ReturnValuesL(9, 1) = True Then
                    Exit For
                End If
            End If
            vp_TotPro = (vp_TotPro + 1)
            m_TotPro.Text = vp_TotPro.ToString("N0")
            ' The RowState test must come first. Reading Item on a row that is already Deleted
            ' throws, and AndAlso skips that read.
            If oRoww.RowState <> DataRowState.Deleted AndAlso
                    Trim(oRoww.Item("c_invno")) = "DELETE" Then
                vp_GoodUpd = True
                Call oRoww.Delete()
                vp_TotUpd = (vp_TotUpd + 1)
                m_TotUpd.Text = vp_TotUpd.ToString("N0")
            End If
        Next
        m_DelCnt12.Text = vp_TotUpd.ToString("N0")
        m_Working12.Text = "Done"
        Exit Sub
    End Sub
#End Region

#Region "Details table processing 14"
    ''' <summary>
    ''' Same marking pass as SubUpd13, applied to InventoryDataSet.Details and keyed on c_invno. It
    ''' reports through m_Working13 and m_DelCnt13.
    ''' </summary>
    Private Sub SubUpd14()
        m_Working.Text = "Working...."
        Dim cT13 As DataTable
        cT13 = InventoryDataSet.Details
        m_Working13.Text = "Working..."
        vp_TotCnt = DetailsBindingSourcePO.Count
        m_TotCnt.Text = vp_TotCnt.ToString("N0")
        vp_TotPro = 0
        vp_TotUpd = 0
        m_TotUpd.Text = vp_TotUpd.ToString("N0")
        For Each orow As DataRow In cT13.Rows
            vp_Waitcnt = (vp_Waitcnt + 1)
            If vp_Waitcnt >= (v_WaitMaxCnt * vp_WaitcntTimes) Then
                Using SysTimeOutPopUp As New SysTimeOut
                    SysTimeOutPopUp.TopLevel = True
                    SysTimeOutPopUp.ShowDialog()
                End Using
                vp_Waitcnt = 0
                If f_ReturnValuesL(9, 1) = True Then
                    Exit For
                End If
            End If
            vp_TotPro = (vp_TotPro + 1)
            m_TotPro.Text = vp_TotPro.ToString("N0")
            ' Only rows that are not already deleted and whose trimmed c_invno is exactly "DELETE"
            ' are marked. The match is case-sensitive, so "Delete" is kept.
            If orow.RowState <> DataRowState.Deleted AndAlso
                    Trim(orow.Item("c_invno")) = "DELETE" Then
                vp_GoodUpd = True
                Call orow.Delete()
                vp_TotUpd = (vp_TotUpd + 1)
                m_TotUpd.Text = vp_TotUpd.ToString("N0")
            End If
        Next
        m_DelCnt13.Text = vp_TotUpd.ToString("N0")
        m_Working13.Text = "Done"
        Exit Sub
    End Sub
#End Region

#Region "Adjust table processing 15"
    ''' <summary>
    ''' Marking pass over InventoryDataSet.Adjust, keyed on c_itemno, with its count shown in
    ''' m_DelCnt14.
    ''' </summary>
    Private Sub SubUpd15()
        m_Working.Text = "Working...."
        Dim cT14 As DataTable
        cT14 = InventoryDataSet.Adjust
        m_Working14.Text = "Working..."
        vp_TotCnt = AdjustBindingSource.Count
        m_TotCnt.Text = vp_TotCnt.ToString("N0")
        vp_TotPro = 0
        vp_TotUpd = 0
        m_TotUpd.Text = vp_TotUpd.ToString("N0")
        For Each orow As DataRow In cT14.Rows
            vp_Waitcnt = (vp_Waitcnt + 1)
            If vp_Waitcnt >= (v_WaitMaxCnt * vp_WaitcntTimes) Then
                Using SysTimeOutPopUp As New SysTimeOut
                    SysTimeOutPopUp.TopLevel = True
                    SysTimeOutPopUp.ShowDialog()
                End Using
                vp_Waitcnt = 0
                If f_ReturnValuesL(9, 1) = True Then
                    Exit For
                End If
            End If
            vp_TotPro = (vp_TotPro + 1)
            m_TotPro.Text = vp_TotPro.ToString("N0")
            If orow.RowState <> DataRowState.Deleted AndAlso
                    Trim(orow.Item("c_itemno")) = "DELETE" Then
                vp_GoodUpd = True
                Call orow.Delete()
                vp_TotUpd = (vp_TotUpd + 1)
                m_TotUpd.Text = vp_TotUpd.ToString("N0")
            End If
        Next
        m_DelCnt14.Text = vp_TotUpd.ToString("N0")
        m_Working14.Text = "Done"
        Exit Sub
    End Sub
#End Region

#Region "apDistribution table processing 16"
    ''' <summary>
    ''' Marking pass over GeneralDataSet.apDistribution, keyed on c_cashid, with its count shown in
    ''' m_DelCnt15.
    ''' </summary>
    Private Sub SubUpd16()
        m_Working.Text = "Working...."
        Dim cT15 As DataTable
        cT15 = GeneralDataSet.apDistribution
        m_Working15.Text = "Working..."
        vp_TotCnt = ApDistributionBindingSource.Count
        m_TotCnt.Text = vp_TotCnt.ToString("N0")
        vp_TotPro = 0
        vp_TotUpd = 0
        m_TotUpd.Text = vp_TotUpd.ToString("N0")
        For Each orow As DataRow In cT15.Rows
            vp_Waitcnt = (vp_Waitcnt + 1)
            If vp_Waitcnt >= (v_WaitMaxCnt * vp_WaitcntTimes) Then
                Using SysTimeOutPopUp As New SysTimeOut
                    SysTimeOutPopUp.TopLevel = True
                    SysTimeOutPopUp.ShowDialog()
                End Using
                vp_Waitcnt = 0
                If f_ReturnValuesL(9, 1) = True Then
                    Exit For
                End If
            End If
            vp_TotPro = (vp_TotPro + 1)
            m_TotPro.Text = vp_TotPro.ToString("N0")
            If orow.RowState <> DataRowState.Deleted AndAlso
                    Trim(orow.Item("c_cashid")) = "DELETE" Then
                vp_GoodUpd = True
                Call orow.Delete()
                vp_TotUpd = (vp_TotUpd + 1)
                m_TotUpd.Text = vp_TotUpd.ToString("N0")
            End If
        Next
        m_DelCnt15.Text = vp_TotUpd.ToString("N0")
        m_Working15.Text = "Done"
        Exit Sub
    End Sub
#End Region

#Region "apDetails table processing 17a"
    ''' <summary>
    ''' Marking pass over GeneralDataSet.apDetails, keyed on c_apnum. It shares the m_Working7a
    ''' label with SubUpd18 and SubUpd19 and writes no per-table count box.
    ''' </summary>
    Private Sub SubUpd17()
        m_Working.Text = "Working...."
        Dim cT16 As DataTable
        cT16 = GeneralDataSet.apDetails
        m_Working7a.Text = "Working..."
        vp_TotCnt = ApDetailsBindingSource.Count
        m_TotCnt.Text = vp_TotCnt.ToString("N0")
        vp_TotPro = 0
        vp_TotUpd = 0
        m_TotUpd.Text = vp_TotUpd.ToString("N0")
        For Each orow As DataRow In cT16.Rows
            vp_Waitcnt = (vp_Waitcnt + 1)
            If vp_Waitcnt >= (v_WaitMaxCnt * vp_WaitcntTimes) Then
                Using SysTimeOutPopUp As New SysTimeOut
                    SysTimeOutPopUp.TopLevel = True
                    SysTimeOutPopUp.ShowDialog()
                End Using
                vp_Waitcnt = 0
                If f_ReturnValuesL(9, 1) = True Then
                    Exit For
                End If
            End If
            vp_TotPro = (vp_TotPro + 1)
            m_TotPro.Text = vp_TotPro.ToString("N0")
            ' The deleted total for this table is left only in vp_TotUpd and m_TotUpd, which the
            ' next routine resets to zero.
            If orow.RowState <> DataRowState.Deleted AndAlso
                    Trim(orow.Item("c_apnum")) = "DELETE" Then
                vp_GoodUpd = True
                Call orow.Delete()
                vp_TotUpd = (vp_TotUpd + 1)
                m_TotUpd.Text = vp_TotUpd.ToString("N0")
            End If
        Next
        m_Working7a.Text = "Done"
        Exit Sub
    End Sub
#End Region

#Region "apRegister table processing 7b"
    ''' <summary>
    ''' Marking pass over GeneralDataSet.apRegister, keyed on c_vendno, reporting through
    ''' m_Working7a.
    ''' </summary>
    Private Sub SubUpd18()
        m_Working.Text = "Working...."
        Dim cT18 As DataTable
        cT18 = GeneralDataSet.apRegister
        m_Working7a.Text = "Working..."
        vp_TotCnt = ApRegisterBindingSource.Count
        m_TotCnt.Text = vp_TotCnt.ToString("N0")
        vp_TotPro = 0
        vp_TotUpd = 0
        m_TotUpd.Text = vp_TotUpd.ToString("N0")
        For Each orow As DataRow In cT18.Rows
            vp_Waitcnt = (vp_Waitcnt + 1)
            If vp_Waitcnt >= (v_WaitMaxCnt * vp_WaitcntTimes) Then
                Using SysTimeOutPopUp As New SysTimeOut
                    SysTimeOutPopUp.TopLevel = True
                    SysTimeOutPopUp.ShowDialog()
                End Using
                vp_Waitcnt = 0
                If f_ReturnValuesL(9, 1) = True Then
                    Exit For
                End If
            End If
            vp_TotPro = (vp_TotPro + 1)
            m_TotPro.Text = vp_TotPro.ToString("N0")
            If orow.RowState <> DataRowState.Deleted AndAlso
                    Trim(orow.Item("c_vendno")) = "DELETE" Then
                vp_GoodUpd = True
                Call orow.Delete()
                vp_TotUpd = (vp_TotUpd + 1)
                m_TotUpd.Text = vp_TotUpd.ToString("N0")
            End If
        Next
        m_Working7a.Text = "Done"
        Exit Sub
    End Sub
#End Region

#Region "Journal table processing 7c"
    ''' <summary>
    ''' Marking pass over GeneralDataSet.Journal, keyed on c_acctid, reporting through m_Working7a.
    ''' </summary>
    Private Sub SubUpd19()
        m_Working.Text = "Working...."
        Dim cT19 As DataTable
        cT19 = GeneralDataSet.Journal
        m_Working7a.Text = "Working..."
        vp_TotCnt = JournalBindingSource.Count
        m_TotCnt.Text = vp_TotCnt.ToString("N0")
        vp_TotPro = 0
        vp_TotUpd = 0
        m_TotUpd.Text = vp_TotUpd.ToString("N0")
        For Each orow As DataRow In cT19.Rows
            vp_Waitcnt = (vp_Waitcnt + 1)
            If vp_Waitcnt >= (v_WaitMaxCnt * vp_WaitcntTimes) Then
                Using SysTimeOutPopUp As New SysTimeOut
                    SysTimeOutPopUp.TopLevel = True
                    SysTimeOutPopUp.ShowDialog()
                End Using
                vp_Waitcnt = 0
                If f_ReturnValuesL(9, 1) = True Then
                    Exit For
                End If
            End If
            vp_TotPro = (vp_TotPro + 1)
            m_TotPro.Text = vp_TotPro.ToString("N0")
            If orow.RowState <> DataRowState.Deleted AndAlso
                    Trim(orow.Item("c_acctid")) = "DELETE" Then
                vp_GoodUpd = True
                Call orow.Delete()
                vp_TotUpd = (vp_TotUpd + 1)
                m_TotUpd.Text = vp_TotUpd.ToString("N0")
            End If
        Next
        m_Working7a.Text = "Done"
        Exit Sub
    End Sub
#End Region

    ''' <summary>
    ''' Starts a purge only when no save is pending, at least one table box is checked, the user
    ''' confirms, and the background loader is idle. It then launches the load and sets the screen
    ''' into its working state.
    ''' </summary>
    Private Sub CmdReset_Click(sender As Object, e As EventArgs) Handles CmdReset.Click
        If vp_AllowSaveAll = True Then
            Exit Sub
        End If
        ' cBln stays True only if all twelve boxes are unchecked. In that case the handler returns
        ' at the Else branch with no message.
        Dim cBln As Boolean = True
        If m_CheckDel1.CheckState = CheckState.Checked Then
            cBln = False
        End If
        If m_CheckDel2.CheckState = CheckState.Checked Then
            cBln = False
        End If
        If m_CheckDel3.CheckState = CheckState.Checked Then
            cBln = False
        End If
        If m_CheckDel4.CheckState = CheckState.Checked Then
            cBln = False
        End If
        If m_CheckDel5.CheckState = CheckState.Checked Then
            cBln = False
        End If
        If m_CheckDel6.CheckState = CheckState.Checked Then
            cBln = False
        End If
        If m_CheckDel7.CheckState = CheckState.Checked Then
            cBln = False
        End If
        If m_CheckDel8.CheckState = CheckState.Checked Then
            cBln = False
        End If
        If m_CheckDel9.CheckState = CheckState.Checked Then
            cBln = False
        End If
        If m_CheckDel10.CheckState = CheckState.Checked Then
            cBln = False
        End If
        If m_CheckDel11.CheckState = CheckState.Checked Then
            cBln = False
        End If
        If m_CheckDel12.CheckState = CheckState.Checked Then
            cBln = False
        End If

        If cBln = False Then
            v_Msg = "This process may take Several Hours to complete... " &
                "Are you sure? Continue to process Purge History Tables."
            v_MsgIcon = 2
            ' p_GetYesNo leaves the user's answer in v_ans, and a "No" abandons the purge before
            ' anything is loaded.
            p_GetYesNo()
            If v_ans = "No" Then
                Exit Sub
            End If
        Else
            Exit Sub
        End If
        ' v_cThreadRunning(1) is cleared by the complete, error and cancel handlers. While it is
        ' True, only a message is shown, so two loads can never be started from here at once.
        If v_cThreadRunning(1) = True Then
            v_Msg = v_ThreadRunMessage
            v_MsgIcon = 1
            p_GetOkOnly()
            Exit Sub
        End If

        ' TrdLoadTables replaces positions 1-4 with "yyyy" and keeps position 13. This string
        ' therefore becomes "yyyy56789012TL", and the completion handler later runs
        ' TrdMergeTables(True).
        m_DataTablesUpd = "123456789012TL"  'call backround process with LoadDataThreadRpt
        Call TrdLoadTables()

        ' The counters are reset after TrdLoadTables has already passed vp_TotCnt to the loader.
        vp_TotPro = 0
        vp_TotUpd = 0
        vp_TotCnt = 0
        m_TotCnt.Text = vp_TotCnt.ToString("N0")
        m_TotPro.Text = vp_TotPro.ToString("N0")
        m_TotUpd.Text = vp_TotUpd.ToString("N0")
        m_Working.Text = "Working...."
        vp_AllowSaveAll = False
        Call CmdsOnOff(False, False, False, False)

        ' Timer1 is armed to tick every 1500 ms (1.5 seconds), with vp_TimerCall set to "1" and
        ' vp_TimerCounter set to 0.
        vp_TimerCall = "1"
        vp_TimerCounter = 0
        Timer1.Interval = 1500
        vp_TimerOnOff = True
        Timer1.Enabled = True
    End Sub

#Region "Run the Loading Data in a background thread"
    ''' <summary>
    ''' Packs the screen's choices into values for the loader through p_PassValuesC and
    ''' p_PassValuesI, opens the progress bar, and asks LoadDataThreadRpt1 to load the four
    ''' databases. The result comes back through the LoadDataSetComplete event.
    ''' </summary>
    Private Sub TrdLoadTables()
        ' The progress bar is given 23 + 19 = 42 steps.
        Dim cProgessbarCount As Integer = 23
        cProgessbarCount += 19
        p_PassValuesC(12, vp_TotCnt.ToString("N0"))
        p_PassValuesI(11, 0)
        ' f_ReturnStrDate is called with the picker's date just before v_StrToDayDate is passed as
        ' value 13. TrdMergeTables repeats the same pair before filling TrackOrder.
        Call f_ReturnStrDate(False, m_PurgeDateTimePicker.Value)
        p_PassValuesC(13, v_StrToDayDate)

        ' Builds a 12-character Y/N flag string, one character per box in order 1 to 12. The first
        ' box sets the starting character and the rest append. For example, with only boxes 1 and
        ' 3 checked, it becomes "YNYNNNNNNNNN". It is passed as value 14.
        Dim cMarkedY As String = "N"
        If m_CheckDel1.CheckState = CheckState.Checked Then
            cMarkedY = "Y"
        End If
        If m_CheckDel2.CheckState = CheckState.Checked Then
            cMarkedY += "Y"
        Else
            cMarkedY += "N"
        End If
        If m_CheckDel3.CheckState = CheckState.Checked Then
            cMarkedY += "Y"
        Else
            cMarkedY += "N"
        End If
        If m_CheckDel4.CheckState = CheckState.Checked Then
            cMarkedY += "Y"
        Else
            cMarkedY += "N"
        End If
        If m_CheckDel5.CheckState = CheckState.Checked Then
            cMarkedY += "Y"
        Else
            cMarkedY += "N"
        End If
        If m_CheckDel6.CheckState = CheckState.Checked Then
            cMarkedY += "Y"
        Else
            cMarkedY += "N"
        End If
        If m_CheckDel7.CheckState = CheckState.Checked Then
            cMarkedY += "Y"
        Else
            cMarkedY += "N"
        End If
        If m_CheckDel8.CheckState = CheckState.Checked Then
            cMarkedY += "Y"
        Else
            cMarkedY += "N"
        End If
        If m_CheckDel9.CheckState = CheckState.Checked Then
            cMarkedY += "Y"
        Else
            cMarkedY += "N"
        End If
        If m_CheckDel10.CheckState = CheckState.Checked Then
            cMarkedY += "Y"
        Else
            cMarkedY += "N"
        End If
        If m_CheckDel11.CheckState = CheckState.Checked Then
            cMarkedY += "Y"
        Else
            cMarkedY += "N"
        End If
        If m_CheckDel12.CheckState = CheckState.Checked Then
            cMarkedY += "Y"
        Else
            cMarkedY += "N"
        End If
        p_PassValuesC(14, cMarkedY)

        'Set when the start then false when complete for each table tt yyyy yyyy
        m_DataTablesUpd = "yyyy56789012" & Mid(m_DataTablesUpd, 13, 1) & "L"

        ' By now m_DataTablesUpd begins with "yyyy" and ends with "L". WhatThread names the four
        ' databases in the order the clone DataSets are returned, and the remaining "na" slots
        ' stay unused for this request.
        p_ProGressBar(True, "Loading History Data from all Databases...", cProgessbarCount)
        LoadDataThreadRpt1.WhatThread("PurgeHist", "Inventory", "Orders", "Customer", "General",
                                      "na", "na", "na", "na", "na", "na", "na", "Load")
    End Sub
#End Region

#Region "Thread is completed, clone holds tables cloned"
    ''' <summary>
    ''' The delegates below carry each loader event onto the form's UI thread through BeginInvoke.
    ''' Windows Forms controls must only be touched on the thread that created them.
    ''' </summary>
    Private Delegate Sub m_CompleteHandler(ByRef t_CloneName1 As DataSet, ByRef t_CloneName2 As DataSet,
                                          ByRef t_CloneName3 As DataSet, ByRef t_CloneName4 As DataSet)
    ''' <summary>
    ''' Runs on the UI thread after the load finishes. The clones are stored and merged only when
    ''' position 14 of m_DataTablesUpd is "L", and the running flag is cleared in every case.
    ''' </summary>
    Private Sub m_CompleteHandle(ByRef t_CloneName1 As DataSet, ByRef t_CloneName2 As DataSet,
                                 ByRef t_CloneName3 As DataSet, ByRef t_CloneName4 As DataSet)
        If Mid(m_DataTablesUpd, 14, 1) = "L" Then
            m_DataSetClone1 = t_CloneName1
            m_DataSetClone2 = t_CloneName2
            m_DataSetClone3 = t_CloneName3
            m_DataSetClone4 = t_CloneName4
            ' Position 13 selects the argument to TrdMergeTables. With the "T" written by
            ' CmdReset_Click, it passes True.
            If Mid(m_DataTablesUpd, 13, 1) = "T" Then
                TrdMergeTables(True)
            Else
                TrdMergeTables(False)
            End If
        End If
        v_cThreadRunning(1) = False
    End Sub
#End Region

#Region "Thread Error or drop to here"
    Private Delegate Sub m_ErrorHandler(ByRef t_TableName As String)
    ''' <summary>
    ''' Clears the running flag, hides the progress bar, names the failing table, and closes the
    ''' whole form. No partial merge is attempted.
    ''' </summary>
    Private Sub m_ErrorHandle(ByRef t_TableName As String)
        v_cThreadRunning(1) = False
        v_WorkProGressBar.Hide()
        v_Msg = "Error trying to load table - " & Trim(t_TableName) & vbNewLine &
            "This program will be closed..."
        v_MsgIcon = 1
        p_GetOkOnly()
        Me.Close()
    End Sub
#End Region

#Region "Thread update the ProgressBar"
    Private Delegate Sub m_ProgressBarHandler(ByVal t_Title As String)
    ''' <summary>
    ''' Advances the shared progress bar with the loader's title. Passing False and 0 updates the
    ''' bar instead of opening a new one.
    ''' </summary>
    Private Sub m_ProgressBarHandle(ByVal t_Title As String)
        p_ProGressBar(False, t_Title, 0)
    End Sub
#End Region

#Region "Thread is cancelled drop to here"
    Private Delegate Sub m_CancelHandler()
    ''' <summary>
    ''' A cancel ends the same way as an error: the flag is cleared, the bar is hidden, a message is
    ''' shown, and the form closes.
    ''' </summary>
    Private Sub m_CancelHandle()
        v_cThreadRunning(1) = False
        v_WorkProGressBar.Hide()
        v_Msg = "This operation has been cancelled..." & vbNewLine &
            "This program will be closed..."
        v_MsgIcon = 1
        p_GetOkOnly()
        Me.Close()
    End Sub
#End Region

#Region "Must handle these events in order to run a background thread"
    ''' <summary>
    ''' These handlers run on the loader's thread. Each one only queues the matching UI-thread
    ''' handler with BeginInvoke and returns without waiting for it.
    ''' </summary>
    Private Sub LoadDataThreadRpt1_LoadDataSetComplete(ByRef t_CloneName1 As System.Data.DataSet,
                                                       ByRef t_CloneName2 As System.Data.DataSet,
                                                       ByRef t_CloneName3 As System.Data.DataSet,
                                                       ByRef t_CloneName4 As System.Data.DataSet) _
                                                       Handles LoadDataThreadRpt1.LoadDataSetComplete
        ' The four DataSets are passed in the same order as the databases named in WhatThread.
        Me.BeginInvoke(New m_CompleteHandler(AddressOf m_CompleteHandle), t_CloneName1, t_CloneName2,
                       t_CloneName3, t_CloneName4)
    End Sub
    ''' <summary>
    ''' BeginInvoke copies the table name into its argument array, so the ByRef parameter is never
    ''' written back to the loader.
    ''' </summary>
    Private Sub LoadDataThreadRpt1_LoadDataSetError(ByRef t_TableName As String) _
        Handles LoadDataThreadRpt1.LoadDataSetError
        Me.BeginInvoke(New m_ErrorHandler(AddressOf m_ErrorHandle), t_TableName)
    End Sub
    Private Sub LoadDataThreadRpt1_UpdProgressBar(ByVal t_Title As String) _
        Handles LoadDataThreadRpt1.UpdProgressBar
        Me.BeginInvoke(New m_ProgressBarHandler(AddressOf m_ProgressBarHandle), t_Title)
    End Sub
    Private Sub LoadDataThreadRpt1_LoadDataSetCancel() Handles LoadDataThreadRpt1.LoadDataSetCancel
        Me.BeginInvoke(New m_CancelHandler(AddressOf m_CancelHandle))
    End Sub
#End Region

#Region "Run the Purge History of tables in a background thread"
    ''' <summary>
    ''' Although the region names a background thread, this runs on the UI thread, because
    ''' m_CompleteHandle is queued there with BeginInvoke. Controls and DataSets are therefore
    ''' touched from one thread only.
    ''' </summary>
    Private Sub TrdMergeTables(ByRef cFirstRun As Boolean)
        ' Passing False relabels the progress bar already open from TrdLoadTables.
        p_ProGressBar(False, "Finalizing Purge History Records Removal...", 0)

        ' Inventory and Vendor are emptied in both the live DataSet and the clone, without being
        ' merged. Adjust, BomKit, Master and Details are merged in, with existing rows matched on
        ' primary key being updated and the rest added. Each clone table is then cleared so its
        ' rows are not held twice.
        If Mid(m_DataTablesUpd, 1, 1) = "y" Then
            InventoryDataSet.Inventory.Clear()
            m_DataSetClone1.Tables("Inventory").Clear()
            InventoryDataSet.Vendor.Clear()
            m_DataSetClone1.Tables("Vendor").Clear()
            InventoryDataSet.Adjust.Merge(m_DataSetClone1.Tables("Adjust"))
            m_DataSetClone1.Tables("Adjust").Clear()
            InventoryDataSet.BomKit.Merge(m_DataSetClone1.Tables("BomKit"))
            m_DataSetClone1.Tables("BomKit").Clear()
            InventoryDataSet.Master.Merge(m_DataSetClone1.Tables("Master"))
            m_DataSetClone1.Tables("Master").Clear()
            InventoryDataSet.Details.Merge(m_DataSetClone1.Tables("Details"))
            m_DataSetClone1.Tables("Details").Clear()
        End If
        If Mid(m_DataTablesUpd, 2, 1) = "y" Then
            ' OrdersDataSet.Clear empties every Orders table, so the merged tables hold only what
            ' the loader returned.
            OrdersDataSet.Clear()
            OrdersDataSet.Master.Merge(m_DataSetClone2.Tables("Master"))
            m_DataSetClone2.Tables("Master").Clear()
            OrdersDataSet.Invoice.Merge(m_DataSetClone2.Tables("Invoice"))
            m_DataSetClone2.Tables("Invoice").Clear()
            OrdersDataSet.Details.Merge(m_DataSetClone2.Tables("Details"))
            m_DataSetClone2.Tables("Details").Clear()
            OrdersDataSet.DetailKit.Merge(m_DataSetClone2.Tables("DetailKit"))
            m_DataSetClone2.Tables("DetailKit").Clear()
            OrdersDataSet.Payment.Merge(m_DataSetClone2.Tables("Payment"))
            m_DataSetClone2.Tables("Payment").Clear()
            OrdersDataSet.Distribution.Merge(m_DataSetClone2.Tables("Distribution"))
            m_DataSetClone2.Tables("Distribution").Clear()

            ' TrackOrder is not taken from a clone. Its table is cleared and refilled from the
            ' database for the picker's date, which CDate converts from v_StrToDayDate.
            GeneralDataSet.TrackOrder.Clear()
            Call f_ReturnStrDate(False, m_PurgeDateTimePicker.Value)
            TrackOrderTableAdapter.FillByPurgeDate(GeneralDataSet.TrackOrder, CDate(v_StrToDayDate))
        End If
        ' Customer follows the Inventory pattern: Billing and SysDisc are emptied in both places,
        ' and the other four tables are merged and their clone copies cleared.
        If Mid(m_DataTablesUpd, 3, 1) = "y" Then
            CustomerDataSet.Billing.Clear()
            m_DataSetClone3.Tables("Billing").Clear()
            CustomerDataSet.SysDisc.Clear()
            m_DataSetClone3.Tables("SysDisc").Clear()
            CustomerDataSet.ShipTo.Merge(m_DataSetClone3.Tables("ShipTo"))
            m_DataSetClone3.Tables("ShipTo").Clear()
            CustomerDataSet.CreditCard.Merge(m_DataSetClone3.Tables("CreditCard"))
            m_DataSetClone3.Tables("CreditCard").Clear()
            CustomerDataSet.Discount.Merge(m_DataSetClone3.Tables("Discount"))
            m_DataSetClone3.Tables("Discount").Clear()
            CustomerDataSet.History.Merge(m_DataSetClone3.Tables("History"))
            m_DataSetClone3.Tables("History").Clear()
        End If
        ' General empties Accounts, GLsystem, Journal and LinkCodes in both places and merges only
        ' the four ap tables. Journal is therefore left empty after the merge.
        If Mid(m_DataTablesUpd, 4, 1) = "y" Then
            GeneralDataSet.Accounts.Clear()
            m_DataSetClone4.Tables("Accounts").Clear()
            GeneralDataSet.GLsystem.Clear()
            m_DataSetClone4.Tables("GLsystem").Clear()
            GeneralDataSet.Journal.Clear()
            m_DataSetClone4.Tables("Journal").Clear()
            GeneralDataSet.LinkCodes.Clear()
            m_DataSetClone4.Tables("LinkCodes").Clear()
            GeneralDataSet.apDistribution.Merge(m_DataSetClone4.Tables("apDistribution"))
            m_DataSetClone4.Tables("apDistribution").Clear()
            GeneralDataSet.apRegister.Merge(m_DataSetClone4.Tables("apRegister"))
            m_DataSetClone4.Tables("apRegister").Clear()
            GeneralDataSet.apMaster.Merge(m_DataSetClone4.Tables("apMaster"))
            m_DataSetClone4.Tables("apMaster").Clear()
            GeneralDataSet.apDetails.Merge(m_DataSetClone4.Tables("apDetails"))
            m_DataSetClone4.Tables("apDetails").Clear()
        End If

        ' The bar shows "Completed Process......" briefly and is then hidden. It stays hidden
        ' until the next call opens it with True.
        p_ProGressBar(False, "Completed Process......", 0)
        v_WorkProGressBar.Hide()
    End Sub
#End Region

End Class
