Imports System.Drawing.Printing

Partial Public Class ShipOrders
    Inherits System.Windows.Forms.Form

#Region "Partial Class Level Variables"
#End Region

#Region "Private Shared Variables"
#End Region

#Region "Timer Routines"
    ''' <summary>
    ''' Soft delete. After a Yes from p_GetYesNo, the row is not removed. Its discid6 and statcode
    ''' are set to "D", and the Details filter (c_statcode NOT LIKE 'D') then hides it from the
    ''' grid.
    ''' </summary>
    Private Sub CmdDeleteItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdDeleteItem.Click
        Dim pDeleteItemApprove As Boolean = True
        v_Msg = "This will Remove this line item from order... Are you sure? Delete this line item"
        v_MsgIcon = 2
        p_GetYesNo()
        If v_ans = "No" Then
            pDeleteItemApprove = False
        End If

        If pDeleteItemApprove Then
            Try
                f_SetNewItemKeyID("AddCode")
                ' Only the three kit-type lines also have their kit components handled through
                ' f_SetUpKits.
                If Trim(DetailC_typeTextBox.Text) = "Custom Kit" Or Trim(DetailC_typeTextBox.Text) = "Finish-BOM" _
                        Or Trim(DetailC_typeTextBox.Text) = "Custom Frame" Then
                    f_SetUpKits("AddCode", DetailC_invnoTextBox.Text, DetailC_itemnoTextBox.Text)
                End If
                DetailC_discid6TextBox.Text = "D"
                f_SetLostSalesAryUpd("AddCode", "2")
                DetailC_statcodeTextBox.Text = "D"
                ' EndEdit commits the text box edits to the bound Details row. Without it, the "D"
                ' status would not reach the DataTable, and the filter would keep showing the row.
                Me.DetailsBindingSource.EndEdit()
                ' Tells the form that order totals must be recalculated to drop the deleted line.
                vp_UpdTotals = True
            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.OkOnly Or MsgBoxStyle.Critical)
            End Try
        End If
        ' Runs whether or not the delete went ahead or failed, so the grid always reflects the
        ' current filter.
        Me.DetailsDataGridView.Refresh()
        Me.DetailsDataGridView.Focus()
    End Sub

    Private Sub CmdAddItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdAddItem.Click
        Dim pAddItem As Boolean = False

        ' Opens the new-item panel with Apply and Set Item disabled until an item is picked. Only
        ' Cancel is live at first, and the warehouse box starts checked.
        Call CmdsForPanel(pAddItem)

        m_WarehouseCheckBox.CheckState = Windows.Forms.CheckState.Checked
        m_GetNewItemPanel.Visible = True
        m_GetNewItemPanel.Enabled = True
        m_WarehouseCheckBox.Enabled = True
        m_GetNewItemPanelCmdApply.Enabled = False
        m_GetNewItemPanelCmdSetItem.Enabled = False
        m_GetNewItemPanelCmdCancel.Enabled = True

        ' For this one license ID, the item-number search option is preselected.
        If v_ClientLicenseID = "001248" Then
            m_ItemNoRadio.Checked = True
        End If
        m_TypeIDFilter.Text = ""
        m_TypeIDFilter.Focus()
    End Sub

    ''' <summary>
    ''' Starts a full reload of the current order. It clears Master, Details and LostSales so the
    ''' merge replaces them rather than combining with stale rows. It then asks LoadDataThread1 to
    ''' fetch Master and Details, and the results return later through LoadDataSetComplete.
    ''' </summary>
    Private Sub TrdLoadTables()
        ' THIS IS LOADER CALLED ON A NEW THREAD BY THE LOAD DATA THREAD CLASS 

        Call CmdsOnOff(False, False, False, False, False)
        Me.OrdersDataSet.Master.Clear()
        Me.OrdersDataSet.Details.Clear()
        Me.OrdersDataSet.LostSales.Clear()

        ' Passes the order number, prefixed with "S", as value 12 before the loader starts.
        Call p_PassValuesC(12, "S" + m_GetNextPanelOrdNo.Text)
        ' Marks Master and Details for merging and sets kind "L". Character 13 is kept so
        ' first-run detection survives reloads.
        m_DataTablesUpd = "12yy56789012" & Mid(m_DataTablesUpd, 13, 1) & "L"
        Call p_ProGressBar(True, "Loading Order Entry Data...", 4)
        LoadDataThread1.WhatThread("OrderEntry", "na", "na", "Master", "Details", "na", "na", "na", "na", "na", "na", "na", "Load")

    End Sub

    ''' <summary>
    ''' Partial reloads chosen by cFileID. "S" reloads BomKit, "C" reloads a different customer's
    ''' orders and clears every order-related table, and "I" reloads Inventory and SubInvtList. The
    ''' comparisons are exact after Trim, so at most one branch runs.
    ''' </summary>
    Private Sub TrdLoadSubTables(ByVal cKeyID As String, ByVal cFileID As String)
        ' THIS IS LOADER CALLED ON A NEW THREAD BY THE LOAD DATA THREAD CLASS 

        Call p_PassValuesC(11, cKeyID)     ' USED TO CONTROL ARYCUSTOMER LOAD
        Call p_PassValuesC(12, "1")

        If Trim(cFileID) = "S" Then

            Me.InventoryDataSet.BomKit.Clear()

            m_DataTablesUpd = "12345y789012" & Mid(m_DataTablesUpd, 13, 1) & "S"

            Call p_ProGressBar(True, "Reloading Order Entry Data...", 3)
            LoadDataThread1.WhatThread("OrderEntry", "na", "na", "na", "na", "na", "BomKit", "na", "na", "na", "na", "na", "Load")
        End If

        If Trim(cFileID) = "C" Then

            Me.OrdersDataSet.Invoice.Clear()
            Me.OrdersDataSet.Payment.Clear()
            Me.OrdersDataSet.Distribution.Clear()
            Me.OrdersDataSet.DetailKit.Clear()
            Me.CustomerDataSet.History.Clear()

            Me.OrdersDataSet.Master.Clear()
            Me.OrdersDataSet.Details.Clear()
            Me.OrdersDataSet.LostSales.Clear()

            ' Same table flags as a full load, but kind "C" sends the result to TrdMergeSubTables
            ' instead of TrdMergeTables.
            m_DataTablesUpd = "12yy56789012" & Mid(m_DataTablesUpd, 13, 1) & "C"

            Call p_ProGressBar(True, "Reloading Order Entry Data...", 4)
            LoadDataThread1.WhatThread("OrderEntry", "na", "na", "Master", "Details", "na", "na", "na", "na", "na", "na", "na", "Load")
        End If

        If Trim(cFileID) = "I" Then

            ' Inputs and commands stay off while inventory loads. TrdMergeSubTables turns the
            ' first command back on for kind "I".
            Call InputsOnOff(False)
            Call CmdsOnOff(False, False, False, False, False)

            Me.InventoryDataSet.SubInvtList.Clear()    ' USED AS CONTROLLER

            Call p_PassValuesL(1, False)
            Call p_PassValuesL(2, False)
            ' Value L1 becomes True only when warehouse option 14 is on and the cached
            ' v_DataSetCloneInvtList already holds at least one SubInvtList row. The loop exits
            ' after the first row.
            If v_cWareHouseOpt(14) Then
                Dim tSubInvtList As DataTable

                tSubInvtList = v_DataSetCloneInvtList.Tables("SubInvtList")
                For Each aRowSubInvtList In tSubInvtList.Rows
                    Call p_PassValuesL(1, True)
                    Exit For
                Next
            End If
            Call p_PassValuesC(12, "2")

            ' Flags position 5 (Inventory) and position 7 (SubInvtList) for merging.
            m_DataTablesUpd = "1234y6y89012" & Mid(m_DataTablesUpd, 13, 1) & "I"

            Call p_ProGressBar(True, "Loading Order Entry Data...", 4)
            LoadDataThread1.WhatThread("OrderEntry", "na", "na", "na", "na", "Inventory", "na", "SubInvtList", "na", "na", "na", "na", "Load")
        End If

    End Sub


    ''' <summary>
    ''' These signatures mirror the loader's events so the handlers can be queued onto the form's
    ''' thread with BeginInvoke.
    ''' </summary>
    Private Delegate Sub m_CompleteHandler(ByRef t_CloneName1 As DataSet, ByRef t_CloneName2 As DataSet, ByRef t_CloneName3 As DataSet, ByRef t_CloneName4 As DataSet)
    Private Delegate Sub m_ErrorHandler(ByRef t_TableName As String)
    Private Delegate Sub m_ProgressBarHandler(ByVal t_Title As String)
    Private Delegate Sub m_CancelHandler()

    ''' <summary>
    ''' Runs on the UI thread. It keeps the clones, then routes by character 14 of m_DataTablesUpd:
    ''' "L" goes to TrdMergeTables, and "S", "C" or "I" go to TrdMergeSubTables. The thread-running
    ''' flag is cleared only after the merge finishes.
    ''' </summary>
    Private Sub m_CompleteHandle(ByRef t_CloneName1 As DataSet, ByRef t_CloneName2 As DataSet, ByRef t_CloneName3 As DataSet, ByRef t_CloneName4 As DataSet)
        m_DataSetClone1 = t_CloneName1
        m_DataSetClone2 = t_CloneName2
        m_DataSetClone3 = t_CloneName3

        If Mid(m_DataTablesUpd, 14, 1) = "L" Then ' "L" = ENTIRE LOAD

            ' The first-run flag is "T" in character 13.
            If Mid(m_DataTablesUpd, 13, 1) = "T" Then  ' FIRST RUN OF PROGRAM
                Call TrdMergeTables(True)
            Else
                Call TrdMergeTables(False)
            End If

        End If

        If f_IsThisCharPresent("SCI", Mid(m_DataTablesUpd, 14, 1)) Then

            Call TrdMergeSubTables()

        End If
        v_cThreadRunning(1) = False
    End Sub

    ''' <summary>
    ''' A load failure stops the timer, clears the running flag, hides the progress bar, reports the
    ''' table name and closes the form. Cancellation below follows the same path.
    ''' </summary>
    Private Sub m_ErrorHandle(ByRef t_TableName As String)
        vp_TimerOnOff = False
        Timer1.Enabled = False
        v_cThreadRunning(1) = False
        v_WorkProGressBar.Hide()
        v_Msg = "Error trying to load table - " & Trim(t_TableName) & vbCrLf & "This program will be closed..."
        v_MsgIcon = 1
        p_GetOkOnly()
        Me.Close()

    End Sub

    Private Sub m_ProgressBarHandle(ByVal t_Title As String)
        ' THIS IS CALLED FROM THE SUBROUTINE THAT IS RAISED AS AN EVENT BY A CLAS
        Call p_ProGressBar(False, t_Title, 0)
    End Sub

    Private Sub m_CancelHandle()
        vp_TimerOnOff = False
        Timer1.Enabled = False
        v_cThreadRunning(1) = False
        v_WorkProGressBar.Hide()
        v_Msg = "This operation has been cancelled..." & vbCrLf & "This program will be closed..."
        v_MsgIcon = 1
        p_GetOkOnly()
        Me.Close()

    End Sub

