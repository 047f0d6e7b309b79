''' <summary>
''' Filters and exports the ShipTo rows held in CustomerDataSet. A background loader fills a cloned
''' DataSet. Its events are marshalled onto the UI thread, where the clone's rows are merged into
''' the bound table and the row filter is applied. v_cThreadRunning(1) stops a second load from
''' starting while one is in flight.
''' </summary>
Public Class ExportShip
    Dim vp_AllowSaveAll As Boolean = False
    Dim vp_TotCnt As Integer = 0
    Dim vp_TotPro As Integer = 0
    Dim vp_TotUpd As Integer = 0
    Private Delegate Sub m_ErrorHandler(ByRef t_TableName As String)
    Private Delegate Sub m_CancelHandler()
    Private Delegate Sub m_ProgressBarHandler(ByVal t_Title As String)
    Private Delegate Sub m_CompleteHandler(ByRef t_CloneName1 As DataSet, _
                                   ByRef t_CloneName2 As DataSet, _
                                   ByRef t_CloneName3 As DataSet, _
                                   ByRef t_CloneName4 As DataSet)
    Dim m_DataSetClone1 As DataSet
    Dim m_DataSetClone2 As DataSet
    ''' <summary>
    ''' Each character position is a flag. Position 5 = "y" makes TrdMergeTables merge ShipTo.
    ''' Position 13 = "T" marks a first run. Position 14 = "L" tells m_CompleteHandle to take the
    ''' loaded clones.
    ''' </summary>
    Dim m_DataTablesUpd As String = "123456789012TL"
    Private Sub InventoryAloc_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        p_GridCopyKeys(ShipToDataGridView)
        ' If another load is still running, the user is told and the form closes before any filter
        ' defaults are set or a load starts.
        If v_cThreadRunning(1) = True Then
            v_Msg = v_ThreadRunMessage
            v_MsgIcon = 1
            Call p_GetOkOnly()
            Me.Close()
            Exit Sub
        End If
        ' Setting CheckState in code does not raise Click, so these defaults reach the grid only
        ' when SetFilter runs after the merge.
        m_FilterCheckBoxActive.CheckState = CheckState.Checked
        m_FilterCheckBoxEmail.CheckState = CheckState.Indeterminate
        FormHeader.Text = "Export ShipTo Accounts"
        ' This resets position 13 to "T", so the first-run branch in TrdMergeTables is taken.
        m_DataTablesUpd = "123456789012TL"
        TrdLoadTables()
    End Sub
    ''' <summary>
    ''' Only OnOff is applied. The grid and the navigation buttons are switched together so the user
    ''' cannot page through the rows or reload while they are disabled.
    ''' </summary>
    Private Sub CmdsOnOff(ByVal OnOff As Boolean, ByVal OnOffEdit As Boolean, ByVal OnOffReset As Boolean, ByVal OnOffCancel As Boolean)
        CmdMoveFirstRec.Enabled = OnOff
        CmdMovePrvRec.Enabled = OnOff
        CmdMoveLastRec.Enabled = OnOff
        CmdMoveNextRec.Enabled = OnOff
        CmdRefresh.Enabled = OnOff
        BindingNavigatorPositionItem.Enabled = OnOff
        ShipToDataGridView.Enabled = OnOff
    End Sub
    Private Sub CmdRefresh_Click(sender As Object, e As EventArgs) Handles CmdRefresh.Click
        ' The same running-load guard as on form load, except the form stays open.
        If v_cThreadRunning(1) = True Then
            v_Msg = v_ThreadRunMessage
            v_MsgIcon = 1
            p_GetOkOnly()
            Exit Sub
        End If
        ' Refresh goes through the same flag reset as form load, so a reload also reports as a
        ' first run. Because ClearBeforeFill is not involved here, the rows arrive by Merge into
        ' the existing table.
        m_DataTablesUpd = "123456789012TL"
        TrdLoadTables()
    End Sub
    Private Sub All_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        ' The close is confirmed only while vp_AllowSaveAll is True. Answering "No" cancels the
        ' close.
        If vp_AllowSaveAll = True Then
            v_Msg = v_ExitMessage
            v_MsgIcon = 2
            Call p_GetYesNo()
            If v_ans = "No" Then
                e.Cancel = True
                Exit Sub
            End If
        End If
    End Sub
    Private Sub Any_Filter_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles m_FilterClass.TextChanged, _
        m_FilterZipcode.TextChanged, m_FilterTerr.TextChanged, m_FilterState.TextChanged, m_FilterEmail.TextChanged, _
        m_FilterCheckBoxActive.Click, m_FilterCheckBoxEmail.Click
        SetFilter()
    End Sub

    Private Sub SetFilter()
        Dim xBoth As Boolean = ShipToDataGridView.Enabled
        Try
            Dim SelectMask As String 
            Dim SelectMask1 As String
            Dim SelectMask2 As String 
            Dim SelectMask3 As String 
            Dim SelectMask4 As String
            ' Single quotes are doubled so they stay inside the quoted LIKE literal, and "%" makes
            ' each mask a prefix match. An empty box gives "%", which is why a length above 1
            ' means the user typed something. Example: class "A'" becomes "A''%".
            SelectMask = Replace(Trim(m_FilterClass.Text), "'", "''") + "%"
            SelectMask1 = Replace(Trim(m_FilterZipcode.Text), "'", "''") + "%"
            SelectMask2 = Replace(Trim(m_FilterTerr.Text), "'", "''") + "%"
            SelectMask3 = Replace(Trim(m_FilterState.Text), "'", "''") + "%"
            SelectMask4 = Replace(Trim(m_FilterEmail.Text), "'", "''") + "%"
            Dim vt_Filter As Boolean = False
            If Len(SelectMask) > 1 Or Len(SelectMask1) > 1 Or Len(SelectMask2) > 1 Or _
                Len(SelectMask3) > 1 Or Len(SelectMask4) > 1 Then
                vt_Filter = True
            End If
            Dim vt_eMailCheck As String = "ZNULL"
            Dim vt_TempFilters As String = ""
            If vt_Filter = True Then
                ' Each condition begins with " AND ". Trim then drops the leading space, and ")"
                ' closes the parenthesis opened by the active/e-mail branch below. Example: class
                ' "A" gives "AND c_class LIKE 'A%')", and with Active checked and e-mail
                ' indeterminate the filter becomes "(c_active = True AND c_class LIKE 'A%')".
                If Len(SelectMask) > 1 Then vt_TempFilters = vt_TempFilters + " AND c_class LIKE '" + SelectMask + "'"
                If Len(SelectMask1) > 1 Then vt_TempFilters = vt_TempFilters + " AND c_zip LIKE '" + SelectMask1 + "'"
                If Len(SelectMask2) > 1 Then vt_TempFilters = vt_TempFilters + " AND c_terrcode LIKE '" + SelectMask2 + "'"
                If Len(SelectMask3) > 1 Then vt_TempFilters = vt_TempFilters + " AND c_state LIKE '" + SelectMask3 + "'"
                If Len(SelectMask4) > 1 Then vt_TempFilters = vt_TempFilters + " AND c_email LIKE '" + SelectMask4 + "'"
                vt_TempFilters = Trim(vt_TempFilters) + ")"
            Else
                vt_TempFilters = ")"
            End If
            vt_Filter = True
            
            Dim vt_MainSq As String = ""
            Dim vt_MainSqDefault As String = ""
            vt_MainSq = "(c_class LIKE '" + SelectMask + "' AND c_zip LIKE '" + SelectMask1 + "' AND c_terrcode LIKE '" + SelectMask2 + "' AND c_state LIKE '" + SelectMask3 + "')"
            vt_MainSqDefault = "(c_custno NOT LIKE 'ZXZXZX')"

            '---FULL CHECK ACTIVE
            If m_FilterCheckBoxActive.CheckState = CheckState.Checked And m_FilterCheckBoxEmail.CheckState = CheckState.Checked Then
                ' This excludes rows whose c_email matches the literal ZNULL, on top of requiring
                ' the e-mail list flag.
                vt_MainSq = "(c_active = True AND c_emaillist = True AND c_email NOT LIKE '" + vt_eMailCheck + "' " + vt_TempFilters
            End If
            '---FULL CHECK ACTIVE AND EMAIL INACTIVE
            If m_FilterCheckBoxActive.CheckState = CheckState.Checked And m_FilterCheckBoxEmail.CheckState = CheckState.Unchecked Then
                vt_MainSq = "(c_active = True AND c_emaillist = False " + vt_TempFilters
            End If
            '---FULL CHECK ACTIVE AND EMAIL NEITHER
            If m_FilterCheckBoxActive.CheckState = CheckState.Checked And m_FilterCheckBoxEmail.CheckState = CheckState.Indeterminate Then
                vt_MainSq = "(c_active = True " + vt_TempFilters
            End If
            '---FULL CHECK INACTIVE
            If m_FilterCheckBoxActive.CheckState = CheckState.Unchecked And m_FilterCheckBoxEmail.CheckState = CheckState.Checked Then
                vt_MainSq = "(c_active = False AND c_emaillist = True AND c_email NOT LIKE '" + vt_eMailCheck + "' " + vt_TempFilters
            End If
            '---FULL CHECK INACTIVE AND EMAIL INACTIVE
            If m_FilterCheckBoxActive.CheckState = CheckState.Unchecked And m_FilterCheckBoxEmail.CheckState = CheckState.Unchecked Then
                vt_MainSq = "(c_active = False AND c_emaillist = False " + vt_TempFilters
            End If
            '---FULL CHECK INACTIVE AND EMAIL NEITHER
            If m_FilterCheckBoxActive.CheckState = CheckState.Unchecked And m_FilterCheckBoxEmail.CheckState = CheckState.Indeterminate Then
                vt_MainSq = "(c_active = False " + vt_TempFilters
            End If
            If vt_Filter = True Then
                ShipToBindingSource.Filter = vt_MainSq
            Else
                ShipToBindingSource.Filter = vt_MainSqDefault
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub
    Private Sub TrdLoadTables()
        ' This keeps position 13 and forces "y" at position 5 and "L" at position 14. Example:
        ' "123456789012TL" becomes "1234y6789012TL".
        m_DataTablesUpd = "1234y6789012" + Mid(m_DataTablesUpd, 13, 1) + "L"
        Call p_ProGressBar(True, "Loading ShipTo Data...", 3)
        ' The loader runs the load and reports back through the four events handled below.
        LoadDataThreadRpt1.WhatThread( _
        "CustomerAR", "na", "na", "na", "na", _
        "ShipTo", "na", "na", "na", "na", "na", "na", "Load")
    End Sub
    Private Sub m_CompleteHandle(ByRef t_CloneName1 As DataSet, _
                                 ByRef t_CloneName2 As DataSet, _
                                 ByRef t_CloneName3 As DataSet, _
                                 ByRef t_CloneName4 As DataSet)
        ' This runs on the UI thread through BeginInvoke. The clones are stored in fields because
        ' TrdMergeTables reads them from there.
        If Mid(m_DataTablesUpd, 14, 1) = "L" Then
            m_DataSetClone1 = t_CloneName1
            m_DataSetClone2 = t_CloneName2
            If Mid(m_DataTablesUpd, 13, 1) = "T" Then
                TrdMergeTables(True)
            Else
                TrdMergeTables(False)
            End If
        End If
        ' The running flag is cleared only after the merge, so a Refresh clicked in the meantime
        ' is still refused.
        v_cThreadRunning(1) = False
    End Sub

    ''' <summary>
    ''' A load failure is fatal for the form. The progress bar is hidden, the user is told which
    ''' table failed, and the form closes.
    ''' </summary>
    Private Sub m_ErrorHandle(ByRef t_TableName As String)
        v_cThreadRunning(1) = False
        v_WorkProGressBar.Hide()
        v_Msg = "Error trying to load table - " + Trim(t_TableName) + vbNewLine + _
            "This program will be closed..."
        v_MsgIcon = 1
        Call p_GetOkOnly()
        Me.Close()
    End Sub
    Private Sub m_ProgressBarHandle(ByVal t_Title As String)
        Call p_ProGressBar(False, t_Title, 0)
    End Sub
    Private Sub m_CancelHandle()
        v_cThreadRunning(1) = False
        v_WorkProGressBar.Hide()
        v_Msg = "This operation has been cancelled..." + vbNewLine + _
                "This program will be closed..."
        v_MsgIcon = 1
        Call p_GetOkOnly()
        Me.Close()
    End Sub
    Private Sub LoadDataThreadRpt1_LoadDataSetComplete(ByRef t_CloneName1 As DataSet, _
                                                       ByRef t_CloneName2 As DataSet, _
                                                       ByRef t_CloneName3 As DataSet, _
                                                       ByRef t_CloneName4 As DataSet) Handles LoadDataThreadRpt1.LoadDataSetComplete
        ' BeginInvoke queues the handler on the form's UI thread, so the handler can touch the
        ' bound DataSet and the controls safely. It also means the loader does not wait for the
        ' merge to finish.
        Me.BeginInvoke(New m_CompleteHandler(AddressOf m_CompleteHandle), t_CloneName1, _
                       t_CloneName2, t_CloneName3, t_CloneName4)
    End Sub
    Private Sub LoadDataThreadRpt1_LoadDataSetError(ByRef t_TableName As String) Handles LoadDataThreadRpt1.LoadDataSetError
        Me.BeginInvoke(New m_ErrorHandler(AddressOf m_ErrorHandle), t_TableName)
    End Sub
    Private Sub LoadDataThreadRpt1_UpdProgressBar(ByVal t_Title As String) Handles LoadDataThreadRpt1.UpdProgressBar
        Me.BeginInvoke(New m_ProgressBarHandler(AddressOf m_ProgressBarHandle), t_Title)
    End Sub
    Private Sub LoadDataThreadRpt1_LoadDataSetCancel() Handles LoadDataThreadRpt1.LoadDataSetCancel
        Me.BeginInvoke(New m_CancelHandler(AddressOf m_CancelHandle))
    End Sub
    Private Sub TrdMergeTables(ByRef cFirstRun As Boolean)
        Call p_ProGressBar(False, "Finalizing ShipTo Load...", 0)
        If Mid(m_DataTablesUpd, 5, 1) = "y" Then
            ' The loaded rows are merged into the DataSet that the grid is bound to. The clone's
            ' table is then cleared so its copies of the rows are not kept alive in
            ' m_DataSetClone1.
            CustomerDataSet.ShipTo.Clear()
            CustomerDataSet.ShipTo.Merge(m_DataSetClone1.Tables("ShipTo"))
            m_DataSetClone1.Tables("ShipTo").Clear()
            ShipToDataGridView.Refresh()
        End If
        ' The filter is applied again so the newly merged rows are filtered the same way as the
        ' rows already shown.
        SetFilter()
        vp_AllowSaveAll = False
        CmdsOnOff(True, False, True, False)
        ' The "Working...." label is cleared only on a first-run load.
        If cFirstRun = True Then m_Working.Text = ""
        v_WorkProGressBar.Hide()
    End Sub
End Class
