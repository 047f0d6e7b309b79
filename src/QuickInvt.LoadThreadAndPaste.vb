Partial Public Class QuickInvt
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Delegate signatures matching the background loader's events, so each event can be re-posted
    ''' to the form's UI thread through BeginInvoke.
    ''' </summary>
    Private Delegate Sub m_CompleteHandler(ByRef t_CloneName1 As System.Data.DataSet, ByRef t_CloneName2 As System.Data.DataSet, ByRef t_CloneName3 As System.Data.DataSet, ByRef t_CloneName4 As System.Data.DataSet)
    Private Delegate Sub m_ErrorHandler(ByRef t_TableName As String)
    Private Delegate Sub m_ProgressBarHandler(ByVal t_Title As String)
    Private Delegate Sub m_CancelHandler()
    ''' <summary>
    ''' Runs on the UI thread after the loader finishes. Only the first of the four returned data
    ''' sets is kept; it is the source that TrdMergeTables merges from.
    ''' </summary>
    Public Sub m_CompleteHandle(ByRef t_CloneName1 As System.Data.DataSet, ByRef t_CloneName2 As System.Data.DataSet, ByRef t_CloneName3 As System.Data.DataSet, ByRef t_CloneName4 As System.Data.DataSet)
        ' Character 14 of m_DataTablesUpd is "L" only when TrdLoadTables started a load. Any other
        ' value skips the merge, but the running flag below is still cleared.
        If Mid(m_DataTablesUpd, 14, 1) = "L" Then
            m_DataSetClone1 = t_CloneName1
            ' Character 13 is carried unchanged through TrdLoadTables; "T" makes the merge count
            ' as a first run, so no earlier record position is restored.
            If Mid(m_DataTablesUpd, 13, 1) = "T" Then
                Call TrdMergeTables(True)
            Else
                Call TrdMergeTables(False)
            End If
        End If

        ' Slot 1 of v_cThreadRunning is the loader-busy flag that every completion, error and
        ' cancel path resets.
        v_cThreadRunning(1) = False
    End Sub

    ''' <summary>
    ''' A table that fails to load is fatal to this screen. The busy flag is cleared and the
    ''' progress bar hidden before the modal message, then the form closes.
    ''' </summary>
    Public Sub m_ErrorHandle(ByRef t_TableName As String)
        v_cThreadRunning(1) = False
        v_WorkProGressBar.Hide()

        v_Msg = "Error trying to load table - " & Trim(t_TableName) & vbCrLf & "This program will be closed..."
        v_MsgIcon = 1
        Call p_GetOkOnly()
        Me.Close()
    End Sub

    ''' <summary>
    ''' Progress updates from the worker only change the caption; the final argument 0 is passed as
    ''' it stands.
    ''' </summary>
    Public Sub m_ProgressBarHandle(ByVal t_Title As String)
        Call p_ProGressBar(False, t_Title, 0)
    End Sub

    ''' <summary>
    ''' Cancelling ends the same way as an error: the flag is cleared, the bar hidden, the user
    ''' told, and the form closed.
    ''' </summary>
    Public Sub m_CancelHandle()
        v_cThreadRunning(1) = False
        v_WorkProGressBar.Hide()

        v_Msg = "This operation has been cancelled..." & vbCrLf & "This program will be closed..."
        v_MsgIcon = 1
        Call p_GetOkOnly()
        Me.Close()
    End Sub

    ''' <summary>
    ''' The loader raises its events on its own thread. BeginInvoke queues the handler on the form's
    ''' thread and returns at once, so the worker never waits on the UI.
    ''' </summary>
    Private Sub LoadDataThread1_LoadDataSetComplete(ByRef t_CloneName1 As System.Data.DataSet, ByRef t_CloneName2 As System.Data.DataSet, ByRef t_CloneName3 As System.Data.DataSet, ByRef t_CloneName4 As System.Data.DataSet) Handles LoadDataThread1.LoadDataSetComplete
        Me.BeginInvoke(
        New m_CompleteHandler(AddressOf m_CompleteHandle), New Object() {t_CloneName1, t_CloneName2, t_CloneName3, t_CloneName4})
    End Sub

    Private Sub LoadDataThread1_LoadDataSetError(ByRef t_TableName As String) Handles LoadDataThread1.LoadDataSetError
        Me.BeginInvoke(
        New m_ErrorHandler(AddressOf m_ErrorHandle), New Object() {t_TableName})
    End Sub

    Private Sub LoadDataThread1_UpdProgressBar(ByVal t_Title As String) Handles LoadDataThread1.UpdProgressBar
        Me.BeginInvoke(
        New m_ProgressBarHandler(AddressOf m_ProgressBarHandle), New Object() {t_Title})
    End Sub

    Private Sub LoadDataThread1_LoadDataSetCancel() Handles LoadDataThread1.LoadDataSetCancel
        Me.BeginInvoke(
        New m_CancelHandler(AddressOf m_CancelHandle), New Object() {})
    End Sub
    ''' <summary>
    ''' Folds the rows loaded in the background into the bound InventoryDataSet, then resets
    ''' filters, sort order, command buttons and position for browsing. The steps run in a set
    ''' order: sort and filter first, then SetSortOrder, so a checked catalog or vendor sort
    ''' replaces the item-number sort.
    ''' </summary>
    Private Sub TrdMergeTables(ByRef cFirstRun As Boolean)
        'to this routine is sent a True or False if it is the first run of only tables.
        'as the stack continues the cFirstRun remains true or false until the following statement is executed...

        Call p_ProGressBar(False, "Finalizing Inventory Load...", 0)
        ' Position 1 is set by a "G" run and position 5 by an "S" run. Both fill the Inventory
        ' table, so either one merges it.
        If Mid(m_DataTablesUpd, 1, 1) = "y" Or Mid(m_DataTablesUpd, 5, 1) = "y" Then
            InventoryDataSet.Inventory.Merge(m_DataSetClone1.Tables("Inventory"))
            ' The clone is emptied once its rows are merged, so a later load starts from an empty
            ' clone and does not merge the same rows twice.
            m_DataSetClone1.Tables("Inventory").Clear()
            InventoryDataGridView.Refresh()
        End If

        ' TrdLoadTables fills positions 2 and 3 with digits, so BomKit and Adjust merge only when
        ' some other caller sets them to "y".
        If Mid(m_DataTablesUpd, 2, 1) = "y" Then
            InventoryDataSet.BomKit.Merge(m_DataSetClone1.Tables("BomKit"))
            m_DataSetClone1.Tables("BomKit").Clear()
        End If
        If Mid(m_DataTablesUpd, 3, 1) = "y" Then
            InventoryDataSet.Adjust.Merge(m_DataSetClone1.Tables("Adjust"))
            m_DataSetClone1.Tables("Adjust").Clear()
        End If
        ' Order detail rows are dropped on every load, whatever tables were merged.
        OrdersDataSet.Details.Clear()

        Call p_ProGressBar(False, "Completed Process......", 0)

        ' vp_FillAloc is raised here and the Save-all option turned off before the buttons and
        ' inputs are switched to browse mode.
        vp_FillAloc = True
        vp_AllowSaveAll = False
        Call CmdsOnOff(True, True, False, False)
        Call InputsOnOff(False)

        ' The BomKit view is narrowed to rows whose key matches this fixed pattern and whose sort
        ' lock is set. It stays that way until another filter replaces it.
        Dim m_filterBomkey As String
        m_filterBomkey = "ZXZXZXZXCCZXxxz"
        Dim FilterString As String = "(c_itemkey LIKE '" & m_filterBomkey & "' AND c_sortlock = True)"
        BomKitBindingSource.Filter = FilterString

        ' Item-number order is the default. SetSortOrder below overrides it only when one of the
        ' two sort menu items is checked.
        InventoryBindingSource.Sort = "c_itemno ASC"
        SetFilter()

        Call f_SetJournalEntry("E", vp_GLprogCode, "N", "N", "N", "N", "N", "N", "N")

        SetSortOrder()

        ' On a reload the grid goes back to the record whose c_keyid equals vp_KeyID. On a first
        ' run it stays at the top of the sorted list.
        If cFirstRun = False Then
            InventoryBindingSource.Position = InventoryBindingSource.Find("c_keyid", vp_KeyID)
        End If
        v_WorkProGressBar.Hide()

    End Sub

    ''' <summary>
    ''' Copy/paste buffer for one item. With StoreToMemVar True, the form is read into the
    ''' module-level r_ fields. Otherwise those fields are written back to the form. With IsPaste
    ''' True, the target's identity fields (key, warehouse, item no, part numbers, dates, web image,
    ''' last sync) are left untouched.
    ''' </summary>
    Private Sub p_SetupData(ByVal StoreToMemVar As Boolean, ByVal IsPaste As Boolean)
        ' Combo boxes are stored twice: the SelectedIndex, used to restore the form, and the Text
        ' below, which p_updateItem writes into data rows.
        If StoreToMemVar = True Then
            r_keyid = C_keyidTextBox.Text
            r_Warehouse = C_warehouseTextBox.Text
            r_WarehouseNow = C_warehouseTextBox.Text
            r_itemno = C_itemnoTextBox.Text
            r_descrip = C_descripTextBox.Text
            r_vpartno = C_vpartnoTextBox.Text
            r_auxitemno = C_auxitemnoTextBox.Text
            r_class = C_classComboBox.SelectedIndex
            r_location = C_locationTextBox.Text
            r_nonstock = C_nonstockCheckBox.CheckState
            r_reorder = m_reorderTextBox.Text
            r_uom = C_uomComboBox.SelectedIndex
            r_iwidth = C_iwidthComboBox.SelectedIndex
            r_type = C_typeComboBox.SelectedIndex
            r_type2 = C_type2TextBox.Text
            r_cost = C_costTextBox.Text
            r_vendno = C_vendnoTextBox.Text
            r_catalog = C_catalogTextBox.Text
            r_dteadded = C_dteaddedTextBox.Text
            r_dteupdated = C_dteupdatedTextbox.Text
            r_dteprcchg = C_dteprcchgTextBox.Text
            r_active = C_activeCheckBox.CheckState
            r_price1 = C_price1TextBox.Text
            r_price2 = C_price2TextBox.Text
            r_price3 = C_price3TextBox.Text
            r_price4 = C_price4TextBox.Text
            r_price5 = C_price5TextBox.Text
            r_altprice1 = C_altprice1TextBox.Text
            r_altprice2 = C_altprice2TextBox.Text
            r_altprice3 = C_altprice3TextBox.Text
            r_altprice4 = C_altprice4TextBox.Text
            r_altqty1 = C_altqty1TextBox.Text
            r_altqty2 = C_altqty2TextBox.Text
            r_altqty3 = C_altqty3TextBox.Text
            r_altqty4 = C_altqty4TextBox.Text
            r_altdisc1 = C_altdisc1CheckBox.CheckState
            r_altdisc2 = C_altdisc2CheckBox.CheckState
            r_altdisc3 = C_altdisc3CheckBox.CheckState
            r_altdisc4 = C_altdisc4CheckBox.CheckState
            r_altuom1 = C_altuom1ComboBox.SelectedIndex
            r_altuom2 = C_altuom2ComboBox.SelectedIndex
            r_altuom3 = C_altuom3ComboBox.SelectedIndex
            r_waste = C_wasteTextBox.Text
            r_pointlock = m_pointlockCheckBox.CheckState
            r_webtype = C_webtypeComboBox.SelectedIndex
            r_taxable = C_taxableCheckBox.CheckState
            r_avgbox = C_avgboxTextBox.Text
            r_color = C_colorComboBox.SelectedIndex
            r_website = C_websiteCheckBox.CheckState
            r_webimage = C_webimageTextBox.Text
            r_altitems = C_altitemsTextBox.Text
            r_popcode = C_popcodeTextBox.Text
            r_frmtype = C_frmtypeComboBox.SelectedIndex
            r_lstsync = C_lstsyncTextBox.Text
            r_discontinued = C_discontinuedCheckBox.CheckState

            ' These CB text copies are what go into the other warehouses' rows, because the rows
            ' hold the displayed text, not a list index.
            r_classCB = C_classComboBox.Text
            r_uomCB = C_uomComboBox.Text
            r_iwidthCB = C_iwidthComboBox.Text
            r_typeCB = C_typeComboBox.Text
            r_altuom1CB = C_altuom1ComboBox.Text
            r_altuom2CB = C_altuom2ComboBox.Text
            r_altuom3CB = C_altuom3ComboBox.Text
            r_webtypeCB = C_webtypeComboBox.Text
            r_colorCB = C_colorComboBox.Text
            r_frmtypeCB = C_frmtypeComboBox.Text
        Else

            ' An empty item number means nothing was ever copied, so the form is left unchanged.
            If Len(Trim(r_itemno)) <> 0 Then
                ' While vp_InputHasChg is False, DidTextChg ignores the TextChanged events these
                ' assignments raise. The form fill therefore does not on its own mark text as
                ' changed or switch on Apply.
                vp_InputHasChg = False

                'Multiple key Inventory buttons in Main menu and into Price and Inventory Adj. depend on these items not to change
                If IsPaste = False Then
                    C_keyidTextBox.Text = r_keyid
                    C_warehouseTextBox.Text = r_Warehouse
                    C_itemnoTextBox.Text = r_itemno
                    C_vpartnoTextBox.Text = r_vpartno
                    C_auxitemnoTextBox.Text = r_auxitemno
                    C_dteaddedTextBox.Text = r_dteadded
                    C_dteupdatedTextbox.Text = r_dteupdated
                    C_dteprcchgTextBox.Text = r_dteprcchg
                    C_webimageTextBox.Text = r_webimage
                    C_lstsyncTextBox.Text = r_lstsync
                End If

                ' The fields from here down are copied for both a restore and a paste.
                C_descripTextBox.Text = r_descrip

                C_classComboBox.SelectedIndex = r_class
                C_locationTextBox.Text = r_location
                C_nonstockCheckBox.CheckState = r_nonstock
                m_reorderTextBox.Text = r_reorder
                C_uomComboBox.SelectedIndex = r_uom  'this one works for "same class"
                C_iwidthComboBox.SelectedIndex = r_iwidth
                C_typeComboBox.SelectedIndex = r_type
                C_type2TextBox.Text = r_type2
                C_costTextBox.Text = r_cost
                C_vendnoTextBox.Text = r_vendno
                C_catalogTextBox.Text = r_catalog
                C_activeCheckBox.CheckState = r_active
                C_price1TextBox.Text = r_price1
                C_price2TextBox.Text = r_price2
                C_price3TextBox.Text = r_price3
                C_price4TextBox.Text = r_price4
                C_price5TextBox.Text = r_price5    'this one works for same class
                C_altprice1TextBox.Text = r_altprice1
                C_altprice2TextBox.Text = r_altprice2
                C_altprice3TextBox.Text = r_altprice3
                C_altprice4TextBox.Text = r_altprice4
                C_altqty1TextBox.Text = r_altqty1
                C_altqty2TextBox.Text = r_altqty2
                C_altqty3TextBox.Text = r_altqty3
                C_altqty4TextBox.Text = r_altqty4
                C_altdisc1CheckBox.CheckState = r_altdisc1
                C_altdisc2CheckBox.CheckState = r_altdisc2
                C_altdisc3CheckBox.CheckState = r_altdisc3
                C_altdisc4CheckBox.CheckState = r_altdisc4
                C_altuom1ComboBox.SelectedIndex = r_altuom1
                C_altuom2ComboBox.SelectedIndex = r_altuom2
                C_altuom3ComboBox.SelectedIndex = r_altuom3
                C_wasteTextBox.Text = r_waste
                m_pointlockCheckBox.CheckState = r_pointlock
                C_webtypeComboBox.SelectedIndex = r_webtype
                C_taxableCheckBox.CheckState = r_taxable
                C_avgboxTextBox.Text = r_avgbox
                C_colorComboBox.SelectedIndex = r_color
                C_websiteCheckBox.CheckState = r_website
                C_altitemsTextBox.Text = r_altitems
                C_popcodeTextBox.Text = r_popcode
                C_frmtypeComboBox.SelectedIndex = r_frmtype
                C_discontinuedCheckBox.CheckState = r_discontinued

                ' Change tracking resumes only after every field is written.
                vp_InputHasChg = True

            End If
        End If
    End Sub

    ''' <summary>
    ''' Pushes the copied r_ values onto every other row with the same item number whose warehouse
    ''' is not "001". A row with the matching item number that sits in a non-"001" warehouse is also
    ''' overwritten. Location, non-stock flag, pop code, key, and added/updated dates are not
    ''' written, so each warehouse keeps its own.
    ''' </summary>
    Private Sub p_updateItem()
        Dim TableName As DataTable = InventoryDataSet.Inventory
        Dim convRow As DataRow

        For Each convRow In TableName.Rows
            ' Reading a column of a deleted DataRow throws, so deleted rows are skipped before any
            ' comparison.
            If convRow.RowState <> DataRowState.Deleted Then
                If convRow("c_itemno") = r_itemno And convRow("c_warehouse") <> "001" Then
                    convRow("c_descrip") = r_descrip
                    convRow("c_vpartno") = r_vpartno
                    convRow("c_auxitemno") = r_auxitemno
                    ' Class and the other combo columns take the CB text copies, not the stored
                    ' indexes.
                    convRow("c_class") = r_classCB 'this one works for "same class"
                    convRow("c_reorder") = r_reorder
                    convRow("c_uom") = r_uomCB
                    convRow("c_iwidth") = r_iwidthCB
                    convRow("c_type") = r_typeCB
                    convRow("c_type2") = r_type2
                    convRow("c_cost") = r_cost
                    convRow("c_vendno") = r_vendno
                    convRow("c_catalog") = r_catalog
                    convRow("c_dteprcchg") = r_dteprcchg
                    convRow("c_active") = r_active
                    convRow("c_price1") = r_price1
                    convRow("c_price2") = r_price2
                    convRow("c_price3") = r_price3
                    convRow("c_price4") = r_price4
                    convRow("c_price5") = r_price5   'this one works for same class
                    convRow("c_altprice1") = r_altprice1
                    convRow("c_altprice2") = r_altprice2
                    convRow("c_altprice3") = r_altprice3
                    convRow("c_altprice4") = r_altprice4
                    convRow("c_altqty1") = r_altqty1
                    convRow("c_altqty2") = r_altqty2
                    convRow("c_altqty3") = r_altqty3
                    convRow("c_altqty4") = r_altqty4
                    convRow("c_altdisc1") = r_altdisc1
                    convRow("c_altdisc2") = r_altdisc2
                    convRow("c_altdisc3") = r_altdisc3
                    convRow("c_altdisc4") = r_altdisc4
                    convRow("c_altuom1") = r_altuom1CB
                    convRow("c_altuom2") = r_altuom2CB
                    convRow("c_altuom3") = r_altuom3CB
                    convRow("c_waste") = r_waste
                    convRow("c_pointlock") = r_pointlock
                    convRow("c_webtype") = r_webtypeCB
                    convRow("c_taxable") = r_taxable
                    convRow("c_avgbox") = r_avgbox
                    convRow("c_color") = r_colorCB
                    convRow("c_website") = r_website
                    convRow("c_webimage") = r_webimage
                    convRow("c_altitems") = r_altitems
                    convRow("c_frmtype") = r_frmtypeCB
                    convRow("c_lstsync") = r_lstsync
                    convRow("c_discontinued") = r_discontinued
                End If
            End If
        Next
    End Sub

    ''' <summary>
    ''' A paste needs a prior copy. An empty stored item number is the sign that none was made.
    ''' </summary>
    Private Sub CmdPaste_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdPaste.Click
        If Len(Trim(r_itemno)) = 0 Then
            v_Msg = "No data has been saved into Clipboard yet..."
            v_MsgIcon = 3
            Call p_GetOkOnly()
            Exit Sub
        End If
        ' Order matters: the stored values are written into the form first, then
        ' p_SetStrToNull(False) turns any stored null markers back into blanks and splits the pop
        ' code into the two limit boxes.
        Call p_SetupData(False, True)
        Call p_SetStrToNull(False)
        Call SetClassFields(True)
        Call p_SetApplyInvt()
    End Sub

    ''' <summary>
    ''' Fires once for every grid row painted, so Set_mVariables runs on each repaint and scroll,
    ''' not once per selection.
    ''' </summary>
    Private Sub InventoryDataGridView_RowPostPaint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewRowPostPaintEventArgs) Handles InventoryDataGridView.RowPostPaint
        Call Set_mVariables()
    End Sub

    ''' <summary>
    ''' One handler shared by the editable text boxes, including the two pop-code limit boxes.
    ''' </summary>
    Private Sub DidTextChg(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C_type2TextBox.TextChanged, C_descripTextBox.TextChanged,
       C_avgboxTextBox.TextChanged, C_wasteTextBox.TextChanged, m_onhandTextBox.TextChanged, m_onorderTextBox.TextChanged, m_reorderTextBox.TextChanged,
       C_altqty4TextBox.TextChanged, C_altqty3TextBox.TextChanged, C_altqty2TextBox.TextChanged, C_altqty1TextBox.TextChanged, C_costTextBox.TextChanged,
       m_RightLimitChr.TextChanged, m_LeftLimitChr.TextChanged
        Dim t_name As String
        t_name = CType(sender, TextBox).Name

        ' Edits count only while tracking is on. Form fills that switch vp_InputHasChg off are
        ' ignored.
        If vp_InputHasChg = True Then
            vp_DidTextChg = True

            ' vp_IsApplyOn is set only on the first change that enables Apply. Later edits leave
            ' it as it is.
            If CmdApply.Enabled = False Then
                vp_IsApplyOn = True
                CmdApply.Enabled = True
            End If

        End If
    End Sub

    ''' <summary>
    ''' Converts between what the user sees and what is saved. True replaces empty text boxes with
    ''' v_eNULL and rebuilds the pop code before a save. False turns v_eNULL back into blank boxes
    ''' and splits the stored pop code for editing.
    ''' </summary>
    Private Sub p_SetStrToNull(ByVal DoWhat As Boolean)
        If DoWhat = True Then
            'Put data in the database that is loaded into the form
            If f_IsStringEmpty(C_vpartnoTextBox.Text) = True Then
                C_vpartnoTextBox.Text = v_eNULL
            End If
            If f_IsStringEmpty(C_auxitemnoTextBox.Text) = True Then
                C_auxitemnoTextBox.Text = v_eNULL
            End If
            If f_IsStringEmpty(C_locationTextBox.Text) = True Then
                C_locationTextBox.Text = v_eNULL
            End If
            If f_IsStringEmpty(C_vendnoTextBox.Text) = True Then
                C_vendnoTextBox.Text = v_eNULL
            End If
            If f_IsStringEmpty(C_catalogTextBox.Text) = True Then
                C_catalogTextBox.Text = v_eNULL
            End If
            If f_IsStringEmpty(C_webimageTextBox.Text) = True Then
                C_webimageTextBox.Text = v_eNULL
            End If
            If f_IsStringEmpty(C_altitemsTextBox.Text) = True Then
                C_altitemsTextBox.Text = v_eNULL
            End If
            ' The pop code is always rebuilt from the two limit boxes; its previous text is
            ' discarded.
            C_popcodeTextBox.Text = ""
            'If class = Moulding or class=Standard unit then compute pop codes for them.
            If Trim(C_classComboBox.Text) = "Moulding" Or Trim(C_classComboBox.Text) = "Standard Unit" And f_IsGreaterThanZeroDec(C_altprice4TextBox.Text) = True Then
                Dim LenChars As Int16
                LenChars = 0

                ' Each limit is trimmed and then left-padded with spaces to three characters. For
                ' example, left "A" and right "12" become "  A" and " 12", so the pop code is "  A
                ' 12". An empty limit stays empty and adds nothing to the code.
                m_LeftLimitChr.Text = Trim(m_LeftLimitChr.Text)
                LenChars = Len(m_LeftLimitChr.Text)
                Select Case LenChars
                    Case 1
                        m_LeftLimitChr.Text = "  " & m_LeftLimitChr.Text
                    Case 2
                        m_LeftLimitChr.Text = " " & m_LeftLimitChr.Text
                End Select

                ' Writing these boxes raises DidTextChg, so Apply may be switched on here if
                ' tracking is active.
                m_RightLimitChr.Text = Trim(m_RightLimitChr.Text)
                LenChars = Len(m_RightLimitChr.Text)
                Select Case LenChars
                    Case 1
                        m_RightLimitChr.Text = "  " & m_RightLimitChr.Text
                    Case 2
                        m_RightLimitChr.Text = " " & m_RightLimitChr.Text
                End Select

                ' Limits longer than three characters are cut to their first three.
                C_popcodeTextBox.Text = Mid(m_LeftLimitChr.Text, 1, 3) & Mid(m_RightLimitChr.Text, 1, 3)
            End If

            ' If neither limit produced any text, the pop code is stored as v_eNULL like the other
            ' optional fields.
            If f_IsStringEmpty(C_popcodeTextBox.Text) = True Then
                C_popcodeTextBox.Text = v_eNULL
            End If
        Else
            'Get the data stored in the db into the form for users
            If f_IsEnull(C_vpartnoTextBox.Text) = True Then
                C_vpartnoTextBox.Text = System.DBNull.Value.ToString
            End If
            If f_IsEnull(C_auxitemnoTextBox.Text) = True Then
                C_auxitemnoTextBox.Text = System.DBNull.Value.ToString
            End If
            If f_IsEnull(C_locationTextBox.Text) = True Then
                C_locationTextBox.Text = System.DBNull.Value.ToString
            End If
            If f_IsEnull(C_vendnoTextBox.Text) = True Then
                C_vendnoTextBox.Text = System.DBNull.Value.ToString
            End If
            If f_IsEnull(C_catalogTextBox.Text) = True Then
                C_catalogTextBox.Text = System.DBNull.Value.ToString
            End If
            If f_IsEnull(C_webimageTextBox.Text) = True Then
                C_webimageTextBox.Text = System.DBNull.Value.ToString
            End If
            If f_IsEnull(C_altitemsTextBox.Text) = True Then
                C_altitemsTextBox.Text = System.DBNull.Value.ToString
            End If
            If f_IsEnull(C_popcodeTextBox.Text) = True Then
                C_popcodeTextBox.Text = System.DBNull.Value.ToString
            End If
            ' Characters 1–3 and 4–6 of the pop code refill the limit boxes. The padding added
            ' when the code was built stays as leading spaces.
            m_LeftLimitChr.Text = Mid(C_popcodeTextBox.Text, 1, 3)
            m_RightLimitChr.Text = Mid(C_popcodeTextBox.Text, 4, 3)

        End If

    End Sub

    ''' <summary>
    ''' Values pass to and from OrderUpdates through the shared p_PassValuesC/f_ReturnValuesC slots:
    ''' 19 and 20 are sent before the dialog opens, and 21 and 22 are read after it closes.
    ''' </summary>
    Private Sub CmdResetAloc_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdResetAloc.Click
        Dim cIsChanged As Boolean

        Call p_PassValuesC(19, C_itemnoTextBox.Text)
        Call p_PassValuesC(20, C_keyidTextBox.Text)
        ' The dialog is modal, so slots 21 and 22 are read only once it has closed. Using disposes
        ' it afterwards.
        Using AllocFM As New OrderUpdates
            AllocFM.ReceiveVars("ReSet Aloc", C_dteaddedTextBox.Text, NoAry)
            AllocFM.TopLevel = True
            AllocFM.ShowDialog()
        End Using

        ' Only a real change to allocated or on-order triggers the recompute and Apply below.
        ' Closing the dialog with the same values leaves the record untouched.
        cIsChanged = False

        If m_alocTextBox.Text <> f_ReturnValuesC(21, 1) Then
            m_alocTextBox.Text = f_ReturnValuesC(21, 1)
            cIsChanged = True
        End If
        If m_onorderTextBox.Text <> f_ReturnValuesC(22, 1) Then
            m_onorderTextBox.Text = f_ReturnValuesC(22, 1)
            cIsChanged = True
        End If

        If cIsChanged = True Then
            Call Set_mVariables()
            Call p_SetApplyInvt()
        End If
    End Sub

    Private Sub m_SortKeyIDCatalog_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles m_SortKeyIDCatalog.Click
        SetSortOrder()
    End Sub

    Private Sub m_SortKeyIDVendNo_Click(ByVal sender As Object, ByVal e As EventArgs) Handles m_SortKeyIDVendNo.Click
        SetSortOrder()
    End Sub

    ''' <summary>
    ''' The catalog menu item is tested first, so if both items are checked, catalog sorting wins
    ''' and vendor is unchecked. If neither is checked, the current sort is kept. Ties within a
    ''' catalog or vendor fall back to c_keyid order.
    ''' </summary>
    Private Sub SetSortOrder()
        If m_SortKeyIDCatalog.CheckState = CheckState.Checked Then
            m_SortKeyIDVendNo.CheckState = CheckState.Unchecked
            InventoryBindingSource.Sort = "c_catalog,c_keyid ASC"
        End If
        If m_SortKeyIDVendNo.CheckState = CheckState.Checked Then
            m_SortKeyIDCatalog.CheckState = CheckState.Unchecked
            InventoryBindingSource.Sort = "c_vendno,c_keyid ASC"
        End If
    End Sub

    ''' <summary>
    ''' Starts a background load. The three target tables are cleared first so the merge in
    ''' TrdMergeTables adds to empty tables. The flag string is rebuilt so that only the table
    ''' wanted by this run type reads "y", while character 13 is kept and character 14 becomes "L".
    ''' </summary>
    Private Sub TrdLoadTables()
        InventoryDataSet.Inventory.Clear()
        InventoryDataSet.BomKit.Clear()
        InventoryDataSet.Adjust.Clear()
        ' A "G" run loads only when the company number starts with "001"; otherwise nothing is
        ' started and no completion event follows.
        If Mid(v_CompNo, 1, 3) = "001" And vp_RunType = "G" Then
            ' For example, with character 13 "T" this becomes "y23456789012TL": position 1 is "y",
            ' so TrdMergeTables merges only Inventory and treats it as a first run.
            m_DataTablesUpd = "y23456789012" & Mid(m_DataTablesUpd, 13, 1) & "L"
            Call p_ProGressBar(True, "Loading Inventory Data...", 2)
            ' The table name sits in the first argument slot after the name, matching flag
            ' position 1. The "S" run below uses the fifth slot for position 5.
            LoadDataThread1.WhatThread("Inventory", "Inventory", "na", "na", "na", "na", "na", "na", "na", "na", "na", "na", "Load")
        End If
        If vp_RunType = "S" Then
            m_DataTablesUpd = "1234y6789012" & Mid(m_DataTablesUpd, 13, 1) & "L"
            Call p_ProGressBar(True, "Loading Inventory Data...", 3)
            LoadDataThread1.WhatThread("Inventory", "na", "na", "na", "na", "Inventory", "na", "na", "na", "na", "na", "na", "Load")
        End If
    End Sub

End Class
