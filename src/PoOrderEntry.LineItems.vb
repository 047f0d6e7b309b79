Imports EvmeRel.ValidationUtilities

Partial Public Class PoOrderEntry
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Prepares the detail fields for the current inventory row and moves focus to CmdSetItem. When
    ''' v_cWarehouseCodes(1) is empty this always happens; otherwise it happens only while
    ''' m_WarehouseCheckBox is checked. In both cases SetUpDetailVars runs only if
    ''' InventoryBindingSource holds at least one row.
    ''' </summary>
    Private Sub SetSelection()
        If f_IsStringEmpty(v_cWarehouseCodes(1)) Then
            If Me.InventoryBindingSource.Count >= 1 Then
                SetUpDetailVars(False)
            End If
            ' Focus moves only when the button is enabled, because SetItemsOnOff may have disabled
            ' it while a line is being added or edited.
            If CmdSetItem.Enabled Then CmdSetItem.Focus()
            Exit Sub
        Else
            If Me.m_WarehouseCheckBox.Checked Then
                If Me.InventoryBindingSource.Count >= 1 Then
                    SetUpDetailVars(False)
                End If
                If CmdSetItem.Enabled Then CmdSetItem.Focus()
            End If
        End If
    End Sub

    ' ======================================================================================================
    ' CALLED FROM: Menu "Program" -> "Set Item info @ Row xx"
    ' USED ON: TabItem1 SpreadSheet SetItem... buttom,  and InvDataGrid_RowHeaderMouseDoubleClick...
    ' HERE: We can go to the selected Item by double mouse clicking the row header in the
    ' Spreadsheet
    ' Lets set the Filter back to ItemFilter, find item and set Up the variables @ detailsBindingSource
    ' ======================================================================================================
    Private Sub DetailsDataGridView_RowHeaderMouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellMouseEventArgs) Handles DetailsDataGridView.RowHeaderMouseDoubleClick
        'Set Dyn. Filter for InventoryBindingSource .Use to see Item Detail Single Entry... @ Tab1 - ItemDatagrid
        Dim v_TxtFilter As String = ""
        ' Replaces any item filter with one that excludes only rows whose item number and
        ' warehouse equal these two literal values, so the Find below can reach the inventory row
        ' of any line on the order.
        v_TxtFilter = "(c_itemno NOT LIKE 'XXZXZXZX' AND c_warehouse NOT LIKE 'XYZ')"
        Me.InventoryBindingSource.Filter = v_TxtFilter

        'Find Item and setup the variables for this ItemID_Details
        Dim v_FindKeyID As String = Me.DetailC_invtkeyidTextBox.Text
        ' The detail row's c_invtkeyid value is matched against the inventory c_keyid column, and
        ' Find returns -1 when no row matches.
        Me.InventoryBindingSource.Position = Me.InventoryBindingSource.Find("c_keyid", v_FindKeyID)

        ' Clearing the adding flag makes this an edit of an existing line, so Apply will not
        ' record the key in vp_DeletedCodes.
        vp_AddingNewItem = 0
        SetUpDetailVars(0)

        ' Only Cancel is enabled and only the quantity group of inputs is opened. This starts the
        ' staged entry that the Leave handler moves forward: quantity, unit price and unit of
        ' measure first, then ratio and cost, then comments.
        Call ItemCmdsOnOff(False, False, True, False)
        Call ItemInputOnOff(True, False, False)
        ' Set Tabs and items on or off
        Call SetItemsOnOff(0)
        Call SetTabsOnOff(False, True, False, False, False, False, False)
    End Sub

    ' ======================================================================================================
    ' ENABLED OFF WHILE WE CHANGE/ADD/DELETE A ITEM... 
    ' ======================================================================================================
    Private Sub SetItemsOnOff(ByRef OnOff As Boolean)
        InventoryDataGridView.Enabled = OnOff
        m_TypeIDFilter.Enabled = OnOff
        m_ItemNoRadio.Enabled = OnOff
        m_VPNRadio.Enabled = OnOff
        m_DescripRadio.Enabled = OnOff
        m_AuxRadio.Enabled = OnOff
        m_CatalogRadio.Enabled = OnOff
        m_WarehouseCheckBox.Enabled = OnOff
        CmdSetItem.Enabled = OnOff
        If OnOff Then
            If GetChar(v_UsersOptions, 52) = "N" Then
            End If
        End If
        ' When enabling, focus goes to the type filter so the user can start searching for an
        ' item.
        If OnOff Then m_TypeIDFilter.Focus()
    End Sub

    ' ======================================================================================================
    Private Sub ItemAddCmd_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ItemAddCmd.Click
        ' Only Cancel stays usable during an add; Apply is enabled later, when the comment stage
        ' is reached.
        Call ItemCmdsOnOff(False, False, True, False)
        Call ItemInputOnOff(False, False, False)
        vp_AddingNewItem = 1 ' We enabled the AddCmd
        ' AddNew must come before the key and the defaults are set, because both write into the
        ' bound text boxes of the newly added current row.
        Me.DetailsBindingSource.AddNew()
        ' Generates a line key that is not already listed in vp_DeletedCodes and writes it to
        ' DetailC_keyidTextBox.
        Call f_SetNewItemKeyID("SetCode") ' We send the unique Itemkey ID here....
        Call f_SetUpDefaultLineItem()
        ' Set Tabs and items on or off
        Call SetItemsOnOff(1)
        Call SetFilterItem()
        Call SetTabsOnOff(False, False, True, False, False, False, False)
        Me.TabControl1.SelectedTab = Me.Items
    End Sub

    ' ======================================================================================================
    Private Sub ItemCancelCmd_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ItemCancelCmd.Click
        ' Disarms the quantity and price checks in the Leave handler, so later focus changes do
        ' not report invalid values for a cancelled line.
        vp_InputHasChg2 = 0
        ' CancelEdit discards the pending new row from an add, or reverts the field changes of an
        ' edited row.
        Me.DetailsBindingSource.CancelEdit()
        vp_AddingNewItem = 0 '= We disabled the AddCmd
        ' Returns to the browsing state: Add and Delete on, Apply and Cancel off, and the details
        ' grid usable again.
        Call ItemCmdsOnOff(True, False, False, True)
        Call ItemInputOnOff(False, False, False)
        Call SetTabsOnOff(True, True, False, True, False, True, False)
    End Sub

    ' ======================================================================================================
    Private Sub ItemApplyCmd_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ItemApplyCmd.Click
        vp_InputHasChg2 = 0
        ' The key is saved before committing so the same row can be found again after EndEdit.
        Dim KeyIDSaveStr As String = Me.DetailC_keyidTextBox.Text
        ' 1. Add defaults to DB value at col. for AddV Values even when user by manually
        '    In Class we decided this is a MUST...
        Me.DetailC_qtybackTextBox.Text = "0.00"
        Me.DetailC_qtyshipTextBox.Text = "0.00"
        Me.DetailC_discid6TextBox.Text = "Y"
        Me.DetailC_discid5CheckBox.CheckState = CheckState.Unchecked
        ' The sort key starts as type plus item key. When the sort lock is checked it stays that
        ' way; when it is unchecked it is rebuilt below.
        Me.DetailC_sortkeyTextBox.Text = Trim(Me.DetailC_typeTextBox.Text) & Trim(Me.DetailC_itemkeyTextBox.Text) '@99.05...
        If Me.DetailC_sortlockCheckBox.CheckState = CheckState.Unchecked Then
            ' With warehouse option 5 set, lines sort by type plus location; otherwise they sort
            ' by type plus item key. For the license value tested here, the sort key is the item
            ' key alone in both branches.
            If v_cWareHouseOpt(5) Then
                Me.DetailC_sortkeyTextBox.Text = Trim(Me.DetailC_typeTextBox.Text) & Trim(Me.DetailC_locationTextBox.Text)
                If v_ClientLicenseID = "001248" Then Me.DetailC_sortkeyTextBox.Text = Trim(Me.DetailC_itemkeyTextBox.Text)
            Else
                ' This is the default setting to organize by ItemKey and not by Location... 11.29.2004
                Me.DetailC_sortkeyTextBox.Text = Trim(Me.DetailC_typeTextBox.Text) & Trim(Me.DetailC_itemkeyTextBox.Text)
                If v_ClientLicenseID = "001248" Then Me.DetailC_sortkeyTextBox.Text = Trim(Me.DetailC_itemkeyTextBox.Text)
            End If
        End If

        ' Only the first six characters of vp_DefVendNo are compared, so any vendor number
        ' starting with one of these four values takes this branch.
        If v_ClientLicenseID = "001248" AndAlso (Mid(vp_DefVendNo, 1, 6) = "000100" Or Mid(vp_DefVendNo, 1, 6) = "000497" Or Mid(vp_DefVendNo, 1, 6) = "000854" Or Mid(vp_DefVendNo, 1, 6) = "000498") Then
            ' An empty default vendor part number is filled from the line's trimmed item key
            ' before it is used.
            If f_IsStringEmpty(vp_DefVendPartNo) Then
                vp_DefVendPartNo = Trim(Me.ItemC_itemnoTextBox.Text)
                vp_DefVendPartNo = Trim(Me.DetailC_itemkeyTextBox.Text)
            End If
            If Trim(Me.DetailC_uomComboBox.Text) = "Sheets" Then
                Me.DetailC_itemkeyTextBox.Text = Trim(vp_DefVendPartNo) & ".1"
            Else
                Me.DetailC_itemkeyTextBox.Text = Trim(vp_DefVendPartNo)
            End If
        End If

        ' Check for CrossWareHouse Transaction... To correct Items Available for ShipTo...
        If Trim(Me.DetailC_warehouseTextBox.Text) <> Trim(Me.DetailC_shipnoTextBox.Text) Then
            Dim v_XCreateKey As String
            ' Builds a 30-character inventory key by padding warehouse plus item number on the
            ' left with zeros and keeping the rightmost 30 characters. For warehouse "01" and item
            ' "ABC", the padded text has 35 characters, Mid starts at 35 - 29 = 6, and the result
            ' is 25 zeros followed by "01ABC".
            v_XCreateKey = "000000000000000000000000000000" & Trim(Me.DetailC_warehouseTextBox.Text) & Trim(Me.DetailC_itemnoTextBox.Text)
            Dim v_XKL As Short = Len(Trim(v_XCreateKey))
            Dim v_XFindKeyID As String = Mid(v_XCreateKey, v_XKL - 29, 30)
            Dim v_XPos As Integer = Me.InventoryBindingSource.Find("c_keyid", v_XFindKeyID)
            If v_XPos >= 0 Then
                Me.InventoryBindingSource.Position = v_XPos
                ' A location that f_IsEnull reports is replaced with an empty string before it is
                ' trimmed and copied into spare1.
                If f_IsEnull(Me.ItemC_locationTextBox.Text) Then Me.ItemC_locationTextBox.Text = ""
                Me.DetailC_spare1TextBox.Text = Trim(Me.ItemC_locationTextBox.Text)
            End If
        End If

        ' EndEdit commits the bound text box values into the details row, and the saved key then
        ' puts the current position back on that row.
        Me.DetailsBindingSource.EndEdit()
        Me.DetailsBindingSource.Position = Me.DetailsBindingSource.Find("c_keyid", KeyIDSaveStr)

        ' New line keys are recorded in vp_DeletedCodes so that a later SetCode call skips them
        ' instead of handing out the same key again.
        If vp_AddingNewItem Then f_SetNewItemKeyID("AddCode")

        ' vp_HasDetailsChg lets CloneDetails restore from its snapshot on "R". vp_IsApplyOn and
        ' vp_UpdTotals are raised and left for other code to act on.
        vp_HasDetailsChg = 1
        vp_AddingNewItem = 0
        Call ItemCmdsOnOff(True, False, False, True)
        Call ItemInputOnOff(False, False, False)
        Call SetTabsOnOff(True, True, False, True, False, True, False)
        vp_IsApplyOn = 1
        vp_UpdTotals = 1
    End Sub

    ' ======================================================================================================
    Private Sub ItemDeleteCmd_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ItemDeleteCmd.Click
        Dim DeleteChk As Boolean = 1
        v_Msg = "This will Remove this line item from order... Are you sure? Delete this line item"
        v_MsgIcon = 2
        p_GetYesNo()
        If v_ans = "No" Then DeleteChk = 0
        If DeleteChk Then
            Try
                ' The key of the deleted line is recorded so that SetCode will not generate it
                ' again.
                Call f_SetNewItemKeyID("AddCode")
                ' The row is marked with status "D" and committed rather than removed from the
                ' binding source, so it stays in the table. CloneDetails uses the same mark for
                ' rows missing from its saved copy.
                Me.DetailC_statcodeTextBox.Text = "D"
                Me.DetailsBindingSource.EndEdit()
                Call ItemCmdsOnOff(True, False, False, True)
                vp_IsApplyOn = 1
                vp_UpdTotals = 1
                vp_HasDetailsChg = 1

            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.OkOnly Or MsgBoxStyle.Critical)
            End Try
        End If
        DetailsDataGridView.Focus()

    End Sub
    ' ======================================================================================================
    Private Sub ItemCmdsOnOff(ByVal OnOffAdd As Boolean, ByVal OnOffApply As Boolean, ByVal OnOffCancel As Boolean, ByVal OnOffDelete As Boolean)
        ' Set edit commands enabled
        Me.ItemAddCmd.Enabled = OnOffAdd           ' Adding...
        Me.ItemApplyCmd.Enabled = OnOffApply
        Me.ItemCancelCmd.Enabled = OnOffCancel
        Me.ItemDeleteCmd.Enabled = OnOffDelete     ' Deleting Mark D
        ' The delete switch also enables the details grid and arms both cell-change flags, so
        ' in-grid edits are processed only while line deletion is allowed.
        Me.DetailsDataGridView.Enabled = OnOffDelete
        vp_InputHasChgCell4 = OnOffDelete
        vp_InputHasChg4 = OnOffDelete
        ' With no rows there is nothing to delete or edit, so Delete and the cell-change flags are
        ' forced off whatever was passed in.
        If Me.DetailsDataGridView.RowCount = 0 Then
            Me.ItemDeleteCmd.Enabled = False
            vp_InputHasChgCell4 = 0
            vp_InputHasChg4 = 0
        End If
        If OnOffAdd Then Me.ItemAddCmd.Focus()
    End Sub

    ' ======================================================================================================
    Private Sub ItemInputOnOff(ByVal QtyOrdOn As Boolean, ByVal RatioOn As Boolean, ByVal ComtOn As Boolean)
        ' The flag is cleared first and set again at the end only if some group is enabled. With
        ' all three groups off, the Leave checks and the comt2 shortcut to Apply stay inactive.
        vp_InputHasChg2 = 0
        ' The comment stage also opens the discount, tax, aprice1, item key and aloc3 fields.
        Me.DetailC_discountonCheckBox.Enabled = ComtOn
        Me.DetailC_salestaxCheckBox.Enabled = ComtOn
        Me.DetailC_aprice1TextBox.Enabled = ComtOn
        Me.DetailC_itemkeyTextBox.Enabled = ComtOn
        Me.DetailC_aloc3TextBox.Enabled = ComtOn
        Me.DetailC_qtyordTextBox.Enabled = QtyOrdOn
        Me.DetailC_uomComboBox.Enabled = QtyOrdOn
        Me.DetailC_runitpriceTextBox.Enabled = QtyOrdOn
        Me.DetailC_altqtyTextBox.Enabled = RatioOn
        Me.DetailC_costTextBox.Enabled = RatioOn
        Me.DetailC_comt2TextBox.Enabled = ComtOn
        Me.DetailC_comt3TextBox.Enabled = ComtOn
        Me.CmdComt2Detail.Enabled = ComtOn
        Me.CmdComt3Detail.Enabled = ComtOn
        ' In the comment stage the ordered quantity stays editable even though QtyOrdOn is False.
        If ComtOn And Not QtyOrdOn Then Me.DetailC_qtyordTextBox.Enabled = ComtOn
        If QtyOrdOn Then Me.DetailC_qtyordTextBox.Focus()
        If QtyOrdOn Or RatioOn Or ComtOn Then vp_InputHasChg2 = 1

    End Sub

    ' ======================================================================================================
    Private Sub f_SetNewKeyIDnow()
        ' We start with the last unused ItemKeyID #... given by our vp_CheckKeyID   2.7.205  -Old value set @ 5000-5999...
        Dim v_SetNewKey As String
        ' Example: vp_KeyIDCount 7 gives "8", padded to "00008"; Mid from position 5 - 3 = 2 takes
        ' "0008", so the key is the order number followed by "0008". Only the last four digits are
        ' kept, so a count of 12344 gives "2345".
        v_SetNewKey = CStr(vp_KeyIDCount + 1)
        v_SetNewKey = "0000" & Trim(v_SetNewKey)
        Dim v_KLS As Short = Len(Trim(v_SetNewKey))
        ' We use the vp_CheckKeyID to set this new ItemDetailsKeyID...
        Me.DetailC_keyidTextBox.Text = C_invnoTextBox.Text & Mid(v_SetNewKey, v_KLS - 3, 4)

    End Sub
    ''' <summary>
    ''' Manages vp_DeletedCodes, slots 250 to 9999, as a list of line keys already used. "SetCode"
    ''' generates a key that is not in the list, "AddCode" stores the current key, and "Empty"
    ''' clears the slots.
    ''' </summary>
    Private Sub f_SetNewItemKeyID(ByVal v_SetID As String)
        If v_SetID = "SetCode" Then
            Dim vp_X As Boolean = 0
            ' Each pass builds a key from vp_KeyIDCount + 1. If that key is found in the list, the
            ' counter is raised and the loop tries the next number; it ends on the first key that
            ' is not found.
            Do
                Call f_SetNewKeyIDnow()
                ' Lets Find a new ItemKeyID here calling the funciton... 
                For r As Integer = 250 To 9999
                    vp_X = 1
                    If vp_DeletedCodes(r) = Me.DetailC_keyidTextBox.Text Then
                        vp_KeyIDCount += 1
                        'Found one...
                        vp_X = 0
                        Exit For
                    End If
                Next r
            Loop While vp_X = 0

        ElseIf v_SetID = "Empty" Then
            ' Only slots 250 through 9999 are touched; lower indexes are never read or written
            ' here.
            For r As Integer = 250 To 9999
                vp_DeletedCodes(r) = ""
            Next r
        ElseIf v_SetID = "AddCode" Then
            ' The key goes into the first empty slot; if every slot is filled, the key is not
            ' recorded.
            For r As Integer = 250 To 9999
                If f_IsStringEmpty(vp_DeletedCodes(r)) Then
                    vp_DeletedCodes(r) = Me.DetailC_keyidTextBox.Text
                    Exit For
                End If
            Next r
        End If

    End Sub

    ' ======================================================================================================
    Private Sub f_SetUpDefaultLineItem()
        ' Header values are copied into the new line: order number, customer, order type, status
        ' code and add-on. The header warehouse is used as both warehouse and ship-to, so Apply's
        ' cross-warehouse lookup is skipped unless the ship-to is changed.
        Me.DetailC_invnoTextBox.Text = C_invnoTextBox.Text
        Me.DetailC_warehouseTextBox.Text = Me.C_warehouseTextBox.Text
        Me.DetailC_custnoTextBox.Text = C_custnoTextBox.Text
        Me.DetailC_shipnoTextBox.Text = Me.C_warehouseTextBox.Text
        Me.DetailC_itemnoTextBox.Text = ""
        Me.DetailC_descripTextBox.Text = ""
        Me.DetailC_qtyordTextBox.Text = "0.00"
        Me.DetailC_qtyshipTextBox.Text = "0.00"
        Me.DetailC_qtybackTextBox.Text = "0.00"
        Me.DetailC_chopsizeTextBox.Text = ""
        Me.DetailC_alocTextBox.Text = "0.00"
        Me.DetailC_aloc2TextBox.Text = "0.00"
        Me.DetailC_aloc3TextBox.Text = "0.00"
        Me.DetailC_locationTextBox.Text = ""
        Me.DetailC_usageTextBox.Text = "0.00"
        Me.DetailC_shipCheckBox.CheckState = CheckState.Unchecked
        Me.DetailC_footageTextBox.Text = "0.00"
        Me.DetailC_footage2TextBox.Text = "0.00"
        Me.DetailC_discamtTextBox.Text = "0.00"
        Me.DetailC_discTextBox.Text = "0.00000"
        ' Picks the first unit of measure, so the combo box must already hold at least one entry.
        Me.DetailC_uomComboBox.SelectedIndex = 0 '= The first CW101uomcode...
        Me.DetailC_classTextBox.Text = ""
        Me.DetailC_typeTextBox.Text = ""
        Me.DetailC_typesaleTextBox.Text = "PO"
        Me.DetailC_typeorderTextBox.Text = Me.C_typeorderTextBox.Text
        Me.DetailC_statcodeTextBox.Text = Me.C_statcodeTextBox.Text
        Me.DetailC_left1TextBox.Text = "0"
        Me.DetailC_left2TextBox.Text = "0"
        Me.DetailC_left3TextBox.Text = "0"
        Me.DetailC_right1TextBox.Text = "0"
        Me.DetailC_right2TextBox.Text = "0"
        Me.DetailC_right3TextBox.Text = "0"
        Me.DetailC_runitpriceTextBox.Text = "0.00"
        Me.DetailC_funitpriceTextBox.Text = "0.00"
        Me.DetailC_totpriceTextBox.Text = "0.00"
        Me.DetailC_subtotalTextBox.Text = "0.00"
        Me.DetailC_sltaxTextBox.Text = "0.00"
        Me.DetailC_totsaleTextBox.Text = "0.00"
        Me.DetailC_salestaxCheckBox.CheckState = CheckState.Unchecked
        Me.DetailC_sttaxTextBox.Text = "0.00"
        Me.DetailC_cttaxTextBox.Text = "0.00"
        Me.DetailC_cytaxTextBox.Text = "0.00"
        Me.DetailC_taxableTextBox.Text = "0.00"
        Me.DetailC_wholesaleTextBox.Text = "0.00"
        ' The required date and the ship date both take the header's required date.
        Me.DetailC_dterequireTextBox.Text = Me.C_dterequireDateTimePicker.Value
        Me.DetailC_dteshipTextBox.Text = Me.C_dterequireDateTimePicker.Value
        Me.DetailC_discdepTextBox.Text = "Item"
        Me.DetailC_comt1TextBox.Text = ""
        Me.DetailC_comt2TextBox.Text = ""
        Me.DetailC_comt3TextBox.Text = ""
        Me.DetailC_shipfromTextBox.Text = "Home"
        Me.DetailC_costTextBox.Text = "0.00"
        Me.DetailC_discountonCheckBox.CheckState = CheckState.Unchecked
        Me.DetailC_discid1TextBox.Text = "P"
        Me.DetailC_discid2TextBox.Text = "N"
        Me.DetailC_discid3TextBox.Text = Me.C_custnoTextBox.Text & ", " & Me.C_companyTextBox.Text
        Me.DetailC_discid4TextBox.Text = "N"
        Me.DetailC_discid5CheckBox.CheckState = CheckState.Unchecked
        Me.DetailC_discid6TextBox.Text = "Y"
        Me.DetailC_aprice1TextBox.Text = "0.00"
        Me.DetailC_aprice2TextBox.Text = "0.00"
        Me.DetailC_aprice3TextBox.Text = "0.00"
        Me.DetailC_aprice4TextBox.Text = "0.00"
        Me.DetailC_aprice5TextBox.Text = "0.00"
        Me.DetailC_aqty1TextBox.Text = "0"
        Me.DetailC_aqty2TextBox.Text = "0"
        Me.DetailC_aqty3TextBox.Text = "0"
        Me.DetailC_aqty4TextBox.Text = "0"
        Me.DetailC_aqty5TextBox.Text = "0"
        ' A ratio of 1 makes the ratio step leave the unit price as entered, since prices are
        ' scaled only when the ratio is above 1.
        Me.DetailC_altqtyTextBox.Text = "1"
        Me.DetailC_altidTextBox.Text = "0"
        Me.DetailC_outsidecutCheckBox.CheckState = CheckState.Unchecked
        Me.DetailC_sortlockCheckBox.CheckState = CheckState.Unchecked
        Me.DetailC_sortkeyTextBox.Text = ""
        ' "NOKEY" remains the item key until one is chosen, and Apply builds the sort key from it.
        Me.DetailC_itemkeyTextBox.Text = "NOKEY"
        Me.DetailC_doneCheckBox.CheckState = CheckState.Unchecked
        Me.DetailC_addonTextBox.Text = C_addonTextBox.Text
        Me.DetailC_invtkeyidTextBox.Text = ""
        Me.DetailC_done2CheckBox.CheckState = CheckState.Unchecked
        Me.DetailC_spare1TextBox.Text = "None"
        Me.DetailC_spare2CheckBox.CheckState = CheckState.Unchecked
        Me.DetailC_spare3TextBox.Text = "0.00"
        Me.DetailC_spare4TextBox.Text = "0"


    End Sub

    ' ======================================================================================================
    ' CallerName: Cmd_DatagridView at both p_UpdateOrderRecordInv and p_CalcInvLineItems
    ' 1. DataSetClone is used to create (Save) the DetailDataSet.. Compare (DetailDataset vs.Cloneset)
    '    3 actions for clone... 
    '        1.- Clean DataSet and Save into DB
    '        2.- Leave DataSet as is and restore vpSaveKeyValue when saving was done
    ' Note: Once the dataset has been updated with line items from DB we set up the vp_Save

    ' DoWhat "S" means Save data into DataSetClone for further checking...
    ' The dataset will be cleared in successful update (after UpdateTable)
    ' But will be recovered if mistake before commit....
    ' c_UpdBinSourceCust, When a row has been deleted, it cannot be restored...
    ' DoWhat "R" means Recovery (After Waring question dlg.) or On Cancel Key...
    '        or when UpdateCust was not successful (This not needed...as it is cleared at update...)
    '        or vpSaveKeyValue Could have been not set... ..
    ' DoWhat "C" means Clean/Empty Clone Dataset to be reused again...as needed...
    ' ======================================================================================================
    Private Sub CloneDetails(ByVal DoWhat As String, ByVal InvNo As String)
        ' KeyValueYes marks an order row whose c_keyid is missing from the snapshot.
        Dim KeyValueYes As Boolean = 0
        Dim v_SrchInv As String = Trim(InvNo)
        Dim dtable As DataTable = InventoryDataSet.Details
        Dim dtableClone As DataTable = InventoryDataSetClone.Tables.Item("Details")
        ' "S" copies every details row of the given order into the clone table and clears
        ' vp_HasDetailsChg, so later "R" calls act only if a line was applied or deleted since.
        If DoWhat = "S" Then
            vp_HasDetailsChg = 0 ' 04.14.05 Changed from InventoryDataSetClone.Tables.Clear()
            InventoryDataSetClone.Tables("Details").Clear()
            For Each row As Object In dtable.Rows
                ' Rows are compared with the trimmed order number, and ImportRow copies each
                ' matching row into the clone.
                If row.c_invno = v_SrchInv Then dtableClone.ImportRow(row)
            Next
        ElseIf DoWhat = "R" And vp_HasDetailsChg Then
            Dim vp_TempDBKeyValue As String = ""
            ' The snapshot rows are merged back into the details table first; rows added after the
            ' snapshot remain and are handled by the loop below.
            dtable.Merge(dtableClone)
            KeyValueYes = 0
            ' Any row of this order whose c_keyid is not in the snapshot is marked "D". For a
            ' snapshot with keys A and B and a table holding A, B and C, only C is marked.
            For Each row As Object In dtable.Rows
                If row.c_invno = v_SrchInv Then
                    KeyValueYes = 1
                    vp_TempDBKeyValue = row.c_keyid
                    For Each rowC As Object In dtableClone.Rows
                        If rowC.c_keyid = vp_TempDBKeyValue Then
                            KeyValueYes = 0
                            Exit For
                        End If
                    Next rowC
                    If KeyValueYes Then row.c_statcode = "D"
                End If
            Next
            ' The clone is emptied and the change flag cleared, so a second "R" does nothing.
            InventoryDataSetClone.Tables("Details").Clear()
            vp_HasDetailsChg = 0
        Else
            InventoryDataSetClone.Tables("Details").Clear()
            vp_HasDetailsChg = 0
        End If

    End Sub
    Private Sub AnyDetailQty_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs)



        If vp_InputHasChg2 Then

            Dim Txtboxname As String = CType(sender, TextBox).Name
            v_Msg = "InValid Value - You must enter a positive Value...!"

            ' Each branch checks only the box that raised the event, shows v_Msg with icon 3
            ' through p_GetOkOnly and returns focus to that box. All four boxes are tested with
            ' f_IsGreaterThanZeroDec here.
            If Txtboxname.StartsWith("DetailC_qtyord") Then
                If Not f_IsGreaterThanZeroDec(DetailC_qtyordTextBox.Text) Then
                    v_MsgIcon = 3
                    Call p_GetOkOnly()
                    DetailC_qtyordTextBox.Focus()
                    Exit Sub
                End If
            End If
            If Txtboxname.StartsWith("DetailC_runitprice") Then
                If Not f_IsGreaterThanZeroDec(DetailC_runitpriceTextBox.Text) Then
                    v_MsgIcon = 3
                    Call p_GetOkOnly()
                    DetailC_runitpriceTextBox.Focus()
                    Exit Sub
                End If
            End If
            If Txtboxname.StartsWith("DetailC_altqtyText") Then
                If Not f_IsGreaterThanZeroDec(DetailC_altqtyTextBox.Text) Then
                    v_MsgIcon = 3
                    Call p_GetOkOnly()
                    DetailC_altqtyTextBox.Focus()
                    Exit Sub
                End If
            End If
            If Txtboxname.StartsWith("DetailC_costText") Then
                If Not f_IsGreaterThanZeroDec(DetailC_costTextBox.Text) Then
                    v_MsgIcon = 3
                    Call p_GetOkOnly()
                    DetailC_costTextBox.Focus()
                    Exit Sub
                End If
            End If


        End If


    End Sub

    Private Sub AnyDetailQty_TextLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles DetailC_runitpriceTextBox.Leave, DetailC_qtyordTextBox.Leave, DetailC_altqtyTextBox.Leave, DetailC_costTextBox.Leave

        ' The checks run only while an input group is open, which ItemInputOnOff signals through
        ' vp_InputHasChg2.
        If vp_InputHasChg2 Then

            ' Control names are matched by prefix to tell which of the four boxes was left.
            Dim Txtboxname As String = CType(sender, TextBox).Name
            v_Msg = "InValid Value - You must enter a positive Value...!"

            ' Quantity and ratio must pass f_IsGreaterThanZeroDec, while price and cost are tested
            ' only with f_IsLessThanZeroDec. On a failure, focus returns to the box and the method
            ' exits before any recalculation.
            If Txtboxname.StartsWith("DetailC_qtyord") Then
                If Not f_IsGreaterThanZeroDec(DetailC_qtyordTextBox.Text) Then
                    v_MsgIcon = 3
                    Call p_GetOkOnly()
                    DetailC_qtyordTextBox.Focus()
                    Exit Sub
                End If
            End If
            If Txtboxname.StartsWith("DetailC_runitprice") Then
                If f_IsLessThanZeroDec(DetailC_runitpriceTextBox.Text) Then
                    v_MsgIcon = 3
                    Call p_GetOkOnly()
                    DetailC_runitpriceTextBox.Focus()
                    Exit Sub
                End If
            End If
            If Txtboxname.StartsWith("DetailC_altqtyText") Then
                If Not f_IsGreaterThanZeroDec(DetailC_altqtyTextBox.Text) Then
                    v_MsgIcon = 3
                    Call p_GetOkOnly()
                    DetailC_altqtyTextBox.Focus()
                    Exit Sub
                End If
            End If
            If Txtboxname.StartsWith("DetailC_costText") Then
                If f_IsLessThanZeroDec(DetailC_costTextBox.Text) Then
                    v_MsgIcon = 3
                    Call p_GetOkOnly()
                    DetailC_costTextBox.Focus()
                    Exit Sub
                End If
            End If

            Dim vp_QueryValue As Decimal = 0
            Dim vp_TempQty As Decimal = 0
            Dim vp_TempTotSale As Decimal = 0
            Dim vp_TempTotRunitCost As Decimal = 0
            Dim vp_TempRunitPrice As Decimal = 0

            Dim vp_Ratio As Decimal = 0
            ' When the unit price differs from the cost, the price is reset to the cost (0.5 if
            ' the cost is zero or less), shown with four decimals, and nothing further happens.
            ' When they match, the quantity stage simply stays open.
            If Txtboxname.StartsWith("DetailC_qtyordText") Then
                Decimal.TryParse(Me.DetailC_runitpriceTextBox.Text, vp_TempRunitPrice)
                Decimal.TryParse(Me.DetailC_costTextBox.Text, vp_TempTotRunitCost)
                If vp_TempRunitPrice <> vp_TempTotRunitCost Then
                    If vp_TempTotRunitCost <= 0.0 Then vp_TempTotRunitCost = 0.5
                    DetailC_runitpriceTextBox.Text = vp_TempTotRunitCost.ToString("N4")
                    Exit Sub
                End If

            ElseIf Txtboxname.StartsWith("DetailC_runitprice") Then
                Decimal.TryParse(Me.DetailC_runitpriceTextBox.Text, vp_TempRunitPrice)

                Decimal.TryParse(Me.DetailC_qtyordTextBox.Text, vp_TempQty)
                vp_QueryValue = vp_TempRunitPrice * vp_TempQty
                Me.DetailC_totsaleTextBox.Text = vp_QueryValue.ToString("N4")
                Call ItemInputOnOff(0, 1, 0)
                DetailC_altqtyTextBox.Focus()

            ElseIf Txtboxname.StartsWith("DetailC_altqtyText") Then
                Decimal.TryParse(Me.DetailC_runitpriceTextBox.Text, vp_TempRunitPrice)
                Decimal.TryParse(Me.DetailC_qtyordTextBox.Text, vp_TempQty)
                Decimal.TryParse(Me.DetailC_altqtyTextBox.Text, vp_Ratio)
                Decimal.TryParse(DetailC_totsaleTextBox.Text, vp_QueryValue)
                vp_TempTotSale = vp_Ratio * vp_TempQty

                If vp_Ratio > 1 Then
                    vp_TempRunitPrice = vp_TempRunitPrice * vp_Ratio
                    vp_QueryValue = vp_TempQty * vp_TempRunitPrice
                End If
                vp_TempTotRunitCost = vp_QueryValue / vp_TempTotSale
                DetailC_runitpriceTextBox.Text = vp_TempRunitPrice.ToString("N4")
                DetailC_totsaleTextBox.Text = vp_QueryValue.ToString("N4")
                DetailC_costTextBox.Text = vp_TempTotRunitCost.ToString("N4")
                ' Usage and aloc both receive the ratio-scaled quantity, shown with two decimals.
                DetailC_usageTextBox.Text = vp_TempTotSale.ToString("N2")
                DetailC_alocTextBox.Text = vp_TempTotSale.ToString("N2")
                DetailC_costTextBox.Focus()

            ElseIf Txtboxname.StartsWith("DetailC_costText") Then
                Decimal.TryParse(Me.DetailC_runitpriceTextBox.Text, vp_TempRunitPrice)
                Decimal.TryParse(Me.DetailC_qtyordTextBox.Text, vp_TempQty)
                Decimal.TryParse(Me.DetailC_altqtyTextBox.Text, vp_Ratio)

                vp_TempTotSale = vp_Ratio * vp_TempQty

                vp_TempTotRunitCost = vp_QueryValue / vp_TempTotSale
                Call ItemInputOnOff(0, 0, 1)
                DetailC_comt2TextBox.Focus()

            End If

        End If

    End Sub

    Private Sub DetailC_comt2TextBox_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles DetailC_comt2TextBox.Enter
        ' Apply becomes available on reaching comt2, but only while an input group is open; this
        ' ends the staged entry.
        If vp_InputHasChg2 Then ItemApplyCmd.Enabled = 1
    End Sub

    ' ======================================================================================================
    ' This is the K I C K   off event for Details....
    ' ======================================================================================================
    Private Sub DetailsDataGridView_CellValueChanged(sender As Object, e As DataGridViewCellEventArgs) Handles DetailsDataGridView.CellValueChanged

        ' Both flags are set by ItemCmdsOnOff through its delete switch, so grid edits are ignored
        ' while a line is being added or edited, or when the grid is empty.
        If vp_InputHasChg4 Then
            If vp_InputHasChgCell4 Then
                ' The cell flag is cleared while AnyCellUpdate2 runs, so any cell values it
                ' changes do not re-enter this work, and it is set again afterwards.
                vp_InputHasChgCell4 = 0
                AnyCellUpdate2()

                vp_IsApplyOn = 1
                vp_UpdTotals = 1
                vp_UpdLineTots = 1
                vp_InputHasChgCell4 = 1
            End If
        End If

    End Sub
End Class
