Option Infer Off

Imports System
Imports System.Data
Imports System.Data.OleDb

Partial Public Class OrderEntry
    Inherits System.Windows.Forms.Form

#Region "TrdDelegate Classes"

    Private Delegate Sub m_CompleteHandler(ByRef t_CloneName1 As DataSet, _
                                           ByRef t_CloneName2 As DataSet, _
                                           ByRef t_CloneName3 As DataSet, _
                                           ByRef t_CloneName4 As DataSet)
    Private Delegate Sub m_ProgressBarHandler(t_Title As String)

    Private Delegate Sub m_CancelHandler()
    Private Delegate Sub m_ErrorHandler(ByRef t_TableName As String)

#End Region

#Region "Local Processings"

    ''' <summary>
    ''' Merges the flagged staging tables into the bound datasets, empties the order working tables,
    ''' sends "Empty" to each pending-update helper, then reapplies sort and filter and puts the
    ''' form back into order selection mode. cFirstRun picks between one-time setup and returning to
    ''' the order held in vp_KeyIDpointer. For example, flags "ynyynn" merge Billing, Master and
    ''' Details and skip the rest.
    ''' </summary>
    Private Sub TrdMergeTables(ByRef cFirstRun As Boolean)

        p_ProGressBar(False, "Finalizing Order Entry Load...", 0)
        If Mid(m_DataTablesUpd, 1, 1) = "y" Then
            ' DataTable.Merge updates rows whose primary key already exists and appends the
            ' others. The staging table is then cleared so a later merge starts empty and does not
            ' apply the same rows again.
            CustomerDataSet.Billing.Merge(m_DataSetClone1.Tables("Billing"))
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

        ' These tables are never staged, so they are simply emptied and hold no rows from the
        ' previously selected order.
        OrdersDataSet.Invoice.Clear()
        OrdersDataSet.Payment.Clear()
        OrdersDataSet.Distribution.Clear()
        OrdersDataSet.DetailKit.Clear()
        CustomerDataSet.History.Clear()

        ' The same "Empty" reset sequence is repeated in TrdMergeSubTables, so any change here
        ' must be made there too.
        f_SetNewItemKeyID("Empty")
        f_SetUpDelete("Empty")
        f_SetUpBackOrd("Empty")
        Dim vl_Val As String = "Empty"
        PostInvHistory(vl_Val)
        f_SetUpCalBalance("Empty", "CustNo", vp_GLprogCode)
        f_SetUpKits("Empty", "", "")
        f_SetInvtItemAryUpd("Empty", "na", "na", "na", "na", "na", "na", "na", "na")
        f_SetLostSalesAryUpd("Empty", "0")
        f_SetTrackOrdersAryUpd("Empty", "0")

        ' Only the first run loads the shipping add-on and lock terms, selects the first filter
        ' type and sorts inventory by c_itemno. Later runs keep those settings.
        If cFirstRun = True Then
            LoadShippingAddOn()
            m_FilterType.SelectedIndex = 0
            f_SetUpPrintUpd("Empty", False)
            vp_IsManualPrt = False
            LoadLockTerms()
            MasterBindingSource.Sort = "c_invno ASC"
            InventoryBindingSource.Sort = "c_itemno"
            SetFilter(False)
        Else
            f_SetUpPrintUpd("Empty", False)
            vp_IsManualPrt = False
            MasterBindingSource.Sort = "c_invno ASC"
            SetFilter(False)
            ' Find is run after the sort and filter are applied, so the returned index refers to
            ' the view the grid shows. Find returns -1 when no row matches vp_KeyIDpointer.
            MasterBindingSource.Position = MasterBindingSource.Find("c_invno", vp_KeyIDpointer)
        End If
        MasterDataGridView.Refresh()
        p_ProGressBar(False, "Completed Process......", 0)

        ' The screen is left with saving disabled, inputs off and the header back on order
        ' selection.
        vp_AllowSaveAll = False
        FormHeader.Text = "Make Order Selection"
        InputsOnOff(False)
        CmdsOnOff(True, True, False, False)
        v_WorkProGressBar.Hide()

    End Sub

    ''' <summary>
    ''' Merges flagged sub tables during a session and refreshes the grid of each table it merged
    ''' (BomKit has no grid). Unlike TrdMergeTables, it never clears Invoice, Payment, Distribution,
    ''' DetailKit or History and never toggles inputs or commands.
    ''' </summary>
    Private Sub TrdMergeSubTables()

        p_ProGressBar(False, "Finalizing Sub Table Load...", 0)
        If Mid(m_DataTablesUpd, 1, 1) = "y" Then
            CustomerDataSet.Billing.Merge(m_DataSetClone1.Tables("Billing"))
            m_DataSetClone1.Tables("Billing").Clear()
            BillingDataGridView.Refresh()
        End If
        If Mid(m_DataTablesUpd, 2, 1) = "y" Then
            CustomerDataSet.ShipTo.Merge(m_DataSetClone1.Tables("ShipTo"))
            m_DataSetClone1.Tables("ShipTo").Clear()
            ShipToDataGridView.Refresh()
        End If
        If Mid(m_DataTablesUpd, 3, 1) = "y" Then
            OrdersDataSet.Master.Merge(m_DataSetClone2.Tables("Master"))
            m_DataSetClone2.Tables("Master").Clear()
            MasterDataGridView.Refresh()
        End If
        If Mid(m_DataTablesUpd, 4, 1) = "y" Then
            OrdersDataSet.Details.Merge(m_DataSetClone2.Tables("Details"))
            m_DataSetClone2.Tables("Details").Clear()
            DetailsDataGridView.Refresh()
        End If
        If Mid(m_DataTablesUpd, 5, 1) = "y" Then
            InventoryDataSet.Inventory.Merge(m_DataSetClone3.Tables("Inventory"))
            m_DataSetClone3.Tables("Inventory").Clear()
            InventoryDataGridView.Refresh()
        End If
        If Mid(m_DataTablesUpd, 6, 1) = "y" Then
            InventoryDataSet.BomKit.Merge(m_DataSetClone3.Tables("BomKit"))
            m_DataSetClone3.Tables("BomKit").Clear()
        End If
        p_ProGressBar(False, "Completed Process......", 0)

        ' The comparison is case-sensitive under the default binary compare, so "c" at position 14
        ' skips this reset, leaving pending-update state and the current order position unchanged.
        If Mid(m_DataTablesUpd, 14, 1) = "C" Then
            f_SetNewItemKeyID("Empty")
            f_SetUpDelete("Empty")
            f_SetUpBackOrd("Empty")
            Dim vl_Val As String = "Empty"
            PostInvHistory(vl_Val)
            f_SetUpCalBalance("Empty", "CustNo", vp_GLprogCode)
            f_SetUpKits("Empty", "", "")
            f_SetInvtItemAryUpd("Empty", "na", "na", "na", "na", "na", "na", "na", "na")
            f_SetLostSalesAryUpd("Empty", "0")
            f_SetTrackOrdersAryUpd("Empty", "0")
            MasterBindingSource.Sort = "c_invno ASC"
            SetFilter(False)
            MasterBindingSource.Position = MasterBindingSource.Find("c_invno", vp_KeyIDpointer)
            vp_AllowSaveAll = False
            FormHeader.Text = "Make Order Selection"
        End If
        ' The progress bar is hidden whether or not the reset block ran.
        v_WorkProGressBar.Hide()

    End Sub

#End Region

End Class