#End Region


#Region "Event Receivers for LoadDataSet"

    Private Sub LoadDataThread1_LoadDataSetComplete(ByRef t_CloneName1 As DataSet, ByRef t_CloneName2 As DataSet, ByRef t_CloneName3 As DataSet, ByRef t_CloneName4 As DataSet) _
                    Handles LoadDataThread1.LoadDataSetComplete
        ' The event is raised on the loader's thread. BeginInvoke queues the handler on the form's
        ' thread without blocking the loader, so bound controls and DataSets are only touched on
        ' the UI thread. The arguments travel in an object array, so ByRef changes are not passed
        ' back.
        Me.BeginInvoke(New m_CompleteHandler(AddressOf m_CompleteHandle), New Object() {t_CloneName1, t_CloneName2, t_CloneName3, t_CloneName4})
    End Sub

    Private Sub LoadDataThread1_LoadDataSetError(ByRef t_TableName As String) _
                  Handles LoadDataThread1.LoadDataSetError
        Me.BeginInvoke(New m_ErrorHandler(AddressOf m_ErrorHandle), New Object() {t_TableName})
    End Sub

    Private Sub LoadDataThread1_UpdProgressBar(ByVal t_Title As String) _
                    Handles LoadDataThread1.UpdProgressBar
        Me.BeginInvoke(New m_ProgressBarHandler(AddressOf m_ProgressBarHandle), New Object() {t_Title})
    End Sub

    Private Sub LoadDataThread1_LoadDataSetCancel() _
                    Handles LoadDataThread1.LoadDataSetCancel
        Me.BeginInvoke(New m_CancelHandler(AddressOf m_CancelHandle), New Object() {})
    End Sub

