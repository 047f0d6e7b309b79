Partial Public Class Inventory
    Inherits System.Windows.Forms.Form


#Region " Class Variables "

    ' // Status Variables

    ' // Data Set Variables

#End Region


#Region " Delegates "

    Private Delegate Sub m_CancelHandler()
    Private Delegate Sub m_CompleteHandler(ByRef t_CloneName1 As DataSet, ByRef t_CloneName2 As DataSet, ByRef t_CloneName3 As DataSet, ByRef t_CloneName4 As DataSet)
    Private Delegate Sub m_ErrorHandler(ByRef t_TableName As String)
    Private Delegate Sub m_ProgressBarHandler(ByVal t_Title As String)

#End Region


#Region " Thread Events "

    ''' <summary>
    ''' BeginInvoke queues m_CancelHandle on the form's UI thread and returns without waiting, so
    ''' the cancel never touches the controls from the raising thread.
    ''' </summary>
    Private Sub LoadDataThread1_LoadDataSetCancel() Handles LoadDataThread1.LoadDataSetCancel

        ' // Pass the cancel back to the form thread
        Me.BeginInvoke(New m_CancelHandler(AddressOf m_CancelHandle), New Object() {})

    End Sub

    ''' <summary>
    ''' Merges only the flagged tables but always empties Details, then restores filters, sort order
    ''' and the saved record. It changes bound grids and binding sources, which Windows Forms
    ''' requires on the UI thread. Passing cFirstRun as True skips the return to the saved record.
    ''' </summary>
    Private Sub TrdMergeTables(ByRef cFirstRun As Boolean)

        ' // Update the user
        Call Main.p_ProGressBar(False, "Finalizing Inventory Load...", 0)

        ' // Inventory Table
        If Mid(m_DataTablesUpd, 1, 1) = "y" Or
           Mid(m_DataTablesUpd, 5, 1) = "y" Or
           Mid(m_DataTablesUpd, 7, 1) = "y" Then

            ' // Merge the tables
            Me.InventoryDataSet.Inventory.Merge(m_DataSetClone1.Tables("Inventory"))

            ' // Clear the table for next use
            m_DataSetClone1.Tables("Inventory").Clear()

            ' // Refresh the InventoryDataGridView
            InventoryDataGridView.Refresh()

        End If

        ' // BomKit Table
        If Mid(m_DataTablesUpd, 2, 1) = "y" Then

            ' // Merge the tables
            Me.InventoryDataSet.BomKit.Merge(m_DataSetClone1.Tables("BomKit"))

            ' // Clear the table for next use
            m_DataSetClone1.Tables("BomKit").Clear()

            ' // Refresh the BomKitDataGridView
            BomKitDataGridView.Refresh()

        End If

        ' // Adjust table
        If Mid(m_DataTablesUpd, 3, 1) = "y" Or
           Mid(m_DataTablesUpd, 6, 1) = "y" Or
           Mid(m_DataTablesUpd, 8, 1) = "y" Then

            ' // Merge the tables
            Me.InventoryDataSet.Adjust.Merge(m_DataSetClone1.Tables("Adjust"))

            ' // Clear the table for next use
            m_DataSetClone1.Tables("Adjust").Clear()

            ' // Refresh the AdjustDataGridView
            AdjustDataGridView.Refresh()

        End If

        ' // Details Table
        Me.OrdersDataSet.Details.Clear()

        ' // Refresh the DetailsDataGridView
        DetailsDataGridView.Refresh()

        ' // Update the user
        Call Main.p_ProGressBar(False, "Completed Process......", 0)

        ' // Set variables to allow form manupulation
        vp_FillAloc = True
        ' Saving all records is turned off for the freshly loaded data, and the command and input
        ' states are reset for browsing.
        vp_AllowSaveAll = False
        CmdsOnOff(True, True, False, False)
        InputsOnOff(False)

        ' *****************************************************************************************************
        ' // Sort and Filter the Bom Kit
        ' *****************************************************************************************************

        ' // Apply the Sort and Filter for Bom Kit
        Dim cKitKey As String = "ZXZXZXZXCCZXxxz"
        ' The key literal holds no % or * wildcard, so LIKE matches c_itemkey exactly, and
        ' c_sortlock = True further limits the kit grid to locked rows with that key.
        Dim cFilter As String = "(c_itemkey LIKE '" & cKitKey & "' AND c_sortlock = True)"
        Me.BomKitBindingSource.Filter = cFilter

        ' // Set the default sort order for inventory table
        Me.InventoryBindingSource.Sort = "c_itemno ASC"

        ' // See if the RunType is from Stock
        If vp_RunType = "S" Then
            ' // Default the type filter
            Me.m_TypeIDFilter.Text = ""
        End If

        ' // Set the filter rules
        SetFilter()

        ' *****************************************************************************************************
        ' *****************************************************************************************************

        ' // Set the new item counter ID to empty
        f_SetNewItemKeyID("Empty")

        ' // Set journal entry - Exit the Edit or Add State
        Call Main.f_SetJournalEntry("E", vp_GLprogCode, "N", "N", "N", "N", "N", "N", "N")

        ' // Return the InventoryBindingSource to the last saved position
        If Not cFirstRun Then
            ' Find returns the index of the row whose c_keyid equals vp_KeyID, or -1 when the
            ' reloaded table has no such row.
            Me.InventoryBindingSource.Position = InventoryBindingSource.Find("c_keyid", vp_KeyID)
        End If

        ' // Reset add item flag
        vp_DidAddNewItems = False

        ' // Close the progress bar
        v_WorkProGressBar.Hide()

    End Sub

    ''' <summary>
    ''' Runs on its own flag, position 4, independently of the flags checked by TrdMergeTables, and
    ''' touches only the order detail tables.
    ''' </summary>
    Private Sub TrdMergeSubTables()

        ' // This sub routine will update the source tables with the
        ' // cloned tables with unsaved data from the data set with the current data

        ' // Update the user
        Call Main.p_ProGressBar(False, "Finalizing Sub Table Load...", 0)

        ' // Details
        If Mid(m_DataTablesUpd, 4, 1) = "y" Then

            ' // Clear the current tables within the source data set
            Me.OrdersDataSet.DetailKit.Clear()
            ' Both target tables are emptied first, so the merge replaces their rows instead of
            ' combining them with rows from the earlier load; DetailKit is cleared before Details.
            Me.OrdersDataSet.Details.Clear()

            ' // Merge the tables
            Me.OrdersDataSet.Details.Merge(m_DataSetClone2.Tables("Details"))

            ' // Clear the table for next use
            m_DataSetClone2.Tables("Details").Clear()

            ' // Merge the tables
            Me.OrdersDataSet.DetailKit.Merge(m_DataSetClone2.Tables("DetailKit"))

            ' // Clear the table for next use
            m_DataSetClone2.Tables("DetailKit").Clear()

        End If

        ' // Update the user
        Call Main.p_ProGressBar(False, "Completed Process......", 0)

        ' // Close the progress bar
        v_WorkProGressBar.Hide()

    End Sub

#End Region

End Class
