Imports System.Threading
Imports System.Data.SqlClient

Partial Public Class Inventory
    Inherits System.Windows.Forms.Form

#Region "Form Closing"

    ''' <summary>
    ''' Items whose number starts with SHIPPING are refused before the rename dialog opens. After
    ''' the dialog closes, its result is read from f_ReturnValuesC(20, 1). "NoGood" ends the handler
    ''' with nothing reloaded. Any other value is used as the new type filter and drives a reload.
    ''' </summary>
    Private Sub m_RenameItemLink_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles m_RenameItemLink.LinkClicked
        If Mid(C_itemnoTextBox.Text, 1, 8) = "SHIPPING" Then
            v_Msg = "System Item - CANNOT Rename This Item... "
            v_MsgIcon = 3
            p_GetOkOnly()
            Exit Sub
        End If

        ' The Using block disposes the ReNameItem form as soon as ShowDialog returns. The outcome
        ' is read afterwards through f_ReturnValuesC, not from the form object.
        Using RenameItemRef = New ReNameItem

            With RenameItemRef
                ' The trimmed item number and the key id identify the row being renamed.
                .ReceiveVars(Trim(C_itemnoTextBox.Text), C_keyidTextBox.Text)
                .TopLevel = True
                .ShowDialog()
            End With

        End Using


        ' Slot (20, 1) is read twice. First it is checked against the "NoGood" marker, then its
        ' value becomes the filter text below.
        If f_ReturnValuesC(20, 1) = "NoGood" Then
            Exit Sub  'No Records
        End If

        ' Every command and input is switched off here, and nothing in this handler turns them
        ' back on.
        TabControl1.SelectedTab = MainTab

        'Let load reflect on Forms
        CmdsOnOff(False, False, False, False)
        InputsOnOff(False)
        m_TypeIDFilter.Text = f_ReturnValuesC(20, 1)
        ' m_DataTablesUpd must be assigned before the reload call so that TrdLoadSubTables sees
        ' the new value. The filter is trimmed before it is passed along with "S".
        m_DataTablesUpd = "123456789012TL"
        TrdLoadSubTables(Trim(m_TypeIDFilter.Text), "S") 'Reload Tables

    End Sub
    ''' <summary>
    ''' vp_AllowSaveAll is set by Apply and cleared by the exit path of Save All. While it is True,
    ''' closing asks a Yes/No question with v_ExitMessage, and "No" cancels the close. Once the
    ''' close goes ahead, the form clears its shared flags, empties its data sets and drops its
    ''' clone and thread references.
    ''' </summary>
    Private Sub All_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        'Cancel only set on selecting Close.

        If vp_AllowSaveAll Then
            v_Msg = v_ExitMessage
            v_MsgIcon = 2
            p_GetYesNo()
            If v_ans = "No" Then
                e.Cancel = True
                Exit Sub
            End If
        End If

        ' The shared flags are reset only after the user has agreed to close, so a cancelled close
        ' leaves them untouched.
        vp_InputHasChg = False

        v_OpenFormsL(1) = False  'Prg is not running
        'On Form Closing, make sure thread I/O is NOT Running
        v_cThreadRunning(1) = False
        ' Clearing the three data sets throws away any rows still held by the form, including
        ' applied but unsaved changes the user chose to abandon.
        Me.InventoryDataSet.Clear()
        Me.OrdersDataSet.Clear()
        Me.SystemDataSet.Clear()
        ' Each clone reference, on the form and on LoadDataThread1, is set to Nothing only when it
        ' currently holds a value.
        If Not CType(m_DataSetClone1, Object) Is Nothing Then
            m_DataSetClone1 = Nothing
        End If
        If Not CType(m_DataSetClone2, Object) Is Nothing Then
            m_DataSetClone2 = Nothing
        End If

        If Not CType(LoadDataThread1.t_DataSetClone1, Object) Is Nothing Then
            LoadDataThread1.t_DataSetClone1 = Nothing
        End If
        If Not CType(LoadDataThread1.t_DataSetClone2, Object) Is Nothing Then
            LoadDataThread1.t_DataSetClone2 = Nothing
        End If

        If Not CType(LoadDataThread1.t_DataSetClone3, Object) Is Nothing Then
            LoadDataThread1.t_DataSetClone3 = Nothing
        End If
        If Not CType(LoadDataThread1.t_DataSetClone4, Object) Is Nothing Then
            LoadDataThread1.t_DataSetClone4 = Nothing
        End If

        ' These lines detach LoadDataThread1 from its worker and from this form, so it no longer
        ' refers to the closing window.
        LoadDataThread1.t_WorkerThread = Nothing
        LoadDataThread1.t_ThisForm = Nothing
    End Sub

#End Region
    ''' <summary>
    ''' Applies the four flags first: OnOff for navigation, add, delete, save and refresh; OnOffEdit
    ''' for the grid, edit, filter and search radios; then Apply and Cancel. The overrides after the
    ''' flags always win. Save All stays off unless vp_AllowSaveAll is True. Delete and the
    ''' warehouse box stay off for run type H or for a company other than 001. Edit and delete stay
    ''' off at position 0. Example: CmdsOnOff(True, True, False, False) at position 3 with nothing
    ''' applied enables navigation and edit, but not Save All.
    ''' </summary>
    Private Sub CmdsOnOff(ByVal OnOff As Boolean, ByVal OnOffEdit As Boolean, ByVal OnOffApply As Boolean, ByVal OnOffCancel As Boolean)

        CmdMoveFirstRec.Enabled = OnOff
        CmdMovePrvRec.Enabled = OnOff
        CmdMoveLastRec.Enabled = OnOff
        CmdMoveNextRec.Enabled = OnOff

        CmdAddNewRec.Enabled = OnOff
        CmdDeleteRec.Enabled = OnOff
        CmdSaveAll.Enabled = OnOff

        CmdRefresh.Enabled = OnOff

        If vp_AllowSaveAll = False Then
            CmdSaveAll.Enabled = False
        End If

        InventoryDataGridView.Enabled = OnOffEdit
        BindingNavigatorPositionItem.Enabled = OnOff
        CmdEdit.Enabled = OnOffEdit
        CmdApply.Enabled = OnOffApply
        ' vp_IsApplyOn mirrors the Apply button, so the state can be tested without reading the
        ' control.
        vp_IsApplyOn = OnOffApply
        CmdCancelEdit.Enabled = OnOffCancel
        m_TypeIDFilter.Enabled = OnOffEdit
        m_ItemNoRadio.Enabled = OnOffEdit
        m_DescripRadio.Enabled = OnOffEdit
        m_VPNRadio.Enabled = OnOffEdit
        m_AuxRadio.Enabled = OnOffEdit
        m_CatalogRadio.Enabled = OnOffEdit
        m_WarehouseCheckBox.Enabled = OnOffEdit

        If vp_RunType = "H" Or Mid(v_CompNo, 1, 3) <> "001" Then
            m_WarehouseCheckBox.Enabled = False
            CmdDeleteRec.Enabled = False
        End If

        ' The position text is compared with 0, so an empty binding list, which shows position 0,
        ' cannot be edited or deleted.
        If BindingNavigatorPositionItem.Text = 0 Then
            CmdDeleteRec.Enabled = False
            CmdEdit.Enabled = False
        End If

        ' Run type S leaves only the item-number radio usable for searching.
        If vp_RunType = "S" Then
            m_DescripRadio.Enabled = False
            m_VPNRadio.Enabled = False
            m_AuxRadio.Enabled = False
            m_CatalogRadio.Enabled = False
        End If

        ' Both branches give focus to the type filter.
        If OnOffEdit = True Then
            If vp_RunType = "S" Then
                m_TypeIDFilter.Focus()
            Else
                m_TypeIDFilter.Focus()
            End If
        End If

    End Sub
    ''' <summary>
    ''' Turns the general item fields on or off together, then hands class-specific fields to
    ''' SetClassFields. The item number box is always disabled here. Only CmdAddNewRec enables it,
    ''' for a new row, and renames go through the rename dialog. The header shows the item and
    ''' description while editing, for example "ABC123  -  Oak Frame", and is blanked otherwise.
    ''' </summary>
    Private Sub InputsOnOff(ByVal OnOff As Boolean)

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
        CmdPaste.Enabled = OnOff
        CmdWIPButton.Enabled = OnOff
        CmdpoRecButton.Enabled = OnOff

        ' spare3 is hidden and disabled by default. It is shown below only for SHIPPING items in
        ' edit mode.
        C_spare3CheckBox.Enabled = False
        C_spare3CheckBox.Visible = False


        ' Paste is blocked whenever r_itemno is blank or only spaces, even in edit mode.
        If Len(Trim(r_itemno)) = 0 Then
            CmdPaste.Enabled = False
        End If

        ' For SHIPPING items, editing still locks class, type, active, vendor part and color.
        If OnOff = True Then
            If Mid(C_itemnoTextBox.Text, 1, 8) = "SHIPPING" Then
                C_classComboBox.Enabled = False
                C_typeComboBox.Enabled = False
                C_activeCheckBox.Enabled = False
                C_vpartnoTextBox.Enabled = False
                C_colorComboBox.Enabled = False

                C_spare3CheckBox.Enabled = True
                C_spare3CheckBox.Visible = True
            End If
        End If

        ' SetClassFields runs after the general fields, so class rules are the last say on the
        ' price, width and alt-pricing controls.
        SetClassFields(OnOff)
        ' vp_ValidateEntry is cleared every time inputs are toggled, whether they go on or off.
        vp_ValidateEntry = False

        If OnOff = True Then
            FormHeader.Text = Trim(C_itemnoTextBox.Text) & "  -  " & Trim(C_descripTextBox.Text)
        Else
            FormHeader.Text = ""
        End If

    End Sub
    ''' <summary>
    ''' Two groups depend on the class text. The width, waste, frame type, limit and price 1, 2, 3
    ''' and 5 fields are usable only when the class is "Moulding". The alt price, quantity, discount
    ''' and unit fields are usable only when it is "Standard Unit". With OnOff2 False both groups
    ''' are off whatever the class. Example: class "Standard Unit" in edit mode leaves the moulding
    ''' group disabled and the alt group enabled. Price 4 is handled in InputsOnOff, so it is
    ''' editable for every class.
    ''' </summary>
    Private Sub SetClassFields(ByVal OnOff2 As Boolean)

        C_price1TextBox.Enabled = OnOff2
        C_price2TextBox.Enabled = OnOff2
        C_price3TextBox.Enabled = OnOff2
        C_iwidthComboBox.Enabled = OnOff2
        C_price5TextBox.Enabled = OnOff2
        C_wasteTextBox.Enabled = OnOff2
        C_frmtypeComboBox.Enabled = OnOff2

        ' TabStop follows Enabled in every group, so tabbing skips fields the class has locked.
        C_price1TextBox.TabStop = OnOff2
        C_price2TextBox.TabStop = OnOff2
        C_price3TextBox.TabStop = OnOff2
        C_iwidthComboBox.TabStop = OnOff2
        C_price5TextBox.TabStop = OnOff2
        C_wasteTextBox.TabStop = OnOff2
        C_frmtypeComboBox.TabStop = OnOff2

        m_LeftLimitChr.TabStop = OnOff2
        m_LeftLimitChr.Enabled = OnOff2
        m_RightLimitChr.TabStop = OnOff2
        m_RightLimitChr.Enabled = OnOff2

        ' The trimmed class text must match exactly. Any other class, or a blank one, locks this
        ' group in edit mode.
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

            m_LeftLimitChr.TabStop = False
            m_LeftLimitChr.Enabled = False
            m_RightLimitChr.TabStop = False
            m_RightLimitChr.Enabled = False
        End If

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

        ' Same pattern as the moulding group: any class but an exact "Standard Unit" locks the
        ' alt-pricing fields.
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
    ''' <summary>
    ''' Save All writes every pending change through TableAdapterManager.UpdateAll. It then posts
    ''' any queued journal entries with retries, and runs the MiscUpdates reset if Apply added items
    ''' to other warehouses. Whether or not the save succeeded, it finishes by disabling the form
    ''' and either reloading all tables or closing.
    ''' </summary>
    Private Sub CmdSaveAll_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CmdSaveAll.Click

        ' A character "N" at position 25 of v_UsersOptions blocks saving. The same check guards
        ' adding items.
        If GetChar(v_UsersOptions, 25) = "N" Then
            v_Msg = "Security Restriction – This user account does not have permissions to perform this action.. Please contact Administrator..."
            v_MsgIcon = 3
            p_GetOkOnly()
            Exit Sub
        End If

        v_Msg = v_SaveMessage
        v_MsgIcon = 3
        ' The confirmation is shown only when character 10 of v_UserDefaults is "Y". Otherwise the
        ' answer is forced to "Yes".
        If Mid(v_UserDefaults, 10, 1) = "Y" Then
            p_GetYesNo()
        Else
            v_ans = "Yes"
        End If

        If v_ans <> "Yes" Then
            Exit Sub
        End If

        Dim j As Short
        Try
            vp_KeyID = C_keyidTextBox.Text

            ' Validate and then EndEdit commit the current row's bound control values into the
            ' data set before UpdateAll reads it.
            Me.Validate()
            Me.InventoryBindingSource.EndEdit()
            p_ProGressBar(True, "Updating Inventory Data...", 1)

            DelAnyCanRecs() 'Deleting Inventory Can Fail if Constraints set up
            Me.TableAdapterManager.UpdateAll(Me.InventoryDataSet)

            ' Journal posting runs only when v_GLjournalAry(450, 0) holds text. The progress bar
            ' is hidden first so the retry prompts are not covered.
            If Not ValidationUtilities.f_IsStringEmpty(v_GLjournalAry(450, 0)) Then
                v_WorkProGressBar.Hide()
                j = 0
                ' Each pass resets slot 9 to "GOOD" before SubUpdJournal, and any result other
                ' than "NOGOOD" ends the loop. Trace of repeated failures: j = 0 through 4 each
                ' ask whether to retry. At j = 5 a sixth attempt fails, the manual-entry notice is
                ' shown, and j becomes 6, which ends the loop. So there are at most six attempts
                ' and five prompts.
                Do
                    p_PassValuesC(9, "GOOD")
                    SubUpdJournal()
                    If Trim(f_ReturnValuesC(9, 1)) <> "NOGOOD" Then
                        Exit Do
                    End If

                    If j < 5 Then
                        v_Msg = "Unable to update General Journal, most likely another user has updated the table before you did... The system is designed to try at least 5 times before giving up, so you should select YES to try again... Would you like to try to update again?"
                        v_MsgIcon = 3
                        p_GetYesNo()
                        If v_ans = "No" Then
                            Exit Do
                        End If
                    Else
                        v_Msg = "Unable to update General Journal, you should record this transaction... This transaction will have to be manually entered in the General Journal... Please contact System Administrator..."
                        v_MsgIcon = 1
                        p_GetOkOnly()
                    End If

                    j = j + 1
                Loop Until j > 5
            End If

            ' vp_DidAddNewItems is raised by Apply when a new item was pushed to the other
            ' warehouses. Slot 9 is set to "IFM" before MiscUpdates opens.
            If vp_DidAddNewItems Then
                p_PassValuesC(9, "IFM")
                Using SubRef = New MiscUpdates
                    With SubRef
                        .ReceiveVars("UserReSetSub")
                        .TopLevel = True
                        .ShowDialog()
                    End With
                End Using
            End If
            ' The flag is cleared only on a successful pass. If an exception occurs, it keeps its
            ' value until the next Save All.
            vp_DidAddNewItems = False
        Catch ex As System.Exception
            MsgBox(ex.Message, MsgBoxStyle.OkOnly Or MsgBoxStyle.Critical)
            FindUpdErrors()
        End Try

        ' These steps run after both success and failure.
        CmdsOnOff(False, False, False, False)
        InputsOnOff(False)

        v_WorkProGressBar.Hide()
        Dim OkToReLoad As Boolean = True
        ' The offer to exit instead of reloading appears only when v_cWareHouseOpt(7) is set and
        ' the run type is G or H. Answering Yes clears vp_AllowSaveAll so the closing handler does
        ' not ask again, then the form closes.
        If v_cWareHouseOpt(7) = True Then
            v_Msg = "The Save All has Completed... This action may take awhile to re-load all data requested, you may wish to Exit Inventory Now or Re-Load... Would you like to Exit Inventory Now?"
            v_MsgIcon = 3
            If f_IsThisCharPresent("GH", vp_RunType) Then
                v_ans = "Yes"
                p_GetYesNo()
                If v_ans = "Yes" Then
                    vp_AllowSaveAll = False
                    OkToReLoad = False
                End If
            End If
        End If

        If OkToReLoad Then
            ' m_DataTablesUpd is set before TrdLoadTables, matching the pattern used by the rename
            ' reload.
            m_DataTablesUpd = "123456789012FL"
            TrdLoadTables()             'Reload Database
        Else
            Me.Close()
        End If
    End Sub
    ''' <summary>
    ''' Checks Inventory, then Adjust, then BomKit, and stops at the first row with errors in the
    ''' first table that has one. Only that single item is named, and the user is told session
    ''' changes are lost. If no row has errors, nothing is shown.
    ''' </summary>
    Private Sub FindUpdErrors()
        'Make sure any Updates that are a problem are dealt with....
        Dim FoundErrors As Boolean = False
        With InventoryDataSet.Inventory
            For Each row As DataRow In .Rows
                If row.HasErrors Then
                    v_Msg = "Item Number (Inventory) " & row.Item("c_itemno")
                    FoundErrors = True
                    Exit For
                End If
            Next
        End With
        If FoundErrors = False Then
            With InventoryDataSet.Adjust            'Check for Errors
                For Each row As DataRow In .Rows
                    If row.HasErrors Then
                        v_Msg = "Item Number (Adjustments) " & row.Item("c_itemno")
                        FoundErrors = True
                        Exit For
                    End If
                Next
            End With
        End If
        If FoundErrors = False Then
            With InventoryDataSet.BomKit            'Check for Errors
                For Each row As DataRow In .Rows
                    If row.HasErrors Then
                        v_Msg = "Item Number (BOM and Kit) " & row.Item("c_itemno")
                        FoundErrors = True
                        Exit For
                    End If
                Next
            End With
        End If

        If FoundErrors = True Then
            v_Msg = v_Msg & vbCrLf & "All session changes will be lost..."
            v_MsgIcon = 1
            p_GetOkOnly()
        End If

    End Sub
    ''' <summary>
    ''' CancelEdit discards the pending edits on the current inventory row. CloneKits and
    ''' CloneAdjust with "R" pair with the "S" calls in SetEdit. Because the item number box stays
    ''' disabled while editing, they receive the same item number that was used when the snapshot
    ''' was taken.
    ''' </summary>
    Private Sub CmdCancelEdit_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CmdCancelEdit.Click

        vp_InputHasChg = False
        r_AddNewItem = False

        Me.InventoryBindingSource.CancelEdit()
        CloneKits("R", C_itemnoTextBox.Text)
        CloneAdjust("R", C_itemnoTextBox.Text)

        CmdsOnOff(True, True, False, False)
        InputsOnOff(False)
        vp_UpdTabItems = False

    End Sub
    ''' <summary>
    ''' Apply commits the edit into the data set only, and Save All writes it later. Setting
    ''' vp_AllowSaveAll enables Save All and makes closing ask first. After committing, the row is
    ''' found again by c_keyid. For company 001 in warehouse 001 with run type G or S, the item is
    ''' then added to or updated in the other warehouses. Finally, a changed adjustment produces a
    ''' pair of journal entries.
    ''' </summary>
    Private Sub CmdApply_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CmdApply.Click
        Dim Credit As Decimal
        Dim Balance As Decimal

        vp_AllowSaveAll = True
        vp_InputHasChg = False
        vp_KeyID = C_keyidTextBox.Text

        ' p_SetStrToNull(True) runs before EndEdit, as the counterpart of the False call made when
        ' editing starts.
        p_SetStrToNull(True)
        p_BindUpdateMode(Me, DataSourceUpdateMode.Never) ' for Mono: boxes written back into the row inside the commit's change events corrupt the table's index
        Me.InventoryBindingSource.EndEdit()
        p_BindUpdateMode(Me, DataSourceUpdateMode.OnPropertyChanged)
        Me.InventoryBindingSource.Position = InventoryBindingSource.Find("c_keyid", vp_KeyID)
        p_SetupData(True, False)

        vp_InputHasChg = False

        CmdsOnOff(True, True, False, False)
        InputsOnOff(False)
        If vp_UpdTabItems Then
            vp_UpdTabItems = False
        End If

        ' For a new item, the loop walks v_cWarehouseCodes from index 1 and takes the first three
        ' characters of each entry as r_Warehouse. It calls p_AddNewItem for each one until it
        ' reaches the first blank entry or index 99. Example: entries "001…", "002…" and then a
        ' blank give two calls.
        If Mid(v_CompNo, 1, 3) = "001" And r_WarehouseNow = "001" And f_IsThisCharPresent("GS", vp_RunType) Then
            'All Inventory Items being maintained at Corp and has been synced with Others, sync any ADDS made here
            If r_AddNewItem = True Then
                vp_DidAddNewITems = True
                For I As Short = 1 To 99  'To all warehouses
                    r_Warehouse = Mid(v_cWarehouseCodes(I), 1, 3)
                    If Len(Trim(r_Warehouse)) = 0 Then Exit For
                    p_AddNewItem() 'Somehow Corp Database Not in Sync with all Warehouses and Need Adds made for Other Warehouse.
                Next
            Else
                p_updateItem() 'This is a Edit Item, make all other warehouse items sync
            End If
            ' The sync calls can move the binding source, so the position is found again by the
            ' saved key id.
            InventoryBindingSource.Position = InventoryBindingSource.Find("c_keyid", vp_KeyID) 'Back to Original
        End If

        ' r_AddNewItem is cleared on every Apply, whether or not a sync ran.
        r_AddNewItem = False    'No this is a Edit Item

        'Adjust Part of Form and if they did not change anything, don't update to Journal Any way
        If vp_HasAdjustChg = True And Trim(vp_GLaDjustID) <> vbNullString Then
            Me.AdjustBindingSource.Position = AdjustBindingSource.Find("c_keyid", vp_GLaDjustID)

            If C_AdjustkeyidTextBox.Text = vp_GLaDjustID Then
                Balance = 0 : Credit = 0
                ' TryParse leaves 0 when the text is not a number, which makes the value 0. The
                ' value is the on-hand change times cost. Example: -3 × 12.50 = -37.50.
                Decimal.TryParse(C_AdjustvaronhandTextBox.Text, Balance)
                Decimal.TryParse(C_costTextBox.Text, Credit)
                Balance = Balance * Credit

                Dim vMoneyStr = ""
                Dim vDateStr = C_AdjustpostdteTextBox.Text
                Dim vRefstr = Trim(C_AdjustwarehouseTextBox.Text) & ", ADJUSTMENTS - " & Trim(C_AdjustnoteTextBox.Text) & " - " & Trim(C_itemnoTextBox.Text)
                Dim vDescripstr = "User-" & Mid(v_CompNo, 1, 3)
                Credit = Balance
                ' The amount is made non-negative, so -37.50 is formatted as "37.50". Direction
                ' comes only from swapping "5" and "6" between the debit and credit entries. N2
                ' uses the current culture, so 1234.5 becomes "1,234.50" in en-US.
                If Credit < 0.0 Then
                    Credit = Decimal.Multiply(Credit, Decimal.MinusOne)
                End If
                vMoneyStr = Credit.ToString("N2")
                ' A negative value debits "5" and credits "6". A zero or positive value does the
                ' reverse. The "M" entry always comes first, then the "S" entry.
                If Balance < 0.0 Then        'Inventory Valuation is with COST
                    f_SetJournalEntry("M", vp_GLprogCode, "W", "5", vDescripstr, vMoneyStr, vDateStr, vRefstr, "D")
                    f_SetJournalEntry("S", vp_GLprogCode, "W", "6", vDescripstr, vMoneyStr, vDateStr, vRefstr, "C")
                Else
                    f_SetJournalEntry("M", vp_GLprogCode, "W", "6", vDescripstr, vMoneyStr, vDateStr, vRefstr, "D")
                    f_SetJournalEntry("S", vp_GLprogCode, "W", "5", vDescripstr, vMoneyStr, vDateStr, vRefstr, "C")
                End If
            End If
        End If

    End Sub
    ''' <summary>
    ''' The buttons' own navigation is not blocked here. This handler only sets vp_InputHasChg: True
    ''' while a new item is being added, False otherwise.
    ''' </summary>
    Private Sub AllCmdMove_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CmdMoveFirstRec.Click, CmdMovePrvRec.Click, CmdMoveNextRec.Click, CmdMoveLastRec.Click

        If vp_AddingNewItem Then
            vp_InputHasChg = True
            Exit Sub
        End If

        vp_InputHasChg = False

    End Sub
    ''' <summary>
    ''' The Edit button and a double-click on a row header both start editing through SetEdit.
    ''' </summary>
    Private Sub CmdEdit_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CmdEdit.Click

        SetEdit()

    End Sub
    Private Sub InventoryDataGridView_RowHeaderMouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellMouseEventArgs) Handles InventoryDataGridView.RowHeaderMouseDoubleClick

        SetEdit()

    End Sub
    ''' <summary>
    ''' Snapshots the current item's kits and adjustments with "S", so CmdCancelEdit can restore
    ''' them with "R". vp_InputHasChg stays False while the snapshots are taken and becomes True
    ''' only afterwards. The existing note says this order must be kept. Only Cancel is left
    ''' enabled, and the grid and navigation are locked until Apply or Cancel.
    ''' </summary>
    Private Sub SetEdit()

        SetHistory() 'for BackButton
        vp_InputHasChg = False
        p_SetStrToNull(False)           'Set Nothing to Null or Null to Nothing for Data Binding?
        'something you have to do "in order" so get past works here...
        CloneKits("S", C_itemnoTextBox.Text)
        CloneAdjust("S", C_itemnoTextBox.Text)
        vp_InputHasChg = True
        InputsOnOff(True)
        CmdsOnOff(False, False, False, True)
        C_descripTextBox.Focus()

    End Sub
    ''' <summary>
    ''' Adding needs position 28 and position 25 of v_UsersOptions to be other than "N". It also
    ''' needs company 001 and a run type other than H. The filter is cleared, vp_AddingNewItem is
    ''' raised so the move buttons flag a change, and only Cancel stays enabled.
    ''' </summary>
    Private Sub CmdAddNewRec_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CmdAddNewRec.Click
        If GetChar(v_UsersOptions, 28) = "N" Then
            v_Msg = "Security Restriction – This user account does not have permissions to perform this action.. Please contact Administrator..."
            v_MsgIcon = 3
            p_GetOkOnly()
            Exit Sub
        End If

        If GetChar(v_UsersOptions, 25) = "N" Then
            v_Msg = "Security Restriction – This user account does not have permissions to perform this action.. Please contact Administrator..."
            v_MsgIcon = 3
            p_GetOkOnly()
            Exit Sub
        End If

        If Mid(v_CompNo, 1, 3) <> "001" Then
            v_Msg = "This Warehouse cannot add new Inventory Item Numbers... Check with administrator..."
            v_MsgIcon = 3
            p_GetOkOnly()
            Exit Sub
        End If

        If Mid(v_CompNo, 1, 3) = "001" And vp_RunType = "H" Then
            v_Msg = "Run the Global or Single Inventory to add New Items..."
            v_MsgIcon = 3
            p_GetOkOnly()
            Exit Sub
        End If

        m_TypeIDFilter.Text = ""
        vp_InputHasChg = False

        vp_AddingNewItem = True

        CmdsOnOff(False, False, False, True)
        Me.InventoryBindingSource.AddNew()
        ' The item number box is enabled here because InputsOnOff always leaves it disabled.
        C_itemnoTextBox.Enabled = True
        C_itemnoTextBox.Focus()

    End Sub

End Class