#End Region

#Region "End Of Loaders Datatable Merge and other Routines"

    ' THIS SUBROUTINE IS CALLED FROM THE ADDRESRESS OF DELEGATE M_CompleteHandler. THE CALL IS FROM
    '      A THREAD THAT RAISED THE EVENT "LoadDataSetComplete" AS ADDRESSED IN CLASS LoadDataThread


    Private Sub TrdMergeTables(ByRef cFirstRun As Boolean)

        Dim pInvoice, pDetails As String

        Call p_ProGressBar(False, "Finalizing Order Entry Load...", 0)

        ' Each flagged clone table is merged into the form's DataSet and then cleared.
        If Mid(m_DataTablesUpd, 1, 1) = "y" Then Me.CustomerDataSet.Billing.Merge(m_DataSetClone1.Tables("Billing")) : m_DataSetClone1.Tables("Billing").Clear()

        If Mid(m_DataTablesUpd, 2, 1) = "y" Then Me.CustomerDataSet.ShipTo.Merge(m_DataSetClone1.Tables("ShipTo")) : m_DataSetClone1.Tables("ShipTo").Clear()

        If Mid(m_DataTablesUpd, 3, 1) = "y" Then Me.OrdersDataSet.Master.Merge(m_DataSetClone2.Tables("Master")) : m_DataSetClone2.Tables("Master").Clear()

        If Mid(m_DataTablesUpd, 4, 1) = "y" Then Me.OrdersDataSet.Details.Merge(m_DataSetClone2.Tables("Details")) : m_DataSetClone2.Tables("Details").Clear()

        If Mid(m_DataTablesUpd, 5, 1) = "y" Then Me.InventoryDataSet.Inventory.Merge(m_DataSetClone3.Tables("Inventory")) : m_DataSetClone3.Tables("Inventory").Clear()

        If Mid(m_DataTablesUpd, 6, 1) = "y" Then Me.InventoryDataSet.BomKit.Merge(m_DataSetClone3.Tables("BomKit")) : m_DataSetClone3.Tables("BomKit").Clear()

        vp_InputHasChgCell = False

        ' Invoice, payment, distribution, kit and history tables are emptied on every full load.
        ' The "Empty" calls below reset their matching working arrays.
        Me.OrdersDataSet.Invoice.Clear()
        Me.OrdersDataSet.Payment.Clear()
        Me.OrdersDataSet.Distribution.Clear()
        Me.OrdersDataSet.DetailKit.Clear()
        Me.CustomerDataSet.History.Clear()

        Call f_SetNewItemKeyID("Empty")
        Call f_SetUpDelete("Empty")
        Call f_SetUpBackOrd("Empty")
        Call PostInvHistory("Empty")
        Call f_SetUpCalBalance("Empty", "CustNo", vp_GLprogCode)
        Call f_SetUpKits("Empty", "", "")
        Call f_SetInvtItemAryUpd("Empty", "na", "na", "na", "na", "na", "na", "na", "na")
        Call f_SetLostSalesAryUpd("Empty", "0")
        Call f_SetTrackOrdersAryUpd("Empty", "0")
        Call f_SetUpPrintUpd("Empty", False)

        ' Moves Master to the requested order. The text box comparison that follows confirms the
        ' bound record really is that order before customer data and details are loaded.
        Me.MasterBindingSource.Position = Me.MasterBindingSource.Find("c_invno", Me.m_GetNextPanelOrdNo.Text)

        vp_KeyIDCount = 0
        pInvoice = Trim(m_GetNextPanelOrdNo.Text)
        If Trim(m_GetNextPanelOrdNo.Text) = Trim(C_invnoTextBox.Text) Then

            Me.BillingTableAdapter.FillByCustNo(Me.CustomerDataSet.Billing, C_custnoTextBox.Text)
            Me.ShipToTableAdapter.FillByShipNo(Me.CustomerDataSet.ShipTo, C_shipnoTextBox.Text)

            ' Single quotes in the invoice are doubled so the filter expression stays valid.
            ' Deleted lines are excluded.
            pDetails = "(c_invno LIKE '" & Replace(pInvoice, "'", "''") & "' AND c_statcode NOT LIKE 'D')"
            Me.DetailsBindingSource.Filter = pDetails
            ' The details are sorted by key first, so MoveLast lands on the highest key. They are
            ' re-sorted by c_sortkey afterwards for display.
            Me.DetailsBindingSource.Sort = "c_keyid"
            Me.DetailsBindingSource.MoveFirst()
            ' The row count is captured once. The loop then steps the bound text boxes through
            ' each row with MoveNext.
            Dim pRowCount As Integer = DetailsBindingSource.Count
            If f_IsThisCharPresent("WB", C_typeorderTextBox.Text) Then  ' allow entry of an 'off the shelf' (backorder) item - ADD 
                For ctr = 0 To (pRowCount - 1)
                    If Trim(DetailC_invnoTextBox.Text) = Trim(m_GetNextPanelOrdNo.Text) Then  ' this tests to see if LOAD from backorder for this order
                        ' ADDING A NEW ITEM FOR WAREHOUSE ORDER..SO ONLY UPD LOSTSALES IF REC ALREADY EXISTS ...LOAD FROM BACKLOG
                        Call f_SetLostSalesAryUpd("AddCode", "1")
                    End If
                    DetailsBindingSource.MoveNext()
                Next ctr
            End If
            DetailsBindingSource.MoveLast()
            If Trim(DetailC_invnoTextBox.Text) = Trim(m_GetNextPanelOrdNo.Text) Then
                Dim pKeyIDCount As Int16
                ' For example, if characters 9 to 12 of the key are "0012", the count becomes 12.
                ' When TryParse fails, it yields 0.
                Int16.TryParse(Mid(DetailC_keyidTextBox.Text, 9, 4), pKeyIDCount)
                vp_KeyIDCount = pKeyIDCount
            End If

            DetailsBindingSource.Sort = "c_sortkey"
            Me.DetailsBindingSource.MoveFirst()
        End If

        vp_OpenCreditBalance = 0.0
        ' Loads the customer's open payments, then totals c_openbal for matching rows. For
        ' example, rows of 25.00 and 10.50 give 35.50. A value that does not parse adds 0.
        Me.PaymentTableAdapter.FillByCustNoOpen(Me.OrdersDataSet.Payment, C_custnoTextBox.Text, CDec("0.00"))
        Dim TablePayment As DataTable = Me.OrdersDataSet.Payment
        Dim pPayments As Decimal = 0
        For Each PaymentsTableRow In TablePayment.Rows
            If PaymentsTableRow.c_custno = C_custnoTextBox.Text Then
                Decimal.TryParse(PaymentsTableRow.c_openbal, pPayments)
                vp_OpenCreditBalance = vp_OpenCreditBalance + pPayments
            End If
        Next PaymentsTableRow

        Call p_ProGressBar(False, "Completed Process......", 0)
        v_WorkProGressBar.Hide()
        ' The form is enabled for editing only after the merge and balance are complete.
        Call SetEditUp()
    End Sub

   ''' <summary>
   ''' Merges partial reloads using the same flag positions as TrdMergeTables, plus SubInvtList at
   ''' position 7. It then applies the follow-up for the load kind in character 14.
   ''' </summary>
   Private Sub TrdMergeSubTables()
        Call p_ProGressBar(False, "Finalizing Sub Table Load...", 0)

        If Mid(m_DataTablesUpd, 1, 1) = "y" Then Me.CustomerDataSet.Billing.Merge(m_DataSetClone1.Tables("Billing")) : m_DataSetClone1.Tables("Billing").Clear()

        If Mid(m_DataTablesUpd, 2, 1) = "y" Then Me.CustomerDataSet.ShipTo.Merge(m_DataSetClone1.Tables("ShipTo")) : m_DataSetClone1.Tables("ShipTo").Clear()

        If Mid(m_DataTablesUpd, 3, 1) = "y" Then Me.OrdersDataSet.Master.Merge(m_DataSetClone2.Tables("Master")) : m_DataSetClone2.Tables("Master").Clear()

        If Mid(m_DataTablesUpd, 4, 1) = "y" Then Me.OrdersDataSet.Details.Merge(m_DataSetClone2.Tables("Details")) : m_DataSetClone2.Tables("Details").Clear() : DetailsDataGridView.Refresh()

        If Mid(m_DataTablesUpd, 5, 1) = "y" Then Me.InventoryDataSet.Inventory.Merge(m_DataSetClone3.Tables("Inventory")) : m_DataSetClone3.Tables("Inventory").Clear()

        If Mid(m_DataTablesUpd, 6, 1) = "y" Then Me.InventoryDataSet.BomKit.Merge(m_DataSetClone3.Tables("BomKit")) : m_DataSetClone3.Tables("BomKit").Clear()

        If Mid(m_DataTablesUpd, 7, 1) = "y" Then
            ' When value L1 was set, the cached inventory list is merged instead of the newly
            ' loaded one. Otherwise, the new list is merged and, under warehouse option 14, also
            ' stored into the cache.
            If f_ReturnValuesL(1, 1) Then
                Me.InventoryDataSet.SubInvtList.Merge(v_DataSetCloneInvtList.Tables("SubInvtList"))
            Else
                Me.InventoryDataSet.SubInvtList.Merge(m_DataSetClone3.Tables("SubInvtList"))
                If v_cWareHouseOpt(14) Then
                    v_DataSetCloneInvtList.Tables("SubInvtList").Merge(m_DataSetClone3.Tables("SubInvtList"))
                End If
            End If

            m_DataSetClone3.Tables("SubInvtList").Clear()
            Dim pSubTable As DataTable
            pSubTable = Me.InventoryDataSet.SubInvtList
            ' Rows whose item number is one of the five SHIPPING codes are marked inactive.
            For Each pRow In pSubTable.Rows
                If Trim(pRow.c_itemno) = "SHIPPING01" Then pRow.c_active = False
                If Trim(pRow.c_itemno) = "SHIPPING02" Then pRow.c_active = False
                If Trim(pRow.c_itemno) = "SHIPPING03" Then pRow.c_active = False
                If Trim(pRow.c_itemno) = "SHIPPING04" Then pRow.c_active = False
                If Trim(pRow.c_itemno) = "SHIPPING05" Then pRow.c_active = False
            Next
        End If

        Call p_ProGressBar(False, "Completed Process......", 0)
        ' After a customer change, the working arrays are reset and Master is resorted and moved
        ' to vp_KeyIDpointer. Save-all is disabled until an order is chosen.
        If Mid(m_DataTablesUpd, 14, 1) = "C" Then
            Call f_SetUpBackOrd("Empty")
            Call PostInvHistory("Empty")
            Call f_SetUpCalBalance("Empty", "CustNo", vp_GLprogCode)
            Call f_SetUpKits("Empty", "", "")
            Call f_SetInvtItemAryUpd("Empty", "na", "na", "na", "na", "na", "na", "na", "na")
            Call f_SetLostSalesAryUpd("Empty", "0")
            Call f_SetTrackOrdersAryUpd("Empty", "0")
            Me.MasterBindingSource.Sort = "c_invno ASC"
            Me.MasterBindingSource.Position = Me.MasterBindingSource.Find("c_invno", vp_KeyIDpointer)
            vp_AllowSaveAll = False
            FormHeader.Text = "Make Order Selection"
        End If
        v_WorkProGressBar.Hide()

        ' ALTERING OPTIONS WITHIN FORM AFTER LOADING A DIFFERENT CUSTOMER

        If Mid(m_DataTablesUpd, 14, 1) = "I" Then
            Call InputsOnOff(False)
            Call CmdsOnOff(True, False, False, False, False)
        End If

    End Sub


#End Region

End Class
