Partial Public Class ShipOrdersUnDo
    Inherits System.Windows.Forms.Form

#Region "Private Form Level 1 Declarations and Events Procedures of this Form/Project"

#End Region
#Region "Private Button functions always use p_... for procedures or f_...for Functions"
    ''' <summary>
    ''' Leaving needs confirmation only while vp_HasNotPrintedQue is set; the prompt goes through
    ''' p_GetYesNo, and an answer of "No" keeps the form open with the flag unchanged.
    ''' </summary>
    Private Sub m_GetNextQuit_Click(sender As Object, e As EventArgs) Handles m_GetNextQuit.Click
        If vp_HasNotPrintedQue Then
            Dim m_Msg1 As String = "You may have orders in the Print Queue that has not printed..."
            Dim m_Msg2 As String = "Are you sure? Exit without printing orders..."
            v_Msg = m_Msg1 & ControlChars.Cr & m_Msg2
            v_MsgIcon = 2
            p_GetYesNo()
            If v_ans = "No" Then Exit Sub
        End If
        ' The flag is cleared only once the user has chosen to leave, or when no warning was
        ' needed.
        vp_HasNotPrintedQue = False
        Me.Close()

    End Sub
#End Region
#Region "Private Form Level 2 Procedures of this Form/Project"
    ''' <summary>
    ''' Starts the first background load of the order typed into m_GetNextPanelOrdNo; the worker
    ''' reports back through the LoadDataThread1 events, and the data is merged later in
    ''' TrdMergeTables.
    ''' </summary>
    Private Sub TrdLoadTables()
        ' Get Invoice
        Call CmdsOnOff(False, False, False, False, False)


        ' The order tables are emptied first so that the merge after the load holds only the
        ' requested order.
        OrdersDataSet.Master.Clear()
        OrdersDataSet.Details.Clear()
        OrdersDataSet.LostSales.Clear()
        ' Table# set here:
        p_PassValuesC(12, "S" & m_GetNextPanelOrdNo.Text)
        ' Table#(first to 11th) set here:
        m_DataTablesUpd = "12yy56789012" & Mid(m_DataTablesUpd, 13, 1) & "L"
        Call p_ProGressBar(True, "Loading Order Entry Data...", 4)

        ' The table arguments are positional and "na" skips a slot; the tables named here have to
        ' agree with the "y" flags set just above, or loaded data is never merged, or a merge
        ' reads a table that was not loaded.
        LoadDataThread1.WhatThread("OrderEntry", "na", "na", "Master", "Details", "na", "na", "na", "na", "na", "na", "na", "Load")

    End Sub

    ''' <summary>
    ''' Reloads part of the data in the background; cFileID chooses what: "S" reloads BomKit, "C"
    ''' clears every order table and reloads Master and Details, and "I" reloads Inventory and
    ''' SubInvtList. Any other value starts nothing.
    ''' </summary>
    Private Sub TrdLoadSubTables(cKeyID As String, cFileID As String)
        ' ItemNo, Quantity, Prices, UMInvent, UMPrice, Store, SerialNo, LotNo, and ExpirDate
        ' Get Item    
        p_PassValuesC(11, cKeyID)
        p_PassValuesC(12, "1")
        If Trim(cFileID) = "S" Then
            InventoryDataSet.BomKit.Clear()
            ' Table# set here:
            ' Table#(first to 11th) set here:
            m_DataTablesUpd = "12345y789012" & Mid(m_DataTablesUpd, 13, 1) & "S"
            Call p_ProGressBar(True, "Reloading Order Entry Data...", 3)
            LoadDataThread1.WhatThread("OrderEntry", "na", "na", "na", "na", "na", "BomKit", "na", "na", "na", "na", "na", "Load")
        End If
        If Trim(cFileID) = "C" Then
            ' Table# set here:
            OrdersDataSet.Invoice.Clear()
            OrdersDataSet.Payment.Clear()
            OrdersDataSet.Distribution.Clear()
            OrdersDataSet.DetailKit.Clear()
            CustomerDataSet.History.Clear()
            OrdersDataSet.Master.Clear()
            OrdersDataSet.Details.Clear()
            OrdersDataSet.LostSales.Clear()
            ' Table#(first to 11th) set here:
            m_DataTablesUpd = "12yy56789012" & Mid(m_DataTablesUpd, 13, 1) & "C"
            Call p_ProGressBar(True, "Reloading Order Entry Data...", 4)
            LoadDataThread1.WhatThread("OrderEntry", "na", "na", "Master", "Details", "na", "na", "na", "na", "na", "na", "na", "Load")

        End If
        If Trim(cFileID) = "I" Then
            Call InputsOnOff(False)
            Call CmdsOnOff(False, False, False, False, False)
            InventoryDataSet.SubInvtList.Clear()
            ' Flag 1 records whether the saved workfile list already holds rows; TrdMergeSubTables
            ' reads it back through f_ReturnValuesL(1, 1) to choose its source.
            p_PassValuesL(1, False)
            p_PassValuesL(2, False)
            If v_cWareHouseOpt(14) Then
                Dim table1 As DataTable = v_DataSetCloneInvtList.Tables("SubInvtList")
                ' The loop is only an emptiness test: it stops at the first row, so one row or
                ' many gives the same result.
                For Each row In table1.Rows
                    ' the workfile inventory list already has records
                    p_PassValuesL(1, True)
                    Exit For
                Next
            End If
            ' Table# reset:
            p_PassValuesC(12, "2")
            ' Table#(first to 11th) set here:
            m_DataTablesUpd = "1234y6y89012" & Mid(m_DataTablesUpd, 13, 1) & "I"
            Call p_ProGressBar(True, "Loading Order Entry Data...", 4)
            LoadDataThread1.WhatThread("OrderEntry", "na", "na", "na", "na", "Inventory", "na", "SubInvtList", "na", "na", "na", "na", "Load")
        End If
    End Sub

    ''' <summary>
    ''' Runs on the UI thread through BeginInvoke. It stores the worker's datasets, then sends mode
    ''' "L" to TrdMergeTables, with cFirstRun taken from position 13, and modes "S", "C" and "I" to
    ''' TrdMergeSubTables.
    ''' </summary>
    Private Sub m_CompleteHandle(ByRef t_CloneName1 As DataSet, ByRef t_CloneName2 As DataSet, ByRef t_CloneName3 As DataSet, ByRef t_CloneName4 As DataSet)
        m_DataSetClone1 = t_CloneName1
        m_DataSetClone2 = t_CloneName2
        m_DataSetClone3 = t_CloneName3
        Dim cFirstRun As Boolean
        If Mid(m_DataTablesUpd, 14, 1) = "L" Then
            ' The first process
            If Mid(m_DataTablesUpd, 13, 1) = "T" Then
                cFirstRun = True
                Call TrdMergeTables(cFirstRun)
            Else
                cFirstRun = False
                Call TrdMergeTables(cFirstRun)
            End If
        End If
        If f_IsThisCharPresent("SCI", Mid(m_DataTablesUpd, 14, 1)) Then
            Call TrdMergeSubTables()
        End If
        ' The running flag is cleared only after the merge, so any code that checks it sees the
        ' load as finished only once the data is in the form's datasets.
        v_cThreadRunning(1) = False
    End Sub

    ''' <summary>
    ''' Any table that fails to load ends the screen: the timer stops, the progress bar is hidden, a
    ''' message is shown and the form closes.
    ''' </summary>
    Private Sub m_ErrorHandle(ByRef t_TableName As String)
        vp_TimerOnOff = False
        Timer1.Enabled = vp_TimerOnOff
        v_cThreadRunning(1) = False
        v_WorkProGressBar.Hide()
        v_Msg = "Error trying to load table - " & Trim(t_TableName) & ControlChars.Cr & ControlChars.Lf &
            "This program will be closed..."
        v_MsgIcon = 1
        p_GetOkOnly()
        Me.Close()
    End Sub

    Private Sub m_ProgressBarHandle(ByVal t_Title As String)
        Call p_ProGressBar(False, t_Title, 0)
    End Sub

    ''' <summary>
    ''' Cancellation is handled like an error: the screen shuts down instead of keeping partly
    ''' loaded data.
    ''' </summary>
    Private Sub m_CancelHandle()
        vp_TimerOnOff = False
        Timer1.Enabled = vp_TimerOnOff
        v_cThreadRunning(1) = False
        v_WorkProGressBar.Hide()
        v_Msg = "This operation has been cancelled..." & ControlChars.Cr & ControlChars.Lf &
            "This program will be closed..."
        v_MsgIcon = 1
        p_GetOkOnly()
        Me.Close()
    End Sub

    ''' <summary>
    ''' The LoadDataThread1 events come from the worker thread, so each handler hands its work to
    ''' the UI thread with BeginInvoke before it touches controls or bound datasets.
    ''' </summary>
    Private Sub LoadDataThread1_LoadDataSetComplete(ByRef t_CloneName1 As DataSet, ByRef t_CloneName2 As DataSet, ByRef t_CloneName3 As DataSet, ByRef t_CloneName4 As DataSet) Handles LoadDataThread1.LoadDataSetComplete
        Me.BeginInvoke(New m_CompleteHandler(AddressOf m_CompleteHandle), New Object() {t_CloneName1, t_CloneName2, t_CloneName3, t_CloneName4})
    End Sub

    Private Sub LoadDataThread1_LoadDataSetError(ByRef t_TableName As String) Handles LoadDataThread1.LoadDataSetError
        Me.BeginInvoke(New m_ErrorHandler(AddressOf m_ErrorHandle), New Object() {t_TableName})
    End Sub

    Private Sub LoadDataThread1_UpdProgressBar(ByVal t_Title As String) Handles LoadDataThread1.UpdProgressBar
        Me.BeginInvoke(New m_ProgressBarHandler(AddressOf m_ProgressBarHandle), New Object() {t_Title})
    End Sub

    Private Sub LoadDataThread1_LoadDataSetCancel() Handles LoadDataThread1.LoadDataSetCancel
        Me.BeginInvoke(New m_CancelHandler(AddressOf m_CancelHandle))
    End Sub

    ''' <summary>
    ''' Merges the flagged clone tables into the bound datasets, resets the per-order working
    ''' arrays, and loads the billing, ship-to and detail view for the order number typed in.
    ''' </summary>
    Private Sub TrdMergeTables(ByRef cFirstRun As Boolean)
        Call p_ProGressBar(False, "Finalizing Order Entry Load...", 0)
        ' update Tables Data 
        If Mid(m_DataTablesUpd, 1, 1) = "y" Then
            CustomerDataSet.Billing.Merge(m_DataSetClone1.Tables("Billing"))
            ' Each clone table is cleared after its merge so that a later load does not merge the
            ' same rows again.
            m_DataSetClone1.Tables("Billing").Clear()
        End If
        If Mid(m_DataTablesUpd, 2, 1) = "y" Then
            CustomerDataSet.ShipTo.Merge(m_DataSetClone1.Tables("ShipTo"))
            m_DataSetClone1.Tables("ShipTo").Clear()
        End If
        If Mid(m_DataTablesUpd, 3, 1) = "y" Then
            OrdersDataSet.Master.Merge(m_DataSetClone2.Tables("Master"))
            m_DataSetClone2.Tables("Master").Clear()
        End If
        If Mid(m_DataTablesUpd, 4, 1) = "y" Then
            OrdersDataSet.Details.Merge(m_DataSetClone2.Tables("Details"))
            m_DataSetClone2.Tables("Details").Clear()
        End If
        If Mid(m_DataTablesUpd, 5, 1) = "y" Then
            InventoryDataSet.Inventory.Merge(m_DataSetClone3.Tables("Inventory"))
            m_DataSetClone3.Tables("Inventory").Clear()
        End If
        If Mid(m_DataTablesUpd, 6, 1) = "y" Then
            InventoryDataSet.BomKit.Merge(m_DataSetClone3.Tables("BomKit"))
            m_DataSetClone3.Tables("BomKit").Clear()
        End If
        vp_InputHasChgCell = False

        OrdersDataSet.Invoice.Clear()
        OrdersDataSet.Payment.Clear()
        OrdersDataSet.Distribution.Clear()
        OrdersDataSet.DetailKit.Clear()
        CustomerDataSet.History.Clear()

        ' Every working array is set to "Empty" so that nothing from an earlier order is carried
        ' into the new one.
        Call f_SetUpDelete("Empty")
        Call f_SetUpBackOrd("Empty")
        Call PostInvHistory("Empty")
        Call f_SetUpCalBalance("Empty", "CustNo", vp_GLprogCode)
        Call f_SetInvtItemAryUpd("Empty", "na", "na", "na", "na", "na", "na", "na", "na")
        Call f_SetLostSalesAryUpd("Empty", "0")
        Call f_SetTrackOrdersAryUpd("Empty", "0")
        Call f_SetUpPrintUpd("Empty", False)

        ' Moves the master binding to the requested order; the next test checks that the bound
        ' invoice box really shows that order before anything else is loaded.
        MasterBindingSource.Position = MasterBindingSource.Find("c_invno", m_GetNextPanelOrdNo.Text)
        vp_KeyIDCount = 0

        Dim cLikeKey As String = Trim(m_GetNextPanelOrdNo.Text)
        ' Picking, open, BackOrder, or Printing
        ' this program only loaded S
        If Trim(m_GetNextPanelOrdNo.Text) = Trim(C_invnoTextBox.Text) Then

            ' Billing and ship-to are filled here directly, using the customer and ship numbers of
            ' the current master row.
            BillingTableAdapter.FillByCustNo(CustomerDataSet.Billing, C_custnoTextBox.Text)
            ShipToTableAdapter.FillByShipNo(CustomerDataSet.ShipTo, C_shipnoTextBox.Text)

            ' new filter set here:
            Dim cFilterString As String = "(c_invno LIKE '" & Replace(cLikeKey, "'", "''") & "' AND " &
                                          "c_statcode NOT LIKE 'D')"
            ' apply filter
            DetailsBindingSource.Filter = cFilterString
            ' Sorting by c_keyid puts the highest key last, which the MoveLast below depends on.
            DetailsBindingSource.Sort = "c_keyid"
            DetailsBindingSource.MoveFirst()

            Dim listCount As Int32 = DetailsBindingSource.Count
            ' "W" do not subtract inventory, logic to prevent posting to BO
            If f_IsThisCharPresent("WB", C_typeorderTextBox.Text) Then
                ' The loop moves the details binding one row at a time and compares the detail
                ' invoice box with the order number, adding one lost-sales entry for each line
                ' that matches; it runs only for order types W and B.
                For LineN As Integer = 0 To listCount - 1
                    If Trim(DetailC_invnoTextBox.Text) = Trim(m_GetNextPanelOrdNo.Text) Then
                        Call f_SetLostSalesAryUpd("AddCode", "1")
                    End If
                    DetailsBindingSource.MoveNext()
                Next
            End If
            ' End of "W"
            DetailsBindingSource.MoveLast()
            If Trim(DetailC_invnoTextBox.Text) = Trim(m_GetNextPanelOrdNo.Text) Then
                Dim cKeyIDCount As Int16
                ' last counter is cKeyIDCount
                Int16.TryParse(Mid(DetailC_keyidTextBox.Text, 9, 4), cKeyIDCount)
                vp_KeyIDCount = cKeyIDCount
            End If
            ' After the key count is read, the view goes back to c_sortkey order for display.
            DetailsBindingSource.Sort = "c_sortkey"
            DetailsBindingSource.MoveFirst()
        End If
        Call p_ProGressBar(False, "Completed Process......", 0)
        v_WorkProGressBar.Hide()
        Call SetEditUp()
    End Sub

    ''' <summary>
    ''' Merges the tables from a partial reload that the flags ask for, then carries out the
    ''' follow-up that belongs to the mode letter at position 14.
    ''' </summary>
    Private Sub TrdMergeSubTables()
        Call p_ProGressBar(False, "Finalizing Sub Table Load...", 0)
        ' update Billing 
        If Mid(m_DataTablesUpd, 1, 1) = "y" Then
            CustomerDataSet.Billing.Merge(m_DataSetClone1.Tables("Billing"))
            m_DataSetClone1.Tables("Billing").Clear()
        End If
        ' update ShipTo 
        If Mid(m_DataTablesUpd, 2, 1) = "y" Then
            CustomerDataSet.ShipTo.Merge(m_DataSetClone1.Tables("ShipTo"))
            m_DataSetClone1.Tables("ShipTo").Clear()
        End If
        If Mid(m_DataTablesUpd, 3, 1) = "y" Then
            OrdersDataSet.Master.Merge(m_DataSetClone2.Tables("Master"))
            m_DataSetClone2.Tables("Master").Clear()
        End If
        If Mid(m_DataTablesUpd, 4, 1) = "y" Then
            OrdersDataSet.Details.Merge(m_DataSetClone2.Tables("Details"))
            m_DataSetClone2.Tables("Details").Clear()
            ' The grid is refreshed so that the merged detail rows appear at once.
            DetailsDataGridView.Refresh()
        End If
        If Mid(m_DataTablesUpd, 5, 1) = "y" Then
            InventoryDataSet.Inventory.Merge(m_DataSetClone3.Tables("Inventory"))
            m_DataSetClone3.Tables("Inventory").Clear()
        End If
        If Mid(m_DataTablesUpd, 6, 1) = "y" Then
            InventoryDataSet.BomKit.Merge(m_DataSetClone3.Tables("BomKit"))
            m_DataSetClone3.Tables("BomKit").Clear()
        End If
        If Mid(m_DataTablesUpd, 7, 1) = "y" Then
            ' If the workfile list already had rows, it is used and the freshly loaded list is
            ' ignored. Otherwise the fresh list is used and, with warehouse option 14 on, copied
            ' into the workfile so that later "I" reloads can reuse it.
            If f_ReturnValuesL(1, 1) Then
                ' use the workfile inventory list
                InventoryDataSet.SubInvtList.Merge(v_DataSetCloneInvtList.Tables("SubInvtList"))
            Else
                InventoryDataSet.SubInvtList.Merge(m_DataSetClone3.Tables("SubInvtList"))
                If v_cWareHouseOpt(14) Then
                    v_DataSetCloneInvtList.Tables("SubInvtList").Merge(m_DataSetClone3.Tables("SubInvtList"))
                End If
            End If
            m_DataSetClone3.Tables("SubInvtList").Clear()
            Dim table1 As DataTable = Me.InventoryDataSet.SubInvtList
            ' Items SHIPPING01 to SHIPPING05 are marked inactive in the sub-inventory list after
            ' every load of that list.
            For Each row In table1.Rows
                If Trim(row.c_itemno) = "SHIPPING01" Then
                    row.c_active = False
                End If
                If Trim(row.c_itemno) = "SHIPPING02" Then
                    row.c_active = False
                End If
                If Trim(row.c_itemno) = "SHIPPING03" Then
                    row.c_active = False
                End If
                If Trim(row.c_itemno) = "SHIPPING04" Then
                    row.c_active = False
                End If
                If Trim(row.c_itemno) = "SHIPPING05" Then
                    row.c_active = False
                End If
            Next
        End If
        Call p_ProGressBar(False, "Completed Process......", 0)

        ' Mode "C" returns the screen to selecting an order: the working arrays are reset, the
        ' master binding is sorted and placed back on vp_KeyIDpointer, and saving is turned off.
        If Mid(m_DataTablesUpd, 14, 1) = "C" Then
            ' canceled out 
            Call f_SetUpBackOrd("Empty")
            Call f_SetUpCalBalance("Empty", "CustNo", vp_GLprogCode)
            Call f_SetInvtItemAryUpd("Empty", "na", "na", "na", "na", "na", "na", "na", "na")
            Call f_SetLostSalesAryUpd("Empty", "0")
            Call f_SetTrackOrdersAryUpd("Empty", "0")
            MasterBindingSource.Sort = "c_invno ASC"
            MasterBindingSource.Position = MasterBindingSource.Find("c_invno", vp_KeyIDpointer)
            vp_AllowSaveAll = False
            FormHeader.Text = "Make Order Selection"
        End If
        v_WorkProGressBar.Hide()
        ' After an inventory-list reload, inputs stay off and only the first command is enabled
        ' again.
        If Mid(m_DataTablesUpd, 14, 1) = "I" Then
            Call InputsOnOff(False)
            Call CmdsOnOff(True, False, False, False, False)

        End If
    End Sub
#End Region
#Region "Delegates"
    ''' <summary>
    ''' These signatures match the handlers passed to BeginInvoke; the argument arrays given there
    ''' must fit them in count and order.
    ''' </summary>
    Private Delegate Sub m_CancelHandler()
    Private Delegate Sub m_CompleteHandler(ByRef t_CloneName1 As DataSet, ByRef t_CloneName2 As DataSet, ByRef t_CloneName3 As DataSet, ByRef t_CloneName4 As DataSet)
    Private Delegate Sub m_ErrorHandler(ByRef t_TableName As String)
    Private Delegate Sub m_ProgressBarHandler(ByVal t_Title As String)
#End Region
#Region "Declare DataSetCloneX if multi-threading to execute LoadDataSet(DataSet1,DataSet2,DataSet3) 'is true ' if multiple mapsource tables are used"
    ' Put here for selected "Table has been update"    
#End Region
End Class
