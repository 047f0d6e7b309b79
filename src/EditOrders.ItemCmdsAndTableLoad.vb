Imports System.Runtime.InteropServices
Imports System.Threading
Imports CustomReports

Partial Public Class EditOrders
    Inherits System.Windows.Forms.Form

#Region " Local Variables "
#End Region

    ''' <summary>
    ''' Soft-deletes the current line. The row stays in Details with status "D", and the Details
    ''' filter built after a load hides any row with that status.
    ''' </summary>
    Private Sub CmdDeleteItem_Click(ByVal sender As System.Object, _
                            ByVal e As System.EventArgs) Handles CmdDeleteItem.Click
        Dim myResult As Boolean = True

        v_Msg = "This will Remove this line item from order... Are you sure? Delete this line item"
        v_MsgIcon = 2
        p_GetYesNo()
        If v_ans = "No" Then
            myResult = False
        End If
        If myResult Then
            Try
                ' The key and kit bookkeeping is recorded before the status is changed, so the
                ' helpers still see the line as it was. Kit-type lines also pass their invoice and
                ' item so their components are registered.
                f_SetNewItemKeyID("AddCode")
                If Trim(DetailC_typeTextBox.Text) = "Custom Kit" Or _
                    Trim(DetailC_typeTextBox.Text) = "Finish-BOM" Or _
                    Trim(DetailC_typeTextBox.Text) = "Custom Frame" Then
                    f_SetUpKits("AddCode", DetailC_invnoTextBox.Text, DetailC_itemnoTextBox.Text)
                End If
                DetailC_discid6TextBox.Text = "D"
                f_SetLostSalesAryUpd("AddCode", "2")
                DetailC_statcodeTextBox.Text = "D"
                ' EndEdit pushes the "D" values from the bound text boxes into the underlying row.
                ' Without it the grid would keep showing the line as active.
                DetailsBindingSource.EndEdit()
                vp_UpdTotals = True
            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.Critical)
            End Try
        End If
        ' The grid is refreshed and focused on every path, including when the user answers No or
        ' an exception is shown.
        DetailsDataGridView.Refresh()
        DetailsDataGridView.Focus()
    End Sub

    Private Sub CmdAddItem_Click(ByVal sender As System.Object, _
                                ByVal e As System.EventArgs) Handles CmdAddItem.Click
        Dim mySwitch As Boolean = False

        ' The add-item panel opens with the warehouse filter checked. Apply and Set Item stay
        ' disabled until an item is chosen, and Cancel is the only way out at first.
        CmdsForPanel(mySwitch)
        m_WarehouseCheckBox.CheckState = CheckState.Checked
        m_GetNewItemPanel.Visible = True
        m_GetNewItemPanel.Enabled = True
        m_WarehouseCheckBox.Enabled = True
        m_GetNewItemPanelCmdApply.Enabled = False
        m_GetNewItemPanelCmdSetItem.Enabled = False
        m_GetNewItemPanelCmdCancel.Enabled = True
        If v_ClientLicenseID = "001248" Then
            m_ItemNoRadio.Checked = True
        End If
        m_TypeIDFilter.Text = ""
        m_TypeIDFilter.Focus()
    End Sub

    Private Sub m_LinkWebOrders_LinkClicked(ByVal sender As System.Object, _
                            ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles m_LinkWebOrders.LinkClicked
        Dim mySwitch As Boolean
        Dim mySalesTax As Boolean

        ' The import runs only when the license or user-name test matches. After the modal import
        ' form closes, Details is reloaded for the current invoice so any lines it wrote become
        ' visible.
        If v_ClientLicenseID = "001248" Or _
        Mid(v_UserSelName, 5, 16) = "ElmeTra Software" Then
            mySwitch = False
            mySalesTax = False
            If C_salestaxCheckBox.CheckState = CheckState.Checked Then
                mySalesTax = True
            End If
            Using myInvoices As New AddWebOrders
                With myInvoices
                    .ReceiveVars(C_custnoTextBox.Text, C_invnoTextBox.Text, C_shipnoTextBox.Text, mySalesTax, C_taxcodeTextBox.Text, vp_IsCornerSamples)
                    .TopLevel = True
                    .ShowDialog()
                End With
            End Using
            Me.DetailsTableAdapter.FillByInvNo(Me.OrdersDataSet.Details, Me.C_invnoTextBox.Text)
            Dim tblDetails As DataTable = Me.OrdersDataSet.Details
            ' Rows are late-bound Objects, so c_invno and c_keyid are resolved at run time. Every
            ' row of the current invoice disables further imports and records its key in
            ' vp_DeletedCodes.
            For Each Row As Object In tblDetails.Rows
                If Row.c_invno = Me.C_invnoTextBox.Text Then
                    m_WebOrdersExist = False
                    m_LinkWebOrders.Enabled = False
                    mySwitch = True
                    ' Each matching row restarts the scan at slot 100 and takes the first empty
                    ' one. When slots 100 to 499 are all filled, the key is silently not recorded.
                    Dim i As Integer = 100
                    Do Until i > 499
                        If ValidationUtilities.f_IsStringEmpty(vp_DeletedCodes(i)) Then
                            vp_DeletedCodes(i) = Row.c_keyid
                            Exit Do
                        End If
                        i = i + 1
                    Loop
                End If
            Next
            ' Totals are flagged for recalculation and the PO number defaults only when at least
            ' one line of this invoice was found. An existing PO number is kept.
            If mySwitch Then
                vp_UpdTotals = True
                If Trim(C_ponumTextBox.Text) = "" Then
                    C_ponumTextBox.Text = "WEB-IMP"
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Starts a full order reload on the worker. The merge happens later, in m_CompleteHandle on
    ''' the UI thread, once LoadDataSetComplete fires.
    ''' </summary>
    Private Sub TrdLoadTables()
        CmdsOnOff(False, False, False, False, False)
        'with m_CompleteHandle() delegate to completes with all data avail.
        Me.OrdersDataSet.Master.Clear()
        Me.OrdersDataSet.Details.Clear()
        Me.OrdersDataSet.CardTran.Clear()
        Me.OrdersDataSet.LostSales.Clear()
        ' The control string becomes "12yy56789012" plus the kept 13th character plus "L". Only
        ' characters 3 and 4 are "y", so the completion step merges Master and Details alone,
        ' which matches the two tables requested from WhatThread.
        p_PassValuesC(12, "S" & m_GetNextPanelOrdNo.Text)
        m_DataTablesUpd = "12yy56789012" & Mid(m_DataTablesUpd, 13, 1) & "L"
        p_ProGressBar(True, "Loading Order Entry Data...", 4)
        LoadDataThread1.WhatThread("OrderEntry", _
                                    "na", "na", _
                                    "Master", "Details", _
                                    "na", "na", "na", "na", _
                                    "na", "na", "na", _
                                    "Load")
    End Sub

    ''' <summary>
    ''' Starts a partial reload chosen by cFileID: "S" for BomKit, "C" for Master and Details, "I"
    ''' for the customer and inventory lists. Any other value only sets the passed values and starts
    ''' nothing.
    ''' </summary>
    Private Sub TrdLoadSubTables(ByVal cKeyID As String, ByVal cFileID As String)
        p_PassValuesC(11, cKeyID)
        p_PassValuesC(12, "1")
        If Trim(cFileID) = "S" Then
            Me.InventoryDataSet.BomKit.Clear()
            ' "12345y789012" has "y" only at character 6, so only BomKit is merged. Mode "S" sends
            ' completion through TrdMergeSubTables.
            m_DataTablesUpd = "12345y789012" & Mid(m_DataTablesUpd, 13, 1) & "S"
            p_ProGressBar(True, "Reloading Order Entry Data...", 3)
            LoadDataThread1.WhatThread("OrderEntry", _
                                        "na", "na", _
                                        "na", "na", _
                                        "na", "BomKit", "na", "na", _
                                        "na", "na", "na", _
                                        "Load")
        End If
        If Trim(cFileID) = "C" Then
            ' Mode "C" also empties the working invoice, payment, distribution, kit, history and
            ' card tables. Nothing from the previous order survives the reload.
            Me.OrdersDataSet.Invoice.Clear()
            Me.OrdersDataSet.Payment.Clear()
            Me.OrdersDataSet.Distribution.Clear()
            Me.OrdersDataSet.DetailKit.Clear()
            Me.CustomerDataSet.History.Clear()
            Me.OrdersDataSet.Master.Clear()
            Me.OrdersDataSet.Details.Clear()
            Me.OrdersDataSet.LostSales.Clear()
            Me.OrdersDataSet.CardTran.Clear()
            m_DataTablesUpd = "12yy56789012" & Mid(m_DataTablesUpd, 13, 1) & "C"
            p_ProGressBar(True, "Reloading Order Entry Data...", 4)
            LoadDataThread1.WhatThread("OrderEntry", _
                                        "na", "na", _
                                        "Master", "Details", _
                                        "na", "na", "na", "na", _
                                        "na", "na", "na", _
                                        "Load")
        End If
        If Trim(cFileID) = "I" Then
            InputsOnOff(False)
            CmdsOnOff(False, False, False, False, False)
            Me.InventoryDataSet.SubInvtList.Clear()
            Me.CustomerDataSet.SubCustList.Clear()
            'make sure this version is not running when reloading
            p_PassValuesL(1, False)
            p_PassValuesL(2, False)
            If v_cWareHouseOpt(14) Then
                For Each Row As Object In _
                        v_DataSetCloneInvtList.Tables("SubInvtList").Rows
                    p_PassValuesL(1, True)
                    Exit For
                Next
                For Each Row As Object In _
                        v_DataSetCloneCustList.Tables("SubCustList").Rows
                    p_PassValuesL(2, True)
                    Exit For
                Next
            End If
            p_PassValuesC(12, "2")
            ' "y234y6yy9012" flags characters 1, 5, 7 and 8, so Billing, Inventory, SubInvtList
            ' and SubCustList are merged. These are the same four tables named in the WhatThread
            ' call below.
            m_DataTablesUpd = "y234y6yy9012" & Mid(m_DataTablesUpd, 13, 1) & "I"
            p_ProGressBar(True, "Loading Order Entry Data...", 6)
            LoadDataThread1.WhatThread("OrderEntry", _
                                        "Billing", "na", _
                                        "na", "na", _
                                        "Inventory", "na", "SubInvtList", "SubCustList", _
                                        "na", "na", "na", _
                                        "Load")
        End If
    End Sub


    ''' <summary>
    ''' Always runs on the UI thread, through BeginInvoke. The fourth clone is accepted only to
    ''' match the event signature.
    ''' </summary>
    Private Sub m_CompleteHandle(ByRef t_CloneName1 As DataSet, ByRef t_CloneName2 As DataSet, ByRef t_CloneName3 As DataSet, ByRef t_CloneName4 As DataSet)
        m_DataSetClone1 = t_CloneName1
        m_DataSetClone2 = t_CloneName2
        m_DataSetClone3 = t_CloneName3
        If Mid(m_DataTablesUpd, 14, 1) = "L" Then
            If Mid(m_DataTablesUpd, 13, 1) = "T" Then
                TrdMergeTables(True)
            Else
                TrdMergeTables(False)
            End If
        End If
        If f_IsThisCharPresent("SCI", Mid(m_DataTablesUpd, 14, 1)) Then
            TrdMergeSubTables()
        End If
        'fix timer problem when this form runs long can cause subs to load while running
        v_cThreadRunning(1) = False
    End Sub

    ''' <summary>
    ''' A load failure ends the session. The timer and thread flag are released and the progress bar
    ''' hidden before the message, and the form then closes.
    ''' </summary>
    Private Sub m_ErrorHandle(ByRef t_TableName As String)
        vp_TimerOnOff = False
        Timer1.Enabled = False
        v_cThreadRunning(1) = False
        v_WorkProGressBar.Hide()
        v_Msg = "Error trying to load table - " & Trim(t_TableName) & vbCrLf _
                & "This program will be closed..."
        v_MsgIcon = 1
        p_GetOkOnly()
        Me.Close()
    End Sub

    Private Sub m_ProgressBarHandle(ByVal t_Title As String)
        p_ProGressBar(False, t_Title, 0)
    End Sub

    Private Sub m_CancelHandle()
        vp_TimerOnOff = False
        Timer1.Enabled = False
        v_cThreadRunning(1) = False
        v_WorkProGressBar.Hide()
        v_Msg = "This operation has been cancelled..." & vbCrLf _
                & "This program will be closed..."
        v_MsgIcon = 1
        p_GetOkOnly()
        Me.Close()
    End Sub

    'used to get data back
    Private Sub LoadDataThread1_LoadDataSetComplete(ByRef t_CloneName1 As System.Data.DataSet, ByRef t_CloneName2 As System.Data.DataSet, ByRef t_CloneName3 As System.Data.DataSet, ByRef t_CloneName4 As System.Data.DataSet) Handles LoadDataThread1.LoadDataSetComplete
        ' The event is raised from the worker thread. BeginInvoke queues the handler on the UI
        ' thread and returns at once, so the worker is never blocked by the merge. Because the
        ' arguments travel in an object array, any change the handler makes to its ByRef
        ' parameters does not reach the worker.
        Me.BeginInvoke(New m_CompleteHandler(AddressOf m_CompleteHandle), New Object() {t_CloneName1, t_CloneName2, t_CloneName3, t_CloneName4})
    End Sub

    Private Sub LoadDataThread1_LoadDataSetError(ByRef t_TableName As String) Handles LoadDataThread1.LoadDataSetError
        Me.BeginInvoke(New m_ErrorHandler(AddressOf m_ErrorHandle), New Object() {t_TableName})
    End Sub
    Private Sub LoadDataThread1_UpdProgressBar(ByVal t_Title As String) Handles LoadDataThread1.UpdProgressBar
        Me.BeginInvoke(New m_ProgressBarHandler(AddressOf m_ProgressBarHandle), New Object() {t_Title})
    End Sub

    Private Sub LoadDataThread1_LoadDataSetCancel() Handles LoadDataThread1.LoadDataSetCancel
        ' Cancel follows the same path as an error: it is marshalled to the UI thread, then the
        ' form shuts down.
        Me.BeginInvoke(New m_CancelHandler(AddressOf m_CancelHandle))
    End Sub

    Private Sub TrdMergeTables(ByRef cFirstRun As Boolean)
        Dim myKeyID As String

        p_ProGressBar(False, "Finalizing Order Entry Load...", 0)
        ' Each flagged table is merged into the bound dataset, then its clone table is cleared.
        ' This stops the same rows from being merged again by a later completion that reuses these
        ' clone fields.
        If Mid(m_DataTablesUpd, 1, 1) = "y" Then
            Me.CustomerDataSet.Billing.Merge(m_DataSetClone1.Tables("Billing"))
            m_DataSetClone1.Tables("Billing").Clear()
        End If
        If Mid(m_DataTablesUpd, 2, 1) = "y" Then
            Me.CustomerDataSet.ShipTo.Merge(m_DataSetClone1.Tables("ShipTo"))
            m_DataSetClone1.Tables("ShipTo").Clear()
        End If
        If Mid(m_DataTablesUpd, 3, 1) = "y" Then
            Me.OrdersDataSet.Master.Merge(m_DataSetClone2.Tables("Master"))
            m_DataSetClone2.Tables("Master").Clear()
        End If
        If Mid(m_DataTablesUpd, 4, 1) = "y" Then
            Me.OrdersDataSet.Details.Merge(m_DataSetClone2.Tables("Details"))
            m_DataSetClone2.Tables("Details").Clear()
        End If
        If Mid(m_DataTablesUpd, 5, 1) = "y" Then
            Me.InventoryDataSet.Inventory.Merge(m_DataSetClone3.Tables("Inventory"))
            m_DataSetClone3.Tables("Inventory").Clear()
        End If
        If Mid(m_DataTablesUpd, 6, 1) = "y" Then
            Me.InventoryDataSet.BomKit.Merge(m_DataSetClone3.Tables("BomKit"))
            m_DataSetClone3.Tables("BomKit").Clear()
        End If
        ' These working tables are cleared on every full load, whatever the flags say, so each
        ' order starts without leftover invoice or payment rows.
        vp_InputHasChgCell = False
        'be sure to clear working backgound tables
        Me.OrdersDataSet.Invoice.Clear()
        Me.OrdersDataSet.Payment.Clear()
        Me.OrdersDataSet.Distribution.Clear()
        Me.OrdersDataSet.DetailKit.Clear()
        Me.OrdersDataSet.CardTran.Clear()
        Me.CustomerDataSet.History.Clear()

        ' Every helper is reset with "Empty" so that keys, deletes, back orders, kits, lost sales
        ' and print state from the last order are not carried into this one.
        f_SetNewItemKeyID("Empty")
        f_SetUpDelete("Empty")
        f_SetUpBackOrd("Empty")
        PostInvHistory("Empty")
        f_SetUpCalBalance("Empty", "CustNo", vp_GLprogCode)
        f_SetUpKits("Empty", "", "")
        f_SetInvtItemAryUpd("Empty", "na", "na", "na", "na", "na", "na", "na", "na")
        f_SetLostSalesAryUpd("Empty", "0")
        f_SetUpPrintUpd("Empty", False)
        f_SetTrackOrdersAryUpd("Empty", "0")
        'make file look fresh
        Me.MasterBindingSource.Position = Me.MasterBindingSource.Find("c_invno", m_GetNextPanelOrdNo.Text)
        'prep kit/bulid possible collect key id pointers
        vp_KeyIDCount = 0
        ' The rest runs only when the bound master record's invoice matches the requested order
        ' number. Otherwise the customer tables are not filled and the detail filter and key count
        ' stay as they were.
        myKeyID = Trim(m_GetNextPanelOrdNo.Text)
        If StrComp(Trim(m_GetNextPanelOrdNo.Text), _
                Trim(C_invnoTextBox.Text), CompareMethod.Binary) = 0 Then
            Me.BillingTableAdapter.FillByCustNo(Me.CustomerDataSet.Billing, C_custnoTextBox.Text)
            Me.ShipToTableAdapter.FillByShipNo(Me.CustomerDataSet.ShipTo, C_shipnoTextBox.Text)
            ' Single quotes are doubled so the number is safe inside the filter literal; for
            ' example O'1 becomes O''1. With no wildcard in the value, LIKE matches this invoice
            ' only, and lines with status "D" are excluded.
            Dim myFilter As String = "(c_invno LIKE '" & Replace(myKeyID, "'", "''") & "' AND c_statcode NOT LIKE 'D')"
            Me.DetailsBindingSource.Filter = myFilter
            Me.DetailsBindingSource.Sort = "c_keyid"
            Me.DetailsBindingSource.MoveFirst()
            Dim myLngth As Integer = Me.DetailsBindingSource.Count
            ' For order types that f_IsThisCharPresent matches against "WBC", each visible line is
            ' walked in key order. The bound DetailC text boxes follow the current position, so
            ' each line of this invoice is added as a lost-sales entry with code "1".
            If Main.f_IsThisCharPresent("WBC", C_typeorderTextBox.Text) Then
                For i As Integer = 0 To myLngth - 1
                    If StrComp(Trim(DetailC_invnoTextBox.Text), _
                        Trim(m_GetNextPanelOrdNo.Text), CompareMethod.Binary) = 0 Then
                        f_SetLostSalesAryUpd("AddCode", "1")
                    End If
                    Me.DetailsBindingSource.MoveNext()
                Next
            End If
            ' After sorting by c_keyid, the last row holds the highest key in text order.
            ' Characters 9 to 12 of that key seed vp_KeyIDCount, so new lines continue the
            ' numbering. For example, "0007" gives 7, and text that is not a number leaves 0.
            Me.DetailsBindingSource.MoveLast()
            If StrComp(Trim(DetailC_invnoTextBox.Text), _
                        Trim(m_GetNextPanelOrdNo.Text), CompareMethod.Binary) = 0 Then
                Dim myVal As Short
                Short.TryParse(Mid(DetailC_keyidTextBox.Text, 9, 4), myVal)
                vp_KeyIDCount = myVal
            End If
            Me.DetailsBindingSource.MoveFirst()
        End If
        p_ProGressBar(False, "Completed Process......", 0)
        vp_AddOn = False
        v_WorkProGressBar.Hide()
        SetEditUp()
    End Sub

    ''' <summary>
    ''' Merges the tables flagged for a partial reload. Unlike the full merge, it refreshes the grid
    ''' after Details changes and can also load the two lookup lists.
    ''' </summary>
    Private Sub TrdMergeSubTables()
        p_ProGressBar(False, "Finalizing Sub Table Load...", 0)
        If Mid(m_DataTablesUpd, 1, 1) = "y" Then
            Me.CustomerDataSet.Billing.Merge(m_DataSetClone1.Tables("Billing"))
            m_DataSetClone1.Tables("Billing").Clear()
        End If
        If Mid(m_DataTablesUpd, 2, 1) = "y" Then
            Me.CustomerDataSet.ShipTo.Merge(m_DataSetClone1.Tables("ShipTo"))
            m_DataSetClone1.Tables("ShipTo").Clear()
        End If
        If Mid(m_DataTablesUpd, 3, 1) = "y" Then
            Me.OrdersDataSet.Master.Merge(m_DataSetClone2.Tables("Master"))
            m_DataSetClone2.Tables("Master").Clear()
        End If
        If Mid(m_DataTablesUpd, 4, 1) = "y" Then
            Me.OrdersDataSet.Details.Merge(m_DataSetClone2.Tables("Details"))
            m_DataSetClone2.Tables("Details").Clear()
            Me.DetailsDataGridView.Refresh()
        End If
        If Mid(m_DataTablesUpd, 5, 1) = "y" Then
            Me.InventoryDataSet.Inventory.Merge(m_DataSetClone3.Tables("Inventory"))
            m_DataSetClone3.Tables("Inventory").Clear()
        End If
        If Mid(m_DataTablesUpd, 6, 1) = "y" Then
            Me.InventoryDataSet.BomKit.Merge(m_DataSetClone3.Tables("BomKit"))
            m_DataSetClone3.Tables("BomKit").Clear()
        End If
        If Mid(m_DataTablesUpd, 7, 1) = "y" Then
            ' When f_ReturnValuesL(1, 1) is true, the shared cached list is merged instead of the
            ' freshly loaded one. Otherwise the fresh list is merged and, when v_cWareHouseOpt(14)
            ' is set, also copied into the shared cache for later loads.
            If Main.f_ReturnValuesL(1, 1) Then
                Me.InventoryDataSet.SubInvtList.Merge(v_DataSetCloneInvtList.Tables("SubInvtList"))
            Else
                Me.InventoryDataSet.SubInvtList.Merge(m_DataSetClone3.Tables("SubInvtList"))
                If v_cWareHouseOpt(14) Then
                    v_DataSetCloneInvtList.Tables("SubInvtList").Merge(m_DataSetClone3.Tables("SubInvtList"))
                End If
            End If
            m_DataSetClone3.Tables("SubInvtList").Clear()
            Dim myTbl As DataTable = Me.InventoryDataSet.SubInvtList
            ' After every list merge, the five SHIPPING0n item numbers are set inactive. The match
            ' is exact and case-sensitive after trimming, so SHIPPING06 or lower-case variants
            ' stay active.
            For Each Row As Object In myTbl.Rows
                If StrComp(Trim(Row.c_itemno), "SHIPPING01", CompareMethod.Binary) = 0 Then
                    Row.c_active = False
                End If
                If StrComp(Trim(Row.c_itemno), "SHIPPING02", CompareMethod.Binary) = 0 Then
                    Row.c_active = False
                End If
                If StrComp(Trim(Row.c_itemno), "SHIPPING03", CompareMethod.Binary) = 0 Then
                    Row.c_active = False
                End If
                If StrComp(Trim(Row.c_itemno), "SHIPPING04", CompareMethod.Binary) = 0 Then
                    Row.c_active = False
                End If
                If StrComp(Trim(Row.c_itemno), "SHIPPING05", CompareMethod.Binary) = 0 Then
                    Row.c_active = False
                End If
            Next
        End If
        If Mid(m_DataTablesUpd, 8, 1) = "y" Then
            ' Works like the inventory list: either the shared customer cache or the fresh copy is
            ' merged, and the fresh copy is cached only when v_cWareHouseOpt(14) is set.
            If Main.f_ReturnValuesL(2, 1) Then
                Me.CustomerDataSet.SubCustList.Merge(v_DataSetCloneCustList.Tables("SubCustList"))
            Else
                Me.CustomerDataSet.SubCustList.Merge(m_DataSetClone1.Tables("SubCustList"))
                If v_cWareHouseOpt(14) Then
                    v_DataSetCloneCustList.Tables("SubCustList").Merge(m_DataSetClone1.Tables("SubCustList"))
                End If
            End If
            m_DataSetClone1.Tables("SubCustList").Clear()
        End If
        p_ProGressBar(False, "Completed Process......", 0)
        ' Mode "C" returns the screen to order selection. Helpers are reset, Master is sorted by
        ' invoice and positioned on vp_KeyIDpointer, and Save All is turned off.
        If Mid(m_DataTablesUpd, 14, 1) = "C" Then
            'back from item add
            f_SetUpBackOrd("Empty")
            PostInvHistory("Empty")
            f_SetUpCalBalance("Empty", "CustNo", vp_GLprogCode)
            f_SetUpKits("Empty", "", "")
            f_SetInvtItemAryUpd("Empty", "na", "na", "na", "na", "na", "na", "na", "na")
            f_SetLostSalesAryUpd("Empty", "0")
            f_SetTrackOrdersAryUpd("Empty", "0")
            Me.MasterBindingSource.Sort = "c_invno ASC"
            Me.MasterBindingSource.Position = Me.MasterBindingSource.Find("c_invno", vp_KeyIDpointer)
            vp_AllowSaveAll = False
            Me.FormHeader.Text = "Make Order Selection"
        End If
        v_WorkProGressBar.Hide()
        ' After a list reload, inputs stay locked and only the first command is enabled.
        If Mid(m_DataTablesUpd, 14, 1) = "I" Then
            InputsOnOff(False)
            CmdsOnOff(True, False, False, False, False)
        End If
    End Sub
    ''' <summary>
    ''' These delegate signatures must match the handler methods exactly, because BeginInvoke binds
    ''' the object-array arguments to them by position.
    ''' </summary>
    Private Delegate Sub m_CancelHandler()
    Private Delegate Sub m_CompleteHandler(ByRef t_CloneName1 As DataSet, ByRef t_CloneName2 As DataSet, ByRef t_CloneName3 As DataSet, ByRef t_CloneName4 As DataSet)
    Private Delegate Sub m_ErrorHandler(ByRef t_TableName As String)
    Private Delegate Sub m_ProgressBarHandler(ByVal t_Title As String)

End Class
