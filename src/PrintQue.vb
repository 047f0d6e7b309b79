Option Explicit On

Public Class PrintQue

    Dim vp_AllowSaveAll As Boolean = False
    ''' <summary>
    ''' Stays False until the initial load and filter are done. This keeps the radio and warehouse
    ''' handlers idle while Load sets their controls, including the SelectedIndex change that would
    ''' otherwise trigger a reload.
    ''' </summary>
    Dim vp_HasLoaded As Boolean = False
    Dim vp_InputHasChgCell As Boolean = True
    ''' <summary>
    ''' Starts as the first three characters of the company number; LoadAllData overwrites it with
    ''' the warehouse chosen in the combo box.
    ''' </summary>
    Dim vp_Warehouse As String = Mid(DeclareSystemVar.v_CompNo, 1, 3)
    ''' <summary>
    ''' Copy count appended to confirmed-order print codes; LoadAllData replaces it from the
    ''' Warehouse table.
    ''' </summary>
    Dim vp_DefCopies As String = "3"

    Private Sub HostWIP_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        p_ContentDoubleClick(PrintQueueDataGridView, AddressOf PrintQueueDataGridView_CellContentDoubleClick)

        'Populate Warehouse ComboBox
        Dim vl_wh As String = ""
        Dim x, y As Int16
        x = 0
        ' Adds warehouse codes, each cut to 50 characters, until the first empty entry or until
        ' 100 entries (indexes 0 to 99) have been read.
        Do
            If ValidationUtilities.f_IsStringEmpty(DeclareSystemVar.v_cWarehouseCodes(x)) = True Then Exit Do
            vl_wh = Mid(DeclareSystemVar.v_cWarehouseCodes(x), 1, 50)
            m_WarehouseComboBox.Items.Add(vl_wh)
            x += 1S
            If x > 99 Then Exit Do
        Loop
        'Select current warehouse as default
        y = 0
        x = 0
        ' Walks the same list to find the entry whose first three characters match the company
        ' number; y then holds that entry's index.
        Do
            If ValidationUtilities.f_IsStringEmpty(DeclareSystemVar.v_cWarehouseCodes(x)) = True Then Exit Do
            If Mid(DeclareSystemVar.v_cWarehouseCodes(x), 1, 3) = Mid(DeclareSystemVar.v_CompNo, 1, 3) Then Exit Do
            y += 1S
            x += 1S
            If x > 99 Then Exit Do
        Loop
        ' Must run before LoadAllData, which reads the combo's text to pick the warehouse to load.
        If y >= m_WarehouseComboBox.Items.Count Then y = -1S
        m_WarehouseComboBox.SelectedIndex = y

        LoadAllData()
        m_CustNoRadio.Checked = False
        m_OrderNoRadio.Checked = True
        ' Default window runs from 15 days ago to 10 days ahead; SetFilter applies it to
        ' c_dteupdated.
        m_From_DateTimePicker.Value = DateTime.Now.AddDays(-15)
        m_To_DateTimePicker.Value = DateTime.Now.AddDays(10)
        m_NotPrtCheckBox.CheckState = CheckState.Unchecked
        SetFilter()
        ' When character 97 of the user options string is "N", the user cannot switch warehouses.
        If GetChar(DeclareSystemVar.v_UsersOptions, 97) = "N" Then
            m_WarehouseComboBox.Enabled = False
        End If
        vp_HasLoaded = True
    End Sub

    Private Sub LoadAllData()

        vp_Warehouse = Mid(m_WarehouseComboBox.Text, 1, 3)
        Main.p_ProGressBar(True, "Retrieving Open Orders Print Queue Data...", 2)

        Dim vl_DefIvCopy As Short = 0
        ' Default copies come from the Warehouse row whose c_sysid matches the company number, not
        ' the combo's selection. If no row matches, the value stays 0 and vp_DefCopies becomes
        ' "0".
        Me.WarehouseTableAdapter.Fill(Me.SystemDataSet.Warehouse)
        With Me.SystemDataSet.Warehouse
            ' Look through datarows in table for a match
            For Each dRow In .Rows
                If dRow.c_sysid = Mid(DeclareSystemVar.v_CompNo, 1, 3) Then
                    vl_DefIvCopy = CType(dRow.c_ivcopy, Int16)
                    Exit For
                End If
            Next
        End With
        ' For example, a c_ivcopy of 2 gives "2", which is later appended to confirmed orders as
        ' "12345 - C2".
        vp_DefCopies = CStr(vl_DefIvCopy.ToString("N0"))
        Main.p_ProGressBar(False, "Retrieving Open Orders Print Queue Data...", 1)
        ' Reloads the grid's table with status "O" rows for the selected warehouse.
        ' ClearBeforeFill replaces the old rows, so the binding source filter must be reapplied
        ' afterwards.
        Me.PrintQueueTableAdapter.FillByOpenWareHouse(Me.OrdersDataSet.PrintQueue, "O", vp_Warehouse)
        Main.p_ProGressBar(False, "Finalizing Load...", 0)
        DeclareSystemVar.v_WorkProGressBar.Hide()

    End Sub

    Private Sub CmdRefresh_Click(sender As Object, e As EventArgs) Handles CmdRefresh.Click
        Try
            ' Suspends the handlers during the reload. Errors are shown and the progress bar
            ' hidden, and the filter is reapplied even when the load fails.
            vp_HasLoaded = False
            LoadAllData()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.OkOnly Or MsgBoxStyle.Critical)
            DeclareSystemVar.v_WorkProGressBar.Hide()
        End Try
        SetFilter()
        vp_HasLoaded = True
    End Sub

    Private Sub SetFilter()

        Dim vl_Sdate As DateTime = Main.f_ReturnFilterDateTimes(True, m_From_DateTimePicker.Value)
        Dim vl_Edate As DateTime = Main.f_ReturnFilterDateTimes(False, m_To_DateTimePicker.Value)
        Dim vl_statcode As String = "X"
        ' Doubles single quotes so typed text cannot break the filter string, then appends % for a
        ' prefix match: "AB" becomes c_custno LIKE 'AB%'.
        Dim vl_Key As String = Replace(EscapeLikeText(Trim(m_FilterKey.Text)), "'", "''") & "%"
        ' Default filter by date only, excluding rows whose c_statcode is X.
        Dim vl_First As String = "(c_statcode NOT LIKE '" & vl_statcode & "' AND c_dteupdated >= '" & CStr(vl_Sdate) & "' AND c_dteupdated <= '" & CStr(vl_Edate) & "')"
        Dim vl_Second As String = ""

        'Filter just by Cust or just by Order
        If m_NotPrtCheckBox.CheckState = CheckState.Unchecked Then
            If m_CustNoRadio.Checked = True Then
                vl_Second = "(c_statcode NOT LIKE '" & vl_statcode & "' AND c_custno LIKE '" & vl_Key & "' AND c_dteupdated >= '" & CStr(vl_Sdate) & "' AND c_dteupdated <= '" & CStr(vl_Edate) & "')"
            End If
            If m_OrderNoRadio.Checked = True Then
                vl_Second = "(c_statcode NOT LIKE '" & vl_statcode & "' AND c_invno LIKE '" & vl_Key & "' AND c_dteupdated >= '" & CStr(vl_Sdate) & "' AND c_dteupdated <= '" & CStr(vl_Edate) & "')"
            End If
        Else
            ' With Not Printed ticked, the status exclusion is dropped and only rows with
            ' c_printed False are kept.
            vl_First = "(c_printed = False AND c_dteupdated >= '" & CStr(vl_Sdate) & "' AND c_dteupdated <= '" & CStr(vl_Edate) & "')"
            If m_CustNoRadio.Checked = True Then
                vl_Second = "(c_printed = False AND c_custno LIKE '" & vl_Key & "' AND c_dteupdated >= '" & CStr(vl_Sdate) & "' AND c_dteupdated <= '" & CStr(vl_Edate) & "')"
            End If
            If m_OrderNoRadio.Checked = True Then
                vl_Second = "(c_printed = False AND c_invno LIKE '" & vl_Key & "' AND c_dteupdated >= '" & CStr(vl_Sdate) & "' AND c_dteupdated <= '" & CStr(vl_Edate) & "')"
            End If
        End If
        'Filter just dates
        If Trim(m_FilterKey.Text) = "" Then
            PrintQueueBindingSource.Filter = vl_First
        Else
            PrintQueueBindingSource.Filter = vl_Second
        End If

    End Sub

    Private Sub OrderEntry_Shown(sender As Object, e As EventArgs) Handles MyBase.Shown

        ' These bound controls stay on the form so code can read and set the current row, but
        ' users never see them.
        C_invnoTextBox.Visible = False
        C_printedCheckBox.Visible = False
        C_keyidTextBox.Visible = False

    End Sub

    Private Sub All_FormClosing(sender As Object, e As FormClosingEventArgs) Handles MyBase.FormClosing

        ' Clears entry 18 of the open-forms flags when the window closes.
        DeclareSystemVar.v_OpenFormsL(18) = False

    End Sub

    Private Sub CmdSetFilter_Click(sender As Object, e As EventArgs) Handles CmdSetFilter.Click
        SetFilter()
    End Sub

    Private Sub AnyRadio_Click(sender As Object, e As EventArgs) Handles m_CustNoRadio.Click, m_OrderNoRadio.Click
        If vp_HasLoaded = True Then
            Dim vl_rbname As String = CType(sender, RadioButton).Name
            ' Each radio clears the other explicitly before the filter is rebuilt from the new
            ' choice.
            If vl_rbname.StartsWith("m_CustNoRadio") = True Then m_OrderNoRadio.Checked = False
            If vl_rbname.StartsWith("m_OrderNoRadio") = True Then m_CustNoRadio.Checked = False
            SetFilter()
        End If
    End Sub

    Private Sub m_FilterKey_TextChanged(sender As Object, e As EventArgs) Handles m_FilterKey.TextChanged
        SetFilter()
    End Sub

    Private Sub PrintQueueDataGridView_CellContentDoubleClick(sender As Object, e As DataGridViewCellEventArgs) Handles PrintQueueDataGridView.CellContentDoubleClick

        ' Cells are addressed by position, so the grid's column order matters: 2 is OrderNo, 3
        ' AcctNo, 9 TP (c_typeorder) and 10 AD (c_addon). Double-clicking the account cell prints
        ' a label for the row's order number.
        If PrintQueueDataGridView.CurrentRow.Cells(3).Selected = True Then 'Customer
            Dim vl_invno As String = Trim(CStr(PrintQueueDataGridView.CurrentRow.Cells(2).Value))
            'Capture Label Variables
            Using MyLabels As New CustomReports.DotPrtLabels 'Dot Matrix Printer Labels
                MyLabels.ReceiveVars(vl_invno, "S", Mid(DeclareSystemVar.v_UserSelName, 1, 3),
                            Mid(DeclareSystemVar.v_CompNo, 1, 3))
                MyLabels.TopLevel = True
                MyLabels.ShowDialog()
            End Using
        End If
        If PrintQueueDataGridView.CurrentRow.Cells(2).Selected = True Then 'OrderNo
            Dim vl_invno As String = Trim(CStr(PrintQueueDataGridView.CurrentRow.Cells(2).Value))
            Dim vl_statcode As String = Trim(CStr(PrintQueueDataGridView.CurrentRow.Cells(9).Value))
            Dim vl_AddOn As String = Trim(CStr(PrintQueueDataGridView.CurrentRow.Cells(10).Value))
            'If AddOn, ask if they only want to print the AddOn Order
            If Not (ValidationUtilities.f_IsStringEmpty(vl_AddOn)) And vl_statcode = "W" Then
                DeclareSystemVar.v_Msg = "This order indicates Add-Ons... Print Only the Add-Ons?  NO will print the entire order..."
                DeclareSystemVar.v_MsgIcon = 3
                Main.p_GetYesNo()
                If DeclareSystemVar.v_ans = "Yes" Then
                    vl_statcode = "A"
                End If
            End If
            ' Clears all 50 shared print slots so that codes from an earlier print are not picked
            ' up.
            For x = 0 To 49
                DeclareSystemVar.v_cPrtOrderNumCodes(x) = ""
            Next
            DeclareSystemVar.v_cPrtOrderNumCodes(0) = Trim(vl_invno) & " - " & vl_statcode
            ' Confirmed orders carry the default copy count, such as "12345 - C3" with slot 1
            ' "PrintAll - C".
            If vl_statcode = "C" Then 'Tag C-Confirmed with the Default # of Copies
                DeclareSystemVar.v_cPrtOrderNumCodes(0) = Trim(vl_invno) & " - " & vl_statcode & vp_DefCopies
                DeclareSystemVar.v_cPrtOrderNumCodes(1) = "PrintAll - " & vl_statcode
            End If
            ' For W, B, R and A, slot 1 becomes "PtCopies - " plus the code; add-ons also append
            ' the AD value, so "PtCopies - A2".
            If Main.f_IsThisCharPresent("WBRA", vl_statcode) = True Then
                DeclareSystemVar.v_cPrtOrderNumCodes(0) = Trim(vl_invno) & " - " & vl_statcode
                If vl_statcode = "A" Then DeclareSystemVar.v_cPrtOrderNumCodes(1) = "PtCopies - " & vl_statcode & vl_AddOn
                If Not vl_statcode = "A" Then DeclareSystemVar.v_cPrtOrderNumCodes(1) = "PtCopies - " & vl_statcode
            End If
            'Capture Order Numbers
            If Not (ValidationUtilities.f_IsStringEmpty(DeclareSystemVar.v_cPrtOrderNumCodes(0))) Then
                Dim vl_Zx As Boolean = False
                ' Codes outside WBRAC, such as Q, send only slot 0 and pass False to PrtOrders.
                If Main.f_IsThisCharPresent("WBRAC", vl_statcode) = True Then vl_Zx = True
                Using PrtOrders1 As New PrtOrders
                    PrtOrders1.ReceiveVars(vl_Zx)
                    PrtOrders1.TopLevel = True
                    PrtOrders1.ShowDialog()
                End Using
                ' Ticks c_printed on the current row through the hidden bound checkbox once the
                ' print dialog closes.
                C_printedCheckBox.CheckState = CheckState.Checked
            End If
        End If
    End Sub

    Private Sub m_WarehouseComboBox_SelectedValueChanged(sender As Object, e As EventArgs) Handles m_WarehouseComboBox.SelectedValueChanged
        If vp_HasLoaded = True Then
            Try
                vp_HasLoaded = False
                ' Same guarded reload as Refresh, for the newly chosen warehouse.
                LoadAllData()
            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.OkOnly Or MsgBoxStyle.Critical)
                DeclareSystemVar.v_WorkProGressBar.Hide()
            End Try
            SetFilter()
            vp_HasLoaded = True
        End If
    End Sub

    Private Sub m_NotPrtCheckBox_Click(sender As Object, e As EventArgs) Handles m_NotPrtCheckBox.Click
        SetFilter()
    End Sub

End Class
