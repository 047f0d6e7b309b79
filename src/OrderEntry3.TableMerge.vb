Imports System.Windows.Forms
Imports System.Drawing

Partial Public Class OrderEntry3
    Inherits System.Windows.Forms.Form

    'Variables--------------------------------------------------------------------------------------
    '-----------------------------------------------------------------------------------------------

#Region "Trd Load Tables Methods"


    'This Method will merge the tables that were downloaded----------------------------------------
    Private Sub TrdMergeTables(ByRef cFirstRun As Boolean)

        ' The finalizing message stays up through the merges and resets. The completed message is
        ' shown only after the grid refresh.
        Main.p_ProGressBar(False, "Finalizing Order Entry Load...", 0)

        If Mid(m_DataTablesUpd, 1, 1) = "y" Then
            ' DataTable.Merge updates rows whose primary key matches an existing row and adds the
            ' rest, so reloading the same order replaces it rather than duplicating it.
            CustomerDataSet.Billing.Merge(m_DataSetClone1.Tables("Billing"))
            ' Emptying the staged table after the merge leaves it ready for the next download.
            ' Otherwise a later merge would apply these rows again.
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

        If Mid(m_DataTablesUpd, 7, 1) = "y" Then
            ' SubInvtList is the only table that gets extra processing after its merge.
            InventoryDataSet.SubInvtList.Merge(m_DataSetClone3.Tables("SubInvtList"))
            m_DataSetClone3.Tables("SubInvtList").Clear()
            With InventoryDataSet.SubInvtList
                ' The loop variable is Object, so c_itemno and c_active are resolved at run time
                ' by late binding. Every row is scanned, including rows merged by earlier calls.
                For Each InvtItm As Object In .Rows
                    ' Trim lets padded item numbers still match. The five SHIPPING codes get
                    ' c_active set to False each time this table is merged.
                    If Trim(InvtItm.c_itemno) = "SHIPPING01" Then
                        InvtItm.c_active = False
                    End If
                    If Trim(InvtItm.c_itemno) = "SHIPPING02" Then
                        InvtItm.c_active = False
                    End If
                    If Trim(InvtItm.c_itemno) = "SHIPPING03" Then
                        InvtItm.c_active = False
                    End If
                    If Trim(InvtItm.c_itemno) = "SHIPPING04" Then
                        InvtItm.c_active = False
                    End If
                    If Trim(InvtItm.c_itemno) = "SHIPPING05" Then
                        InvtItm.c_active = False
                    End If
                Next
            End With
        End If

        'Clear Others
        OrdersDataSet.Invoice.Clear()
        ' These tables are cleared on every call, whatever the flags say, unlike the merged tables
        ' above.
        OrdersDataSet.Payment.Clear()
        OrdersDataSet.Distribution.Clear()
        OrdersDataSet.DetailKit.Clear()
        CustomerDataSet.History.Clear()

        'Setup Order Entry Arrays----------------------------------------------------------------------
        f_SetNewItemKeyID("Empty")
        ' These calls run on every merge, before the first-run branch, each with "Empty" as its
        ' first argument and placeholder values such as "na" and "0".
        f_SetUpDelete("Empty")
        f_SetUpBackOrd("Empty")
        PostInvHistory("Empty")
        Main.f_SetUpCalBalance("Empty", "CustNo", vp_GLprogCode)
        f_SetUpKits("Empty", "", "")
        f_SetInvtItemAryUpd("Empty", "na", "na", "na", "na", "na", "na", "na", "na")
        f_SetLostSalesAryUpd("Empty", "0")
        f_SetTrackOrdersAryUpd("Empty", "0")

        ' cFirstRun is passed ByRef but only read here. The first run loads the shipping add-ons,
        ' checkbox, filter choice and lock terms, and sets the SubInvtList sort. Later runs skip
        ' that one-time setup and reselect the previous order instead.
        If cFirstRun = True Then

            'Setup ShippingAddOn Array---------------------------------------------------------------------
            LoadShippingAddOn()

            'Load Checkbox----------------------------------------------------------------------------------
            m_SeeOnlyMyWarehouse.CheckState = CheckState.Unchecked

            'Setup Filter Combobox--------------------------------------------------------------------------
            m_FilterType.SelectedIndex = 0

            'Setup the Print Common Array-------------------------------------------------------------------
            f_SetUpPrintUpd("Empty", False)
            vp_IsManualPrt = False
            LoadLockTerms()

            'Set Sort Value--------------------------------------------------------------------------------
            MasterBindingSource.Sort = "c_invno ASC"
            ' Set only on the first run, because the BindingSource keeps its Sort value across
            ' later merges.
            SubInvtListBindingSource.Sort = "c_itemno"

            'Set the Filter Value--------------------------------------------------------------------------
            SetFilter(False)

        Else

            'Setup the Print Common Array-------------------------------------------------------------------
            f_SetUpPrintUpd("Empty", False)
            ' Both branches reset the print setup and the manual print flag, so a reload never
            ' keeps a pending manual print.
            vp_IsManualPrt = False

            'Set Sort Value--------------------------------------------------------------------------------
            MasterBindingSource.Sort = "c_invno ASC"

            'Set the Filter Value--------------------------------------------------------------------------
            SetFilter(False)
            ' Sort and filter are applied first because Find returns an index into the sorted,
            ' filtered view. Doing it in the other order could select a different row. Find
            ' returns -1 when vp_KeyIDpointer is not in the view.
            MasterBindingSource.Position = MasterBindingSource.Find("c_invno", vp_KeyIDpointer)

        End If

        ' Redraws the grid with the merged and reselected Master rows.
        MasterDataGridView.Refresh()

        Main.p_ProGressBar(False, "Completed Process......", 0)

        'Finnished Loading-----------------------------------------------------------------------------
        vp_AllowSaveAll = False
        ' The save-all flag is cleared and the header reset before inputs are turned off and
        ' commands set, so the screen reopens in selection mode.
        FormHeader.Text = "Make Order Selection"
        InputsOnOff(False)
        CmdsOnOff(True, True, False, False)
        ' Hidden last, after the grid and commands are ready.
        v_WorkProGressBar.Hide()

    End Sub


    'This Method will merge the sub tables that were downloaded------------------------------------
    Private Sub TrdMergeSubTables()

        ' Merges flags 1 to 6 like TrdMergeTables, but refreshes each matching grid right after
        ' its merge. It never touches SubInvtList or the SHIPPING items, and it leaves Invoice,
        ' Payment, Distribution, DetailKit and History untouched.
        Main.p_ProGressBar(False, "Finalizing Sub Table Load...", 0)

        If Mid(m_DataTablesUpd, 1, 1) = "y" Then
            CustomerDataSet.Billing.Merge(m_DataSetClone1.Tables("Billing"))
            m_DataSetClone1.Tables("Billing").Clear()
            ' The refresh happens only when the table was actually merged, so unchanged grids are
            ' not redrawn.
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

        ' The completed message appears after the merges but before the optional reset at position
        ' 14.
        Main.p_ProGressBar(False, "Completed Process......", 0)

        'Post an Invoice to History--------------------------------------------------------------------
        If Mid(m_DataTablesUpd, 14, 1) = "C" Then

            'Setup Order Entry Arrays------------------------------------------------------------------
            f_SetNewItemKeyID("Empty")
            ' Runs only when position 14 of m_DataTablesUpd is "C"; for example, "nnyynnnnnnnnnC"
            ' merges Master and Details and then resets. Any other value leaves the working lists
            ' and the current selection alone.
            f_SetUpDelete("Empty")
            f_SetUpBackOrd("Empty")
            PostInvHistory("Empty")
            Main.f_SetUpCalBalance("Empty", "CustNo", vp_GLprogCode)
            f_SetUpKits("Empty", "", "")
            f_SetInvtItemAryUpd("Empty", "na", "na", "na", "na", "na", "na", "na", "na")
            f_SetLostSalesAryUpd("Empty", "0")
            f_SetTrackOrdersAryUpd("Empty", "0")

            'Set View to Master--------------------------------------------------------------------
            MasterBindingSource.Sort = "c_invno ASC"
            SetFilter(False)
            ' As in TrdMergeTables, the filter is applied before Find so the position matches the
            ' filtered view.
            MasterBindingSource.Position = MasterBindingSource.Find("c_invno", vp_KeyIDpointer)

            'Finnished Loading---------------------------------------------------------------------
            vp_AllowSaveAll = False
            FormHeader.Text = "Make Order Selection"

        End If

        ' Hidden on every path, whether or not the reset at position 14 ran.
        v_WorkProGressBar.Hide()

    End Sub

    Private Delegate Sub m_CancelHandler()
    ''' <summary>
    ''' The signature takes four DataSets ByRef, one more than the three staging clones merged
    ''' above.
    ''' </summary>
    Private Delegate Sub m_CompleteHandler(ByRef t_CloneName1 As DataSet, ByRef t_CloneName2 As DataSet, ByRef t_CloneName3 As DataSet, ByRef t_CloneName4 As DataSet)
    Private Delegate Sub m_ErrorHandler(ByRef t_TableName As String)
    Private Delegate Sub m_ProgressBarHandler(t_Title As String)

#End Region

End Class
