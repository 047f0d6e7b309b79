Imports System.Data.SqlClient
Imports EvmeRel.Main
Imports EvmeRel.DeclareSystemVar
Partial Public Class OrdItemSubKit
    Inherits System.Windows.Forms.Form

    Private Delegate Sub m_CancelHandler()
    Private Delegate Sub m_CompleteHandler(ByRef t_CloneName1 As DataSet, ByRef t_CloneName2 As DataSet, ByRef t_CloneName3 As DataSet, ByRef t_CloneName4 As DataSet)
    Private Delegate Sub m_ErrorHandler(ByRef t_TableName As String)
    Private Delegate Sub m_ProgressBarHandler(ByVal t_Title As String)


    ''' <summary>
    ''' Each flagged clone table is merged into the matching typed table and then cleared, so the
    ''' clone is empty before the next background load fills it.
    ''' </summary>
    Private Sub TrdMergeSubTables()

        Call p_ProGressBar(False, "Finalizing Sub Table Load...", 0)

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
            ' Repaints the kit grid after new detail rows arrive.
            DetailKitDataGridView.Refresh()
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
            ' When f_ReturnValuesL(1, 1) is true, the list comes from the shared
            ' v_DataSetCloneInvtList and this load's SubInvtList clone is ignored. Otherwise the
            ' fresh clone is used, and it is also merged into the shared list when
            ' v_cWareHouseOpt(14) is set.
            If f_ReturnValuesL(1, 1) Then
                Me.InventoryDataSet.SubInvtList.Merge(v_DataSetCloneInvtList.Tables("SubInvtList"))
            Else
                Me.InventoryDataSet.SubInvtList.Merge(m_DataSetClone3.Tables("SubInvtList"))
                If v_cWareHouseOpt(14) Then
                    v_DataSetCloneInvtList.Tables("SubInvtList").Merge(m_DataSetClone3.Tables("SubInvtList"))
                End If
            End If
            ' The clone is cleared in both branches, even when its rows were not used.
            m_DataSetClone3.Tables("SubInvtList").Clear()

            ' Scans every row of the merged list, not only new ones. Rows are typed Object, so
            ' c_itemno and c_active are resolved late. Trim lets padded values such as "SHIPPING01
            ' " still match.
            For Each Row As Object In Me.InventoryDataSet.SubInvtList.Rows
                If Trim(Row.c_itemno) = "SHIPPING01" Then
                    Row.c_active = False
                End If
                If Trim(Row.c_itemno) = "SHIPPING02" Then
                    Row.c_active = False
                End If
                If Trim(Row.c_itemno) = "SHIPPING03" Then
                    Row.c_active = False
                End If
                If Trim(Row.c_itemno) = "SHIPPING04" Then
                    Row.c_active = False
                End If
                If Trim(Row.c_itemno) = "SHIPPING05" Then
                    Row.c_active = False
                End If
            Next
        End If

        Call p_ProGressBar(False, "Completed Process......", 0)
        v_WorkProGressBar.Hide()
        ' Runs only when position 14 of the flag string is exactly "I". A shorter string gives an
        ' empty Mid result and skips the reset.
        If Mid(m_DataTablesUpd, 14, 1) = "I" Then
            Call InputsOnOff(False)
            Call CmdsOnOff(True, False, False, True, True)
        End If

    End Sub

End Class
