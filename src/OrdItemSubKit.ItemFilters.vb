Imports Microsoft.Reporting.WinForms
Imports System.Data.SqlClient
Partial Public Class OrdItemSubKit
    Inherits System.Windows.Forms.Form

    '------------
    '********* PRIVATE VARIABLES ("p_"" denotes a Private Variable)
    '------------
    '********* PRIVATE SUBS, FUNCTIONS and DATA

    Private Sub SetFilterItem()
        Dim r_Wildcard As String

        ' Nothing is filtered while the list grid is disabled.
        If Not Me.SubInvtListDataGridView.Enabled Then Return

        'Clear the data grid of filtered items
        Me.InventoryDataSet.Inventory.Clear()
        ' Both action buttons stay off until an item is chosen again, because the filtered list
        ' may no longer hold the previous item.
        Me.m_GetNewItemPanelCmdSetItem.Enabled = False
        Me.m_GetNewItemPanelCmdApply.Enabled = False

        Try
            m_TypeIDFilter.Text = Trim(Me.m_TypeIDFilter.Text)
            ' Apostrophes are doubled so the text fits inside a quoted filter literal, and % on
            ' both ends matches anywhere, e.g. O'Neil becomes %O''Neil%.
            r_Wildcard = "%" & Replace(Me.m_TypeIDFilter.Text, "'", "''") & "%"
            Dim t_WarehouseCode As String = "001"
            ' The "001" default is always overwritten by the first three characters of v_CompNo;
            ' e.g. "12345" gives "123", and a shorter value gives all of it.
            t_WarehouseCode = Mid(DeclareSystemVar.v_CompNo, 1, 3)
            Dim r_Filter1 As String = ""
            Dim r_Filter2 As String = ""
            ' Each radio is tested separately, so if more than one were checked the last block
            ' wins; if none is checked both filters stay empty, and an empty Filter removes all
            ' filtering.
            If Me.m_ItemNoRadio.Checked Then
                If Me.m_WarehouseCheckBox.Checked Then
                    r_Filter1 = "(c_active = True AND c_itemno LIKE '" & r_Wildcard & _
                            "' AND c_warehouse LIKE '" & t_WarehouseCode & "')"
                    ' r_Filter2 keeps the active and warehouse conditions without a text match, so
                    ' it lists every active item in scope.
                    r_Filter2 = "(c_active = True AND c_itemno NOT LIKE 'XXZXZXZX' AND " & _
                                "c_warehouse LIKE '" & t_WarehouseCode & "')"
                Else
                    r_Filter1 = "(c_active = True AND c_itemno LIKE '" & r_Wildcard & _
                           "' AND c_warehouse NOT LIKE 'XYZ')"
                    r_Filter2 = "(c_active = True AND c_itemno NOT LIKE 'XXZXZXZX' AND " & _
                           "c_warehouse NOT LIKE 'XYZ')"
                End If
            End If
            If Me.m_VPNRadio.Checked Then
                If Me.m_WarehouseCheckBox.Checked Then
                    r_Filter1 = "(c_active = True AND c_vpartno LIKE '" & r_Wildcard & _
                            "' AND c_warehouse LIKE '" & t_WarehouseCode & "')"
                    r_Filter2 = "(c_active = True AND c_vpartno NOT LIKE 'XXZXZXZX' AND " & _
                                "c_warehouse LIKE '" & t_WarehouseCode & "')"
                Else
                    r_Filter1 = "(c_active = True AND c_vpartno LIKE '" & r_Wildcard & _
                           "' AND c_warehouse NOT LIKE 'XYZ')"
                    r_Filter2 = "(c_active = True AND c_vpartno NOT LIKE 'XXZXZXZX' AND " & _
                           "c_warehouse NOT LIKE 'XYZ')"
                End If
            End If
            If Me.m_AuxRadio.Checked Then
                If Me.m_WarehouseCheckBox.Checked Then
                    r_Filter1 = "(c_active = True AND c_auxitemno LIKE '" & r_Wildcard & _
                            "' AND c_warehouse LIKE '" & t_WarehouseCode & "')"
                    r_Filter2 = "(c_active = True AND c_auxitemno NOT LIKE 'XXZXZXZX' AND " & _
                                "c_warehouse LIKE '" & t_WarehouseCode & "')"
                Else
                    r_Filter1 = "(c_active = True AND c_auxitemno LIKE '" & r_Wildcard & _
                           "' AND c_warehouse NOT LIKE 'XYZ')"
                    r_Filter2 = "(c_active = True AND c_auxitemno NOT LIKE 'XXZXZXZX' AND " & _
                           "c_warehouse NOT LIKE 'XYZ')"
                End If
            End If
            If Me.m_DescripRadio.Checked Then
                If Me.m_WarehouseCheckBox.Checked Then
                    r_Filter1 = "(c_active = True AND c_descrip LIKE '" & r_Wildcard & _
                            "' AND c_warehouse LIKE '" & t_WarehouseCode & "')"
                    r_Filter2 = "(c_active = True AND c_descrip NOT LIKE 'XXZXZXZX' AND " & _
                                "c_warehouse LIKE '" & t_WarehouseCode & "')"
                Else
                    r_Filter1 = "(c_active = True AND c_descrip LIKE '" & r_Wildcard & _
                           "' AND c_warehouse NOT LIKE 'XYZ')"
                    r_Filter2 = "(c_active = True AND c_descrip NOT LIKE 'XXZXZXZX' AND " & _
                           "c_warehouse NOT LIKE 'XYZ')"
                End If
            End If
            ' An empty search box shows everything in scope rather than only rows matching an
            ' empty pattern.
            If Me.m_TypeIDFilter.Text = "" Then
                Me.SubInvtListBindingSource.Filter = r_Filter2
            Else
                Me.SubInvtListBindingSource.Filter = r_Filter1
            End If
        Catch ex As Exception
            ' Any error, such as a malformed filter expression, is only reported, and the method
            ' returns normally.
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub SetFilterInvtItem()
        Dim r_Filter As String
        Dim Msg As String

        ' Exits when the grid is disabled; False compares equal to 0 here.
        If Me.InventoryDataGridView.Enabled = 0 Then
            Exit Sub
        End If

        Me.m_GetNewItemPanelCmdSetItem.Enabled = False
        Me.m_GetNewItemPanelCmdApply.Enabled = False


        Try
            Dim t_WarehouseCode As String
            t_WarehouseCode = vp_CallWarehouse
            r_Filter = ""
            If Me.m_WarehouseCheckBox.Checked Then
                ' Only active items in vp_CallWarehouse are shown when the warehouse box is
                ' checked.
                r_Filter = "(c_active = True AND c_warehouse LIKE '" & t_WarehouseCode & "')"
            Else
                r_Filter = "(c_active = True AND c_warehouse NOT LIKE 'XYZ')"
            End If

            Me.InventoryBindingSource.Filter = r_Filter
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
        ' The buttons come back on after filtering whenever an item number is already loaded, even
        ' if setting the filter failed.
        If Not f_IsStringEmpty(Me.ItemC_itemnoTextBox.Text) Then
            Me.m_GetNewItemPanelCmdSetItem.Enabled = True
            Me.m_GetNewItemPanelCmdApply.Enabled = True
        End If
    End Sub
    Private Sub m_TypeIDFilter_KeyPress(sender As Object, e As KeyPressEventArgs) Handles m_TypeIDFilter.KeyPress
        ' Enter sets vp_ItemAccessSet and sends Tab, so focus leaves the box and the Validated
        ' handler runs SetSelection.
        If e.KeyChar = ChrW(Keys.Enter) Then
            e.Handled = True
            vp_ItemAccessSet = True
            Main.SendTabKey("{TAB}")
        End If
    End Sub
    Private Sub m_TypeIDFilter_KeyDown(sender As Object, e As KeyEventArgs) Handles m_TypeIDFilter.KeyDown
        ' Up arrow moves into the list instead; clearing the flag stops Validated from choosing an
        ' item when focus leaves the box.
        If e.KeyCode = Keys.Up Then
            e.Handled = True
            vp_ItemAccessSet = False
            If Me.SubInvtListBindingSource.Count >= 1 Then
                ' Selecting cell 2 puts focus on the item-number column that SetSelection reads.
                Me.SubInvtListDataGridView.CurrentRow.Cells(2).Selected = True
                Me.SubInvtListDataGridView.Focus()
            End If
        End If

    End Sub

    Private Sub SubInvtListDataGridView_KeyDown(sender As Object, e As KeyEventArgs) Handles SubInvtListDataGridView.KeyDown
        ' End in the list picks the current row directly.
        If e.KeyCode = Keys.End Then
            e.Handled = True
            vp_ItemAccessSet = False
            Me.SetSelection()
        End If
    End Sub
    Private Sub m_TypeIDFilter_Validated(sender As Object, e As EventArgs) Handles m_TypeIDFilter.Validated
        ' Only an Enter-driven exit from the search box triggers selection; leaving by other means
        ' does nothing.
        If vp_ItemAccessSet Then
            Me.SetSelection()
        End If

    End Sub

    Private Sub SetSelection()
        Dim p_OrdItemNo As String

        ' When element 1 of v_cWarehouseCodes is empty, the current row is loaded regardless of
        ' the warehouse box and focus goes to the apply button.
        If f_IsStringEmpty(DeclareSystemVar.v_cWarehouseCodes(1)) Then
            If Me.SubInvtListBindingSource.Count >= 1 Then
                ' Cell 2 of the current row holds the item number, trimmed before LoadInvtItems
                ' loads it into the order.
                p_OrdItemNo = Trim(Me.SubInvtListDataGridView.CurrentRow.Cells(2).Value)
                Me.LoadInvtItems(p_OrdItemNo)
                ' SetUpDetailVars runs after the load, with False as its argument.
                Me.SetUpDetailVars(False)
            End If
            If Me.m_GetNewItemPanelCmdApply.Enabled Then
                Me.m_GetNewItemPanelCmdApply.Focus()
            End If
        Else
            ' Otherwise an item is loaded only when the warehouse box is checked; with it
            ' unchecked nothing happens, and focus goes to the set-item button instead.
            If Me.m_WarehouseCheckBox.Checked Then
                If Me.SubInvtListBindingSource.Count >= 1 Then
                    p_OrdItemNo = Trim(Me.SubInvtListDataGridView.CurrentRow.Cells(2).Value)
                    Me.LoadInvtItems(p_OrdItemNo)
                    Me.SetUpDetailVars(False)
                End If
                If Me.m_GetNewItemPanelCmdSetItem.Enabled Then
                    Me.m_GetNewItemPanelCmdSetItem.Focus()
                End If
            End If
        End If


    End Sub

    Private Sub DetailsDataGridView_RowHeaderMouseDoubleClick(sender As Object, e As DataGridViewCellMouseEventArgs) Handles DetailKitDataGridView.RowHeaderMouseDoubleClick
        Dim t_OrdItemNo As String
        ' Uses the grid's current row, not the row in e.
        t_OrdItemNo = Trim(Me.DetailKitDataGridView.CurrentRow.Cells(18).Value)

        ' The "E" mode is passed with the line's item number so the existing line opens instead of
        ' a new one being created.
        Me.LoadOrdLineItem(t_OrdItemNo, "E")
    End Sub
End Class
