Partial Public Class EditOrders
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Stores the caller's mode string in vp_DoWhat; the parameter is ByRef but is only read, so
    ''' the caller's variable is left as it was.
    ''' </summary>
    Public Sub ReceiveVars(ByRef cDoWhat As String)
        vp_DoWhat = cDoWhat
    End Sub
    ''' <summary>
    ''' Loads in a fixed order: the background-job check first, then the system tables, then the
    ''' setup steps that read those tables, then the default copy count, then a modal dialog, and
    ''' last the sub-table load.
    ''' </summary>
    Private Sub Form_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim SystemRow As Object
        ' When background job slot 1 is running, the user is told and the form closes before any
        ' table is filled; Exit Sub is needed because Close does not end this handler, so without
        ' it the loads below would still run.
        If v_cThreadRunning(1) = True Then
            v_Msg = v_ThreadRunMessage
            v_MsgIcon = MsgBoxStyle.OkCancel
            Call p_GetOkOnly()
            Me.Close()
            Exit Sub
        End If
        Me.m_WarehouseCheckBox.CheckState = CheckState.Checked
        ' Only the first call passes True; the later calls pass False, and the trailing number
        ' steps down 3, 2, 1, 0 as each load stage finishes.
        Call p_ProGressBar(True, "Retrieving System Data...", 3)
        Me.WarehouseTableAdapter.Fill(SystemDataSet.Warehouse)
        Me.LookUp1TableAdapter.Fill(Me.SystemDataSet.LookUp1)
        ' Only level "1" lookup rows are loaded into LookUp2.
        Me.LookUp2TableAdapter.FillByLevelID(Me.SystemDataSet.LookUp2, "1")
        Me.TermsTableAdapter.Fill(SystemDataSet.Terms)
        Call p_ProGressBar(False, "Retrieving System Invt Data...", 2)
        ' Only inventory rows of class "Misc" are loaded, so other classes are absent from this
        ' dataset on this screen.
        Me.InventoryTableAdapter.FillByClass(Me.InventoryDataSet.Inventory, "Misc")
        Call p_ProGressBar(False, "Setting Up System Data...", 1)
        Call LoadShippingAddOn()
        Call f_SetUpPrintUpd("Empty", False)
        ' Must come after the Terms fill above, because it reads SystemDataSet.Terms.Rows.
        Call LoadLockTerms()
        Call p_ProGressBar(False, "Setting Up System Data...", 0)
        v_WorkProGressBar.Hide()
        Me.FormHeader.Text = "Create/Edit Orders"
        Me.m_GetNextPanelHeader.Text = "Create/Edit Orders Process..."
        ' Matches a warehouse on the first three characters of v_CompNo, so "001ABC" looks for
        ' c_sysid "001". Exit For means the first matching row wins. With no match, vp_DefCopiesIV
        ' and vp_DefCopiesWO keep whatever values they already had.
        For Each SystemRow In SystemDataSet.Warehouse.Rows
            If SystemRow.c_sysid = Mid(v_CompNo, 1, 3) Then
                vp_DefCopiesIV = SystemRow.c_ivcopy
                vp_DefCopiesWO = SystemRow.c_wocopy
                Exit For
            End If
        Next
        ' The "N0" format shows the copy count as a whole number with group separators, for
        ' example 2 gives "2".
        m_PrtCopies.Text = vp_DefCopiesWO.ToString("N0")
        Me.m_ItemNoRadio.Checked = True
        ' The dialog is shown modally, so the load pauses here until it is closed. Using disposes
        ' it afterwards.
        Using x_Form As New MiscUpdates
            x_Form.ReceiveVars("UserSubTest")
            x_Form.TopLevel = True
            x_Form.ShowDialog()
        End Using
        TrdLoadSubTables("nothing", "I")
        ' Taking the grid out of the tab order means the Tab sent by the Enter handler never lands
        ' on it.
        Me.DetailsDataGridView.TabStop = False

    End Sub

    ''' <summary>
    ''' Marking Enter as handled stops the key from reaching the control. Sending a Tab then moves
    ''' focus to the next control in tab order, so pressing Enter moves the user through these
    ''' fields one by one.
    ''' </summary>
    Private Sub AnyText_EnterKey(sender As Object, e As KeyPressEventArgs) Handles C_ponumTextBox.KeyPress, C_comt1TextBox.KeyPress, C_comt2TextBox.KeyPress, C_comt3TextBox.KeyPress, C_terrcodeTextBox.KeyPress, C_taxcodeTextBox.KeyPress, C_deptcodeTextBox.KeyPress, C_mapcodeTextBox.KeyPress, C_colamtTextBox.KeyPress, C_termsComboBox.KeyPress, C_routeTextBox.KeyPress, C_shipviaComboBox.KeyPress, m_GetNextPanelOrdNo.KeyPress, m_PrtCopies.KeyPress
        If e.KeyChar = ChrW(Keys.Enter) Then
            e.Handled = True
            Call SendTabKey("{TAB}")
        End If
    End Sub
    ''' <summary>
    ''' Rebuilds vp_LockTermsAry with the names of active level "2" terms that are password locked.
    ''' All 75 slots, 0 to 74, are blanked first, so names from an earlier run do not remain.
    ''' </summary>
    Private Sub LoadLockTerms()
        Dim SystemRow As Object
        Dim x_Cnt1 As Integer
        For x_Cnt1 = 0 To 74
            vp_LockTermsAry(x_Cnt1) = ""
        Next
        For Each SystemRow In SystemDataSet.Terms.Rows
            ' And, not AndAlso, is used here, so all three fields are read for every row.
            If SystemRow.c_active And SystemRow.c_level = "2" And SystemRow.c_ispasswordon Then
                ' Each qualifying name goes into the first empty slot, so names keep table order.
                ' For example, three matches fill slots 0 to 2. If more than 75 terms qualify, the
                ' extra names find no empty slot and are dropped.
                For x_Cnt1 = 0 To 74
                    If f_IsStringEmpty(vp_LockTermsAry(x_Cnt1)) Then
                        vp_LockTermsAry(x_Cnt1) = SystemRow.c_selname
                        Exit For
                    End If
                Next
            End If
        Next
    End Sub
End Class
