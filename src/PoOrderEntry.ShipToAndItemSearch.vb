Imports Microsoft.VisualBasic.FileIO
Imports Microsoft.VisualBasic.FileIO.FileSystem
Imports System.Data.SqlClient


Partial Public Class PoOrderEntry
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Clicking the box has already flipped its state, so a newly checked box opens SetShipTo to
    ''' add a ship-to address, and a newly unchecked one opens it on the existing address. The code
    ''' in f_ReturnValuesC(10, 1) then decides how the form changes. Nothing runs unless
    ''' vp_InputHasChg is set.
    ''' </summary>
    Private Sub ShipToC_inhouseCheckBox_Click(sender As Object, e As EventArgs) Handles C_inhouseCheckBox.Click

        If vp_InputHasChg Then
            Dim v_KeyID As String = C_invnoTextBox.Text
            Dim v_AddNew As Boolean = True
            ' CheckState.Unchecked is zero, so comparing it with False is true only when the click
            ' has just cleared the box. That case passes v_AddNew as False.
            If (C_inhouseCheckBox.CheckState = False) Then v_AddNew = False
            m_EditShipToLink.Visible = True
            Using f = New SetShipTo
                f.ReceiveVars(v_KeyID, v_AddNew, "P")
                f.TopLevel = True
                f.ShowDialog()
            End Using
            ' SetShipTo leaves its reply code and the address lines in f_ReturnValuesC. The dialog
            ' is disposed by now, so only these values carry its outcome back.
            Dim Response As String = f_ReturnValuesC(10, 1)
            Select Case Response
                ' "C" puts the box back to its state before the click. An aborted add unchecks it
                ' again, and an aborted edit re-checks it. The edit link is enabled only while the
                ' box is checked.
                Case "C"
                    If v_AddNew Then
                        C_inhouseCheckBox.CheckState = CheckState.Unchecked
                        m_EditShipToLink.Enabled = False
                    Else
                        C_inhouseCheckBox.CheckState = CheckState.Checked
                        m_EditShipToLink.Enabled = True
                    End If
                Case "D"
                    C_inhouseCheckBox.CheckState = CheckState.Unchecked
                    m_EditShipToLink.Enabled = False
                    C_addressTextBox.Text = Trim(WhC_companyTextBox.Text)
                    If Len(Trim(WhC_addr2TextBox.Text)) <> 0 Then C_addressTextBox.Text = C_addressTextBox.Text & " - " & Trim(WhC_addr2TextBox.Text)
                    If Len(Trim(WhC_addr3TextBox.Text)) <> 0 Then C_addressTextBox.Text = C_addressTextBox.Text & " - " & Trim(WhC_addr3TextBox.Text)
                    If Len(Trim(WhC_addr4TextBox.Text)) <> 0 Then C_addressTextBox.Text = C_addressTextBox.Text & " - " & Trim(WhC_addr4TextBox.Text)
                    ' Any joined address whose trimmed length is over 100 is cut to its first 99
                    ' characters. A 120-character address keeps 99, and one of exactly 100 is left
                    ' whole.
                    If (Len(Trim(C_addressTextBox.Text)) > 100) Then C_addressTextBox.Text = Mid(C_addressTextBox.Text, 1, 99)
                    p_SetApplyMast()
                ' "A" builds the address from f_ReturnValuesC rows 11 to 14 with the same " - "
                ' joining and the same 99-character cut. It enables the edit link because a
                ' ship-to address now exists.
                Case "A"
                    C_addressTextBox.Text = Trim(f_ReturnValuesC(11, 1))
                    If Len(Trim(f_ReturnValuesC(12, 1))) <> 0 Then C_addressTextBox.Text = C_addressTextBox.Text & " - " & Trim(f_ReturnValuesC(12, 1))
                    If Len(Trim(f_ReturnValuesC(13, 1))) <> 0 Then C_addressTextBox.Text = C_addressTextBox.Text & " - " & Trim(f_ReturnValuesC(13, 1))
                    If Len(Trim(f_ReturnValuesC(14, 1))) <> 0 Then C_addressTextBox.Text = C_addressTextBox.Text & " - " & Trim(f_ReturnValuesC(14, 1))
                    If (Len(Trim(C_addressTextBox.Text)) > 100) Then C_addressTextBox.Text = Mid(C_addressTextBox.Text, 1, 99)
                    m_EditShipToLink.Enabled = True
                    p_SetApplyMast()
            End Select
            ' Focus moves to terms in every case, including an unrecognised reply code.
            C_termsComboBox.Focus()
        End If

    End Sub

    ''' <summary>
    ''' Reopens SetShipTo for a ship-to that is already switched on. It always passes v_AddNew as
    ''' True, and unlike the checkbox handler it does not depend on vp_InputHasChg.
    ''' </summary>
    Private Sub m_EditShipToLink_Click(sender As Object, e As EventArgs) Handles m_EditShipToLink.Click

        If C_inhouseCheckBox.CheckState Then
            Dim v_KeyID As String = C_invnoTextBox.Text
            Dim v_AddNew As Boolean = True
            Using f = New SetShipTo
                f.ReceiveVars(v_KeyID, v_AddNew, "P")
                f.TopLevel = True
                f.ShowDialog()
            End Using
            Dim Response As String = f_ReturnValuesC(10, 1)
            Select Case Response
                ' "C" changes nothing here because the box was not toggled, so there is no state
                ' to restore.
                Case "C"
                ' "D" falls back to the warehouse address, as the checkbox handler does, and also
                ' warns the user. The message tells them to set the address up again through the
                ' checkbox.
                Case "D"
                    C_inhouseCheckBox.CheckState = CheckState.Unchecked
                    m_EditShipToLink.Enabled = False
                    C_addressTextBox.Text = Trim(WhC_companyTextBox.Text)
                    If Len(Trim(WhC_addr2TextBox.Text)) <> 0 Then C_addressTextBox.Text = C_addressTextBox.Text & " - " & Trim(WhC_addr2TextBox.Text)
                    If Len(Trim(WhC_addr3TextBox.Text)) <> 0 Then C_addressTextBox.Text = C_addressTextBox.Text & " - " & Trim(WhC_addr3TextBox.Text)
                    If Len(Trim(WhC_addr4TextBox.Text)) <> 0 Then C_addressTextBox.Text = C_addressTextBox.Text & " - " & Trim(WhC_addr4TextBox.Text)
                    If (Len(Trim(C_addressTextBox.Text)) > 100) Then C_addressTextBox.Text = Mid(C_addressTextBox.Text, 1, 99)
                    v_Msg = "ShipTo Address NOT Found - Click the ShipTo ChackBox to On to Setup ShipTo Address..."
                    v_MsgIcon = 3
                    p_GetOkOnly()
                    p_SetApplyMast()
                Case "A"
                    C_addressTextBox.Text = Trim(f_ReturnValuesC(11, 1))
                    If Len(Trim(f_ReturnValuesC(12, 1))) <> 0 Then C_addressTextBox.Text = C_addressTextBox.Text & " - " & Trim(f_ReturnValuesC(12, 1))
                    If Len(Trim(f_ReturnValuesC(13, 1))) <> 0 Then C_addressTextBox.Text = C_addressTextBox.Text & " - " & Trim(f_ReturnValuesC(13, 1))
                    If Len(Trim(f_ReturnValuesC(14, 1))) <> 0 Then C_addressTextBox.Text = C_addressTextBox.Text & " - " & Trim(f_ReturnValuesC(14, 1))
                    If (Len(Trim(C_addressTextBox.Text)) > 100) Then C_addressTextBox.Text = Mid(C_addressTextBox.Text, 1, 99)
                    m_EditShipToLink.Enabled = True
                    p_SetApplyMast()
            End Select
            C_termsComboBox.Focus()
        End If

    End Sub


    ''' <summary>
    ''' Every edit re-filters the inventory list and clears vp_ItemAccessSet. A later plain Tab out
    ''' of the box therefore does not run SetSelection; only the Enter path sets the flag again.
    ''' </summary>
    Private Sub m_TypeIDFilter_TextChanged(sender As Object, e As EventArgs) Handles m_TypeIDFilter.TextChanged

        ' In description mode a trailing space skips the re-filter. SetFilterItem trims the box,
        ' so filtering at that point would delete the space and block typing a word after it.
        If m_DescripRadio.Checked Then
            Dim TextLen As Short = 0
            TextLen = Len(m_TypeIDFilter.Text)
            If TextLen > 0 Then
                If Mid(m_TypeIDFilter.Text, TextLen, 1) = " " Then Exit Sub
            End If
        End If
        vp_ItemAccessSet = False
        SetFilterItem()

    End Sub


    ''' <summary>
    ''' Re-filters for the warehouse toggle, then moves the current row back to the item that was
    ''' selected before, matched on c_keyid.
    ''' </summary>
    Private Sub m_WarehouseCheckBox_Click(sender As Object, e As EventArgs) Handles m_WarehouseCheckBox.Click

        Dim v_CompKeyID As String = ItemC_keyidTextBox.Text
        SetFilterItem()
        InventoryBindingSource.Position = InventoryBindingSource.Find("c_keyid", v_CompKeyID)

    End Sub

    ''' <summary>
    ''' Handles all five search-mode radios. It unchecks every mode except the clicked one by
    ''' matching sender names, so exactly one mode drives SetFilterItem. Nothing happens while the
    ''' grid is disabled.
    ''' </summary>
    Private Sub AnyRadio_Click(sender As Object, e As EventArgs) Handles m_DescripRadio.Click, m_ItemNoRadio.Click, m_VPNRadio.Click, m_CatalogRadio.Click, m_AuxRadio.Click

        If InventoryDataGridView.Enabled Then
            Dim b As RadioButton = CType(sender, RadioButton)
            Dim r As String = b.Name
            If r.StartsWith("m_ItemNoRadio") Then
                m_DescripRadio.Checked = False
                m_VPNRadio.Checked = False
                m_AuxRadio.Checked = False
                m_CatalogRadio.Checked = False
            End If
            If r.StartsWith("m_DescripRadio") Then
                m_ItemNoRadio.Checked = False
                m_VPNRadio.Checked = False
                m_AuxRadio.Checked = False
                m_CatalogRadio.Checked = False
            End If
            If r.StartsWith("m_VPNRadio") Then
                m_ItemNoRadio.Checked = False
                m_DescripRadio.Checked = False
                m_AuxRadio.Checked = False
                m_CatalogRadio.Checked = False
            End If
            If r.StartsWith("m_AuxRadio") Then
                m_ItemNoRadio.Checked = False
                m_DescripRadio.Checked = False
                m_VPNRadio.Checked = False
                m_CatalogRadio.Checked = False
            End If
            If r.StartsWith("m_CatalogRadio") Then
                m_ItemNoRadio.Checked = False
                m_DescripRadio.Checked = False
                m_VPNRadio.Checked = False
                m_AuxRadio.Checked = False
            End If
            SetFilterItem()
        End If

    End Sub

    ''' <summary>
    ''' Builds a BindingSource filter on the column for the checked search mode, optionally limited
    ''' to the order's warehouse. MyFilterStr is used when there is search text and MyFilterStr2
    ''' when the box is empty.
    ''' </summary>
    Private Sub SetFilterItem()

        ' A disabled grid means item picking is not active, so the filter is left alone.
        If InventoryDataGridView.Enabled Then
            ' Select Item stays disabled while the list changes and is re-enabled below only if a
            ' current item remains.
            CmdSetItem.Enabled = False
            Try
                ' Writing the trimmed text back keeps the box and the filter in step. This is why
                ' trailing spaces must be skipped in TextChanged.
                m_TypeIDFilter.Text = Trim(m_TypeIDFilter.Text)
                ' Doubling single quotes keeps the text inside the filter literal, and the
                ' trailing % turns it into a prefix match. With Item No mode, the warehouse box
                ' unchecked and the text O'Br, the filter is (c_itemno LIKE 'O''Br%' AND
                ' c_warehouse NOT LIKE 'XYZ').
                Dim FilterArg As String = m_TypeIDFilter.Text.Replace("'", "''") + "%"
                Dim FilterWarehouse As String = C_warehouseTextBox.Text.Replace("'", "''")
                Dim MyFilterStr As String = ""
                Dim MyFilterStr2 As String = ""
                If m_ItemNoRadio.Checked Then
                    If m_WarehouseCheckBox.Checked Then
                        ' The warehouse LIKE has no wildcard, so only rows whose c_warehouse
                        ' matches the order's warehouse text are shown.
                        MyFilterStr = "(c_itemno LIKE '" & FilterArg & "' AND c_warehouse LIKE '" & FilterWarehouse & "')"
                        ' This NOT LIKE passes every row whose column differs from the literal. An
                        ' empty search box therefore lists all items, still limited by warehouse
                        ' when the box is checked.
                        MyFilterStr2 = "(c_itemno NOT LIKE 'XXZXZXZX' AND c_warehouse LIKE '" & FilterWarehouse & "')"
                    Else
                        ' Without the warehouse limit, the warehouse part passes every row whose
                        ' c_warehouse is not 'XYZ'.
                        MyFilterStr = "(c_itemno LIKE '" & FilterArg & "' AND c_warehouse NOT LIKE 'XYZ')"
                        MyFilterStr2 = "(c_itemno NOT LIKE 'XXZXZXZX' AND c_warehouse NOT LIKE 'XYZ')"
                    End If
                End If
                If m_VPNRadio.Checked Then
                    If m_WarehouseCheckBox.Checked Then
                        MyFilterStr = "(c_vpartno LIKE '" & FilterArg & "' AND c_warehouse LIKE '" & FilterWarehouse & "')"
                        MyFilterStr2 = "(c_vpartno NOT LIKE 'XXZXZXZX' AND c_warehouse LIKE '" & FilterWarehouse & "')"
                    Else
                        MyFilterStr = "(c_vpartno LIKE '" & FilterArg & "' AND c_warehouse NOT LIKE 'XYZ')"
                        MyFilterStr2 = "(c_vpartno NOT LIKE 'XXZXZXZX' AND c_warehouse NOT LIKE 'XYZ')"
                    End If

                End If
                If m_AuxRadio.Checked Then
                    If m_WarehouseCheckBox.Checked Then
                        MyFilterStr = "(c_auxitemno LIKE '" & FilterArg & "' AND c_warehouse LIKE '" & FilterWarehouse & "')"
                        MyFilterStr2 = "(c_auxitemno NOT LIKE 'XXZXZXZX' AND c_warehouse LIKE '" & FilterWarehouse & "')"
                    Else
                        MyFilterStr = "(c_auxitemno LIKE '" & FilterArg & "' AND c_warehouse NOT LIKE 'XYZ')"
                        MyFilterStr2 = "(c_auxitemno NOT LIKE 'XXZXZXZX' AND c_warehouse NOT LIKE 'XYZ')"
                    End If
                End If
                If m_DescripRadio.Checked Then
                    If m_WarehouseCheckBox.Checked Then
                        MyFilterStr = "(c_descrip LIKE '" & FilterArg & "' AND c_warehouse LIKE '" & FilterWarehouse & "')"
                        MyFilterStr2 = "(c_descrip NOT LIKE 'XXZXZXZX' AND c_warehouse LIKE '" & FilterWarehouse & "')"
                    Else
                        MyFilterStr = "(c_descrip LIKE '" & FilterArg & "' AND c_warehouse NOT LIKE 'XYZ')"
                        MyFilterStr2 = "(c_descrip NOT LIKE 'XXZXZXZX' AND c_warehouse NOT LIKE 'XYZ')"
                    End If
                End If
                If m_CatalogRadio.Checked Then
                    If m_WarehouseCheckBox.Checked Then
                        MyFilterStr = "(c_catalog LIKE '" & FilterArg & "' AND c_warehouse LIKE '" & FilterWarehouse & "')"
                        MyFilterStr2 = "(c_catalog NOT LIKE 'XXZXZXZX' AND c_warehouse LIKE '" & FilterWarehouse & "')"
                    Else
                        MyFilterStr = "(c_catalog LIKE '" & FilterArg & "' AND c_warehouse NOT LIKE 'XYZ')"
                        MyFilterStr2 = "(c_catalog NOT LIKE 'XXZXZXZX' AND c_warehouse NOT LIKE 'XYZ')"
                    End If
                End If

                ' If no search mode is checked, both strings are still empty and the filter is
                ' cleared.
                If (m_TypeIDFilter.Text = "") Then
                    InventoryBindingSource.Filter = MyFilterStr2
                Else
                    InventoryBindingSource.Filter = MyFilterStr
                End If

            Catch ex As Exception
                ' A filter the DataView cannot parse lands here. The message is shown and the
                ' previous filter stays in place.
                MessageBox.Show(ex.Message)
            End Try
            ' After filtering, the bound item text box reflects the new current row. An empty list
            ' leaves Select Item disabled.
            If Not f_IsStringEmpty(ItemC_itemnoTextBox.Text) Then CmdSetItem.Enabled = True
        End If

    End Sub


    ''' <summary>
    ''' Screens the current inventory row before it becomes a detail line. If it passes, the row is
    ''' copied into the detail fields and the form switches to the Details tab in item-input mode.
    ''' </summary>
    Private Sub CmdSetItem_Click(sender As Object, e As EventArgs) Handles CmdSetItem.Click

        ' Items numbered with a "SHIPPING" prefix are refused. The match is case-sensitive and
        ' must be at the start.
        If ItemC_itemnoTextBox.Text.StartsWith("SHIPPING") Then
            v_Msg = "This type item is used for Shipping AddOns - Select another..."
            v_MsgIcon = 3
            p_GetOkOnly()
            Exit Sub
        End If
        ' Item types "Custom Frame", "Finish-BOM" and "Custom Kit", and class "Misc", are refused
        ' with the same message. Each comparison is made on trimmed text.
        If Trim(ItemC_typeTextBox.Text) = "Custom Frame" Then
            v_Msg = "This type of item is not purchased - Select another..."
            v_MsgIcon = 3
            p_GetOkOnly()
            Exit Sub
        End If
        If Trim(ItemC_typeTextBox.Text) = "Finish-BOM" Or Trim(ItemC_typeTextBox.Text) = "Custom Kit" Then
            v_Msg = "This type of item is not purchased - Select another..."
            v_MsgIcon = 3
            p_GetOkOnly()
            Exit Sub
        End If
        If Trim(ItemC_classTextBox.Text) = "Misc" Then
            v_Msg = "This type of item is not purchased - Select another..."
            v_MsgIcon = 3
            p_GetOkOnly()
            Exit Sub
        End If
        ' Character 52 of v_UsersOptions, counted from 1, set to "N" blocks picking an item from
        ' any warehouse other than the order's. The whole warehouse text must match here.
        If GetChar(v_UsersOptions, 52) = "N" And ItemC_warehouseTextBox.Text <> C_warehouseTextBox.Text Then
            v_Msg = "Security Restriction – This user account does not have permissions to perform this action.. Please contact Administrator..."
            v_MsgIcon = 3
            p_GetOkOnly()
            Exit Sub
        End If
        ' True makes SetUpDetailVars copy the item into the detail fields, not just refresh the
        ' quantity figures.
        SetUpDetailVars(True)
        SetTabsOnOff(False, True, False, False, False, False, False)
        TabControl1.SelectedTab = Details
        ItemCmdsOnOff(False, False, True, False)
        ItemInputOnOff(True, False, False)

    End Sub

    ''' <summary>
    ''' Abandons the line being entered. Clearing vp_InputHasChg2 and vp_AddingNewItem stops the
    ''' grid double-click and filter handlers from acting as if an item were still being picked.
    ''' </summary>
    Private Sub CmdCancelItem_Click(sender As Object, e As EventArgs) Handles CmdCancelItem.Click

        vp_InputHasChg2 = False
        ' Rolls back uncommitted edits on the current detail row.
        DetailsBindingSource.CancelEdit()
        vp_AddingNewItem = False
        ItemCmdsOnOff(True, False, False, True)
        ItemInputOnOff(False, False, False)
        SetTabsOnOff(True, True, False, True, False, True, False)
        TabControl1.SelectedTab = Details

    End Sub


    ''' <summary>
    ''' During item picking, a row-header double-click refreshes the available, quantity-total and
    ''' history figures for the row. It does not copy the row into the detail line.
    ''' </summary>
    Private Sub InventoryDataGridView_RowHeaderMouseDoubleClick(sender As Object, e As DataGridViewCellMouseEventArgs) Handles InventoryDataGridView.RowHeaderMouseDoubleClick

        If vp_AddingNewItem Then SetUpDetailVars(False)

    End Sub

    ''' <summary>For Mono: a double-click on a cell's content reaches the grids' CellContentDoubleClick handlers (p_ContentDoubleClick).</summary>
    Private Sub Grids_ContentDoubleClick(sender As Object, e As EventArgs) Handles MyBase.Load
        p_ContentDoubleClick(InventoryDataGridView, AddressOf InventoryDataGridView_CellContentDoubleClick)
        p_ContentDoubleClick(DetailsDataGridView, AddressOf DetailsDataGridView_CellContentDoubleClick)
    End Sub

    Private Sub InventoryDataGridView_CellContentDoubleClick(sender As Object, e As DataGridViewCellEventArgs) Handles InventoryDataGridView.CellContentDoubleClick

        If vp_AddingNewItem Then
            ' Only a double-click while cell 7 of the current row is selected opens ItemNoSales,
            ' keyed by the current item's trimmed c_keyid.
            If InventoryDataGridView.CurrentRow.Cells(7).Selected Then
                Using f = New ItemNoSales
                    f.ReceiveVars(Trim(ItemC_keyidTextBox.Text))
                    f.TopLevel = True
                    f.ShowDialog()
                End Using
            End If
        End If

    End Sub


    ''' <summary>
    ''' Fields that f_IsEnull flags are overwritten with DBNull.Value.ToString(), so they hold a
    ''' plain string before they are copied or trimmed. After that it computes stock figures and,
    ''' when DoWhat is True, fills the detail line.
    ''' </summary>
    Private Sub SetUpDetailVars(DoWhat As Boolean)

        '**Changes 9/13/13
        If f_IsEnull(ItemC_descripTextBox.Text) Then ItemC_descripTextBox.Text = DBNull.Value.ToString
        If f_IsEnull(ItemC_vpartnoTextBox.Text) Then ItemC_vpartnoTextBox.Text = DBNull.Value.ToString
        ' The vendor part number is captured after the null check, so vp_DefVendPartNo is always a
        ' string.
        vp_DefVendPartNo = Trim(ItemC_vpartnoTextBox.Text)
        If f_IsEnull(ItemC_auxitemnoTextBox.Text) Then ItemC_auxitemnoTextBox.Text = DBNull.Value.ToString
        If f_IsEnull(ItemC_locationTextBox.Text) Then ItemC_locationTextBox.Text = DBNull.Value.ToString
        If f_IsEnull(ItemC_vendnoTextBox.Text) Then ItemC_vendnoTextBox.Text = DBNull.Value.ToString
        If f_IsEnull(ItemC_catalogTextBox.Text) Then ItemC_catalogTextBox.Text = DBNull.Value.ToString
        If f_IsEnull(ItemC_mcwidthTextBox.Text) Then ItemC_mcwidthTextBox.Text = DBNull.Value.ToString
        If f_IsEnull(ItemC_mcheightTextBox.Text) Then ItemC_mcheightTextBox.Text = DBNull.Value.ToString
        If f_IsEnull(ItemC_mcrabbetTextBox.Text) Then ItemC_mcrabbetTextBox.Text = DBNull.Value.ToString
        If f_IsEnull(ItemC_altvnd1TextBox.Text) Then ItemC_altvnd1TextBox.Text = DBNull.Value.ToString
        If f_IsEnull(ItemC_altvnd2TextBox.Text) Then ItemC_altvnd2TextBox.Text = DBNull.Value.ToString
        If f_IsEnull(ItemC_altvnd3TextBox.Text) Then ItemC_altvnd3TextBox.Text = DBNull.Value.ToString

        '**Changes 6/17/13
        Dim v_Available As Decimal = 0
        ' Available is on-hand minus allocated. TryParse leaves 0 for unreadable text, so on-hand
        ' 12.5 with allocated 4 shows "8.50", and unreadable allocated text treats the full
        ' on-hand as available.
        Dim v_OnHand As Decimal = 0
        Dim v_Allocated As Decimal = 0
        Dim v_UnitPrice As Decimal = 0
        Decimal.TryParse(ItemC_onhandTextBox.Text, v_OnHand)
        Decimal.TryParse(ItemC_alocTextBox.Text, v_Allocated)
        v_Available = Decimal.Subtract(v_OnHand, v_Allocated)
        m_AvailableTextBox.Text = v_Available.ToString("N2")
        ' The same available figure is also written into DetailC_aprice2TextBox.
        DetailC_aprice2TextBox.Text = v_Available.ToString("N2") '6/27/13 Change
        ' Runs for both DoWhat values, so the totals and history follow every row chosen.
        CalQtyTotals()

        If DoWhat Then
            '**Select Item**
            '**** This is Select Process 1 ****
            DetailC_itemnoTextBox.Text = ItemC_itemnoTextBox.Text
            ' An item from another warehouse is treated as a transfer. Only the first three
            ' characters of the order's warehouse are compared with the item's warehouse.
            If ItemC_warehouseTextBox.Text <> Mid(C_warehouseTextBox.Text, 1, 3) Then
                Dim i As Short
                ' Scans all 50 entries of v_cWarehouseCodes for the first one whose first three
                ' characters equal the item's warehouse. If none matches, ship-from and the
                ' comment keep their earlier values.
                For i = 0 To 49
                    If Mid(v_cWarehouseCodes(i), 1, 3) = ItemC_warehouseTextBox.Text Then
                        DetailC_shipfromTextBox.Text = v_cWarehouseCodes(i)
                        ' With item warehouse "DEF" and a list entry "DEF East", the comment
                        ' becomes "Transfer To-DEF East".
                        DetailC_comt1TextBox.Text = "Transfer To-" & Trim(DetailC_shipfromTextBox.Text)
                        Exit For
                    End If
                Next i
            End If
            DetailC_aloc3TextBox.Text = ItemC_reorderTextBox.Text
            DetailC_aprice1TextBox.Text = ItemC_eoqTextBox.Text
            DetailC_salestaxCheckBox.CheckState = CheckState.Unchecked
            ' The sales-tax box starts unchecked and is checked only when the item is non-stock.
            ' The discount box follows the item's point-lock flag the same way.
            If ItemC_nonstockCheckBox.CheckState = CheckState.Checked Then DetailC_salestaxCheckBox.CheckState = CheckState.Checked
            DetailC_discountonCheckBox.CheckState = CheckState.Unchecked
            If ItemC_pointlockCheckBox.CheckState = CheckState.Checked Then DetailC_discountonCheckBox.CheckState = CheckState.Checked
            DetailC_itemkeyTextBox.Text = ItemC_vpartnoTextBox.Text
            DetailC_shipnoTextBox.Text = ItemC_warehouseTextBox.Text
            DetailC_descripTextBox.Text = ItemC_descripTextBox.Text
            DetailC_locationTextBox.Text = ItemC_locationTextBox.Text
            DetailC_classTextBox.Text = ItemC_classTextBox.Text
            DetailC_typeTextBox.Text = ItemC_typeTextBox.Text
            DetailC_invtkeyidTextBox.Text = ItemC_keyidTextBox.Text
            ' The unit price is reformatted to four decimals, so cost "3.5" becomes "3.5000" and
            ' unreadable cost becomes "0.0000". DetailC_costTextBox gets the raw cost text
            ' unchanged.
            Decimal.TryParse(ItemC_costTextBox.Text, v_UnitPrice)
            DetailC_runitpriceTextBox.Text = v_UnitPrice.ToString("N4")
            DetailC_costTextBox.Text = ItemC_costTextBox.Text
            DetailC_altqtyTextBox.Text = ItemC_poaltqtyTextBox.Text
            DetailC_uomComboBox.Text = ItemC_pouomTextBox.Text
        End If

    End Sub

    ''' <summary>
    ''' Sums the twelve current-period and twelve last-period quantity boxes, fills the two total
    ''' fields, then refreshes the history display.
    ''' </summary>
    Private Sub CalQtyTotals()

        Dim CurrentTot As Decimal = 0
        Dim LastTot As Decimal = 0
        Dim TempDec As Decimal = 0
        Dim TempDec2 As Decimal = 0
        ' A failed TryParse sets its result to 0, so an unreadable box adds nothing and never
        ' carries over the value from the previous pair.
        Decimal.TryParse(ItemC_curtq01TextBox.Text, TempDec)
        Decimal.TryParse(ItemC_lastq01TextBox.Text, TempDec2)
        CurrentTot = Decimal.Add(CurrentTot, TempDec)
        LastTot = Decimal.Add(LastTot, TempDec2)
        Decimal.TryParse(ItemC_curtq02TextBox.Text, TempDec)
        Decimal.TryParse(ItemC_lastq02TextBox.Text, TempDec2)
        CurrentTot = Decimal.Add(CurrentTot, TempDec)
        LastTot = Decimal.Add(LastTot, TempDec2)
        Decimal.TryParse(ItemC_curtq03TextBox.Text, TempDec)
        Decimal.TryParse(ItemC_lastq03TextBox.Text, TempDec2)
        CurrentTot = Decimal.Add(CurrentTot, TempDec)
        LastTot = Decimal.Add(LastTot, TempDec2)
        Decimal.TryParse(ItemC_curtq04TextBox.Text, TempDec)
        Decimal.TryParse(ItemC_lastq04TextBox.Text, TempDec2)
        CurrentTot = Decimal.Add(CurrentTot, TempDec)
        LastTot = Decimal.Add(LastTot, TempDec2)
        Decimal.TryParse(ItemC_curtq05TextBox.Text, TempDec)
        Decimal.TryParse(ItemC_lastq05TextBox.Text, TempDec2)
        CurrentTot = Decimal.Add(CurrentTot, TempDec)
        LastTot = Decimal.Add(LastTot, TempDec2)
        Decimal.TryParse(ItemC_curtq06TextBox.Text, TempDec)
        Decimal.TryParse(ItemC_lastq06TextBox.Text, TempDec2)
        CurrentTot = Decimal.Add(CurrentTot, TempDec)
        LastTot = Decimal.Add(LastTot, TempDec2)
        Decimal.TryParse(ItemC_curtq07TextBox.Text, TempDec)
        Decimal.TryParse(ItemC_lastq07TextBox.Text, TempDec2)
        CurrentTot = Decimal.Add(CurrentTot, TempDec)
        LastTot = Decimal.Add(LastTot, TempDec2)
        Decimal.TryParse(ItemC_curtq08TextBox.Text, TempDec)
        Decimal.TryParse(ItemC_lastq08TextBox.Text, TempDec2)
        CurrentTot = Decimal.Add(CurrentTot, TempDec)
        LastTot = Decimal.Add(LastTot, TempDec2)
        Decimal.TryParse(ItemC_curtq09TextBox.Text, TempDec)
        Decimal.TryParse(ItemC_lastq09TextBox.Text, TempDec2)
        CurrentTot = Decimal.Add(CurrentTot, TempDec)
        LastTot = Decimal.Add(LastTot, TempDec2)
        Decimal.TryParse(ItemC_curtq10TextBox.Text, TempDec)
        Decimal.TryParse(ItemC_lastq10TextBox.Text, TempDec2)
        CurrentTot = Decimal.Add(CurrentTot, TempDec)
        LastTot = Decimal.Add(LastTot, TempDec2)
        Decimal.TryParse(ItemC_curtq11TextBox.Text, TempDec)
        Decimal.TryParse(ItemC_lastq11TextBox.Text, TempDec2)
        CurrentTot = Decimal.Add(CurrentTot, TempDec)
        LastTot = Decimal.Add(LastTot, TempDec2)
        Decimal.TryParse(ItemC_curtq12TextBox.Text, TempDec)
        Decimal.TryParse(ItemC_lastq12TextBox.Text, TempDec2)
        CurrentTot = Decimal.Add(CurrentTot, TempDec)
        LastTot = Decimal.Add(LastTot, TempDec2)
        m_CurtQtyTot.Text = CurrentTot.ToString("N2")
        m_LastQtyTot.Text = LastTot.ToString("N2")
        ' The month count resets to 3 on each call except while vp_InsideLoad is set. That keeps a
        ' value assigned during loading. SetHistory runs after the reset.
        If vp_InsideLoad = False Then m_CkLastXmonthsTextBox.Text = "3"
        SetHistory()

    End Sub


    ''' <summary>
    ''' Enter is swallowed and turned into a Tab. Leaving the box then raises Validated, and because
    ''' vp_ItemAccessSet is now True, Validated runs SetSelection.
    ''' </summary>
    Private Sub m_TypeIDFilter_KeyPress(sender As Object, e As KeyPressEventArgs) Handles m_TypeIDFilter.KeyPress

        If e.KeyChar = ChrW(Keys.Return) Then
            e.Handled = True
            vp_ItemAccessSet = True
            SendTabKey("{TAB}")
        End If

    End Sub

    ''' <summary>
    ''' Up arrow hands focus to the grid on its current row's cell 1. The count check is needed
    ''' because an empty list has no CurrentRow.
    ''' </summary>
    Private Sub m_TypeIDFilter_KeyDown(sender As Object, e As KeyEventArgs) Handles m_TypeIDFilter.KeyDown

        If e.KeyCode = Keys.Up Then
            e.Handled = True
            vp_ItemAccessSet = False
            If InventoryBindingSource.Count >= 1 Then
                InventoryDataGridView.CurrentRow.Cells(1).Selected = True
                InventoryDataGridView.Focus()
            End If
        End If

    End Sub

    ''' <summary>
    ''' End in the grid is taken over to accept the current row through SetSelection, replacing the
    ''' grid's default jump.
    ''' </summary>
    Private Sub InventoryDataGridView_KeyDown(sender As Object, e As KeyEventArgs) Handles InventoryDataGridView.KeyDown

        If e.KeyCode = Keys.End Then
            e.Handled = True
            vp_ItemAccessSet = False
            SetSelection()
        End If

    End Sub

    ''' <summary>
    ''' SetSelection runs only while an item is being added and only when Enter started the leave. A
    ''' Tab after typing finds vp_ItemAccessSet cleared by TextChanged.
    ''' </summary>
    Private Sub m_TypeIDFilter_Validated(sender As Object, e As EventArgs) Handles m_TypeIDFilter.Validated

        If vp_AddingNewItem Then
            If vp_ItemAccessSet Then SetSelection()
        End If

    End Sub

End Class
