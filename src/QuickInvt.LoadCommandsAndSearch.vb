Partial Public Class QuickInvt
    Inherits System.Windows.Forms.Form

#Region "     Local and Global Variables Declarations"
    ''' <summary>
    ''' Keeps the caller's run type for later checks. CmdsOnOff always disables the warehouse filter
    ''' for "S". CmdApply_Click runs the warehouse update only for "G". The ByRef argument is read
    ''' here but never changed.
    ''' </summary>
    Public Sub ReceiveVars(ByRef cRunType As String)
        vp_RunType = cRunType
    End Sub
#End Region


#Region "     Load, Refresh and Closing an Screen "

    ' *******************************************************************************
    '       
    '       Purpose: Load Form Module
    '
    ' *******************************************************************************
    Private Sub Inventory_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        ' ++++ First check if there's currently a Working Thread Running
        '      from the form closing event... 

        If v_cThreadRunning(1) = True Then
            ' Another inventory worker (slot 1 of v_cThreadRunning) is still busy, so the user is
            ' told and the form closes before any tables are filled.
            v_Msg = v_ThreadRunMessage
            v_MsgIcon = 1
            p_GetOkOnly()
            Close()
            Exit Sub
        End If

        ' The lookup and option tables are filled synchronously here, with the progress bar shown.
        ' Combo boxes bound to SystemDataSet therefore have their lists before the inventory load
        ' starts.
        p_ProGressBar(True, "Retrieving System Data...", 1)

        Me.LookUp1TableAdapter.Fill(SystemDataSet.LookUp1)
        Me.SelOptionsTableAdapter.Fill(SystemDataSet.SelOptions)

        ' Commands and inputs start disabled, so nothing can be edited or navigated while the
        ' inventory tables are still loading.
        CmdsOnOff(False, False, False, False)
        InputsOnOff(False)

        ' Clone copies only the DataSet schema (tables, columns, constraints) and no rows.
        ' InventoryClone therefore starts as an empty structure matching InventoryDataSet.
        InventoryClone = InventoryDataSet.Clone
        InventoryClone.Clear()

        ' Default search state: filter by item number, with only item number checked. The
        ' warehouse filter starts on, and the sort-key and adjustment-only options start off.
        m_ItemNoRadio.Checked = True
        m_DescripRadio.Checked = False
        m_VPNRadio.Checked = False
        m_AuxRadio.Checked = False
        m_CatalogRadio.Checked = False
        m_WarehouseCheckBox.CheckState = CheckState.Checked
        m_SortKeyIDCatalog.CheckState = CheckState.Unchecked
        m_SortKeyIDVendNo.CheckState = CheckState.Unchecked

        m_AdjustmentOnlyCheckBox.CheckState = CheckState.Unchecked

        m_SaveAtApply.CheckState = CheckState.Unchecked

        v_WorkProGressBar.Hide()

        ' Each caller sets m_DataTablesUpd before calling TrdLoadTables, which reads it. Load,
        ' refresh and save each pass their own value.
        m_DataTablesUpd = "1234567890ABTL"

        TrdLoadTables()
        LoadTabValues()
    End Sub
    Private Sub AnyText_EnterKey(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles _
    C_itemnoTextBox.KeyPress, _
    C_descripTextBox.KeyPress, _
    C_vpartnoTextBox.KeyPress, _
    C_auxitemnoTextBox.KeyPress, _
    C_catalogTextBox.KeyPress, _
    C_vendnoTextBox.KeyPress, _
    C_type2TextBox.KeyPress, _
    C_locationTextBox.KeyPress, _
    C_classComboBox.KeyPress, _
    C_typeComboBox.KeyPress, _
    C_avgboxTextBox.KeyPress, _
    C_webimageTextBox.KeyPress, _
    C_webtypeComboBox.KeyPress, _
    C_colorComboBox.KeyPress, _
    C_frmtypeComboBox.KeyPress, _
    C_iwidthComboBox.KeyPress, _
    C_wasteTextBox.KeyPress, _
    C_altuom1ComboBox.KeyPress, _
    C_altuom2ComboBox.KeyPress, _
    C_altuom3ComboBox.KeyPress, _
    C_uomComboBox.KeyPress, _
    m_reorderTextBox.KeyPress, _
    m_onhandTextBox.KeyPress, _
    m_onorderTextBox.KeyPress, _
    C_price1TextBox.KeyPress, _
    C_altprice1TextBox.KeyPress, _
    C_altprice2TextBox.KeyPress, _
    C_altprice3TextBox.KeyPress, _
    C_altprice4TextBox.KeyPress, _
    C_price2TextBox.KeyPress, _
    C_price3TextBox.KeyPress, _
    C_price4TextBox.KeyPress, _
    C_price5TextBox.KeyPress, _
    C_costTextBox.KeyPress, _
    C_altqty1TextBox.KeyPress, _
    C_altqty2TextBox.KeyPress, _
    C_altqty3TextBox.KeyPress, _
    C_altqty4TextBox.KeyPress, _
    m_RightLimitChr.KeyPress, _
    m_LeftLimitChr.KeyPress

        ' Only Enter (character 13) is handled. It is swallowed and turned into a Tab, so Enter
        ' steps through the edit fields in tab order. Every other key reaches the control
        ' unchanged.
        If e.KeyChar <> Chr(13) Then Exit Sub
        e.Handled = True
        SendTabKey("{TAB}")
    End Sub
    Private Sub LoadTabValues()
        ' vp_IsTabLoading is cleared only after Set_mVariables has run, so code that checks the
        ' flag sees loading finished only once the m_ variables are set.
        Set_mVariables()
        vp_IsTabLoading = False
    End Sub
    Private Sub CmdRefresh_Click(ByVal sender As Object, ByVal e As EventArgs) Handles CmdRefresh.Click
        ' ******************************************************************************
        '  Saving to Update Table Processing
        ' ******************************************************************************
        If vp_AllowSaveAll = True Then
            ' vp_AllowSaveAll is set by Apply while changes are only in memory. Refreshing reloads
            ' the tables and drops those changes, so the user must confirm first; "No" leaves
            ' everything as it was.
            v_Msg = v_RefreshMessage
            v_MsgIcon = 2
            p_GetYesNo()
            If v_ans = "No" Then Exit Sub
        End If

        'Warning Message for Active Inventory Processing
        If v_cThreadRunning(1) = True Then
            v_Msg = v_ThreadRunMessage
            v_MsgIcon = 1
            p_GetOkOnly()
            Exit Sub
        End If

        ' The current key id is kept in vp_KeyID before the reload, so the same record can be
        ' found again afterwards.
        vp_KeyID = C_keyidTextBox.Text
        CmdsOnOff(False, False, False, False)
        InputsOnOff(False)

        m_DataTablesUpd = "1234567890abFL"

        TrdLoadTables()
    End Sub
    Private Sub All_FormClosing(ByVal sender As Object, ByVal e As FormClosingEventArgs) Handles Me.FormClosing
        ' ******************************************************************************
        ' Saving to Update Table Processing
        ' ******************************************************************************
        If vp_AllowSaveAll = True Then
            ' Unsaved applied changes prompt a confirmation. Setting e.Cancel when the user
            ' answers "No" keeps the form open with the data intact.
            v_Msg = v_ExitMessage
            v_MsgIcon = 2
            p_GetYesNo()
            If v_ans = "No" Then
                e.Cancel = True
                Exit Sub
            End If
        End If
        ' Past this point the form is really closing. The thread flag is cleared, so the next open
        ' of this screen is not blocked, and the three datasets are emptied.
        vp_InputHasChg = False
        v_cThreadRunning(1) = False
        InventoryDataSet.Clear()
        OrdersDataSet.Clear()
        SystemDataSet.Clear()

        If m_DataSetClone1 IsNot Nothing Then
            m_DataSetClone1 = Nothing
        End If
        If m_DataSetClone2 IsNot Nothing Then
            m_DataSetClone2 = Nothing
        End If

        ' *** Clear memory for garbage collector

        If LoadDataThread1.t_DataSetClone1 IsNot Nothing Then
            ' Each clone held by LoadDataThread1 is released, as are its worker and form
            ' references below. The loader then no longer keeps this form or its data alive.
            LoadDataThread1.t_DataSetClone1 = Nothing
        End If
        If LoadDataThread1.t_DataSetClone2 IsNot Nothing Then
            LoadDataThread1.t_DataSetClone2 = Nothing
        End If
        If LoadDataThread1.t_DataSetClone3 IsNot Nothing Then
            LoadDataThread1.t_DataSetClone3 = Nothing
        End If
        If LoadDataThread1.t_DataSetClone4 IsNot Nothing Then
            LoadDataThread1.t_DataSetClone4 = Nothing
        End If

        LoadDataThread1.t_WorkerThread = Nothing
        LoadDataThread1.t_ThisForm = Nothing
    End Sub
    ''' <summary>
    ''' OnOff drives navigation, Save All, Refresh, adjustment-only and the position box. OnOffEdit
    ''' drives the grid, Edit and the filter panel. OnOffApply drives Apply, and OnOffCancel drives
    ''' Cancel, Forward and Back. For example, (True, True, False, False) is browse mode, and
    ''' SetEdit's (False, False, False, True) is edit mode, where only Cancel, Forward and Back
    ''' work.
    ''' </summary>
    Private Sub CmdsOnOff(ByVal OnOff As Boolean, ByVal OnOffEdit As Boolean, ByVal OnOffApply As Boolean, ByVal OnOffCancel As Boolean)
        CmdMoveFirstRec.Enabled = OnOff
        CmdMovePrvRec.Enabled = OnOff
        CmdMoveLastRec.Enabled = OnOff
        CmdMoveNextRec.Enabled = OnOff
        CmdSaveAll.Enabled = OnOff
        CmdRefresh.Enabled = OnOff

        m_AdjustmentOnlyCheckBox.Enabled = OnOff

        ' ******************************************************************************
        '       Procedure: Determine if Save All is allowed by Module
        ' ******************************************************************************
        If vp_AllowSaveAll = False Then
            ' Save All stays disabled whatever OnOff says until Apply has set vp_AllowSaveAll, so
            ' there is nothing to save before a change is applied.
            CmdSaveAll.Enabled = False
        End If

        InventoryDataGridView.Enabled = OnOffEdit
        BindingNavigatorPositionItem.Enabled = OnOff

        CmdEdit.Enabled = OnOffEdit
        CmdApply.Enabled = OnOffApply
        vp_IsApplyOn = OnOffApply
        CmdCancelEdit.Enabled = OnOffCancel
        CmdForward.Enabled = OnOffCancel
        CmdBack.Enabled = OnOffCancel

        m_TypeIDFilter.Enabled = OnOffEdit
        m_ItemNoRadio.Enabled = OnOffEdit
        m_DescripRadio.Enabled = OnOffEdit
        m_VPNRadio.Enabled = OnOffEdit
        m_AuxRadio.Enabled = OnOffEdit
        m_CatalogRadio.Enabled = OnOffEdit
        m_VendNoRadio.Enabled = OnOffEdit
        m_SortKeyIDCatalog.Enabled = OnOffEdit
        m_SortKeyIDVendNo.Enabled = OnOffEdit
        m_SaveAtApply.Enabled = OnOffEdit

        m_WarehouseCheckBox.Enabled = OnOffEdit
        ' The warehouse filter can only be toggled when the company number starts with "001" and
        ' the run type is not "S". Otherwise it keeps its current check state but is locked.
        If Mid(v_CompNo, 1, 3) <> "001" Or vp_RunType = "S" Then m_WarehouseCheckBox.Enabled = False

        ' *** If drop to zero records disable edit button, but enable forms find panel anyways
        If BindingNavigatorPositionItem.Text = 0 Then
            ' With an empty list the position box shows 0. Edit is then disabled so no edit can
            ' open without a row, while the filter panel stays usable for widening the search.
            CmdEdit.Enabled = False
        End If
        If OnOffEdit Then m_TypeIDFilter.Focus()

    End Sub
    Private Sub InputsOnOff(ByVal OnOff As Boolean)
        ' The item number is never editable here, whatever OnOff is. It identifies the record, and
        ' the header text below is built from it.
        C_itemnoTextBox.Enabled = False
        C_descripTextBox.Enabled = OnOff
        C_vpartnoTextBox.Enabled = OnOff
        C_auxitemnoTextBox.Enabled = OnOff
        C_classComboBox.Enabled = OnOff
        C_locationTextBox.Enabled = OnOff
        C_nonstockCheckBox.Enabled = OnOff
        C_uomComboBox.Enabled = OnOff
        C_typeComboBox.Enabled = OnOff
        C_type2TextBox.Enabled = OnOff
        C_vendnoTextBox.Enabled = OnOff
        C_catalogTextBox.Enabled = OnOff
        C_activeCheckBox.Enabled = OnOff
        C_price4TextBox.Enabled = OnOff
        C_webtypeComboBox.Enabled = OnOff
        C_taxableCheckBox.Enabled = OnOff

        C_avgboxTextBox.Enabled = OnOff
        C_colorComboBox.Enabled = OnOff
        C_websiteCheckBox.Enabled = OnOff
        C_webimageTextBox.Enabled = OnOff
        C_altitemsTextBox.Enabled = OnOff
        C_discontinuedCheckBox.Enabled = OnOff

        m_reorderTextBox.Enabled = OnOff
        m_onhandTextBox.Enabled = OnOff
        m_onorderTextBox.Enabled = OnOff

        C_costTextBox.Enabled = OnOff
        CmdPaste.Enabled = OnOff

        CmdResetAloc.Enabled = OnOff

        ' Paste needs a source item in r_itemno, so it is disabled whenever that value is empty or
        ' blank.
        If Len(Trim(r_itemno)) = 0 Then CmdPaste.Enabled = False

        ' *** Special Case for Shipping Item No. Inventory Record
        If OnOff = True Then
            ' Item numbers starting with "SHIPPING" keep description, pricing and stock fields
            ' editable. Class, type, active flag, vendor part number and color stay locked.
            If Mid(C_itemnoTextBox.Text, 1, 8) = "SHIPPING" Then
                C_classComboBox.Enabled = False
                C_typeComboBox.Enabled = False
                C_activeCheckBox.Enabled = False
                C_vpartnoTextBox.Enabled = False
                C_colorComboBox.Enabled = False
            End If
        End If

        ' The class-dependent fields are set after the general inputs, so the Moulding and
        ' Standard Unit rules apply on top of the settings above.
        SetClassFields(OnOff)
        vp_ValidateEntry = False

        ' *** Special Case for Adjustments Only
        If OnOff = True Then
            ' Adjustment-only mode runs last so it overrides everything above. It leaves only
            ' reorder, on-hand, on-order and cost editable, and it also turns off the class
            ' pricing fields and the paste and reset buttons.
            If m_AdjustmentOnlyCheckBox.CheckState = CheckState.Checked Then
                C_descripTextBox.Enabled = False
                C_vpartnoTextBox.Enabled = False
                C_auxitemnoTextBox.Enabled = False
                C_classComboBox.Enabled = False
                C_locationTextBox.Enabled = False
                C_nonstockCheckBox.Enabled = False
                C_uomComboBox.Enabled = False
                C_typeComboBox.Enabled = False
                C_type2TextBox.Enabled = False
                C_vendnoTextBox.Enabled = False
                C_catalogTextBox.Enabled = False
                C_activeCheckBox.Enabled = False
                C_price4TextBox.Enabled = False
                C_webtypeComboBox.Enabled = False
                C_taxableCheckBox.Enabled = False

                C_avgboxTextBox.Enabled = False
                C_colorComboBox.Enabled = False
                C_websiteCheckBox.Enabled = False
                C_webimageTextBox.Enabled = False
                C_altitemsTextBox.Enabled = False
                C_discontinuedCheckBox.Enabled = False

                CmdPaste.Enabled = False
                CmdResetAloc.Enabled = False

                SetClassFields(False)

            End If
        End If

        If OnOff = True Then
            ' While editing, the header shows the trimmed item number and description, for example
            ' "ABC123  -  Oak Frame". Leaving edit mode blanks it.
            FormHeader.Text = Trim(C_itemnoTextBox.Text) & "  -  " & Trim(C_descripTextBox.Text)
        Else
            FormHeader.Text = ""
        End If
    End Sub
    ''' <summary>
    ''' Every class field is first set from OnOff2 and then switched off if the record's class does
    ''' not match. With OnOff2 True and class "Moulding", the moulding price, width, waste,
    ''' frame-type and limit fields are live and the alternate-pricing fields are off; with
    ''' "Standard Unit" it is the reverse. Any other class leaves both groups off. TabStop follows
    ''' Enabled, so Tab skips locked fields.
    ''' </summary>
    Private Sub SetClassFields(ByVal OnOff2 As Boolean)
        ' *** Set Moulding Pricing Data
        C_price1TextBox.Enabled = OnOff2
        C_price2TextBox.Enabled = OnOff2
        C_price3TextBox.Enabled = OnOff2
        C_iwidthComboBox.Enabled = OnOff2
        C_price5TextBox.Enabled = OnOff2
        C_wasteTextBox.Enabled = OnOff2
        C_frmtypeComboBox.Enabled = OnOff2
        C_price1TextBox.TabStop = OnOff2
        C_price2TextBox.TabStop = OnOff2
        C_price3TextBox.TabStop = OnOff2
        C_iwidthComboBox.TabStop = OnOff2
        C_price5TextBox.TabStop = OnOff2
        C_wasteTextBox.TabStop = OnOff2
        C_frmtypeComboBox.TabStop = OnOff2
        Me.m_LeftLimitChr.TabStop = OnOff2
        Me.m_LeftLimitChr.Enabled = OnOff2
        Me.m_RightLimitChr.TabStop = OnOff2
        Me.m_RightLimitChr.Enabled = OnOff2
        ' *** Special Case for Moulding Inventory Record
        If Trim(C_classComboBox.Text) <> "Moulding" And OnOff2 = True Then
            C_price1TextBox.Enabled = False
            C_price2TextBox.Enabled = False
            C_price3TextBox.Enabled = False
            C_iwidthComboBox.Enabled = False
            C_price5TextBox.Enabled = False
            C_wasteTextBox.Enabled = False
            C_frmtypeComboBox.Enabled = False

            C_price1TextBox.TabStop = False
            C_price2TextBox.TabStop = False
            C_price3TextBox.TabStop = False
            C_iwidthComboBox.TabStop = False
            C_price5TextBox.TabStop = False
            C_wasteTextBox.TabStop = False
            C_frmtypeComboBox.TabStop = False
            Me.m_LeftLimitChr.TabStop = False
            Me.m_LeftLimitChr.Enabled = False
            Me.m_RightLimitChr.TabStop = False
            Me.m_RightLimitChr.Enabled = False

        End If
        ' *** Set Alternate Pricing Data
        C_altprice1TextBox.Enabled = OnOff2
        C_altprice2TextBox.Enabled = OnOff2
        C_altprice3TextBox.Enabled = OnOff2
        C_altprice4TextBox.Enabled = OnOff2

        C_altqty1TextBox.Enabled = OnOff2
        C_altqty2TextBox.Enabled = OnOff2
        C_altqty3TextBox.Enabled = OnOff2
        C_altqty4TextBox.Enabled = OnOff2

        C_altdisc1CheckBox.Enabled = OnOff2
        C_altdisc2CheckBox.Enabled = OnOff2
        C_altdisc3CheckBox.Enabled = OnOff2
        C_altdisc4CheckBox.Enabled = OnOff2

        C_altuom1ComboBox.Enabled = OnOff2
        C_altuom2ComboBox.Enabled = OnOff2
        C_altuom3ComboBox.Enabled = OnOff2

        C_altprice1TextBox.TabStop = OnOff2
        C_altprice2TextBox.TabStop = OnOff2
        C_altprice3TextBox.TabStop = OnOff2
        C_altprice4TextBox.TabStop = OnOff2

        C_altqty1TextBox.TabStop = OnOff2
        C_altqty2TextBox.TabStop = OnOff2
        C_altqty3TextBox.TabStop = OnOff2
        C_altqty4TextBox.TabStop = OnOff2

        C_altuom1ComboBox.TabStop = OnOff2
        C_altuom2ComboBox.TabStop = OnOff2
        C_altuom3ComboBox.TabStop = OnOff2
        ' *** Special Case for Standard Unit Inventory Record
        If Trim(C_classComboBox.Text) <> "Standard Unit" And OnOff2 = True Then
            C_altprice1TextBox.Enabled = False
            C_altprice2TextBox.Enabled = False
            C_altprice3TextBox.Enabled = False
            C_altprice4TextBox.Enabled = False

            C_altqty1TextBox.Enabled = False
            C_altqty2TextBox.Enabled = False
            C_altqty3TextBox.Enabled = False
            C_altqty4TextBox.Enabled = False

            C_altdisc1CheckBox.Enabled = False
            C_altdisc2CheckBox.Enabled = False
            C_altdisc3CheckBox.Enabled = False
            C_altdisc4CheckBox.Enabled = False

            C_altuom1ComboBox.Enabled = False
            C_altuom2ComboBox.Enabled = False
            C_altuom3ComboBox.Enabled = False

            C_altprice1TextBox.TabStop = False
            C_altprice2TextBox.TabStop = False
            C_altprice3TextBox.TabStop = False
            C_altprice4TextBox.TabStop = False

            C_altqty1TextBox.TabStop = False
            C_altqty2TextBox.TabStop = False
            C_altqty3TextBox.TabStop = False
            C_altqty4TextBox.TabStop = False

            C_altuom1ComboBox.TabStop = False
            C_altuom2ComboBox.TabStop = False
            C_altuom3ComboBox.TabStop = False

        End If
    End Sub
#End Region

#Region "     Save, Exit, Apply and Cancel Commands Button"

    Private Sub CmdSaveAll_Click(ByVal sender As Object, ByVal e As EventArgs) Handles CmdSaveAll.Click
        ' *** Security Restriction
        If GetChar(v_UsersOptions, 25) = "N" Then
            v_Msg = "Security Restriction – This user account does not have permissions to perform this action.. Please contact Administrator..."
            v_MsgIcon = 3
            p_GetOkOnly()
            Exit Sub
        End If

        v_Msg = v_SaveMessage
        v_MsgIcon = 3
        ' Character 10 of the user's defaults decides whether a Yes/No confirmation appears. Any
        ' other value behaves as an automatic "Yes".
        If Mid(v_UserDefaults, 10, 1) = "Y" Then
            p_GetYesNo()
        Else
            v_ans = "Yes"
        End If
        If v_ans = "Yes" Then
            Try
                vp_KeyID = C_keyidTextBox.Text
                ' Validate pushes the focused control's pending value into the binding, and
                ' EndEdit commits the current row. Both must happen before UpdateAll, or the last
                ' edit would not be written.
                Me.Validate()
                InventoryBindingSource.EndEdit()

                p_ProGressBar(True, "Updating Inventory Data...", 1)
                TableAdapterManager.UpdateAll(InventoryDataSet)
            Catch ex As Exception
                MsgBox(ex.Message, vbCritical + vbOKOnly)
                ' A failed update is shown and then traced to the first row that carries errors.
                ' The screen is reloaded below either way.
                Call FindUpdErrors()
            End Try
            ' Whether or not the save succeeded, the screen is disabled and all tables are
            ' reloaded from the database.
            CmdsOnOff(False, False, False, False)
            InputsOnOff(False)
            v_WorkProGressBar.Hide()

            ' *** Select All Table Objects for TP, Kit and Cable Processing
            m_DataTablesUpd = "1234567890ABFL"

            TrdLoadTables()

        End If
    End Sub
    ''' <summary>
    ''' Tables are searched in a fixed order: Inventory, then Adjust, then BomKit. Only the first
    ''' row with errors in the first table that has one is reported, for example "Item Number
    ''' (Adjustments) ABC123". If no row has errors, no second message appears.
    ''' </summary>
    Private Sub FindUpdErrors()
        ' *** Find Update Errors Form All Tables and Add it to a Message String
        Dim Dtl2 As Boolean = False
        With InventoryDataSet.Inventory
            For Each r As DataRow In .Rows
                If r.HasErrors Then
                    v_Msg = "Item Number (Inventory) " & r.Item("c_itemno")
                    Dtl2 = True
                    Exit For
                End If
            Next
        End With
        If Dtl2 = False Then
            With InventoryDataSet.Adjust
                For Each r As DataRow In .Rows
                    If r.HasErrors Then
                        v_Msg = "Item Number (Adjustments) " & r.Item("c_itemno")
                        Dtl2 = True
                        Exit For
                    End If
                Next
            End With
        End If
        If Dtl2 = False Then
            With InventoryDataSet.BomKit
                For Each r As DataRow In .Rows
                    If r.HasErrors Then
                        v_Msg = "Item Number (BOM and Kit) " & r.Item("c_itemno")
                        Dtl2 = True
                        Exit For
                    End If
                Next
            End With
        End If
        If Dtl2 = True Then
            v_Msg = v_Msg & vbCrLf & "All session changes will be lost..."
            v_MsgIcon = 1
            p_GetOkOnly()
        End If
    End Sub
    Private Sub CmdCancelEdit_Click(ByVal sender As Object, ByVal e As EventArgs) Handles CmdCancelEdit.Click
        vp_InputHasChg = False
        r_AddNewItem = False
        ' CancelEdit drops the uncommitted changes to the current row, and the screen returns to
        ' browse mode.
        InventoryBindingSource.CancelEdit()
        CmdsOnOff(True, True, False, False)
        InputsOnOff(False)
        vp_UpdTabItems = False
    End Sub
    Private Sub CmdApply_Click(ByVal sender As Object, ByVal e As EventArgs) Handles CmdApply.Click
        ' Applying commits the row in memory only, unless m_SaveAtApply is checked. This flag
        ' enables Save All and makes Refresh and closing ask before discarding.
        vp_AllowSaveAll = True
        vp_InputHasChg = False
        vp_KeyID = C_keyidTextBox.Text

        ' The string fields are normalised before EndEdit commits the row.
        p_SetStrToNull(True)
        InventoryBindingSource.EndEdit()
        ' A committed edit can move the row within the sorted or filtered view. The position is
        ' found again by key id, so the following steps work on the same record.
        InventoryBindingSource.Position = InventoryBindingSource.Find("c_keyid", vp_KeyID)

        p_SetupData(True, False)

        vp_InputHasChg = False
        CmdsOnOff(True, True, False, False)
        InputsOnOff(False)
        If vp_UpdTabItems = True Then
            vp_UpdTabItems = False
        End If
        ' The warehouse update runs only for company numbers starting with "001", when the current
        ' warehouse is "001" and the run type is "G". The key id is relocated afterwards because
        ' that update can shift the position.
        If Mid(v_CompNo, 1, 3) = "001" And _
           r_WarehouseNow = "001" And _
           vp_RunType = "G" Then
            If r_AddNewItem Then
                For i As Int16 = 1 To 99
                    r_Warehouse = Mid(v_cWarehouseCodes(i), 1, 3)
                    If Len(Trim(r_Warehouse)) = 0 Then
                        Exit For
                    End If
                Next
            Else
                p_updateItem()
            End If
            InventoryBindingSource.Position = InventoryBindingSource.Find("c_keyid", vp_KeyID)
        End If
        r_AddNewItem = False
        ' Saving at apply commits the binding again and writes the whole dataset. On success the
        ' pending-save flag is cleared. On failure the error is shown and vp_AllowSaveAll stays
        ' True, so Save All can retry.
        If m_SaveAtApply.CheckState = CheckState.Checked Then
            Try
                Me.Validate()
                InventoryBindingSource.EndEdit()

                p_ProGressBar(True, "Updating Inventory Data...", 1)
                TableAdapterManager.UpdateAll(InventoryDataSet)

                v_WorkProGressBar.Hide()

                ' *** Reset Global Var
                vp_AllowSaveAll = False

            Catch ex As Exception
                v_WorkProGressBar.Hide()
                MsgBox(ex.Message, vbCritical + vbOKOnly)

            End Try
        End If
        ' After Apply the next record opens straight into edit mode. On the last record MoveNext
        ' leaves the position where it is, so that record is reopened.
        InventoryBindingSource.MoveNext()
        SetEdit()
    End Sub
    Private Sub AllCmdMove_Click(ByVal sender As Object, ByVal e As EventArgs) Handles CmdMoveFirstRec.Click, CmdMovePrvRec.Click, CmdMoveNextRec.Click, CmdMoveLastRec.Click
        ' Moving while a new item is being added keeps the change flag set. Otherwise the flag is
        ' cleared, because moving alone is not an edit.
        If vp_AddingNewItem Then
            vp_InputHasChg = True
        Else
            ' *** InputHasChange is changed to true in the input tabs,
            '     while the dataset is being updated in memory
            vp_InputHasChg = False
        End If
    End Sub
    Private Sub CmdBack_Click(ByVal sender As Object, ByVal e As EventArgs) Handles CmdBack.Click
        vp_InputHasChg = False
        ' Back and Forward discard the current row's uncommitted edits, move one row, and open
        ' that row for editing.
        InventoryBindingSource.CancelEdit()
        InventoryBindingSource.MovePrevious()
        SetEdit()
    End Sub
    Private Sub CmdForward_Click(ByVal sender As Object, ByVal e As EventArgs) Handles CmdForward.Click
        vp_InputHasChg = False
        InventoryBindingSource.CancelEdit()
        InventoryBindingSource.MoveNext()
        SetEdit()
    End Sub
    Private Sub CmdEdit_Click(ByVal sender As Object, ByVal e As EventArgs) Handles CmdEdit.Click
        SetEdit()
    End Sub
    Private Sub InventoryDataGridView_RowHeaderMouseDoubleClick(ByVal sender As Object, ByVal e As DataGridViewCellMouseEventArgs) Handles InventoryDataGridView.RowHeaderMouseDoubleClick
        SetEdit()
    End Sub
    Private Sub SetEdit()
        vp_InputHasChg = False              ' Causing an Inifite Loop
        ' The change flag is held False while string fields are prepared, so those assignments are
        ' not counted as user edits. It is then set True for the real editing session.
        p_SetStrToNull(False)
        vp_InputHasChg = True

        ' Inputs are enabled before the commands are switched to edit mode. Focus then goes to the
        ' description, the first editable field in normal mode.
        InputsOnOff(True)                   ' *** Change Activated by Inputs on Control Create...

        CmdsOnOff(False, False, False, True)

        C_descripTextBox.Focus()

    End Sub
    Private Sub m_WarehouseCheckBox_Click(ByVal sender As Object, ByVal e As EventArgs) Handles m_WarehouseCheckBox.Click
        Dim s As String
        ' The key id is read before SetFilter, because refiltering can change which row is
        ' current. The same record is reselected afterwards when it is still visible.
        s = C_keyidTextBox.Text
        SetFilter()
        InventoryBindingSource.Position = InventoryBindingSource.Find("c_keyid", s) ' *** New Adition...
    End Sub

