Imports CustomReports
Imports Microsoft.Reporting.WinForms
Imports Microsoft.VisualBasic

Partial Public Class Inventory
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs only while a new item is being keyed in: the item number is checked when the box loses
    ''' focus, and only then is the rest of the record filled with defaults.
    ''' </summary>
    Private Sub C_itemnoTextBox_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles C_itemnoTextBox.Leave
        ' The flag stays set until the number passes validation, so each later Leave repeats the
        ' check until a valid, unused number is entered.
        If (vp_AddingNewItem = True) Then
            ' The argument is ignored by the function; the result depends only on the item number
            ' text box. On failure, focus goes back to the number box and no defaults are written.
            If (v_TestItemNoID("nothing") = False) Then
                C_itemnoTextBox.Focus()
                Exit Sub
            End If

            ' Clearing this flag before filling the fields keeps later Leave events on the number
            ' box from resetting a record the user has started to edit.
            vp_AddingNewItem = False 'Job Done...
            r_AddNewItem = True 'Should be Adding a New Record.. Not Updating the current one...

            vp_InputHasChg = True

            ' The date helper stores today's date as a string in v_StrToDayDate, which becomes
            ' both the added date and the price-change date.
            Call Main.f_GetStrDate(True)
            C_dteaddedTextBox.Text = v_StrToDayDate
            C_dteprcchgTextBox.Text = v_StrToDayDate
            C_vpartnoTextBox.Text = C_itemnoTextBox.Text             'Display Default %ItemNo + xxxxxxxxxxxxxxxx...(space)               
            C_auxitemnoTextBox.Text = C_itemnoTextBox.Text           'Display Default %ItemNo + xxxxxxxxxxxxxxxx...(space)               
            C_classComboBox.SelectedIndex = 0
            C_nonstockCheckBox.CheckState = System.Windows.Forms.CheckState.Unchecked
            C_reorderTextBox.Text = "0.00"
            C_onorderTextBox.Text = "0.00"
            C_onhandTextBox.Text = "0.00"
            C_alocTextBox.Text = "0.00"

            ' All four alternate units and the purchase unit start at the first entry, so they
            ' keep that value if the scan below finds no match.
            C_uomComboBox.SelectedIndex = 0
            C_altuom1ComboBox.SelectedIndex = 0
            C_altuom2ComboBox.SelectedIndex = 0
            C_altuom3ComboBox.SelectedIndex = 0
            C_pouomComboBox.SelectedIndex = 0

            ' Each entry is selected in turn and its trimmed text compared with "aBlank"; the
            ' alternate and purchase units take the index of the first match. The primary unit's
            ' selection moves during the scan, so it ends on the matched entry, or on the last
            ' entry when none matches.
            For index = 0 To C_uomComboBox.Items.Count - 1
                C_uomComboBox.SelectedIndex = index
                If (Trim(C_uomComboBox.Text) = "aBlank") Then
                    C_altuom1ComboBox.SelectedIndex = index
                    C_altuom2ComboBox.SelectedIndex = index
                    C_altuom3ComboBox.SelectedIndex = index
                    C_pouomComboBox.SelectedIndex = index
                    Exit For
                End If
            Next

            C_eoqTextBox.Text = "1"
            C_iwidthComboBox.SelectedIndex = 0
            C_typeComboBox.SelectedIndex = 0
            C_type2TextBox.Text = "00"
            C_frmtypeComboBox.SelectedIndex = 0
            C_costTextBox.Text = "0.0000"
            C_costshpTextBox.Text = "0.0000"
            C_altcost1TextBox.Text = "0.0000"
            C_altcost2TextBox.Text = "0.0000"
            C_altcost3TextBox.Text = "0.0000"

            C_activeCheckBox.CheckState = CheckState.Checked
            C_discontinuedCheckBox.CheckState = System.Windows.Forms.CheckState.Unchecked
            C_price1TextBox.Text = "0.00"
            C_price2TextBox.Text = "0.00"
            C_price3TextBox.Text = "0.00"
            C_price4TextBox.Text = "0.00"
            C_price5TextBox.Text = "0.00"

            C_altprice1TextBox.Text = "0.00"
            C_altprice2TextBox.Text = "0.00"
            C_altprice3TextBox.Text = "0.00"
            C_altprice4TextBox.Text = "0.00"
            C_altqty1TextBox.Text = "0"
            C_altqty2TextBox.Text = "0"
            C_altqty3TextBox.Text = "0"
            C_altqty4TextBox.Text = "0"
            C_altdisc1CheckBox.CheckState = System.Windows.Forms.CheckState.Unchecked
            C_altdisc2CheckBox.CheckState = System.Windows.Forms.CheckState.Unchecked
            C_altdisc3CheckBox.CheckState = System.Windows.Forms.CheckState.Unchecked
            C_altdisc4CheckBox.CheckState = System.Windows.Forms.CheckState.Unchecked

            C_qty1TextBox.Text = "0"
            C_qty2TextBox.Text = "0"
            C_qty3TextBox.Text = "0"
            C_qty4TextBox.Text = "0"
            C_qty5TextBox.Text = "0"
            C_disc1TextBox.Text = "0.00000"
            C_disc2TextBox.Text = "0.00000"
            C_disc3TextBox.Text = "0.00000"
            C_disc4TextBox.Text = "0.00000"
            C_disc5TextBox.Text = "0.00000"
            C_wasteTextBox.Text = "0.00000"
            C_pointlockCheckBox.CheckState = System.Windows.Forms.CheckState.Unchecked
            C_webtypeComboBox.SelectedIndex = 0
            C_taxableCheckBox.CheckState = System.Windows.Forms.CheckState.Unchecked
            ' Only this one license ID gets the taxable box checked by default; every other
            ' license keeps it unchecked.
            If (v_ClientLicenseID = "001248") Then
                C_taxableCheckBox.CheckState = CheckState.Checked      'Need to Default to YES for non Pro Setup by Default Due to Mistake!!!
            End If

            C_avgboxTextBox.Text = "0.00"
            C_colorComboBox.SelectedIndex = 0
            C_websiteCheckBox.CheckState = System.Windows.Forms.CheckState.Checked
            ' The web image name comes from the trimmed item number, so item "AB12" gets
            ' "AB12.jpg".
            C_webimageTextBox.Text = Trim(C_itemnoTextBox.Text) & ".jpg"
            C_ml1TextBox.Text = "0"
            C_ml2TextBox.Text = "0"
            C_ml3TextBox.Text = "0"
            ' The pop code is the left and right limit values joined, "  0" and "  0" giving "  0
            ' 0", and the two limit boxes below are set to match.
            C_popcodeTextBox.Text = "  0" & "  0"
            m_LeftLimitChr.Text = "  0"
            m_RightLimitChr.Text = "  0"
            C_mcwidthTextBox.Text = ""
            C_mcheightTextBox.Text = ""
            C_mcrabbetTextBox.Text = ""
            C_misc01TextBox.Text = ""
            C_misc02TextBox.Text = ""
            C_misc03TextBox.Text = ""
            C_misc04TextBox.Text = ""
            C_misc05TextBox.Text = ""
            C_altvnd1TextBox.Text = ""
            C_altvnd2TextBox.Text = ""
            C_altvnd3TextBox.Text = ""
            C_altvpn1TextBox.Text = ""
            C_altvpn2TextBox.Text = ""
            C_altvpn3TextBox.Text = ""

            C_notesTextBox.Text = ""

            C_poaltqtyTextBox.Text = "1"            'Changed from Zero Default to One.. July, 2022...
            C_spare1TextBox.Text = "0.00"
            C_spare2TextBox.Text = "na"
            C_spare3CheckBox.CheckState = System.Windows.Forms.CheckState.Unchecked
            C_spare4TextBox.Text = "0"

            ' Once every field holds a default, the helper routines run and the inputs are
            ' switched on; focus then moves to the description, leaving the number box without
            ' firing this handler's work again.
            Call p_ZeroPeriods()

            Call InputsOnOff(True)

            C_descripTextBox.Focus()
            vp_UpdTabItems = True

        End If

    End Sub

    'Usable by subForms to verify new entries are valid...
    Function v_TestItemNoID(ByVal IsGood As String) As Boolean

        ' Starts as valid; each check below runs only while the result is still True, so the user
        ' sees at most one error message per call.
        v_TestItemNoID = True

        ' Format check first; the rule itself lives in f_IsItemNumberValid, and the message gives
        ' the allowed characters and a two-character minimum.
        If (f_IsItemNumberValid(C_itemnoTextBox.Text) = False) Then
            v_Msg = "Invalid Item Number - Must be 0 to 9, A to Z or - (must be at least two characters)"
            v_MsgIcon = 3
            Call Main.p_GetOkOnly()
            v_TestItemNoID = False
        End If

        'Can Not Add Shipping* Items from this Add Little Button...
        If (v_TestItemNoID = True) Then
            ' The comparison uses only the first eight characters, so "SHIPPING" and "SHIPPING-X"
            ' are both refused, while "SHIP" passes.
            If (Mid(C_itemnoTextBox.Text, 1, 8) = "SHIPPING") Then             'EC-ADD
                v_Msg = "CANNOT Use SHIPPING at the beginning of an item number, this is for Shipping AddOns..."
                v_MsgIcon = 3
                Call Main.p_GetOkOnly()
                v_TestItemNoID = False
            End If
        End If

        Dim workStr As String
        ' Thirty zeros go in front of the three-character warehouse code and the item number so
        ' the last 30 characters can be taken as a zero-padded key. Example: warehouse "001" and
        ' item "AB12" give 37 characters; workLen is 37, Mid starts at 8, and the key is 23 zeros
        ' followed by "001AB12".
        workStr = "000000000000000000000000000000" & Mid$(v_CompNo, 1, 3) & Trim(C_itemnoTextBox.Text)    'We Rebuild the Keyid(ItemNo+Warehouse), Lot and Ebin
        Dim workLen As Short
        workLen = Len(Trim(workStr))

        If (v_TestItemNoID = True) Then
            ' The key and warehouse boxes are written before the duplicate scan, because the scan
            ' compares against the key box.
            C_keyidTextBox.Text = Mid$(workStr, workLen - 29, 30)
            C_warehouseTextBox.Text = Mid$(v_CompNo, 1, 3)
            ' Only rows already in the loaded Inventory table are checked here, with deleted rows
            ' skipped. A match on the full key means the same item already exists in this
            ' warehouse.
            For Each Row As DataRow In Me.InventoryDataSet.Inventory.Rows
                If (Row.RowState <> DataRowState.Deleted) Then
                    If (Row("c_keyid") = C_keyidTextBox.Text) Then
                        v_Msg = "Item Number already exist.. please try again..."
                        v_MsgIcon = 1
                        Call Main.p_GetOkOnly()
                        v_TestItemNoID = False
                        Exit For
                    End If
                End If
            Next
        End If


        ' A second duplicate check runs through the MiscUpdates dialog in "TestItemNo" mode. It
        ' reports back through return slot 10, and "NoGood" means the number is taken.
        If (v_TestItemNoID = True) Then
            Call Main.p_PassValuesC(10, C_itemnoTextBox.Text)            'We pass through Ten with Item Number
            Using MiscUpdates As New MiscUpdates()
                MiscUpdates.ReceiveVars("TestItemNo")
                MiscUpdates.TopLevel = True
                MiscUpdates.ShowDialog()
            End Using
            If (Trim(Main.f_ReturnValuesC(10, 1)) = "NoGood") Then
                v_Msg = "Item Number already exist.. please try again..."
                v_MsgIcon = 1
                Call Main.p_GetOkOnly()
                v_TestItemNoID = False
            End If
        End If


    End Function

    ''' <summary>
    ''' Each gate below shows a message and leaves at the first failure. Only after all of them pass
    ''' are the item's rows removed: first from the adjustment and kit tables, then from the
    ''' inventory table for every warehouse.
    ''' </summary>
    Private Sub CmdDeleteRec_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CmdDeleteRec.Click
        ' Shared by the stock, kit and open-order checks; any one of them can set it to False.
        Dim w_DeleteOK As Boolean = True        'For Open Orders...

        ' Items whose number starts with "SHIPPING" are refused at once, before any permission or
        ' confirmation prompt.
        If (Mid(C_itemnoTextBox.Text, 1, 8) = "SHIPPING") Then                      'EC-ADD
            v_Msg = "System Item - CANNOT Delete... "
            v_MsgIcon = 3
            Call Main.p_GetOkOnly()
            Exit Sub
        End If

        ' GetChar is 1-based, so this reads the 27th character of the user's option string; "N"
        ' blocks the delete.
        If (GetChar(v_UsersOptions, 27) = "N") Then
            v_Msg = "Security Restriction – This user account does not have permissions to perform this action.. Please contact Administrator..."
            v_MsgIcon = 3
            Call Main.p_GetOkOnly()
            Exit Sub
        End If

        v_Msg = "You should consider setting this Item to Inactive instead of deleting it... Are you sure? Delete this record"
        v_MsgIcon = 2
        Call Main.p_GetYesNo()
        ' Any answer other than "No" continues with the delete.
        If (v_ans <> "No") Then
            ' The current company code must start with "001".
            If (Mid(v_CompNo, 1, 3) <> "001") Then
                v_Msg = "Inventory Items can only be Deleted While Running Global or Single Inventory from Host Warehouse (001)..."
                v_MsgIcon = 3
                Call Main.p_GetOkOnly()
                Exit Sub
            End If

            ' The check just above has already confirmed "001", so this gate blocks the delete
            ' whenever the run type is "H".
            If ((vp_RunType = "H") And (Mid(v_CompNo, 1, 3) = "001")) Then
                v_Msg = "Inventory Items can only be Deleted While Running Global or Single Inventory from Host Warehouse (001)..."
                v_MsgIcon = 3
                Call Main.p_GetOkOnly()
                Exit Sub
            End If

            ' The record on screen must itself belong to warehouse 001, even when other warehouses
            ' are loaded.
            If (Mid(C_warehouseTextBox.Text, 1, 3) <> "001") Then
                v_Msg = "Only Host (001) Inventory Items can be Deleted While Running Global or Single Inventory from Host Warehouse (001)..."
                v_MsgIcon = 3
                Call Main.p_GetOkOnly()
                Exit Sub
            End If

            ' Scans every loaded warehouse row with the same item number. Any positive on-hand
            ' quantity stops the delete. If TryParse fails, the value is zero, so that row does
            ' not block; a negative quantity does not block either.
            Dim workDecN As Decimal = 0.0
            For Each Row As DataRow In Me.InventoryDataSet.Inventory.Rows
                If (Row.RowState <> DataRowState.Deleted) Then
                    If (Row("c_itemno") = C_itemnoTextBox.Text) Then      'Is it the Item We Are in the Process of Deleting???
                        Decimal.TryParse(Row("c_onhand"), workDecN)
                        If (workDecN > 0.0) Then
                            w_DeleteOK = False
                            Exit For
                        End If
                    End If
                End If
            Next
            ' The message is set before the test but is shown only when a row blocked the delete.
            v_Msg = "OnHand Quantity Exist in one or more warehouses, Delete aborted... "
            If (w_DeleteOK = False) Then
                v_MsgIcon = 3
                Call Main.p_GetOkOnly()
                Exit Sub
            End If
            ' Only the c_itemno column is checked here, so the item blocks the delete when it is
            ' the kit code. Rows that hold it only as c_itemkey are removed later by DelOthers.
            For Each Row As DataRow In Me.InventoryDataSet.BomKit.Rows
                If (Row.RowState <> DataRowState.Deleted) Then
                    If (Row("c_itemno") = C_itemnoTextBox.Text) Then      'Is it the Primary Comp that contains the Item to be Deleted???
                        w_DeleteOK = False
                        Exit For
                    End If
                End If
            Next
            v_Msg = "This Item exist within a Kit or BOM, Delete aborted... "
            If (w_DeleteOK = False) Then
                v_MsgIcon = 3
                Call Main.p_GetOkOnly()
                Exit Sub
            End If

            '************************************************************************************************************
            'We Need to see if theses Items have open Orders First...
            '  We use Details and DetailKit to see if we should even proceed... We Only Have Item# and Warehouse Available...
            '************************************************************************************************************

            Call Main.p_ProGressBar(True, "Retrieving Detail Order Data...", 3)
            ' Both adapters are filled for this item number with status "O". Their rows are then
            ' merged so that one scan of Details covers kit lines too.
            Me.DetailsTableAdapter.FillByItemNo(Me.OrdersDataSet.Details, C_itemnoTextBox.Text, "O")
            Call Main.p_ProGressBar(False, "Retrieving Detail Kit Order Data...", 0)
            Me.DetailKitTableAdapter.FillByItemNo(Me.OrdersDataSet.DetailKit, C_itemnoTextBox.Text, "O")
            Call Main.p_ProGressBar(False, "Finalizing Load........", 0)

            'WE MUST Merge the DetailKit into Details since we are now running delete from multiple warehouses...
            'We want to know if either the specific Item is located in DetailKit or has been detailed out from the Kit to the Orders table...
            Dim workDKTable As DataTable              'Used to merge DetailKit into Details... We are Looking for the Main Details Table Only...
            ' Merging pulls the DetailKit rows into the Details table; DetailKit keeps its own
            ' rows, and only Details is scanned and cleared below.
            workDKTable = Me.OrdersDataSet.DetailKit            'MUST remember that Kits are stored in Details with the Following Structure...        
            Me.OrdersDataSet.Details.Merge(workDKTable)         'c_ItemNo = Kit Code, c_ItemKey = ItemNo in the Kit, Data will all be located in Ship Visible to Ops.. 

            v_WorkProGressBar.Hide()

            v_Msg = "Open Orders exist for this item, Delete aborted... "
            ' Any merged row whose c_itemno equals the item counts as an open order and blocks the
            ' delete.
            For Each Row In Me.OrdersDataSet.Details.Rows
                If (Row.c_itemno = C_itemnoTextBox.Text) Then
                    w_DeleteOK = False
                    Exit For
                End If
            Next
            ' Details is emptied whether or not an order was found, so the merged rows are not
            ' left in the orders DataSet.
            Me.OrdersDataSet.Details.Clear()

            If (w_DeleteOK = False) Then
                v_MsgIcon = 3
                Call Main.p_GetOkOnly()
                Exit Sub
            End If

            If (w_DeleteOK = True) Then
                Dim workPassword As String
                ' The GLUpdates dialog in "GetPassword" mode puts the stored delete password in
                ' return slot 9; it is read after the dialog is disposed.
                Using GLUpdates As New GLUpdates()
                    GLUpdates.ReceiveVars("GetPassword")
                    GLUpdates.TopLevel = True
                    GLUpdates.ShowDialog()
                End Using
                workPassword = Main.f_ReturnValuesC(9, 1)
                Dim userInput As String ' Variable to store user input
                ' Display an input dialog box

                userInput = InputBox("Please enter the Delete Password:", "Delete Security", "")
                ' The typed text must match the stored password exactly; anything else ends the
                ' delete before any row is removed.
                If Not (userInput = workPassword) Then
                    v_Msg = "Invalid Password... This process requires a unique password for security reasons... Please contact Administrator for that password..."
                    v_MsgIcon = 3
                    Call Main.p_GetOkOnly()
                    Exit Sub
                End If

                ' Adjustment and kit rows are removed first, while the text boxes still show the
                ' item being deleted, because DelOthers compares against them.
                Call DelOthers()                    'Delete the Item from all Tables that are NOT Serverd from The Inventory Company to Warehouse Structure...
                Try
                    Dim workitemno As String
                    workitemno = C_itemnoTextBox.Text
                    Dim workStr As String = ""
                    ' The pattern has no wildcards added, so LIKE matches the item number itself
                    ' in every warehouse, except rows whose warehouse is like the literal 'xdf'.
                    workStr = "(c_itemno LIKE '" + workitemno + "' AND c_warehouse NOT LIKE 'xdf')"
                    Me.InventoryBindingSource.Filter = workStr
                    Me.InventoryBindingSource.Sort = "c_itemno"
                    Dim findIt As Boolean = True
                    ' Each pass goes to the first filtered row and removes it if its number text
                    ' box still shows the item; removal shrinks the view, so the loop ends once
                    ' the first row no longer shows that number.
                    While findIt = True
                        InventoryBindingSource.MoveFirst()
                        findIt = False                          'Make it False to Stop the While Loop...
                        If (C_itemnoTextBox.Text = workitemno) Then
                            Me.InventoryBindingSource.RemoveCurrent()
                            ' Rows are removed only from the bound table here; no table adapter
                            ' update is called in this method.
                            vp_DidAddNewItems = True
                            findIt = True
                        End If
                    End While

                    ' Puts back the user's grid filter in place of the single-item filter, then
                    ' enables the save-all path and resets the command buttons.
                    Call SetFilter()
                    vp_AllowSaveAll = True
                    Call CmdsOnOff(True, True, False, False)      'ChgBtn, AddBtn, CancelBtn, and DelBtn

                Catch ex As Exception
                    MsgBox(ex.Message, MsgBoxStyle.OkOnly Or MsgBoxStyle.Critical)
                End Try

            End If

        End If

    End Sub

    ''' <summary>
    ''' Removes every adjustment row for the item, then every kit row that holds it as c_itemkey,
    ''' using the same pattern as the inventory removal: filter, go to first, compare the bound text
    ''' box, remove, repeat.
    ''' </summary>
    Private Sub DelOthers()

        Dim FoundIt As Boolean = True

        ' Change flags are cleared first so the removals below are not treated as user edits to
        ' the current record.
        vp_InputHasChg = False
        vp_InputHasChg2 = False
        vp_FillAdjust = False

        Dim workitemno As String = C_itemnoTextBox.Text
        Dim workStr As String = ""
        ' Same exact-match pattern as the inventory removal, applied to the adjustment binding,
        ' which moves the adjustment text box used in the loop test.
        workStr = "(c_itemno LIKE '" + workitemno + "' AND c_warehouse NOT LIKE 'xdf')"
        AdjustBindingSource.Filter = workStr
        AdjustBindingSource.Sort = "c_itemno"
        FoundIt = True
        While FoundIt = True              'find the item we want to delete...
            AdjustBindingSource.MoveFirst()
            FoundIt = False                          'Make it False to Stop the While Loop...
            If (C_AdjustitemnoTextBox.Text = workitemno) Then
                AdjustBindingSource.RemoveCurrent()
                FoundIt = True
            End If
        End While

        ' Kit rows are matched on c_itemkey, the component column, not on the kit code.
        workStr = "(c_itemkey LIKE '" + workitemno + "')"
        BomKitBindingSource.Filter = workStr
        BomKitBindingSource.Sort = "c_itemkey"
        FoundIt = True
        While FoundIt = True              'find the item we want to delete...
            BomKitBindingSource.MoveFirst()
            FoundIt = False                          'Make it False to Stop the While Loop...
            If (DetailC_itemkeyTextBox.Text = workitemno) Then
                ' Called while the matching kit row is still current, so it can read that row
                ' before RemoveCurrent takes it out.
                Call f_SetNewItemKeyID("AddCode")       'We Need workType, workTypeID and workNewKit
                '                                         The BaseComp key matched the BomKit key of c_itemkey..
                '                                         This is the primary match for the Item to be deleted... 
                '                                         We don't want to update the Qty's at all...

                'Get rid of this AddCode Related Item c_itemkey that we want to delete...
                BomKitBindingSource.RemoveCurrent()
                FoundIt = True
            End If
        End While

    End Sub

    ''' <summary>
    ''' The key of the current row is saved first, because refiltering can change which row is
    ''' current.
    ''' </summary>
    Private Sub m_WarehouseCheckBox_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles m_WarehouseCheckBox.Click
        Dim workKeyID As String = C_keyidTextBox.Text

        Call SetFilter()
        ' Moves back to the saved key in the new view; Find returns -1 when that row is no longer
        ' visible.
        InventoryBindingSource.Position = InventoryBindingSource.Find("c_keyid", workKeyID)

    End Sub

    ''' <summary>
    ''' One handler serves all five search-field radios. It unchecks the other four by hand, then
    ''' refilters; nothing happens while the grid is disabled.
    ''' </summary>
    Private Sub AnyRadio_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles m_ItemNoRadio.Click,
            m_DescripRadio.Click, m_VPNRadio.Click, m_AuxRadio.Click, m_CatalogRadio.Click

        If (InventoryDataGridView.Enabled = True) Then
            Dim workStr As String
            workStr = CType(sender, RadioButton).Name()

            ' The clicked radio is chosen by its control name, so renaming a radio would break
            ' this matching.
            If (workStr.StartsWith("m_ItemNoRadio")) Then
                m_DescripRadio.Checked = False
                m_VPNRadio.Checked = False
                m_AuxRadio.Checked = False
                m_CatalogRadio.Checked = False
            End If

            If (workStr.StartsWith("m_DescripRadio")) Then
                m_ItemNoRadio.Checked = False
                m_VPNRadio.Checked = False
                m_AuxRadio.Checked = False
                m_CatalogRadio.Checked = False
            End If

            If (workStr.StartsWith("m_VPNRadio")) Then
                m_ItemNoRadio.Checked = False
                m_DescripRadio.Checked = False
                m_AuxRadio.Checked = False
                m_CatalogRadio.Checked = False
            End If

            If (workStr.StartsWith("m_AuxRadio")) Then
                m_ItemNoRadio.Checked = False
                m_DescripRadio.Checked = False
                m_VPNRadio.Checked = False
                m_CatalogRadio.Checked = False
            End If

            If (workStr.StartsWith("m_CatalogRadio")) Then
                m_ItemNoRadio.Checked = False
                m_DescripRadio.Checked = False
                m_VPNRadio.Checked = False
                m_AuxRadio.Checked = False
            End If

            ' Refilters at once with the newly chosen field and the current search text.
            Call SetFilter()

        End If

    End Sub

    ''' <summary>
    ''' Refilters the grid on every keystroke except in run type "S", where the search waits for
    ''' Validated instead.
    ''' </summary>
    Private Sub m_TypeIDFilter_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles m_TypeIDFilter.TextChanged

        ' In description mode a trailing space skips the refilter. SetFilter trims the box, which
        ' would otherwise strip the space just typed and block searches for words that follow.
        If (m_DescripRadio.Checked = True) Then
            Dim workLen As Short = 0
            workLen = Len(m_TypeIDFilter.Text)
            If (workLen > 0) Then
                If (Mid(Me.m_TypeIDFilter.Text, workLen, 1) = " ") Then
                    Exit Sub
                End If
            End If
        End If

        'Changed everything to only answer on the search buttom press...
        If (vp_RunType = "S") Then
            Exit Sub
        End If

        ' SetFilter writes the trimmed text back into this box; when trimming changes it, this
        ' handler runs once more and finds nothing left to trim.
        Call SetFilter()

    End Sub

    ''' <summary>
    ''' Works only in run type "S". Instead of filtering rows already loaded, it reloads the
    ''' sub-tables for the search text once the box is validated.
    ''' </summary>
    Private Sub m_TypeIDFilter_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles m_TypeIDFilter.Validated
        '**************************************************************************************************
        'We run a Quick Search when in Single Comp with No DataEntry Forms...
        '**************************************************************************************************

        If (vp_RunType <> "S") Then                 'In Multi-Comp we Filter Inside the grid control...
            Exit Sub
        End If

        ' An empty or blank search does nothing here; the rows already loaded stay as they are.
        If f_IsStringEmpty(m_TypeIDFilter.Text) Then            'nothing to search for...so Display ALL...
            Exit Sub
        End If

        ' When unsaved changes may exist, the user must confirm before a reload, because the
        ' reload would replace the loaded data.
        If (vp_AllowSaveAll = True) Then
            v_Msg = v_ExitMessage
            v_MsgIcon = 2
            Call Main.p_GetYesNo()
            If (v_ans = "No") Then
                Exit Sub
            End If
        End If

        ' This fixed string is set just before the load call, which receives the trimmed search
        ' text and run type "S".
        m_DataTablesUpd = "123456789012TL"
        Call TrdLoadSubTables(Trim(m_TypeIDFilter.Text), "S")

    End Sub

    'We primarily Filter in here using inline filtering during data entry in subForms...
    Private Sub SetFilter()

        ' Nothing is filtered while the grid is disabled, so the filter buttons and search box
        ' have no effect during data entry.
        If (InventoryDataGridView.Enabled = False) Then
            Exit Sub
        End If

        Try
            ' Trimming writes back to the box and can raise its TextChanged handler, which ends
            ' after one more pass.
            m_TypeIDFilter.Text = Trim(m_TypeIDFilter.Text)
            ' Single quotes are doubled for the filter syntax, and the text is wrapped in % for a
            ' contains match: "O'Hara" becomes "%O''Hara%".
            Dim workJokerStr As String = "%" & m_TypeIDFilter.Text.Replace("'", "''") & "%"
            ' Catalog search matches from the start only, so "AB" becomes "AB%".
            If (m_CatalogRadio.Checked = True) Then
                workJokerStr = m_TypeIDFilter.Text.Replace("'", "''") & "%"
            End If
            ' The first three characters of the company code are the warehouse used when the
            ' one-warehouse box is checked.
            Dim workCompNo As String = Mid$(v_CompNo, 1, 3)

            'Build the Filter Statement from the Control Inputs and Operator Inputs...
            Dim workStr As String = ""
            Dim workStr2 As String = ""

            ' Each radio builds two filters. workStr matches the search text; workStr2 is used
            ' when the box is empty. The warehouse checkbox adds an exact warehouse match, while
            ' otherwise only the literal in the NOT LIKE test is excluded.
            If (m_ItemNoRadio.Checked = True) Then
                If (m_WarehouseCheckBox.Checked = True) Then                 'We will filter for One Warehouse ONLY...
                    workStr = "(c_itemno LIKE '" + workJokerStr + "' AND c_warehouse LIKE '" + workCompNo + "')"
                    workStr2 = "(c_itemno NOT LIKE '" & "XXZXZXZX" & "' AND c_warehouse LIKE '" + workCompNo + "')"
                Else
                    workStr = "(c_itemno LIKE '" + workJokerStr + "' AND c_warehouse NOT LIKE '" & "XYZ" & "')"
                    workStr2 = "(c_itemno NOT LIKE '" & "XXZXZXZX" & "' AND c_warehouse NOT LIKE '" & "XYZ" & "')"
                End If
            End If

            If (m_VPNRadio.Checked = True) Then
                If (m_WarehouseCheckBox.Checked = True) Then                 'We will filter for One Warehouse ONLY...
                    workStr = "(c_vpartno LIKE '" + workJokerStr + "' AND c_warehouse LIKE '" + workCompNo + "')"
                    workStr2 = "(c_vpartno NOT LIKE '" & "XXZXZXZX" & "' AND c_warehouse LIKE '" + workCompNo + "')"
                Else
                    workStr = "(c_vpartno LIKE '" + workJokerStr + "' AND c_warehouse NOT LIKE '" & "XYZ" & "')"
                    workStr2 = "(c_vpartno NOT LIKE '" & "XXZXZXZX" & "' AND c_warehouse NOT LIKE '" & "XYZ" & "')"
                End If
            End If

            If (m_AuxRadio.Checked = True) Then
                If (m_WarehouseCheckBox.Checked = True) Then                 'We will filter for One Warehouse ONLY...
                    workStr = "(c_auxitemno LIKE '" + workJokerStr + "' AND c_warehouse LIKE '" + workCompNo + "')"
                    workStr2 = "(c_auxitemno NOT LIKE '" & "XXZXZXZX" & "' AND c_warehouse LIKE '" + workCompNo + "')"
                Else
                    workStr = "(c_auxitemno LIKE '" + workJokerStr + "' AND c_warehouse NOT LIKE '" & "XYZ" & "')"
                    workStr2 = "(c_auxitemno NOT LIKE '" & "XXZXZXZX" & "' AND c_warehouse NOT LIKE '" & "XYZ" & "')"
                End If
            End If

            If (m_DescripRadio.Checked = True) Then
                If (m_WarehouseCheckBox.Checked = True) Then                 'We will filter for One Warehouse ONLY...
                    workStr = "(c_descrip LIKE '" + workJokerStr + "' AND c_warehouse LIKE '" + workCompNo + "')"
                    workStr2 = "(c_descrip NOT LIKE '" & "XXZXZXZX" & "' AND c_warehouse LIKE '" + workCompNo + "')"
                Else
                    workStr = "(c_descrip LIKE '" + workJokerStr + "' AND c_warehouse NOT LIKE '" & "XYZ" & "')"
                    workStr2 = "(c_descrip NOT LIKE '" & "XXZXZXZX" & "' AND c_warehouse NOT LIKE '" & "XYZ" & "')"
                End If
            End If

            ' The radios are tested in order, so if more than one were checked, the catalog filter
            ' written last would win. If none is checked, both strings stay empty and the filter
            ' is cleared.
            If (m_CatalogRadio.Checked = True) Then
                If (m_WarehouseCheckBox.Checked = True) Then                 'We will filter for One Warehouse ONLY...
                    workStr = "(c_catalog LIKE '" + workJokerStr + "' AND c_warehouse LIKE '" + workCompNo + "')"
                    workStr2 = "(c_catalog NOT LIKE '" & "XXZXZXZX" & "' AND c_warehouse LIKE '" + workCompNo + "')"
                Else
                    workStr = "(c_catalog LIKE '" + workJokerStr + "' AND c_warehouse NOT LIKE '" & "XYZ" & "')"
                    workStr2 = "(c_catalog NOT LIKE '" & "XXZXZXZX" & "' AND c_warehouse NOT LIKE '" & "XYZ" & "')"
                End If
            End If

            ' An empty search box uses the second filter, so the grid shows the full list, limited
            ' to the warehouse when that box is checked.
            If (m_TypeIDFilter.Text = "") Then
                Me.InventoryBindingSource.Filter = workStr2
            Else
                Me.InventoryBindingSource.Filter = workStr
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try

    End Sub


End Class
