Imports Microsoft.Win32 '<----- MUST appear before any user-defined item/form....
Imports CustomReports
Partial Public Class Inventory
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Works in two directions over the shared r_ variables: with StoreToMemVar set it copies every
    ''' input control into them, and otherwise it writes them back onto the controls. IsPaste picks
    ''' how much is written back. A paste onto the shown item keeps that item's identity, dates,
    ''' notes and history, while a full restore (IsPaste False, used by p_AddNewItem) also writes
    ''' the key, warehouse, item number and dates, clears the stock figures and zeroes the period
    ''' history.
    ''' </summary>
    Private Sub p_SetupData(ByVal StoreToMemVar As Boolean, ByVal IsPaste As Boolean)
        '-------------------------------------------------------------------------------------
        ' PURPOSE: Save the current input fields into the last paste matrix (r_ area),
        '          or paste them back from it.
        '-------------------------------------------------------------------------------------
        If StoreToMemVar Then
            ' Key, warehouse and item number are captured here, but only the full restore writes
            ' them back, so a plain paste never changes which record is shown.
            r_keyid = C_keyidTextBox.Text
            r_Warehouse = C_warehouseTextBox.Text
            ' r_WarehouseNow gets the same warehouse text as r_Warehouse, and nothing in this
            ' method writes it back or reads it.
            r_WarehouseNow = C_warehouseTextBox.Text
            r_itemno = C_itemnoTextBox.Text
            r_descrip = C_descripTextBox.Text
            r_vpartno = C_vpartnoTextBox.Text
            r_auxitemno = C_auxitemnoTextBox.Text
            ' Combo boxes are stored twice, as SelectedIndex here and as Text further down. The
            ' form restore uses the index, so it relies on each list keeping the same order.
            ' p_updateItem writes the Text copies into the DataRow columns.
            r_class = C_classComboBox.SelectedIndex
            r_location = C_locationTextBox.Text
            r_nonstock = C_nonstockCheckBox.CheckState
            r_reorder = C_reorderTextBox.Text
            r_uom = C_uomComboBox.SelectedIndex
            r_eoq = C_eoqTextBox.Text
            r_iwidth = C_iwidthComboBox.SelectedIndex
            r_type = C_typeComboBox.SelectedIndex
            r_type2 = C_type2TextBox.Text
            r_cost = C_costTextBox.Text
            r_costshp = C_costshpTextBox.Text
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
            r_qty1 = C_qty1TextBox.Text
            r_qty2 = C_qty2TextBox.Text
            r_qty3 = C_qty3TextBox.Text
            r_qty4 = C_qty4TextBox.Text
            r_qty5 = C_qty5TextBox.Text
            r_disc1 = C_disc1TextBox.Text
            r_disc2 = C_disc2TextBox.Text
            r_disc3 = C_disc3TextBox.Text
            r_disc4 = C_disc4TextBox.Text
            r_disc5 = C_disc5TextBox.Text
            r_waste = C_wasteTextBox.Text
            r_pointlock = C_pointlockCheckBox.CheckState
            r_webtype = C_webtypeComboBox.SelectedIndex
            r_taxable = C_taxableCheckBox.CheckState
            r_avgbox = C_avgboxTextBox.Text
            r_color = C_colorComboBox.SelectedIndex
            r_website = C_websiteCheckBox.CheckState
            r_webimage = C_webimageTextBox.Text
            r_altitems = C_altitemsTextBox.Text
            r_popcode = C_popcodeTextBox.Text
            r_mcwidth = C_mcwidthTextBox.Text
            r_mcheight = C_mcheightTextBox.Text
            r_mcrabbet = C_mcrabbetTextBox.Text
            r_misc01 = C_misc01TextBox.Text
            r_misc02 = C_misc02TextBox.Text
            r_misc03 = C_misc03TextBox.Text
            r_misc04 = C_misc04TextBox.Text
            r_misc05 = C_misc05TextBox.Text
            r_altvnd1 = C_altvnd1TextBox.Text
            r_altvnd2 = C_altvnd2TextBox.Text
            r_altvnd3 = C_altvnd3TextBox.Text
            r_altvpn1 = C_altvpn1TextBox.Text
            r_altvpn2 = C_altvpn2TextBox.Text
            r_altvpn3 = C_altvpn3TextBox.Text
            r_altcost1 = C_altcost1TextBox.Text
            r_altcost2 = C_altcost2TextBox.Text
            r_altcost3 = C_altcost3TextBox.Text
            r_frmtype = C_frmtypeComboBox.SelectedIndex
            r_ml1 = C_ml1TextBox.Text
            r_ml2 = C_ml2TextBox.Text
            r_ml3 = C_ml3TextBox.Text
            r_lstsync = C_lstsyncTextBox.Text
            r_notes = C_notesTextBox.Text
            r_discontinued = C_discontinuedCheckBox.CheckState
            ' These Text copies are only read by p_updateItem, which stores the displayed text of
            ' each combo box in the matching column of the other warehouses' rows.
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

            ' The PO unit of measure follows the same two-copy pattern: the index for the form
            ' restore, the text for p_updateItem.
            r_poaltqty = C_poaltqtyTextBox.Text
            r_pouomCB = C_pouomComboBox.Text
            r_pouom = C_pouomComboBox.SelectedIndex
            r_spare1 = C_spare1TextBox.Text
            r_spare2 = C_spare2TextBox.Text
            r_spare3 = C_spare3CheckBox.CheckState
            r_spare4 = C_spare4TextBox.Text

        Else  '----------------------- Paste from last save
            ' An item number that is empty or only spaces is the sign that nothing has been stored
            ' yet. In that case no control is touched, which also keeps a blank record from being
            ' restored.
            If Len(Trim(r_itemno)) = 0 Then Exit Sub
            ' With vp_InputHasChg off, DidTextChg ignores the TextChanged events raised by the
            ' assignments below, so filling the form from code does not mark the item as edited by
            ' the user.
            vp_InputHasChg = False
            ' This block runs only for a full restore (IsPaste False). It sets the record's
            ' identity and dates from the stored values, while a paste leaves the shown item's own
            ' values in place.
            If Not IsPaste Then
                C_keyidTextBox.Text = r_keyid
                C_warehouseTextBox.Text = r_Warehouse
                C_itemnoTextBox.Text = r_itemno
                C_vpartnoTextBox.Text = r_vpartno
                C_auxitemnoTextBox.Text = r_auxitemno
                ' On-order, on-hand and allocated quantities are not copied; the restored record
                ' starts at "0.00", and the PO date boxes are emptied just below.
                C_onorderTextBox.Text = "0.00"
                C_onhandTextBox.Text = "0.00"
                C_alocTextBox.Text = "0.00"
                C_dteaddedTextBox.Text = r_dteadded
                C_dteupdatedTextbox.Text = r_dteupdated
                C_dtepoetaTextBox.Text = ""
                C_dtelstpoTextBox.Text = ""
                C_dteprcchgTextBox.Text = r_dteprcchg
                ' The web image, last sync value and notes are restored only here, so a paste
                ' leaves the target item's own values in these boxes.
                C_webimageTextBox.Text = r_webimage
                C_lstsyncTextBox.Text = r_lstsync
                C_notesTextBox.Text = r_notes

                ' Only the full restore zeroes the period sales figures, so an item built from a
                ' copy starts with no sales history, while a paste keeps the target's history.
                p_ZeroPeriods()
            End If
            ' From here on, fields are written in both modes; these descriptive, pricing, vendor
            ' and web fields are what a paste carries from one item to another.
            C_descripTextBox.Text = r_descrip
            ' Setting SelectedIndex puts back the stored position. A stored -1 leaves the combo
            ' box with no selection, and an index beyond the current list would make the
            ' assignment fail.
            C_classComboBox.SelectedIndex = r_class
            C_locationTextBox.Text = r_location
            C_nonstockCheckBox.CheckState = r_nonstock
            C_reorderTextBox.Text = r_reorder
            C_uomComboBox.SelectedIndex = r_uom
            C_eoqTextBox.Text = r_eoq
            C_iwidthComboBox.SelectedIndex = r_iwidth
            C_typeComboBox.SelectedIndex = r_type
            C_type2TextBox.Text = r_type2
            C_costTextBox.Text = r_cost
            C_costshpTextBox.Text = r_costshp
            C_vendnoTextBox.Text = r_vendno
            C_catalogTextBox.Text = r_catalog
            C_activeCheckBox.CheckState = r_active
            C_price1TextBox.Text = r_price1
            C_price2TextBox.Text = r_price2
            C_price3TextBox.Text = r_price3
            C_price4TextBox.Text = r_price4
            C_price5TextBox.Text = r_price5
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
            C_qty1TextBox.Text = r_qty1
            C_qty2TextBox.Text = r_qty2
            C_qty3TextBox.Text = r_qty3
            C_qty4TextBox.Text = r_qty4
            C_qty5TextBox.Text = r_qty5
            C_disc1TextBox.Text = r_disc1
            C_disc2TextBox.Text = r_disc2
            C_disc3TextBox.Text = r_disc3
            C_disc4TextBox.Text = r_disc4
            C_disc5TextBox.Text = r_disc5
            C_wasteTextBox.Text = r_waste
            C_pointlockCheckBox.CheckState = r_pointlock
            C_webtypeComboBox.SelectedIndex = r_webtype
            C_taxableCheckBox.CheckState = r_taxable
            C_avgboxTextBox.Text = r_avgbox
            C_colorComboBox.SelectedIndex = r_color
            C_websiteCheckBox.CheckState = r_website
            C_altitemsTextBox.Text = r_altitems
            C_popcodeTextBox.Text = r_popcode
            C_mcwidthTextBox.Text = r_mcwidth
            C_mcheightTextBox.Text = r_mcheight
            C_mcrabbetTextBox.Text = r_mcrabbet
            C_misc01TextBox.Text = r_misc01
            C_misc02TextBox.Text = r_misc02
            C_misc03TextBox.Text = r_misc03
            C_misc04TextBox.Text = r_misc04
            C_misc05TextBox.Text = r_misc05
            C_altvnd1TextBox.Text = r_altvnd1
            C_altvnd2TextBox.Text = r_altvnd2
            C_altvnd3TextBox.Text = r_altvnd3
            C_altvpn1TextBox.Text = r_altvpn1
            C_altvpn2TextBox.Text = r_altvpn2
            C_altvpn3TextBox.Text = r_altvpn3
            C_altcost1TextBox.Text = r_altcost1
            C_altcost2TextBox.Text = r_altcost2
            C_altcost3TextBox.Text = r_altcost3
            C_frmtypeComboBox.SelectedIndex = r_frmtype
            C_ml1TextBox.Text = r_ml1
            C_ml2TextBox.Text = r_ml2
            C_ml3TextBox.Text = r_ml3
            C_discontinuedCheckBox.CheckState = r_discontinued
            C_poaltqtyTextBox.Text = r_poaltqty
            C_pouomComboBox.SelectedIndex = r_pouom
            C_spare1TextBox.Text = r_spare1
            C_spare2TextBox.Text = r_spare2
            C_spare3CheckBox.CheckState = r_spare3
            C_spare4TextBox.Text = r_spare4
            ' The change flag is turned back on only after every control is written, so edits the
            ' user makes after the paste are tracked again.
            vp_InputHasChg = True
        End If
    End Sub

    ''' <summary>
    ''' Adds the stored item as a new record under a key built from r_Warehouse and r_itemno. The
    ''' record is added only when no live row already has that key, and the fields are filled
    ''' through p_SetupData's full restore.
    ''' </summary>
    Private Sub p_AddNewItem()
        ' Warehouse "001" is never given a new record here. p_updateItem likewise leaves "001"
        ' rows alone, so both copy paths act only on the other warehouses.
        If r_Warehouse = "001" Then Exit Sub
        Dim v_IsNewItem As Boolean = True
        ' The item number is checked before any key is built; an invalid one shows the message
        ' with icon code 3 and adds nothing.
        If Not f_IsItemNumberValid(r_itemno) Then
            v_Msg = "Invalid Item Number - Must be 0 to 9, A to Z or - (must be at least three characters)"
            v_MsgIcon = 3
            p_GetOkOnly()
            Exit Sub
        End If
        ' The key is 30 zeros, then the first three characters of the warehouse, then the trimmed
        ' item number, and only its last 30 characters are kept. For warehouse "002" and item
        ' "ABC123" the string is 39 long, and Mid from position 10 gives 21 zeros followed by
        ' "002ABC123".
        Dim v_partno As String = "000000000000000000000000000000" + Mid(r_Warehouse, 1, 3) + Trim(r_itemno)
        ' Trim does not shorten the string, because it begins with zeros and the item number is
        ' already trimmed. v_len is therefore 33 plus the item number length less three, and the
        ' Mid start of v_len minus 29 is at least 4. An item number over 27 characters pushes the
        ' warehouse characters off the front of the key.
        Dim v_len As Short = Len(Trim(v_partno))
        '
        ' Save New Key
        '
        r_keyid = Mid(v_partno, v_len - 29, 30)
        ' Check if Item exist
        For Each row As DataRow In InventoryDataSet.Inventory.Rows
            ' Rows marked Deleted are skipped, since reading a field of a deleted DataRow raises
            ' an exception in ADO.NET.
            If row.RowState <> DataRowState.Deleted Then
                ' r_keyid now holds the new key rather than the copied item's key, and the full
                ' restore writes this value into the key box.
                If row("c_keyid") = r_keyid Then
                    v_IsNewItem = False
                    Exit For
                End If
            End If
        Next
        ' If the key already exists, nothing is added and no message is shown.
        If v_IsNewItem Then
            Try
                ' AddNew adds a new row and moves the binding to it, so the controls filled by
                ' p_SetupData below belong to that new row.
                InventoryBindingSource.AddNew()
                ' A full restore (IsPaste False) is used, so the new record gets the new key, the
                ' stored warehouse and item number, zero stock figures and no period history.
                p_SetupData(False, False)
                ' p_SetupData turns vp_InputHasChg back on at its end. Turning it off again keeps
                ' later TextChanged events from marking this added record as edited by the user.
                vp_InputHasChg = False
                ' EndEdit commits the bound controls into the new DataRow; until then the row
                ' exists only as a pending edit of the binding source.
                InventoryBindingSource.EndEdit()
            Catch err As Exception
                ' A failure in AddNew, the restore or EndEdit drops the pending new row and is
                ' reported in a message box; change tracking stays off, as after a success (Apply has
                ' ended the edit). r_keyid keeps the new key either way.
                InventoryBindingSource.CancelEdit()
                MsgBox(err.Message, MsgBoxStyle.Critical)
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Copies the stored fields straight into every live DataRow with the same item number outside
    ''' warehouse "001", bypassing the form controls. The key, warehouse, item number, location,
    ''' reorder, nonstock, dates added and updated, notes, misc fields and period figures in those
    ''' rows are left as they were. The changes stay in the DataSet as row edits for whatever saves
    ''' it.
    ''' </summary>
    Private Sub p_updateItem()
        For Each row As DataRow In InventoryDataSet.Inventory.Rows
            If row.RowState <> DataRowState.Deleted Then
                ' The match is on item number alone, so the row being copied from is rewritten too
                ' when it is outside "001". Rows in "001" are never changed here.
                If row("c_itemno") = r_itemno And row("c_warehouse") <> "001" Then
                    row("c_descrip") = r_descrip
                    row("c_vpartno") = r_vpartno
                    row("c_auxitemno") = r_auxitemno
                    ' Combo-backed columns take the stored Text values, not the SelectedIndex
                    ' values that the form restore uses.
                    row("c_class") = r_classCB
                    row("c_uom") = r_uomCB
                    row("c_eoq") = r_eoq
                    row("c_iwidth") = r_iwidthCB
                    row("c_type") = r_typeCB
                    row("c_type2") = r_type2
                    row("c_cost") = r_cost
                    row("c_costshp") = r_costshp
                    row("c_vendno") = r_vendno
                    row("c_catalog") = r_catalog
                    row("c_dteprcchg") = r_dteprcchg
                    ' Check box fields are written as the stored CheckState values, not as text.
                    row("c_active") = r_active
                    row("c_price1") = r_price1
                    row("c_price2") = r_price2
                    row("c_price3") = r_price3
                    row("c_price4") = r_price4
                    row("c_price5") = r_price5
                    row("c_altprice1") = r_altprice1
                    row("c_altprice2") = r_altprice2
                    row("c_altprice3") = r_altprice3
                    row("c_altprice4") = r_altprice4
                    row("c_altqty1") = r_altqty1
                    row("c_altqty2") = r_altqty2
                    row("c_altqty3") = r_altqty3
                    row("c_altqty4") = r_altqty4
                    row("c_altdisc1") = r_altdisc1
                    row("c_altdisc2") = r_altdisc2
                    row("c_altdisc3") = r_altdisc3
                    row("c_altdisc4") = r_altdisc4
                    row("c_altuom1") = r_altuom1CB
                    row("c_altuom2") = r_altuom2CB
                    row("c_altuom3") = r_altuom3CB
                    row("c_qty1") = r_qty1
                    row("c_qty2") = r_qty2
                    row("c_qty3") = r_qty3
                    row("c_qty4") = r_qty4
                    row("c_qty5") = r_qty5
                    row("c_disc1") = r_disc1
                    row("c_disc2") = r_disc2
                    row("c_disc3") = r_disc3
                    row("c_disc4") = r_disc4
                    row("c_disc5") = r_disc5
                    row("c_waste") = r_waste
                    row("c_pointlock") = r_pointlock
                    row("c_webtype") = r_webtypeCB
                    row("c_taxable") = r_taxable
                    row("c_avgbox") = r_avgbox
                    row("c_color") = r_colorCB
                    row("c_website") = r_website
                    row("c_webimage") = r_webimage
                    row("c_altitems") = r_altitems
                    row("c_popcode") = r_popcode
                    row("c_mcwidth") = r_mcwidth
                    row("c_mcheight") = r_mcheight
                    row("c_mcrabbet") = r_mcrabbet
                    row("c_altvnd1") = r_altvnd1
                    row("c_altvnd2") = r_altvnd2
                    row("c_altvnd3") = r_altvnd3
                    row("c_altvpn1") = r_altvpn1
                    row("c_altvpn2") = r_altvpn2
                    row("c_altvpn3") = r_altvpn3
                    row("c_altcost1") = r_altcost1
                    row("c_altcost2") = r_altcost2
                    row("c_altcost3") = r_altcost3
                    row("c_frmtype") = r_frmtypeCB
                    row("c_ml1") = r_ml1
                    row("c_ml2") = r_ml2
                    row("c_ml3") = r_ml3
                    ' The last sync value is copied here, although a paste onto the form leaves it
                    ' unchanged.
                    row("c_lstsync") = r_lstsync
                    row("c_discontinued") = r_discontinued
                    row("c_pouom") = r_pouomCB
                    row("c_poaltqty") = r_poaltqty
                    row("c_spare1") = r_spare1
                    row("c_spare2") = r_spare2
                    row("c_spare3") = r_spare3
                    row("c_spare4") = r_spare4
                End If
             End If
        Next
    End Sub

    ''' <summary>
    ''' Pastes the stored fields onto the item now shown, keeping its key, warehouse, item number,
    ''' dates, notes and history, then runs the three follow-up routines in the order given.
    ''' </summary>
    Private Sub CmdPaste_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdPaste.Click
        ' The same empty item number test as in p_SetupData; here it also tells the user that
        ' nothing has been copied yet, instead of silently doing nothing.
        If Len(Trim(r_itemno)) = 0 Then
            v_Msg = "No data has been saved into Clipboard yet..."
            v_MsgIcon = 3
            p_GetOkOnly()
        Else
            ' IsPaste is True, so only the descriptive, pricing and vendor fields are overwritten,
            ' and vp_InputHasChg is on again when the call returns.
            p_SetupData(False, True)
            p_SetStrToNull(False)
            SetClassFields(True)
            p_SetApplyInvt()
        End If
    End Sub

    ''' <summary>
    ''' RowPostPaint is raised for every grid row each time it is drawn, so Set_mVariables runs
    ''' often, including during scrolling and repaints.
    ''' </summary>
    Private Sub InventoryDataGridView_RowPostPaint(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowPostPaintEventArgs) Handles InventoryDataGridView.RowPostPaint
        Set_mVariables()
    End Sub

    ''' <summary>
    ''' Resets the item's period sales figures on the form to "0.00". That covers 13 current amount
    ''' and 13 current quantity boxes, and 12 each of the last and prev amount and quantity boxes.
    ''' It is called only by the full restore in p_SetupData, so a copied item starts with empty
    ''' sales history.
    ''' </summary>
    Private Sub p_ZeroPeriods()
        ' The current set runs from 01 to 13, while the last and prev sets below stop at 12.
        C_curt01TextBox.Text = "0.00"
        C_curt02TextBox.Text = "0.00"
        C_curt03TextBox.Text = "0.00"
        C_curt04TextBox.Text = "0.00"
        C_curt05TextBox.Text = "0.00"
        C_curt06TextBox.Text = "0.00"
        C_curt07TextBox.Text = "0.00"
        C_curt08TextBox.Text = "0.00"
        C_curt09TextBox.Text = "0.00"
        C_curt10TextBox.Text = "0.00"
        C_curt11TextBox.Text = "0.00"
        C_curt12TextBox.Text = "0.00"
        C_curt13TextBox.Text = "0.00"
        C_curtq01TextBox.Text = "0.00"
        C_curtq02TextBox.Text = "0.00"
        C_curtq03TextBox.Text = "0.00"
        C_curtq04TextBox.Text = "0.00"
        C_curtq05TextBox.Text = "0.00"
        C_curtq06TextBox.Text = "0.00"
        C_curtq07TextBox.Text = "0.00"
        C_curtq08TextBox.Text = "0.00"
        C_curtq09TextBox.Text = "0.00"
        C_curtq10TextBox.Text = "0.00"
        C_curtq11TextBox.Text = "0.00"
        C_curtq12TextBox.Text = "0.00"
        C_curtq13TextBox.Text = "0.00"
        ' The last period boxes, amounts then quantities, are 12 each.
        C_last01TextBox.Text = "0.00"
        C_last02TextBox.Text = "0.00"
        C_last03TextBox.Text = "0.00"
        C_last04TextBox.Text = "0.00"
        C_last05TextBox.Text = "0.00"
        C_last06TextBox.Text = "0.00"
        C_last07TextBox.Text = "0.00"
        C_last08TextBox.Text = "0.00"
        C_last09TextBox.Text = "0.00"
        C_last10TextBox.Text = "0.00"
        C_last11TextBox.Text = "0.00"
        C_last12TextBox.Text = "0.00"
        C_lastq01TextBox.Text = "0.00"
        C_lastq02TextBox.Text = "0.00"
        C_lastq03TextBox.Text = "0.00"
        C_lastq04TextBox.Text = "0.00"
        C_lastq05TextBox.Text = "0.00"
        C_lastq06TextBox.Text = "0.00"
        C_lastq07TextBox.Text = "0.00"
        C_lastq08TextBox.Text = "0.00"
        C_lastq09TextBox.Text = "0.00"
        C_lastq10TextBox.Text = "0.00"
        C_lastq11TextBox.Text = "0.00"
        C_lastq12TextBox.Text = "0.00"
        ' The prev period boxes, amounts then quantities, are also 12 each.
        C_prev01TextBox.Text = "0.00"
        C_prev02TextBox.Text = "0.00"
        C_prev03TextBox.Text = "0.00"
        C_prev04TextBox.Text = "0.00"
        C_prev05TextBox.Text = "0.00"
        C_prev06TextBox.Text = "0.00"
        C_prev07TextBox.Text = "0.00"
        C_prev08TextBox.Text = "0.00"
        C_prev09TextBox.Text = "0.00"
        C_prev10TextBox.Text = "0.00"
        C_prev11TextBox.Text = "0.00"
        C_prev12TextBox.Text = "0.00"
        C_prevq01TextBox.Text = "0.00"
        C_prevq02TextBox.Text = "0.00"
        C_prevq03TextBox.Text = "0.00"
        C_prevq04TextBox.Text = "0.00"
        C_prevq05TextBox.Text = "0.00"
        C_prevq06TextBox.Text = "0.00"
        C_prevq07TextBox.Text = "0.00"
        C_prevq08TextBox.Text = "0.00"
        C_prevq09TextBox.Text = "0.00"
        C_prevq10TextBox.Text = "0.00"
        C_prevq11TextBox.Text = "0.00"
        C_prevq12TextBox.Text = "0.00"
    End Sub

    ''' <summary>
    ''' One handler serves many numeric and text boxes, plus m_LeftLimitChr and m_RightLimitChr. It
    ''' records that some tracked box changed while change tracking was on.
    ''' </summary>
    Private Sub DidTextChg(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C_descripTextBox.TextChanged, C_type2TextBox.TextChanged, C_altqty1TextBox.TextChanged, C_altqty4TextBox.TextChanged, C_altqty3TextBox.TextChanged, C_altqty2TextBox.TextChanged, C_wasteTextBox.TextChanged, C_avgboxTextBox.TextChanged, C_qty5TextBox.TextChanged, C_qty4TextBox.TextChanged, C_qty3TextBox.TextChanged, C_qty2TextBox.TextChanged, C_qty1TextBox.TextChanged, C_disc5TextBox.TextChanged, C_disc4TextBox.TextChanged, C_disc3TextBox.TextChanged, C_disc2TextBox.TextChanged, C_disc1TextBox.TextChanged, C_onorderTextBox.TextChanged, C_reorderTextBox.TextChanged, C_costTextBox.TextChanged, C_eoqTextBox.TextChanged, C_altcost3TextBox.TextChanged, C_altcost2TextBox.TextChanged, C_altcost1TextBox.TextChanged, C_ml3TextBox.TextChanged, C_ml2TextBox.TextChanged, C_ml1TextBox.TextChanged, C_poaltqtyTextBox.TextChanged, C_costshpTextBox.TextChanged, m_LeftLimitChr.TextChanged, m_RightLimitChr.TextChanged
        ' vp_DidTextChg is only ever set to True here, never cleared. Text set while
        ' vp_InputHasChg is off, as during p_SetupData's restore, is therefore not counted as a
        ' change.
        If vp_InputHasChg Then
            vp_DidTextChg = True
        End If
    End Sub


End Class
