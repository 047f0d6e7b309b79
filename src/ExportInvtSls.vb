''' <summary>
''' Loads inventory rows with their monthly sales on a background loader, totals each item's three
''' years of months, and filters the grid so users can copy the rows they want. Load and Refresh
''' both check the shared flag v_cThreadRunning(1), reset the m_DataTablesUpd flag string and call
''' TrdLoadTables, which asks LoadDataThreadRpt1 to fill the Inventory table. The loader raises its
''' events off the UI thread, and each handler uses BeginInvoke to pass them to a UI-thread method.
''' The completion path merges the returned clone into InventoryDataSet, writes the yearly totals
''' and reapplies SetFilter. The error and cancel paths close the form. The rename handler copies
''' the rows visible through InventoryBindingSource into a schema-only dataset and passes it to a
''' rename dialog.
''' </summary>
Public Class ExportInvtSls
    ''' <summary>
    ''' When True, FormClosing asks before the form closes. TrdMergeTables sets it back to False
    ''' after every load.
    ''' </summary>
    Private vp_AllowSaveAll As Boolean = False
    Private vp_TotCnt As Integer = 0
    Private vp_TotPro As Integer = 0
    Private vp_TotUpd As Integer = 0
    ''' <summary>
    ''' Holds the same tables as InventoryDataSet but no rows. The rename handler fills its
    ''' SubInvtList table, hands the dataset to the dialog, then clears it again.
    ''' </summary>
    Private RenameInVentDataSetClone As System.Data.DataSet
    ''' <summary>
    ''' Both clones are received from the loader's completion event, but only the Inventory table of
    ''' this first one is merged into the grid's dataset.
    ''' </summary>
    Private m_DataSetClone1 As System.Data.DataSet                                   'Inventory data
    Private m_DataSetClone2 As System.Data.DataSet
    ''' <summary>
    ''' Flag string read by position with Mid. Position 8 "y" means the Inventory table was
    ''' requested. Position 13 "T" becomes the first-run argument of TrdMergeTables. Position 14 "L"
    ''' tells m_CompleteHandle to process the result. In the default value, position 13 is "T" and
    ''' position 14 is "L".
    ''' </summary>
    Private m_DataTablesUpd As String = "123456789012TL"                             'Individual Table Upd Flags, Default is First Run Values

    ''' <summary>
    ''' Refuses to start while another load is flagged as running. Otherwise it sets the default
    ''' filter boxes, builds the empty rename dataset, and starts the first background load.
    ''' </summary>
    Private Sub InventoryAloc_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        p_GridCopyKeys(InventoryDataGridView)
        'Allow Only One Instance of this program
        If v_cThreadRunning(1) = True Then
            v_Msg = v_ThreadRunMessage
            v_MsgIcon = 1
            p_GetOkOnly()
            ' Closing from inside Load ends the form before any table is requested; the Return
            ' skips the rest of the setup.
            Me.Close()
            Return
        End If

        'Set CheckBox Checked and InActive for SubSegment
        m_FilterCheckBoxDisc.CheckState = CheckState.Checked
        ' With both exclusion boxes checked, the first SetFilter after loading hides discontinued
        ' and non-stock items. The sales box starts unchecked, so items whose current-year total
        ' is zero still show.
        m_FilterCheckBoxNonStock.CheckState = CheckState.Checked
        m_FilterCheckBoxSales.CheckState = CheckState.Unchecked

        FormHeader.Text = "Export Inventory Sales"

        'set dataset as clone for working table, this is used for everything but the searching and detail table
        RenameInVentDataSetClone = Me.InventoryDataSet.Clone
        ' Clone copies tables, columns and constraints but no rows, so this dataset can later
        ' receive imported rows without touching the grid's data.
        RenameInVentDataSetClone.Clear()

        'Intialize First Run values for loading and merge of all the data tables
        m_DataTablesUpd = "123456789012TL"                                         'Each NUMBER represents the lookup table

        'Load up the Datatable widget's in first run, ensuring thread name is different than current thread, use a string that represents the tables that are can be running to avoid overlapping threads
        TrdLoadTables()                                                  'Trigger new thread to load the user tables with sql data

    End Sub

    Private Sub ExportInvtSls_Shown(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Shown
        ' The key box is hidden but stays bound to c_keyid. The rename handler reads its Text to
        ' get the key of the row at the current binding position.
        C_keyidTextBox.Visible = False
    End Sub

    ''' <summary>
    ''' Enables or disables navigation, refresh, position entry and the grid together;
    ''' TrdMergeTables calls it with True once a load has finished.
    ''' </summary>
    Private Sub CmdsOnOff(ByVal OnOff As Boolean, ByVal OnOffEdit As Boolean, ByVal OnOffReset As Boolean, ByVal OnOffCancel As Boolean)
        CmdMoveFirstRec.Enabled = OnOff
        CmdMovePrvRec.Enabled = OnOff
        CmdMoveLastRec.Enabled = OnOff
        CmdMoveNextRec.Enabled = OnOff

        CmdRefresh.Enabled = OnOff

        BindingNavigatorPositionItem.Enabled = OnOff
        InventoryDataGridView.Enabled = OnOff

    End Sub

    Private Sub CmdRefresh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdRefresh.Click
        'Allow Only One Instance of this program
        If v_cThreadRunning(1) = True Then
            ' Unlike Load, a refused refresh only shows the message and leaves the form and its
            ' current rows as they are.
            v_Msg = v_ThreadRunMessage
            v_MsgIcon = 1
            p_GetOkOnly()
            Return
        End If

        'Reset default values
        m_DataTablesUpd = "123456789012TL"

        'Reload data
        TrdLoadTables()

    End Sub

    ''' <summary>
    ''' Scans Inventory first and BomKit only if Inventory is clean, stopping at the first row with
    ''' HasErrors. noerrors becomes True when such a row is found, and the message names that row's
    ''' item number.
    ''' </summary>
    Private Sub FindUpdErrors()
        Dim noerrors As Boolean = False
        Dim tmp_Table As System.Data.DataTable

        'Check data errors
        tmp_Table = InventoryDataSet.Inventory
        For Each row As DataRow In tmp_Table.Rows
            If row.HasErrors = True Then
                v_Msg = "Item Number (Inventory) " & row.Item("c_itemno")
                noerrors = True
                Exit For
            End If
        Next

        If noerrors = False Then
            tmp_Table = InventoryDataSet.BomKit
            For Each row As DataRow In tmp_Table.Rows
                If row.HasErrors = True Then
                    v_Msg = "Item Number (BOM and Kit) " & row.Item("c_itemno")
                    noerrors = True
                    Exit For
                End If
            Next
        End If

        If noerrors = True Then
            ' The warning is added to whichever table's message was built above, so only one item
            ' number is ever reported.
            v_Msg = v_Msg & vbNewLine & "All session changes will be lost..."
            v_MsgIcon = 1
            p_GetOkOnly()
        End If

    End Sub

    ''' <summary>
    ''' Only asks when vp_AllowSaveAll is set; answering "No" cancels the close.
    ''' </summary>
    Private Sub All_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        'Any data changes, displays message and cancels close, only for add & update  
        If vp_AllowSaveAll Then
            v_Msg = v_ExitMessage
            v_MsgIcon = 2
            p_GetYesNo()
            If v_ans = "No" Then
                e.Cancel = True
                Return
            End If
        End If
    End Sub

    ''' <summary>
    ''' Each keystroke in any filter box and each click on a filter check box rebuilds the whole
    ''' filter, so no separate apply step is needed.
    ''' </summary>
    Private Sub Any_Filter_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles m_FilterVendNo.TextChanged, m_FilterCatalog.TextChanged, _
                                        m_FilterType.TextChanged, m_FilterType2.TextChanged, m_FilterClass.TextChanged, _
                                        m_FilterCheckBoxDisc.Click, m_FilterCheckBoxNonStock.Click, m_FilterCheckBoxSales.Click
        SetFilter()
    End Sub

    ''' <summary>
    ''' Builds a DataView-style filter expression for InventoryBindingSource from the five text
    ''' boxes and three check boxes. The resulting row set is the one users copy with Ctrl+C.
    ''' </summary>
    Private Sub SetFilter()
        'Apply user selected filters
        Try
            ' Each text is trimmed, its quotes are doubled so it stays inside the quoted literal,
            ' and "%" is appended. An empty box becomes "%" and matches everything, while "AB"
            ' becomes "AB%" and matches AB or ABC. An entry of O'N becomes O''N%.
            Dim tmp_Class As String = Trim(m_FilterClass.Text).Replace("'", "''") & "%"
            Dim tmp_VendNo As String = Trim(m_FilterVendNo.Text).Replace("'", "''") & "%"
            Dim tmp_Catalog As String = Trim(m_FilterCatalog.Text).Replace("'", "''") & "%"
            Dim tmp_Type As String = Trim(m_FilterType.Text).Replace("'", "''") & "%"
            Dim tmp_Type2 As String = Trim(m_FilterType2.Text).Replace("'", "''") & "%"
            Dim tmp_FilterOn As Boolean = False
            ' Compared as text against c_curt13, which TrdMergeTables writes with ToString("N2"),
            ' so an item with a zero current-year total holds "0.00".
            Dim tmp_InActiveV As String = "0.00"

            'If any filter is set to anything other than "all", set filter = true
            If Len(tmp_Class) > 1 Or _
                Len(tmp_VendNo) > 1 Or _
                Len(tmp_Catalog) > 1 Or _
                Len(tmp_Type) > 1 Or _
                Len(tmp_Type2) > 1 Then

                ' Length above 1 means the user typed something beyond the appended "%".
                tmp_FilterOn = True
            End If

            'Set Filter to True if special filters turned on
            If m_FilterCheckBoxDisc.CheckState = CheckState.Checked Then
                tmp_FilterOn = True
            End If
            If m_FilterCheckBoxNonStock.CheckState = CheckState.Checked Then
                tmp_FilterOn = True
            End If
            If m_FilterCheckBoxSales.CheckState = CheckState.Checked Then
                tmp_FilterOn = True
            End If

            'Sub and Super filters
            Dim strFilter As String = ""
            Dim strFilterOns As String = ""
            strFilter = "(c_class LIKE '" & tmp_Class & "' AND c_vendno LIKE '" & tmp_VendNo & _
                            "' AND c_catalog LIKE '" & tmp_Catalog & "' AND c_type LIKE '" & tmp_Type & _
                            "' AND c_type2 LIKE '" & tmp_Type2 & "')"
            ' This pattern has no wildcard, so it excludes only item numbers equal to that exact
            ' text. It is used when no filter is active.
            strFilterOns = "(c_itemno NOT LIKE 'XXZXZXZX')"

            'Not active records
            If (m_FilterCheckBoxDisc.CheckState = CheckState.Checked And _
                m_FilterCheckBoxNonStock.CheckState = CheckState.Checked) Then
                ' Both exclusion boxes checked means neither discontinued nor non-stock items
                ' pass. The next two branches handle one box each, and with both unchecked the
                ' base expression above is kept.
                strFilter = "(c_nonstock = False AND c_discontinued = False AND c_class LIKE '" & tmp_Class & "' AND c_vendno LIKE '" & tmp_VendNo & _
                            "' AND c_catalog LIKE '" & tmp_Catalog & "' AND c_type LIKE '" & tmp_Type & _
                            "' AND c_type2 LIKE '" & tmp_Type2 & "')"
            End If
            If (m_FilterCheckBoxDisc.CheckState = CheckState.Checked And _
                m_FilterCheckBoxNonStock.CheckState = CheckState.Unchecked) Then
                strFilter = "(c_discontinued = False AND c_class LIKE '" & tmp_Class & "' AND c_vendno LIKE '" & tmp_VendNo & _
                            "' AND c_catalog LIKE '" & tmp_Catalog & "' AND c_type LIKE '" & tmp_Type & _
                            "' AND c_type2 LIKE '" & tmp_Type2 & "')"
            End If
            If (m_FilterCheckBoxDisc.CheckState = CheckState.Unchecked And _
                m_FilterCheckBoxNonStock.CheckState = CheckState.Checked) Then
                strFilter = "(c_nonstock = False AND c_class LIKE '" & tmp_Class & "' AND c_vendno LIKE '" & tmp_VendNo & _
                            "' AND c_catalog LIKE '" & tmp_Catalog & "' AND c_type LIKE '" & tmp_Type & _
                            "' AND c_type2 LIKE '" & tmp_Type2 & "')"
            End If

            'Active record filter
            If m_FilterCheckBoxSales.CheckState = CheckState.Checked Then

                'Not active records
                If (m_FilterCheckBoxDisc.CheckState = CheckState.Checked And _
                    m_FilterCheckBoxNonStock.CheckState = CheckState.Checked) Then
                    ' The sales box rebuilds the same three variants with an extra condition that
                    ' drops items whose current-year total text is "0.00".
                    strFilter = "(c_nonstock = False AND c_discontinued = False AND c_class LIKE '" & tmp_Class & "' AND c_curt13 <> '" & tmp_InActiveV & "' AND c_vendno LIKE '" & tmp_VendNo & _
                                "' AND c_catalog LIKE '" & tmp_Catalog & "' AND c_type LIKE '" & tmp_Type & _
                                "' AND c_type2 LIKE '" & tmp_Type2 & "')"
                End If
                If (m_FilterCheckBoxDisc.CheckState = CheckState.Checked And _
                    m_FilterCheckBoxNonStock.CheckState = CheckState.Unchecked) Then
                    strFilter = "(c_discontinued = False AND c_class LIKE '" & tmp_Class & "' AND c_curt13 <> '" & tmp_InActiveV & "' AND c_vendno LIKE '" & tmp_VendNo & _
                                "' AND c_catalog LIKE '" & tmp_Catalog & "' AND c_type LIKE '" & tmp_Type & _
                                "' AND c_type2 LIKE '" & tmp_Type2 & "')"
                End If
                If (m_FilterCheckBoxDisc.CheckState = CheckState.Unchecked And _
                    m_FilterCheckBoxNonStock.CheckState = CheckState.Checked) Then
                    strFilter = "(c_nonstock = False AND c_class LIKE '" & tmp_Class & "' AND c_curt13 <> '" & tmp_InActiveV & "' AND c_vendno LIKE '" & tmp_VendNo & _
                                "' AND c_catalog LIKE '" & tmp_Catalog & "' AND c_type LIKE '" & tmp_Type & _
                                "' AND c_type2 LIKE '" & tmp_Type2 & "')"
                End If


            End If

            'Append filters
            If tmp_FilterOn = True Then
                ' The grid and the navigator share this binding source, so the row count and
                ' position follow the filtered rows.
                InventoryBindingSource.Filter = strFilter
            Else
                InventoryBindingSource.Filter = strFilterOns
            End If

        Catch ex As Exception
            ' A filter expression the binding source rejects is reported here instead of escaping
            ' the event handler.
            MessageBox.Show(ex.Message)
            Return
        End Try

    End Sub

    ''' <summary>
    ''' Confirms with the user, then records the c_keyid of every row visible in the current filter
    ''' and sort order. It finds each of those keys in the full Inventory table, imports the
    ''' matching rows into the schema-only dataset's SubInvtList table, and shows the rename dialog
    ''' with it.
    ''' </summary>
    Private Sub m_RenameItemNoLink_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs)
        v_Msg = "This will Rename ALL Item Numbers listed within current datagrid! Are you sure? Call the Rename ALL Item Numbers"
        v_MsgIcon = 2
        p_GetYesNo()
        If v_ans = "No" Then
            Return
        End If

        m_Working.Text = "Working... please wait..."
        RenameInVentDataSetClone.Clear()

        'Load table into dataset
        Dim tmp_Rec As Integer = InventoryBindingSource.Count
        'If no records then exit
        If tmp_Rec = 0 Then
            v_Msg = "No Inventory records found to rename..."
            v_MsgIcon = 3
            p_GetOkOnly()
            Return
        End If

        'Send array up from first to last sort order
        Dim tmp_CustomerKey(tmp_Rec) As Object

        ' The array has indices 0 to tmp_Rec and slot 0 stays empty. With 3 rows, slots 1 to 3 are
        ' filled and MoveNext runs twice, because the exit before MoveNext skips the move after
        ' the last row.
        InventoryBindingSource.MoveFirst()
        For t_Count As Integer = 1 To tmp_Rec Step 1
            ' Reads the bound text box after each move, so each slot gets the key of the row the
            ' binding source is positioned on.
            tmp_CustomerKey(t_Count) = Trim(C_keyidTextBox.Text)
            If t_Count >= tmp_Rec Then
                Exit For
            End If
            InventoryBindingSource.MoveNext()
        Next

        'table instances
        Dim tmp_TableSub As DataTable = RenameInVentDataSetClone.Tables.Item("SubInvtList")
        Dim tmp_Table As DataTable = InventoryDataSet.Inventory
        Dim tmp_CustomerName As String = ""
        Dim tmp_NoData As Boolean = True

        For tmp_Count As Integer = 1 To tmp_Rec Step 1
            ' A blank key stops the whole import, not just that one entry.
            If Trim(tmp_CustomerKey(tmp_Count)) = "" Then
                Exit For
            End If
            tmp_CustomerName = Trim(tmp_CustomerKey(tmp_Count))

            ' tmp_Obj is typed Object because DataRowCollection enumerates untyped rows, so
            ' c_keyid is resolved late-bound. Each key starts a new linear scan that stops at the
            ' first match.
            For Each tmp_Obj In tmp_Table.Rows
                If tmp_Obj.c_keyid = tmp_CustomerName Then
                    ' ImportRow copies the row's values and row state into the clone's SubInvtList
                    ' table; the grid's own table is left unchanged.
                    tmp_TableSub.ImportRow(tmp_Obj)
                    tmp_NoData = False
                    Exit For
                End If
            Next

        Next
        m_Working.Text = ""

        'If no records then exit
        If tmp_NoData = True Then
            v_Msg = "No Inventory records was loaded to be rename..."
            v_MsgIcon = 3
            p_GetOkOnly()
            Return
        End If

        ' Using disposes the dialog once ShowDialog returns.
        Using frmErxLookup As New ReNameItemGlobal()
            frmErxLookup.ReceiveVars(RenameInVentDataSetClone)
            frmErxLookup.TopLevel = True
            frmErxLookup.ShowDialog()
        End Using

        'Dump all the records
        RenameInVentDataSetClone.Clear()

        'refresh the screen
        If f_ReturnValuesC(0, 20) = "Good" Then
            ' The grid is not reloaded here; the user must press Refresh to see renamed items.
            v_Msg = "System indicates that you Updated the Rename ALL Item Numbers, you should Refresh here to load the changes..."
            v_MsgIcon = 3
            p_GetOkOnly()
        End If

    End Sub

    ''' <summary>
    ''' Sets position 8 to "y" and position 14 to "L" while keeping position 13, so the default
    ''' string becomes "1234567y9012TL". It then shows the progress bar and asks LoadDataThreadRpt1
    ''' to fill the Inventory table on its own thread.
    ''' </summary>
    Private Sub TrdLoadTables()
        'Load in the needed widgets for this form
        m_DataTablesUpd = "1234567y9012" & Mid(m_DataTablesUpd, 13, 1) & "L"                                 'Set updating flag, get the first position because this is setup for two different threads
        p_ProGressBar(True, "Loading Inventory Data...", 3)                                                    'call progressbar routine

        'Load in this forms tablesets for this particular form
        LoadDataThreadRpt1.WhatThread("InventoryAloc", "na", "na", "na", "na", "na", "na", "na", "Inventory", "na", "na", "na", "Load")             'Call new thread to process filling dataset with data

    End Sub

    ''' <summary>
    ''' The delegate signature matches LoadDataSetComplete so that BeginInvoke can forward the four
    ''' datasets unchanged.
    ''' </summary>
    Private Delegate Sub m_CompleteHandler(ByRef t_CloneName1 As System.Data.DataSet, ByRef t_CloneName2 As System.Data.DataSet, ByRef t_CloneName3 As System.Data.DataSet, ByRef t_CloneName4 As System.Data.DataSet)
    ''' <summary>
    ''' Runs on the UI thread. It keeps the returned clones and merges only when position 14 is "L",
    ''' passing whether position 13 is "T" as the first-run flag.
    ''' </summary>
    Private Sub m_CompleteHandle(ByRef t_CloneName1 As System.Data.DataSet, ByRef t_CloneName2 As System.Data.DataSet, ByRef t_CloneName3 As System.Data.DataSet, ByRef t_CloneName4 As System.Data.DataSet)
        'Saving each clone and prepare to expand logic for multiple condition replacement or merge of table
        If Mid(m_DataTablesUpd, 14, 1) = "L" Then
            m_DataSetClone1 = t_CloneName1                                                      'this will contain the data table that you passed up into the thread
            m_DataSetClone2 = t_CloneName2                                                      'this will contain the data table that you passed up into the thread

            If Mid(m_DataTablesUpd, 13, 1) = "T" Then
                TrdMergeTables(True)                                                            'Call merge tables from completed thread set
            Else
                TrdMergeTables(False)                                                           'Call merge tables from completed thread set
            End If

        End If
        ' Cleared after the merge has run synchronously, so a Refresh clicked while the merge is
        ' finishing is still refused.
        v_cThreadRunning(1) = False                                                             'Allow new thread to occur once complete
        Return                                                                                  'Ensure this function ends here after utilizing a delegate function
    End Sub

    Private Delegate Sub m_ErrorHandler(ByRef t_TableName As String)
    ''' <summary>
    ''' Clears the running flag and hides the progress bar before closing, so a later load is not
    ''' refused.
    ''' </summary>
    Private Sub m_ErrorHandle(ByRef t_TableName As String)

        'Hide Progress bar  
        v_cThreadRunning(1) = False                                                                 'Allow new thread to occur once complete
        v_WorkProGressBar.Hide()

        'Display error message
        v_Msg = "Error trying to load table - " & Trim(t_TableName) & vbNewLine & _
                "This program will be closed..."
        v_MsgIcon = 1
        p_GetOkOnly()
        Me.Close()                                                                          'Close this form immediately

    End Sub

    Private Delegate Sub m_ProgressBarHandler(ByVal t_Title As String)
    ''' <summary>
    ''' Updates only the progress bar title while the loader is still working.
    ''' </summary>
    Private Sub m_ProgressBarHandle(ByVal t_Title As String)
        p_ProGressBar(False, t_Title, 0)                                                    'call progress bar routine
    End Sub

    Private Delegate Sub m_CancelHandler()
    ''' <summary>
    ''' Same cleanup as the error path, followed by closing the form.
    ''' </summary>
    Private Sub m_CancelHandle()
        'Hide Progress bar
        v_cThreadRunning(1) = False                                                         'Allow new thread to occur once complete
        v_WorkProGressBar.Hide()

        v_Msg = "This operation has been cancelled..." & vbNewLine & _
                "This program will be closed..."
        v_MsgIcon = 1
        p_GetOkOnly()
        Me.Close()                                                                          'Close this form immediately
    End Sub

    Private Sub LoadDataThreadRpt1_LoadDataSetComplete(ByRef t_CloneName1 As System.Data.DataSet, ByRef t_CloneName2 As System.Data.DataSet, ByRef t_CloneName3 As System.Data.DataSet, ByRef t_CloneName4 As System.Data.DataSet) Handles LoadDataThreadRpt1.LoadDataSetComplete
        ' The event arrives on the loader's thread. BeginInvoke queues the handler on the UI
        ' thread and returns without waiting, so the loader is not blocked by the merge.
        BeginInvoke(New m_CompleteHandler(AddressOf m_CompleteHandle), t_CloneName1, t_CloneName2, t_CloneName3, t_CloneName4)             'call function and populate variables with table dataset
    End Sub

    Private Sub LoadDataThreadRpt1_LoadDataSetError(ByRef t_TableName As String) Handles LoadDataThreadRpt1.LoadDataSetError
        BeginInvoke(New m_ErrorHandler(AddressOf m_ErrorHandle), t_TableName)                           'call function and populate variable with failed table name
    End Sub

    Private Sub LoadDataThreadRpt1_UpdProgressBar(ByVal t_Title As String) Handles LoadDataThreadRpt1.UpdProgressBar
        BeginInvoke(New m_ProgressBarHandler(AddressOf m_ProgressBarHandle), t_Title)
    End Sub

    Private Sub LoadDataThreadRpt1_LoadDataSetCancel() Handles LoadDataThreadRpt1.LoadDataSetCancel
        ' An empty argument array matches the parameterless cancel delegate.
        BeginInvoke(New m_CancelHandler(AddressOf m_CancelHandle), New Object() {})                                     'call function is progress is cancel
    End Sub

    ''' <summary>
    ''' Replaces the grid's Inventory rows with the loaded ones when position 8 is "y". It then
    ''' writes three yearly totals per row and reapplies the filter, and in every case re-enables
    ''' the commands and hides the progress bar.
    ''' </summary>
    Private Sub TrdMergeTables(ByRef cFirstRun As Boolean)
        'TrdMerge create empty structure and merges data with global tables
        p_ProGressBar(False, "Finalizing Inventory Load...", 0)                                                     'call progress bar routine

        If Mid(m_DataTablesUpd, 8, 1) = "y" Then

            ' Clearing before Merge drops rows that are no longer in the loaded data; Merge alone
            ' would keep them beside the new ones.
            InventoryDataSet.Inventory.Clear()
            InventoryDataSet.Inventory.Merge(m_DataSetClone1.Tables.Item("Inventory"))                                  'Update InventoryDataSet data
            ' Emptying the clone's table after the copy means the loaded rows stay in only one
            ' dataset.
            m_DataSetClone1.Tables.Item("Inventory").Clear()                                                            'Dump clone data

            'Total all the amounts added of each item...
            Dim decAmount As Decimal = 0
            Dim decTotal As Decimal = 0

            ' Row is late-bound, as in the rename loop. A month that TryParse cannot read sets
            ' decAmount to 0, so it adds nothing: "10.50", "2" and ten blank months total 12.50,
            ' stored as "12.50".
            For Each Row In InventoryDataSet.Inventory.Rows
                decTotal = 0
                Decimal.TryParse(Row.c_curt01, decAmount)
                decTotal = decTotal + decAmount
                Decimal.TryParse(Row.c_curt02, decAmount)
                decTotal = decTotal + decAmount
                Decimal.TryParse(Row.c_curt03, decAmount)
                decTotal = decTotal + decAmount
                Decimal.TryParse(Row.c_curt04, decAmount)
                decTotal = decTotal + decAmount
                Decimal.TryParse(Row.c_curt05, decAmount)
                decTotal = decTotal + decAmount
                Decimal.TryParse(Row.c_curt06, decAmount)
                decTotal = decTotal + decAmount
                Decimal.TryParse(Row.c_curt07, decAmount)
                decTotal = decTotal + decAmount
                Decimal.TryParse(Row.c_curt08, decAmount)
                decTotal = decTotal + decAmount
                Decimal.TryParse(Row.c_curt09, decAmount)
                decTotal = decTotal + decAmount
                Decimal.TryParse(Row.c_curt10, decAmount)
                decTotal = decTotal + decAmount
                Decimal.TryParse(Row.c_curt11, decAmount)
                decTotal = decTotal + decAmount
                Decimal.TryParse(Row.c_curt12, decAmount)
                decTotal = decTotal + decAmount

                ' Stored as N2 text, which is the form the sales filter compares against "0.00".
                Row.c_curt13 = decTotal.ToString("N2")

                decTotal = 0
                Decimal.TryParse(Row.c_last01, decAmount)
                decTotal = decTotal + decAmount
                Decimal.TryParse(Row.c_last02, decAmount)
                decTotal = decTotal + decAmount
                Decimal.TryParse(Row.c_last03, decAmount)
                decTotal = decTotal + decAmount
                Decimal.TryParse(Row.c_last04, decAmount)
                decTotal = decTotal + decAmount
                Decimal.TryParse(Row.c_last05, decAmount)
                decTotal = decTotal + decAmount
                Decimal.TryParse(Row.c_last06, decAmount)
                decTotal = decTotal + decAmount
                Decimal.TryParse(Row.c_last07, decAmount)
                decTotal = decTotal + decAmount
                Decimal.TryParse(Row.c_last08, decAmount)
                decTotal = decTotal + decAmount
                Decimal.TryParse(Row.c_last09, decAmount)
                decTotal = decTotal + decAmount
                Decimal.TryParse(Row.c_last10, decAmount)
                decTotal = decTotal + decAmount
                Decimal.TryParse(Row.c_last11, decAmount)
                decTotal = decTotal + decAmount
                Decimal.TryParse(Row.c_last12, decAmount)
                decTotal = decTotal + decAmount

                ' The total for the last-year months is stored in c_curtq01, which the grid shows
                ' as "Total Last".
                Row.c_curtq01 = decTotal.ToString("N2")

                decTotal = 0
                Decimal.TryParse(Row.c_prev01, decAmount)
                decTotal = decTotal + decAmount
                Decimal.TryParse(Row.c_prev02, decAmount)
                decTotal = decTotal + decAmount
                Decimal.TryParse(Row.c_prev03, decAmount)
                decTotal = decTotal + decAmount
                Decimal.TryParse(Row.c_prev04, decAmount)
                decTotal = decTotal + decAmount
                Decimal.TryParse(Row.c_prev05, decAmount)
                decTotal = decTotal + decAmount
                Decimal.TryParse(Row.c_prev06, decAmount)
                decTotal = decTotal + decAmount
                Decimal.TryParse(Row.c_prev07, decAmount)
                decTotal = decTotal + decAmount
                Decimal.TryParse(Row.c_prev08, decAmount)
                decTotal = decTotal + decAmount
                Decimal.TryParse(Row.c_prev09, decAmount)
                decTotal = decTotal + decAmount
                Decimal.TryParse(Row.c_prev10, decAmount)
                decTotal = decTotal + decAmount
                Decimal.TryParse(Row.c_prev11, decAmount)
                decTotal = decTotal + decAmount
                Decimal.TryParse(Row.c_prev12, decAmount)
                decTotal = decTotal + decAmount

                ' The total for the prev months is stored in c_curtq02, which the grid shows as
                ' "Total Prev".
                Row.c_curtq02 = decTotal.ToString("N2")
            Next

            ' Reapplying the filter makes the current box settings, including the zero-total test,
            ' act on the freshly totalled rows.
            SetFilter()

        End If

        'Reset vars and clone
        p_ProGressBar(False, "Completed Process......", 0)                                                          'call progress bar routine
        vp_AllowSaveAll = False
        ' Commands are re-enabled even when position 8 was not "y" and no rows were merged.
        Call CmdsOnOff(True, False, True, False)

        'Reset labels, textboxes, and progress bars
        If cFirstRun Then
            ' Load and Refresh both reset position 13 to "T" before loading, so along these paths
            ' the working label is always cleared here.
            m_Working.Text = ""
        End If

        v_WorkProGressBar.Hide()
    End Sub
End Class
