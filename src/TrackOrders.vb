''' <summary>
''' Shows order status history: Load fills the warehouse combo from v_cWarehouseCodes, selects the
''' company's own warehouse, sets a default date range, then calls LoadAllData and SetFilter in that
''' order. LoadAllData queries the database by From date and warehouse, while SetFilter only narrows
''' the rows already in GeneralDataSet.TrackOrder through the binding source filter. Refresh and a
''' warehouse change do both steps again; the radios, the search text and Set Filter only re-filter.
''' vp_HasLoaded stays False during Load and during each reload, so radio and combo events raised
''' then do nothing. Double-clicking an order number fills v_cPrtOrderNumCodes and opens PrtOrders
''' modally.
''' </summary>
Public Class TrackOrders
    Private vp_AllowSaveAll As Boolean = False
    Private vp_HasLoaded As Boolean = False
    Private vp_InputHasChgCell As Boolean = True
    Private vp_Warehouse As String = Mid(v_CompNo, 1, 3)
    Private vp_DefCopies As String = "3"
    Private vp_DefCopiesWO As Int16 = 1
    Private vp_DefCopiesIV As Int16 = 1

    Private Sub HostWIP_Load(sender As Object, e As EventArgs) Handles Me.Load
        p_ContentDoubleClick(TrackOrderDataGridView, AddressOf PrintQueueDataGridView_CellContentDoubleClick)
        ' filter warehousecombo..
        Dim vL_cWarehouse As String = ""
        ' Stops at the first empty code, so only the entries before it are listed. Each item keeps
        ' up to 50 characters, and its first three are the warehouse code.
        Dim vL_iCount As Int16
        For vL_iCount = 0 To 99
            If f_IsStringEmpty(v_cWarehouseCodes(vL_iCount)) Then Exit For
            vL_cWarehouse = (Mid(v_cWarehouseCodes(vL_iCount), 1, 50))
            m_WarehouseComboBox.Items.Add(vL_cWarehouse)
        Next
        ' find this starting location combo. vp_CompNo
        Dim vL_iLocation As Int16 = 0
        ' Counts entries until one starts with the same three characters as v_CompNo. With codes
        ' ABC and DEF and v_CompNo starting DEF, the index is 1.
        For vL_iCount = 0 To 99
            If f_IsStringEmpty(v_cWarehouseCodes(vL_iCount)) Then Exit For
            If Mid(v_cWarehouseCodes(vL_iCount), 1, 3) = Mid(v_CompNo, 1, 3) Then Exit For
            vL_iLocation += 1
        Next

        If vL_iLocation >= m_WarehouseComboBox.Items.Count Then vL_iLocation = -1
        m_WarehouseComboBox.SelectedIndex = vL_iLocation
        m_CustNoRadio.Checked = False
        m_OrderNoRadio.Checked = True
        ' The From date is a query parameter in LoadAllData, so history older than 120 days
        ' appears only after changing From and pressing Refresh.
        m_From_DateTimePicker.Value = Date.Now.AddDays(-120)
        m_To_DateTimePicker.Value = Date.Now.AddDays(10)
        LoadAllData()
        SetFilter()
        ' GetChar is 1-based. An N at position 97 of v_UsersOptions disables the combo, which
        ' keeps the starting warehouse.
        If GetChar(v_UsersOptions, 97) = "N" Then
            m_WarehouseComboBox.Enabled = False
        End If
        vp_HasLoaded = True
    End Sub

    Private Sub LoadAllData()
        ' The query warehouse is the selected combo text's first three characters.
        vp_Warehouse = Mid(m_WarehouseComboBox.Text, 1, 3)
        p_ProGressBar(True, "Retrieving TrackOrders Data...", 2)
        '
        ' Set default copies for Invoice and Order to print from this WareHouse
        '
        Me.WarehouseTableAdapter.Fill(Me.SystemDataSet.Warehouse)
        ' Copy counts come from the row matching v_CompNo, not the selected warehouse. If no row
        ' matches, the previous values (initially 1) stay.
        For Each RowsWH In Me.SystemDataSet.Warehouse.Rows
            If RowsWH.c_sysid = Mid(v_CompNo, 1, 3) Then
                vp_DefCopiesIV = RowsWH.c_ivcopy
                vp_DefCopiesWO = RowsWH.c_wocopy
                Exit For
            End If
        Next
        vp_DefCopies = vp_DefCopiesWO.ToString("N0")

        p_ProGressBar(False, "Retrieving TrackOrders Data...", 1)
        ' Only the From date and warehouse limit the query. The To date and search key are applied
        ' afterwards by SetFilter.
        Me.TrackOrderTableAdapter.FillByWarehouseCrt(Me.GeneralDataSet.TrackOrder, m_From_DateTimePicker.Value, vp_Warehouse)

        p_ProGressBar(False, "Finalizing Load...", 0)
        v_WorkProGressBar.Hide()
    End Sub

    Private Sub CmdRefresh_Click(sender As Object, e As EventArgs) Handles CmdRefresh.Click
        Try
            vp_HasLoaded = False
            LoadAllData()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.OkOnly Or MsgBoxStyle.Critical)
            v_WorkProGressBar.Hide()
        End Try
        SetFilter()
        vp_HasLoaded = True
    End Sub

    Private Sub SetFilter()
        Dim wL_FromDateTime As DateTime = f_ReturnFilterDateTimes(True, m_From_DateTimePicker.Value)
        Dim wL_ToDateTime As DateTime = f_ReturnFilterDateTimes(False, m_To_DateTimePicker.Value)
        Dim vl_ExcludeStatus As String = "X"
        ' Doubles quotes so O'NEIL stays inside the quoted literal, then appends % for a prefix
        ' match: 12 becomes 12% and matches 12345.
        Dim vL_FilterKey As String = Trim(m_FilterKey.Text).Replace("'", "''") & "%"
        ' Excludes status X and bounds c_crtdate. CStr writes the dates in the current culture's
        ' format.
        Dim vL_KeyFilter As String = "(c_statcode NOT LIKE '" & vl_ExcludeStatus & "' AND c_crtdate >= '" & CStr(wL_FromDateTime) & "' AND c_crtdate <= '" & CStr(wL_ToDateTime) & "')"
        Dim vl_SearchString As String = ""
        ' set corect key_filter...
        If m_CustNoRadio.Checked Then vl_SearchString = "(c_statcode NOT LIKE '" & vl_ExcludeStatus & "' AND c_custno LIKE '" & vL_FilterKey & "' AND c_crtdate >= '" & CStr(wL_FromDateTime) & "' AND c_crtdate <= '" & CStr(wL_ToDateTime) & "')"
        If m_OrderNoRadio.Checked Then vl_SearchString = "(c_statcode NOT LIKE '" & vl_ExcludeStatus & "' AND c_ordno LIKE '" & vL_FilterKey & "' AND c_crtdate >= '" & CStr(wL_FromDateTime) & "' AND c_crtdate <= '" & CStr(wL_ToDateTime) & "')"
        If m_CustNameRadio.Checked Then vl_SearchString = "(c_statcode NOT LIKE '" & vl_ExcludeStatus & "' AND c_company LIKE '" & vL_FilterKey & "' AND c_crtdate >= '" & CStr(wL_FromDateTime) & "' AND c_crtdate <= '" & CStr(wL_ToDateTime) & "')"
        If m_CrtUserRadio.Checked Then vl_SearchString = "(c_statcode NOT LIKE '" & vl_ExcludeStatus & "' AND c_crtuser LIKE '" & vL_FilterKey & "' AND c_crtdate >= '" & CStr(wL_FromDateTime) & "' AND c_crtdate <= '" & CStr(wL_ToDateTime) & "')"

        ' With a blank key the date-only filter is used. With a key but no radio checked, the
        ' search string is empty and the filter is cleared.
        If Trim(m_FilterKey.Text) = "" Then
            TrackOrderBindingSource.Filter = vL_KeyFilter
        Else
            TrackOrderBindingSource.Filter = vl_SearchString
        End If

    End Sub

    Private Sub OrderEntry_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        C_invnoTextBox.Visible = False
    End Sub

    Private Sub All_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' Clears slot 20 of v_OpenFormsL when the form closes.
        v_OpenFormsL(20) = False
    End Sub

    Private Sub CmdSetFilter_Click(sender As Object, e As EventArgs) Handles CmdSetFilter.Click
        SetFilter()
    End Sub

    Private Sub AnyRadio_Click(sender As Object, e As EventArgs) Handles m_OrderNoRadio.Click, m_CustNoRadio.Click, m_CustNameRadio.Click, m_CrtUserRadio.Click
        If vp_HasLoaded Then SetFilter()
    End Sub

    Private Sub m_FilterKey_TextChanged(sender As Object, e As EventArgs) Handles m_FilterKey.TextChanged
        ' Not gated by vp_HasLoaded, so every keystroke re-filters.
        SetFilter()
    End Sub

    Private Sub PrintQueueDataGridView_CellContentDoubleClick(sender As Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles TrackOrderDataGridView.CellContentDoubleClick
        ' Cells are indexed by column collection position, so reordering columns doesn't change
        ' them: 1 is c_ordno and 8 is c_typeorder.
        If TrackOrderDataGridView.CurrentRow.Cells(1).Selected Then
            Dim vL_OrderNo As String = Trim(TrackOrderDataGridView.CurrentRow.Cells(1).Value)
            Dim vL_TyOrder As String = Trim(TrackOrderDataGridView.CurrentRow.Cells(8).Value)
            If vL_TyOrder = "D" Then GoTo ExitPoint
            ' Clears all 50 entries so no codes are left over from an earlier print.
            For vL_Counter = 0 To 49
                v_cPrtOrderNumCodes(vL_Counter) = ""
            Next
            v_cPrtOrderNumCodes(0) = Trim(vL_OrderNo) & " - " & vL_TyOrder

            ' For order A123 of type C with 2 invoice copies, this gives A123 - C2 and PrintAll -
            ' C. It also overwrites vp_DefCopies until the next load.
            If vL_TyOrder = "C" Then
                vp_DefCopies = vp_DefCopiesIV.ToString("N0")
                v_cPrtOrderNumCodes(0) = Trim(vL_OrderNo) & " - " & vL_TyOrder & vp_DefCopies
                v_cPrtOrderNumCodes(1) = "PrintAll - " & vL_TyOrder
            End If
            ' For type W, B or R this gives A123 - W and PtCopies - W. Other types keep only A123
            ' - Q.
            If f_IsThisCharPresent("WBR", vL_TyOrder) Then
                v_cPrtOrderNumCodes(0) = Trim(vL_OrderNo) & " - " & vL_TyOrder
                v_cPrtOrderNumCodes(1) = "PtCopies - " & vL_TyOrder
            End If

            If f_IsStringEmpty(v_cPrtOrderNumCodes(0)) Then GoTo ExitPoint
            Dim vL_WithRestore As Boolean = False
            If f_IsThisCharPresent("WBRC", vL_TyOrder) Then
                vL_WithRestore = True
            End If

            ' Shown modally, and disposed by Using when closed.
            Using oForm = New EvmeRel.PrtOrders()
                oForm.ReceiveVars(vL_WithRestore)
                oForm.TopLevel = True
                oForm.ShowDialog()
            End Using
        End If
ExitPoint:
    End Sub

    Private Sub m_WarehouseComboBox_SelectedValueChanged(sender As Object, e As EventArgs) Handles m_WarehouseComboBox.SelectedValueChanged
        ' Skips the SelectedIndex change made during Load. Afterwards it reloads and re-filters,
        ' keeping the flag False meanwhile.
        If vp_HasLoaded Then
            Try
                vp_HasLoaded = False
                LoadAllData()
            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.OkOnly Or MsgBoxStyle.Critical)
                v_WorkProGressBar.Hide()
            End Try
            SetFilter()
            vp_HasLoaded = True
        End If
    End Sub


End Class