#End Region

#Region "     Search Filter Panel"

    Private Sub AnyRadio_Click(ByVal sender As Object, ByVal e As EventArgs) Handles _
        m_ItemNoRadio.Click, m_DescripRadio.Click, _
        m_VPNRadio.Click, m_AuxRadio.Click, m_CatalogRadio.Click, m_VendNoRadio.Click

        ' Radio clicks are ignored while the grid is disabled during loading or editing, so the
        ' filter cannot change mid-edit.
        If InventoryDataGridView.Enabled = False Then Exit Sub

        Dim btn As RadioButton = sender
        Dim btnName As String = btn.Name

        ' Each branch clears the other five radios, leaving exactly one search field checked for
        ' SetFilter to use.
        If btnName.StartsWith("m_ItemNoRadio") Then
            m_DescripRadio.Checked = False
            m_VPNRadio.Checked = False
            m_AuxRadio.Checked = False
            m_CatalogRadio.Checked = False
            m_VendNoRadio.Checked = False

        End If
        If btnName.StartsWith("m_DescripRadio") Then
            m_ItemNoRadio.Checked = False
            m_VPNRadio.Checked = False
            m_AuxRadio.Checked = False
            m_CatalogRadio.Checked = False
            m_VendNoRadio.Checked = False

        End If
        If btnName.StartsWith("m_VPNRadio") Then
            m_ItemNoRadio.Checked = False
            m_DescripRadio.Checked = False
            m_AuxRadio.Checked = False
            m_CatalogRadio.Checked = False
            m_VendNoRadio.Checked = False

        End If
        If btnName.StartsWith("m_AuxRadio") Then
            m_ItemNoRadio.Checked = False
            m_DescripRadio.Checked = False
            m_VPNRadio.Checked = False
            m_CatalogRadio.Checked = False
            m_VendNoRadio.Checked = False

        End If
        If btnName.StartsWith("m_CatalogRadio") Then
            m_ItemNoRadio.Checked = False
            m_DescripRadio.Checked = False
            m_VPNRadio.Checked = False
            m_AuxRadio.Checked = False
            m_VendNoRadio.Checked = False

        End If
        If btnName.StartsWith("m_VendNoRadio") Then
            m_ItemNoRadio.Checked = False
            m_DescripRadio.Checked = False
            m_VPNRadio.Checked = False
            m_AuxRadio.Checked = False
            m_CatalogRadio.Checked = False

        End If

        SetFilter()
    End Sub
    Private Sub m_TypeIDFilter_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles m_TypeIDFilter.TextChanged
        ' In description search, a trailing space does not refilter. Typing "oak " waits until the
        ' next character, so "oak f" filters once the word is typed. Other search fields refilter
        ' on every change.
        If m_DescripRadio.Checked = True Then
            Dim I As Int16 = 0
            I = Len(m_TypeIDFilter.Text)
            If I > 0 Then
                If Mid(m_TypeIDFilter.Text, I, 1) = " " Then Exit Sub
            End If
        End If
        SetFilter()
    End Sub

#End Region

End Class
