Partial Public Class PoOrderEntry
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Completion callback signature carrying four DataSets for the loader's finished event.
    ''' </summary>
    Private Delegate Sub m_CompleteHandler(ByRef t_CloneName1 As DataSet, ByRef t_CloneName2 As DataSet, _
            ByRef t_CloneName3 As DataSet, ByRef t_CloneName4 As DataSet)


    Private Delegate Sub m_CancelHandler()
    Private Delegate Sub m_ErrorHandler(ByRef t_TableName As String)
    Private Delegate Sub m_ProgressBarHandler(ByVal t_Title As String)

    ''' <summary>
    ''' Loader events arrive off the UI thread, so each handler posts its work to the form's thread
    ''' with BeginInvoke, which returns without waiting for the handler to run.
    ''' </summary>
    Private Sub LoadDataThread1_LoadDataSetError(ByRef t_TableName As String) Handles LoadDataThread1.LoadDataSetError
        Me.BeginInvoke(New m_ErrorHandler(AddressOf m_ErrorHandle), t_TableName)
        'Return unrecoverable error
    End Sub

    Private Sub LoadDataThread1_UpdProgressBar(ByVal t_Title As String) Handles LoadDataThread1.UpdProgressBar
        Me.BeginInvoke(New m_ProgressBarHandler(AddressOf m_ProgressBarHandle), t_Title)
    End Sub

    Private Sub LoadDataThread1_LoadDataSetCancel() Handles LoadDataThread1.LoadDataSetCancel
        'reset the button.
        Me.BeginInvoke(New m_CancelHandler(AddressOf m_CancelHandle))
    End Sub

    ''' <summary>
    ''' Runs on the UI thread after a full load. It merges each selected table (DataTable.Merge
    ''' matches rows by primary key, updating existing rows and adding new ones), then restores
    ''' sorting, filtering and selection, and returns the screen to its idle order-selection state.
    ''' </summary>
    Private Sub TrdMergeTables(ByRef cFirstRun As Boolean)
        Dim c_Title As String

        c_Title = "Finalizing Purchase Order Entry Load..."
        p_ProGressBar(False, c_Title, 0)

        'first manipulate the inventory dataset because changes are cascaded.
        If Mid(m_DataTablesUpd, 1, 1) = "y" Or Mid(m_DataTablesUpd, 5, 1) = "y" Then
            ' Checked before Vendor, Master and Details; each merge empties its source table in
            ' the clone right after.
            InventoryDataSet.Inventory.Merge(m_DataSetClone1.Tables("Inventory"))
            m_DataSetClone1.Tables("Inventory").Clear()
        End If
        'Note: Master and Vendor currently have few constraints
        If Mid(m_DataTablesUpd, 2, 1) = "y" Then
            InventoryDataSet.Vendor.Merge(m_DataSetClone1.Tables("Vendor"))
            m_DataSetClone1.Tables("Vendor").Clear()
        End If
        If Mid(m_DataTablesUpd, 3, 1) = "y" Or Mid(m_DataTablesUpd, 6, 1) = "y" Then
            InventoryDataSet.Master.Merge(m_DataSetClone1.Tables("Master"))
            m_DataSetClone1.Tables("Master").Clear()
            MasterDataGridView.Refresh() 'Refresh to sort records in the correct order
        End If
        If Mid(m_DataTablesUpd, 4, 1) = "y" Or Mid(m_DataTablesUpd, 7, 1) = "y" Then
            InventoryDataSet.Details.Merge(m_DataSetClone1.Tables("Details"))
            m_DataSetClone1.Tables("Details").Clear()
        End If

        InventoryDataSetClone.Clear()
        ' On the first run the item list is also sorted by c_itemno. On later runs only the order
        ' list is re-sorted, and the selection goes back to the saved order.
        If cFirstRun = True Then
            f_SetUpPrintUpd("Empty", False)

            '***Set Default Sorting to input order
            MasterBindingSource.Sort = "c_invno ASC"
            InventoryBindingSource.Sort = "c_itemno"
            SetFilter(False)
        Else
            f_SetUpPrintUpd("Empty", False)

            '***Set Default Sorting to input order
            MasterBindingSource.Sort = "c_invno ASC"
            ' The filter is applied before the lookup below, so Find searches the sorted, filtered
            ' list.
            SetFilter(False)

            'Reposition On Last Key ID Position
            MasterBindingSource.Position = MasterBindingSource.Find("c_invno", vp_KeyIDpointer)
        End If

        'Completed Load Function
        FormHeader.Text = "Make Order Selection"
        ' Clearing these two flags and calling the "Empty" setups below put the form back to
        ' having no order open; InputsOnOff(False) then locks the editing inputs.
        vp_AllowSaveAll = False
        vp_IsManualPrt = False
        SetActiveTabsOff()

        f_SetNewItemKeyID("Empty")
        f_SetUpDelete("Empty")
        f_SetUpBackOrd("Empty")
        PostInvHistory("Empty")

        InputsOnOff(False)
        CmdsOnOff(True, True, False, False)

        ' The progress display stays visible through every merge and reset step and is hidden only
        ' here at the end.
        v_WorkProGressBar.Hide()
    End Sub

    ''' <summary>
    ''' Same table merges as TrdMergeTables. Sorting, filtering, selection and form state are reset
    ''' only when position 14 of m_DataTablesUpd is "C"; otherwise only the merges happen and the
    ''' progress display is hidden.
    ''' </summary>
    Private Sub TrdMergeSubTables()
        Dim c_Title As String

        c_Title = "Finalizing Purchase Order Sub Table Load..."
        p_ProGressBar(False, c_Title, 0)

        'first manipulate the inventory dataset because changes are cascaded.
        If Mid(m_DataTablesUpd, 1, 1) = "y" Or Mid(m_DataTablesUpd, 5, 1) = "y" Then
            InventoryDataSet.Inventory.Merge(m_DataSetClone1.Tables("Inventory"))
            m_DataSetClone1.Tables("Inventory").Clear()
        End If
        'Note: Master and Vendor currently have few constraints
        If Mid(m_DataTablesUpd, 2, 1) = "y" Then
            InventoryDataSet.Vendor.Merge(m_DataSetClone1.Tables("Vendor"))
            m_DataSetClone1.Tables("Vendor").Clear()
        End If
        If Mid(m_DataTablesUpd, 3, 1) = "y" Or Mid(m_DataTablesUpd, 6, 1) = "y" Then
            InventoryDataSet.Master.Merge(m_DataSetClone1.Tables("Master"))
            m_DataSetClone1.Tables("Master").Clear()
            MasterDataGridView.Refresh() 'Refresh to sort records in the correct order
        End If
        If Mid(m_DataTablesUpd, 4, 1) = "y" Or Mid(m_DataTablesUpd, 7, 1) = "y" Then
            InventoryDataSet.Details.Merge(m_DataSetClone1.Tables("Details"))
            m_DataSetClone1.Tables("Details").Clear()
        End If
        'If Posting Completed then Reload Screen
        'Completed Load Function
        p_ProGressBar(False, "Completed Process......", 0)
        ' For example, a flag string of 13 characters or fewer has no position 14, so the reset
        ' block is skipped.
        If Mid(m_DataTablesUpd, 14, 1) = "C" Then
            'reset release form
            f_SetNewItemKeyID("Empty")
            f_SetUpDelete("Empty")
            f_SetUpBackOrd("Empty")
            'fill inventory data table
            PostInvHistory("Empty")
            'Reload Screen
            MasterBindingSource.Sort = "c_invno ASC"
            SetFilter(False)
            MasterBindingSource.Position = MasterBindingSource.Find("c_invno", vp_KeyIDpointer)
            vp_AllowSaveAll = False
            FormHeader.Text = "Make Order Selection"
            InventoryDataSetClone.Clear()
            ' Unlike the full load, this path also clears GeneralDataSet.apMaster.
            GeneralDataSet.apMaster.Clear()
        End If

        v_WorkProGressBar.Hide()
    End Sub

End Class
