Partial Public Class EditOrders
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Does nothing while the sub-inventory grid is disabled. Otherwise it empties the Inventory
    ''' table and disables both panel buttons before filtering, so nothing from an earlier pick can
    ''' be set or applied until an item is chosen again.
    ''' </summary>
    Private Sub SetFilterItem()
        If (SubInvtListDataGridView.Enabled = True) Then
            Me.InventoryDataSet.Inventory.Clear()
            m_GetNewItemPanelCmdSetItem.Enabled = False
            m_GetNewItemPanelCmdApply.Enabled = False

            Try
                ' The trimmed text is written back into the box, so the empty check near the end
                ' of this method sees the trimmed value.
                m_TypeIDFilter.Text = Trim(m_TypeIDFilter.Text)
                ' Single quotes are doubled so the text stays inside the quoted filter literal,
                ' and % is added on both sides for a contains-match. For example, O'Ring becomes
                ' %O''Ring%.
                Dim txtSearchText As String = "%" + Replace(EscapeLikeText(m_TypeIDFilter.Text), "'", "''") + "%"
                Dim w_CompNo As String = "001"
                ' Overwrites the initial value with the first three characters of the company
                ' number. It is used with LIKE and no wildcards, so only warehouses equal to it
                ' pass.
                w_CompNo = Mid(DeclareSystemVar.v_CompNo, 1, 3)

                Dim strRowFilterPart1 As String = ""
                Dim strRowFilterPart2 As String = ""
                ' The four radio checks are separate Ifs, not ElseIf, so the last checked block
                ' wins. If none is checked, both parts stay empty and the filter below becomes an
                ' empty string, which removes filtering from the binding source.
                If (m_ItemNoRadio.Checked = True) Then
                    If (m_WarehouseCheckBox.Checked = True) Then
                        strRowFilterPart1 = "(" & "c_active = True" & " AND " & "c_itemno LIKE '" & txtSearchText & "'" & " AND " & "c_warehouse LIKE '" & w_CompNo & "'" & ")"
                        ' Part2 has the same active and warehouse limits as Part1 but no
                        ' search-text condition. Its NOT LIKE test excludes only values exactly
                        ' equal to the literal.
                        strRowFilterPart2 = "(" & "c_active = True" & " AND " & "c_itemno NOT LIKE 'XXZXZXZX'" & " AND " & "c_warehouse LIKE '" & w_CompNo & "'" & ")"
                    Else
                        strRowFilterPart1 = "(" & "c_active = True" & " AND " & "c_itemno LIKE '" & txtSearchText & "'" & " AND " & "c_warehouse NOT LIKE 'XYZ'" & ")"
                        strRowFilterPart2 = "(" & "c_active = True" & " AND " & "c_itemno NOT LIKE 'XXZXZXZX'" & " AND " & "c_warehouse NOT LIKE 'XYZ'" & ")"
                    End If
                End If
                If (m_VPNRadio.Checked = True) Then
                    If (m_WarehouseCheckBox.Checked = True) Then
                        strRowFilterPart1 = "(" & "c_active = True" & " AND " & "c_vpartno LIKE '" & txtSearchText & "'" & " AND " & "c_warehouse LIKE '" & w_CompNo & "'" & ")"
                        strRowFilterPart2 = "(" & "c_active = True" & " AND " & "c_vpartno NOT LIKE 'XXZXZXZX'" & " AND " & "c_warehouse LIKE '" & w_CompNo & "'" & ")"
                    Else
                        strRowFilterPart1 = "(" & "c_active = True" & " AND " & "c_vpartno LIKE '" & txtSearchText & "'" & " AND " & "c_warehouse NOT LIKE 'XYZ'" & ")"
                        strRowFilterPart2 = "(" & "c_active = True" & " AND " & "c_vpartno NOT LIKE 'XXZXZXZX'" & " AND " & "c_warehouse NOT LIKE 'XYZ'" & ")"
                    End If
                End If
                If (m_AuxRadio.Checked = True) Then
                    If (m_WarehouseCheckBox.Checked = True) Then
                        strRowFilterPart1 = "(" & "c_active = True" & " AND " & "c_auxitemno LIKE '" & txtSearchText & "'" & " AND " & "c_warehouse LIKE '" & w_CompNo & "'" & ")"
                        strRowFilterPart2 = "(" & "c_active = True" & " AND " & "c_auxitemno NOT LIKE 'XXZXZXZX'" & " AND " & "c_warehouse LIKE '" & w_CompNo & "'" & ")"
                    Else
                        strRowFilterPart1 = "(" & "c_active = True" & " AND " & "c_auxitemno LIKE '" & txtSearchText & "'" & " AND " & "c_warehouse NOT LIKE 'XYZ'" & ")"
                        strRowFilterPart2 = "(" & "c_active = True" & " AND " & "c_auxitemno NOT LIKE 'XXZXZXZX'" & " AND " & "c_warehouse NOT LIKE 'XYZ'" & ")"
                    End If
                End If
                If (m_DescripRadio.Checked = True) Then
                    If (m_WarehouseCheckBox.Checked = True) Then
                        strRowFilterPart1 = "(" & "c_active = True" & " AND " & "c_descrip LIKE '" & txtSearchText & "'" & " AND " & "c_warehouse LIKE '" & w_CompNo & "'" & ")"
                        strRowFilterPart2 = "(" & "c_active = True" & " AND " & "c_descrip NOT LIKE 'XXZXZXZX'" & " AND " & "c_warehouse LIKE '" & w_CompNo & "'" & ")"
                    Else
                        strRowFilterPart1 = "(" & "c_active = True" & " AND " & "c_descrip LIKE '" & txtSearchText & "'" & " AND " & "c_warehouse NOT LIKE 'XYZ'" & ")"
                        strRowFilterPart2 = "(" & "c_active = True" & " AND " & "c_descrip NOT LIKE 'XXZXZXZX'" & " AND " & "c_warehouse NOT LIKE 'XYZ'" & ")"
                    End If
                End If

                'Do not allow user to make a invalid selection with text search
                If (m_TypeIDFilter.Text = "") Then
                    SubInvtListBindingSource.Filter = strRowFilterPart2
                Else
                    SubInvtListBindingSource.Filter = strRowFilterPart1
                End If
            Catch ex As System.Exception
                ' A bad filter expression or other failure is only shown to the user. The
                ' Inventory table has already been cleared and the buttons stay disabled.
                MessageBox.Show(ex.Message)
            End Try
        End If

    End Sub

    ''' <summary>
    ''' Limits the bound inventory rows to active ones, either in the warehouse typed in
    ''' C_warehouseTextBox (exact match, since no wildcards are added) or across all warehouses
    ''' except one equal to the fixed literal.
    ''' </summary>
    Private Sub SetFilterInvtItem()
        Dim strRowFilterPart1 As String

        If (InventoryDataGridView.Enabled = True) Then
            m_GetNewItemPanelCmdSetItem.Enabled = False
            m_GetNewItemPanelCmdApply.Enabled = False

            Try
                Dim txtSearchText As String = Replace(C_warehouseTextBox.Text, "'", "''")
                strRowFilterPart1 = ""
                If (m_WarehouseCheckBox.Checked = True) Then
                    strRowFilterPart1 = "(" & "c_active = True" & " AND " & "c_warehouse LIKE '" & txtSearchText & "'" & ")"
                Else
                    strRowFilterPart1 = "(" & "c_active = True" & " AND " & "c_warehouse NOT LIKE 'XYZ'" & ")"
                End If
                InventoryBindingSource.Filter = strRowFilterPart1

            Catch ex As System.Exception
                MessageBox.Show(ex.Message)
            End Try
            ' This runs after the Try block, so the buttons are re-enabled even when setting the
            ' filter failed, as long as f_IsStringEmpty reports an item number in the box. This is
            ' the only place in this class that turns them back on.
            If (f_IsStringEmpty(ItemC_itemnoTextBox.Text) = False) Then
                m_GetNewItemPanelCmdSetItem.Enabled = True
                m_GetNewItemPanelCmdApply.Enabled = True
            End If
        End If
    End Sub

    Private Sub m_TypeIDFilter_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles m_TypeIDFilter.KeyPress
        ' Enter is swallowed so it does not reach the form. The flag is set before the Tab is sent
        ' because moving focus out of the box raises Validated, which reads the flag.
        If e.KeyChar = Chr(13) Then
            e.Handled = True
            vp_ItemAccessSet = True
            SendTabKey("{TAB}")
        End If
    End Sub

    Private Sub m_TypeIDFilter_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) Handles m_TypeIDFilter.KeyDown
        ' Up moves focus to the result grid instead of selecting. The flag is cleared first so the
        ' Validated event raised by leaving the box does not pick an item.
        If e.KeyCode = Keys.Up Then
            e.Handled = True
            vp_ItemAccessSet = False
            ' The count check keeps CurrentRow from being Nothing when the filter leaves no rows.
            If (SubInvtListBindingSource.Count >= 1) Then
                SubInvtListDataGridView.CurrentRow.Cells(2).Selected = True
                SubInvtListDataGridView.Focus()
            End If
        End If
    End Sub

    Private Sub SubInvtListDataGridView_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) Handles SubInvtListDataGridView.KeyDown
        ' End in the grid picks the highlighted row directly, without going back through the
        ' filter box.
        If e.KeyCode = Keys.End Then
            e.Handled = True
            vp_ItemAccessSet = False
            SetSelection()
        End If
    End Sub

    Private Sub m_TypeIDFilter_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles m_TypeIDFilter.Validated
        If vp_ItemAccessSet Then SetSelection()
    End Sub

    Private Sub SetSelection()
        ' When the first warehouse code slot is empty, an item is picked whatever the warehouse
        ' checkbox says, and focus goes to Apply. Otherwise a pick happens only with the checkbox
        ' checked, and focus goes to the set-item button. With it unchecked, nothing happens.
        If f_IsStringEmpty(DeclareSystemVar.v_cWarehouseCodes(1)) Then
            If (SubInvtListBindingSource.Count >= 1) Then
                ' Column 2 of the current grid row supplies the trimmed item key. The key is
                ' loaded and then SetUpDetailVars(False) runs, in that order.
                Dim w_ItemToFind As String = Trim(SubInvtListDataGridView.CurrentRow.Cells(2).Value)
                LoadInvtItems(w_ItemToFind)
                SetUpDetailVars(False)
            End If
            ' The button is tested after loading, so focus moves only if the load steps left it
            ' enabled.
            If m_GetNewItemPanelCmdApply.Enabled Then
                m_GetNewItemPanelCmdApply.Focus()
            End If
        Else
            If (m_WarehouseCheckBox.Checked = True) Then
                If (SubInvtListBindingSource.Count >= 1) Then
                    Dim w_ItemToFind As String = Trim(SubInvtListDataGridView.CurrentRow.Cells(2).Value)
                    LoadInvtItems(w_ItemToFind)
                    SetUpDetailVars(False)
                End If
                If m_GetNewItemPanelCmdSetItem.Enabled Then
                    m_GetNewItemPanelCmdSetItem.Focus()
                End If
            End If
        End If
    End Sub

    Private Sub DetailsDataGridView_RowHeaderMouseDoubleClick(sender As Object, e As DataGridViewCellMouseEventArgs) Handles DetailsDataGridView.RowHeaderMouseDoubleClick
        ' The key comes from column 0 of the grid's CurrentRow, not from e.RowIndex, and is passed
        ' with the mode "E".
        Dim w_DtlRowKey As String = Trim(DetailsDataGridView.CurrentRow.Cells(0).Value)
        LoadOrdLineItem(w_DtlRowKey, "E")
    End Sub

End Class
