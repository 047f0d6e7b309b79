Partial Public Class OrderEntry3
    Inherits System.Windows.Forms.Form

    Private Sub SetUpShipToVars(ByVal DoWhat As Boolean)
        ' When f_IsEnull flags a billing field, its text is replaced with DBNull.Value.ToString,
        ' which is an empty string, so the joins and length checks below see blanks.
        If f_IsEnull(BillingC_companyTextBox.Text) = True Then : BillingC_companyTextBox.Text = System.DBNull.Value.ToString : End If
        If f_IsEnull(BillingC_addr1TextBox.Text) = True Then : BillingC_addr1TextBox.Text = System.DBNull.Value.ToString : End If
        If f_IsEnull(BillingC_addr2TextBox.Text) = True Then : BillingC_addr2TextBox.Text = System.DBNull.Value.ToString : End If
        If f_IsEnull(BillingC_addr3TextBox.Text) = True Then : BillingC_addr3TextBox.Text = System.DBNull.Value.ToString : End If
        If f_IsEnull(BillingC_addr4TextBox.Text) = True Then : BillingC_addr4TextBox.Text = System.DBNull.Value.ToString : End If
        If f_IsEnull(BillingC_cityTextBox.Text) = True Then : BillingC_cityTextBox.Text = System.DBNull.Value.ToString : End If
        If f_IsEnull(BillingC_stateTextBox.Text) = True Then : BillingC_stateTextBox.Text = System.DBNull.Value.ToString : End If
        If f_IsEnull(BillingC_zipTextBox.Text) = True Then : BillingC_zipTextBox.Text = System.DBNull.Value.ToString : End If
        If f_IsEnull(BillingC_noteTextBox.Text) = True Then : BillingC_noteTextBox.Text = System.DBNull.Value.ToString : End If

        ' The combined balance is the current balance plus the past balance, e.g. 120.50 + 30.00
        ' gives 150.50. A field that fails to parse counts as zero because TryParse sets its
        ' output to 0. "N2" also adds group separators, so 1250 shows as 1,250.00.
        Dim tBal As Decimal = New Decimal()
        Dim tCBal As Decimal = New Decimal()
        Dim tPastBal As Decimal = New Decimal()

        Decimal.TryParse(BillingC_balanceTextBox.Text, tBal)
        Decimal.TryParse(BillingC_pbalanceTextBox.Text, tPastBal)
        Decimal.TryParse(BillingC_cbalanceTextBox.Text, tCBal)

        tCBal = tBal + tPastBal
        BillingC_cbalanceTextBox.Text = tCBal.ToString("N2")

        ' Ship-to fields get the same treatment, so the route, address and comment copies further
        ' down never carry a flagged value.
        If f_IsEnull(ShipToC_companyTextBox.Text) = True Then : ShipToC_companyTextBox.Text = System.DBNull.Value.ToString : End If
        If f_IsEnull(ShipToC_addr1TextBox.Text) = True Then : ShipToC_addr1TextBox.Text = System.DBNull.Value.ToString : End If
        If f_IsEnull(ShipToC_addr2TextBox.Text) = True Then : ShipToC_addr2TextBox.Text = System.DBNull.Value.ToString : End If
        If f_IsEnull(ShipToC_addr3TextBox.Text) = True Then : ShipToC_addr3TextBox.Text = System.DBNull.Value.ToString : End If
        If f_IsEnull(ShipToC_addr4TextBox.Text) = True Then : ShipToC_addr4TextBox.Text = System.DBNull.Value.ToString : End If
        If f_IsEnull(ShipToC_cityTextBox.Text) = True Then : ShipToC_cityTextBox.Text = System.DBNull.Value.ToString : End If
        If f_IsEnull(ShipToC_stateTextBox.Text) = True Then : ShipToC_stateTextBox.Text = System.DBNull.Value.ToString : End If
        If f_IsEnull(ShipToC_zipTextBox.Text) = True Then : ShipToC_zipTextBox.Text = System.DBNull.Value.ToString : End If
        If f_IsEnull(ShipToC_contactTextBox.Text) = True Then : ShipToC_contactTextBox.Text = System.DBNull.Value.ToString : End If
        If f_IsEnull(ShipToC_locphoneTextBox.Text) = True Then : ShipToC_locphoneTextBox.Text = System.DBNull.Value.ToString : End If
        If f_IsEnull(ShipToC_tolphoneTextBox.Text) = True Then : ShipToC_tolphoneTextBox.Text = System.DBNull.Value.ToString : End If
        If f_IsEnull(ShipToC_locfaxphoneTextBox.Text) = True Then : ShipToC_locfaxphoneTextBox.Text = System.DBNull.Value.ToString : End If
        If f_IsEnull(ShipToC_mobilephoneTextBox.Text) = True Then : ShipToC_mobilephoneTextBox.Text = System.DBNull.Value.ToString : End If
        If f_IsEnull(ShipToC_mapcodeTextBox.Text) = True Then : ShipToC_mapcodeTextBox.Text = System.DBNull.Value.ToString : End If
        If f_IsEnull(ShipToC_terrcodeTextBox.Text) = True Then : ShipToC_terrcodeTextBox.Text = System.DBNull.Value.ToString : End If
        If f_IsEnull(ShipToC_taxcodeTextBox.Text) = True Then : ShipToC_taxcodeTextBox.Text = System.DBNull.Value.ToString : End If
        If f_IsEnull(ShipToC_route1TextBox.Text) = True Then : ShipToC_route1TextBox.Text = System.DBNull.Value.ToString : End If
        If f_IsEnull(ShipToC_route2TextBox.Text) = True Then : ShipToC_route2TextBox.Text = System.DBNull.Value.ToString : End If
        If f_IsEnull(ShipToC_route3TextBox.Text) = True Then : ShipToC_route3TextBox.Text = System.DBNull.Value.ToString : End If
        If f_IsEnull(ShipToC_route4TextBox.Text) = True Then : ShipToC_route4TextBox.Text = System.DBNull.Value.ToString : End If
        If f_IsEnull(ShipToC_route5TextBox.Text) = True Then : ShipToC_route5TextBox.Text = System.DBNull.Value.ToString : End If
        If f_IsEnull(ShipToC_comt1TextBox.Text) = True Then : ShipToC_comt1TextBox.Text = System.DBNull.Value.ToString : End If
        If f_IsEnull(ShipToC_comt2TextBox.Text) = True Then : ShipToC_comt2TextBox.Text = System.DBNull.Value.ToString : End If
        If f_IsEnull(ShipToC_comt3TextBox.Text) = True Then : ShipToC_comt3TextBox.Text = System.DBNull.Value.ToString : End If
        If f_IsEnull(ShipToC_hotnotesTextBox.Text) = True Then : ShipToC_hotnotesTextBox.Text = System.DBNull.Value.ToString : End If
        If f_IsEnull(ShipToC_mdvendorTextBox.Text) = True Then : ShipToC_mdvendorTextBox.Text = System.DBNull.Value.ToString : End If
        If f_IsEnull(ShipToC_mbvendorTextBox.Text) = True Then : ShipToC_mbvendorTextBox.Text = System.DBNull.Value.ToString : End If
        If f_IsEnull(ShipToC_glvendorTextBox.Text) = True Then : ShipToC_glvendorTextBox.Text = System.DBNull.Value.ToString : End If
        If f_IsEnull(ShipToC_fbvendorTextBox.Text) = True Then : ShipToC_fbvendorTextBox.Text = System.DBNull.Value.ToString : End If
        ' The five routes are joined with single spaces and then trimmed. Only the outer spaces
        ' go, so routes "A", "", "C", "", "" show as "A  C" with two spaces in the middle.
        m_DefaultRoutes.Text = Trim(ShipToC_route1TextBox.Text)
        m_DefaultRoutes.Text = m_DefaultRoutes.Text & " " & Trim(ShipToC_route2TextBox.Text)
        m_DefaultRoutes.Text = m_DefaultRoutes.Text & " " & Trim(ShipToC_route3TextBox.Text)
        m_DefaultRoutes.Text = m_DefaultRoutes.Text & " " & Trim(ShipToC_route4TextBox.Text)
        m_DefaultRoutes.Text = m_DefaultRoutes.Text & " " & Trim(ShipToC_route5TextBox.Text)
        m_DefaultRoutes.Text = Trim(m_DefaultRoutes.Text)

        ' The label resets to Good on every call, so a cleared alert never leaves stale text. The
        ' lock box only matters when the credit alert box is checked.
        BillingStatus.ForeColor = Color.Black
        BillingStatus.Text = "Good"
        If BillingC_crdalertCheckBox.CheckState = CheckState.Checked Then
            BillingStatus.ForeColor = Color.DarkBlue
            BillingStatus.Text = "Credit Alert"
            If BillingC_lockalertCheckBox.CheckState = CheckState.Checked Then
                BillingStatus.ForeColor = Color.DarkRed
                BillingStatus.Text = "Credit Alert - LOCKED"
            End If
        End If

        ' With DoWhat False, only the cleanup, the combined balance, the default routes and the
        ' credit label are refreshed. With True, the order header defaults below are also
        ' overwritten from the billing and ship-to fields.
        If DoWhat = True Then
            ' Set up the C_ labels
            vp_UpdTotals = True
            C_userctTextBox.Text = Mid(v_UserSelName, 1, 3)
            C_custnoTextBox.Text = BillingC_custnoTextBox.Text
            C_shipnoTextBox.Text = ShipToC_shipnoTextBox.Text
            C_companyTextBox.Text = BillingC_companyTextBox.Text

            C_addressTextBox.Text = Trim(ShipToC_addr1TextBox.Text)
            If Len(Trim(ShipToC_addr2TextBox.Text)) <> 0 Then
                C_addressTextBox.Text = C_addressTextBox.Text & " - " & Trim(ShipToC_addr2TextBox.Text)
            End If
            If Len(Trim(ShipToC_addr3TextBox.Text)) <> 0 Then
                C_addressTextBox.Text = C_addressTextBox.Text & " - " & Trim(ShipToC_addr3TextBox.Text)
            End If
            If Len(Trim(ShipToC_addr4TextBox.Text)) <> 0 Then
                C_addressTextBox.Text = C_addressTextBox.Text & " - " & Trim(ShipToC_addr4TextBox.Text)
            End If
            If Len(Trim(ShipToC_zipTextBox.Text)) > 0 Then
                C_addressTextBox.Text = C_addressTextBox.Text & " - " & Trim(ShipToC_cityTextBox.Text)
                If v_cCountry = "United States" Then
                    C_addressTextBox.Text = C_addressTextBox.Text & "," & Trim(ShipToC_stateTextBox.Text)
                Else
                    C_addressTextBox.Text = C_addressTextBox.Text & "," & Trim(ShipToC_stateTextBox.Text)
                End If
                C_addressTextBox.Text = C_addressTextBox.Text & " " & Trim(ShipToC_zipTextBox.Text)
            End If
            ' A trimmed address longer than 100 characters is cut to its first 99 characters.
            If CShort(Len(Trim(C_addressTextBox.Text))) > 100 Then
                C_addressTextBox.Text = Mid(C_addressTextBox.Text, 1, 99)
            End If

            ' For Mono: a text not in the list leaves the last entry selected, so picking that entry changed nothing; none is selected, as on Windows.
            If C_termsComboBox.FindStringExact(BillingC_termsTextBox.Text) = -1 Then C_termsComboBox.SelectedIndex = -1
            If C_shipviaComboBox.FindStringExact(ShipToC_shipviaTextBox.Text) = -1 Then C_shipviaComboBox.SelectedIndex = -1
            C_termsComboBox.Text = BillingC_termsTextBox.Text
            C_shipviaComboBox.Text = ShipToC_shipviaTextBox.Text
            ' For Mono: a list already on the entry just set raises no TextChanged, so its binding is written here.
            C_termsComboBox.DataBindings("Text").WriteValue() : C_shipviaComboBox.DataBindings("Text").WriteValue()
            C_routeTextBox.Text = ShipToC_route1TextBox.Text
            ' When warehouse option 4 is on, the order starts with no route even though the
            ' ship-to has one.
            If v_cWareHouseOpt(4) = True Then
                C_routeTextBox.Text = ""
            End If
            C_ponumTextBox.Text = ""
            C_terrcodeTextBox.Text = ShipToC_terrcodeTextBox.Text
            C_taxcodeTextBox.Text = ShipToC_taxcodeTextBox.Text
            ' The department code is cleared before the lookup, so it stays empty whenever
            ' SetSalesmanCode finds no match.
            C_deptcodeTextBox.Text = ""
            SetSalesmanCode(Trim(C_terrcodeTextBox.Text))

            C_mapcodeTextBox.Text = Trim(ShipToC_mapcodeTextBox.Text)
            C_comt1TextBox.Text = ShipToC_comt1TextBox.Text
            C_comt2TextBox.Text = ShipToC_comt2TextBox.Text
            C_comt3TextBox.Text = ShipToC_comt3TextBox.Text
            ' Someone who already entered an "order from" name keeps it; only an empty field takes
            ' the ship-to contact.
            If f_IsStringEmpty(C_orderfromTextBox.Text) = True Then
                C_orderfromTextBox.Text = ShipToC_contactTextBox.Text
            End If

            ' f_GetStrDate(True) is called first because it sets v_StrToDayDate, which is read on
            ' the next line.
            f_GetStrDate(True)
            C_dteaddedTextBox.Text = v_StrToDayDate

            ' The 49th character of v_UserDefaults gives a single-digit day offset; anything that
            ' is not a digit becomes "0". With "3", the required date is three days from now, then
            ' passed through f_ReturnMidNightOrDay.
            Dim v_PinDays As String = Mid(v_UserDefaults, 49, 1)
            If f_IsThisCharPresent("0123456789", v_PinDays) = False Then : v_PinDays = "0" : End If
            Dim g As Short = 0
            Short.TryParse(v_PinDays, g)
            C_dterequireDateTimePicker.Value = Now.AddDays(g)
            Dim m_Time As Boolean = True
            C_dterequireDateTimePicker.Value = f_ReturnMidNightOrDay(m_Time, C_dterequireDateTimePicker.Value)

            ' Tax and sales-tax flags follow the billing record, while in-house, shipping and
            ' quote conversion always start off and cash discount always starts on.
            C_inhouseCheckBox.CheckState = CheckState.Unchecked
            C_cashdiscCheckBox.CheckState = CheckState.Checked
            C_taxitemCheckBox.CheckState = CheckState.Unchecked
            If BillingC_taxitemCheckBox.CheckState = CheckState.Checked Then
                C_taxitemCheckBox.CheckState = CheckState.Checked
            End If
            C_salestaxCheckBox.CheckState = CheckState.Unchecked
            If BillingC_salestaxCheckBox.CheckState = CheckState.Checked Then
                C_salestaxCheckBox.CheckState = CheckState.Checked
            End If
            C_shippingCheckBox.CheckState = CheckState.Unchecked
            C_convquoteCheckBox.CheckState = CheckState.Unchecked
            ' All order money fields start at 0.00 so the totals pass has numeric text to parse.
            C_colamtTextBox.Text = "0.00"
            C_subtotalTextBox.Text = "0.00"
            C_totsaleTextBox.Text = "0.00"
            C_shipamtTextBox.Text = "0.00"
            C_sltaxTextBox.Text = "0.00"

            ' A collection amount is carried onto the order only when the billing collection
            ' notice is checked, and never for order type "R".
            If BillingC_colnoticeCheckBox.CheckState = CheckState.Checked Then
                C_colamtTextBox.Text = BillingC_colamtTextBox.Text
                If C_typeorderTextBox.Text = "R" Then
                    C_colamtTextBox.Text = "0.00"
                End If
            End If


            C_ibalTextBox.Text = "0.00"
            C_discbalTextBox.Text = "0.00"
            C_discamtTextBox.Text = "0.00"
            C_discdaysTextBox.Text = "0"
            C_sttaxTextBox.Text = "0.00"
            C_cttaxTextBox.Text = "0.00"
            C_cytaxTextBox.Text = "0.00"

            C_ups1TextBox.Text = "0.00"
            C_ups2TextBox.Text = "0.00"
            C_ups3TextBox.Text = "0.00"
            C_ups4TextBox.Text = "0.00"
            C_ups5TextBox.Text = "0.00"
            C_taxableTextBox.Text = "0.00"
            C_wholesaleTextBox.Text = "0.00"
            C_addonTextBox.Text = ""
            C_totbalpluscolTextBox.Text = "0.00"
            C_closedTextBox.Text = "N"
            C_cardidTextBox.Text = "NOTUSED"
        End If
    End Sub
    ''' <summary>
    ''' Maps a territory to a department code through two passes over SystemDataSet.LookUp2. An
    ''' empty territory, or a territory with no salesman, leaves C_deptcodeTextBox unchanged.
    ''' </summary>
    Private Sub SetSalesmanCode(ByVal cTerrCode As String)
        If f_IsStringEmpty(cTerrCode) = True Then : Exit Sub : End If
        Dim cSalesManCode As String = ""
        Dim odt As DataTable = SystemDataSet.LookUp2
        ' The first pass takes the first active level-2 row of type "03" whose code equals the
        ' territory and whose salesman column is not null.
        For Each oRow As DataRow In odt.Rows
            If oRow.Item("c_level") = "2" And oRow.Item("c_active") = True And oRow.Item("c_typeid") = "03" _
                AndAlso oRow.Item("c_codeid") = cTerrCode AndAlso Not IsDBNull(oRow.Item("c_salesman")) = True Then
                cSalesManCode = oRow.Item("c_salesman")
                Exit For
            End If
        Next
        If f_IsStringEmpty(cSalesManCode) = True Then : Exit Sub : End If
        ' The second pass confirms that code as an active level-2 row of type "02". It writes that
        ' row's code id, which equals the salesman code, so the department code is set only when
        ' the salesman exists there.
        For Each oRow As DataRow In odt.Rows
            If oRow.Item("c_level") = "2" And oRow.Item("c_active") = True And oRow.Item("c_typeid") = "02" _
                AndAlso oRow.Item("c_codeid") = cSalesManCode Then
                C_deptcodeTextBox.Text = oRow.Item("c_codeid")
                Exit For
            End If
        Next
    End Sub
    ''' <summary>
    ''' Opens the selected line item for editing. The bound detail row must already be current,
    ''' because its inventory key drives the reload.
    ''' </summary>
    Private Sub DetailsDataGridView_RowHeaderMouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellMouseEventArgs) Handles DetailsDataGridView.RowHeaderMouseDoubleClick

        Dim cKeyID As String = DetailC_invtkeyidTextBox.Text
        ' The inventory table is refilled with just this key, and the position is moved onto it so
        ' SetUpDetailVars(False) reads the item's inventory record.
        Me.InventoryTableAdapter.FillByKeyID(Me.InventoryDataSet.Inventory, cKeyID)
        Me.InventoryBindingSource.Position = Me.InventoryBindingSource.Find("c_keyid", cKeyID)
        SetUpDetailVars(False)
        ' Unit 1 is the default. An alternate id of "1" to "4" selects units 2 to 5 instead, so
        ' exactly one unit box is checked.
        CmdItemUnit1.CheckState = CheckState.Checked
        CmdItemUnit2.CheckState = CheckState.Unchecked
        CmdItemUnit3.CheckState = CheckState.Unchecked
        CmdItemUnit4.CheckState = CheckState.Unchecked
        CmdItemUnit5.CheckState = CheckState.Unchecked
        If DetailC_altidTextBox.Text = "1" Then : CmdItemUnit2.CheckState = CheckState.Checked : CmdItemUnit1.CheckState = CheckState.Unchecked : End If
        If DetailC_altidTextBox.Text = "2" Then : CmdItemUnit3.CheckState = CheckState.Checked : CmdItemUnit1.CheckState = CheckState.Unchecked : End If
        If DetailC_altidTextBox.Text = "3" Then : CmdItemUnit4.CheckState = CheckState.Checked : CmdItemUnit1.CheckState = CheckState.Unchecked : End If
        If DetailC_altidTextBox.Text = "4" Then : CmdItemUnit5.CheckState = CheckState.Checked : CmdItemUnit1.CheckState = CheckState.Unchecked : End If
        f_SetLostSalesAryUpd("AddCode", "1")
        ' During the edit only Cancel is enabled. Passing False as the delete flag also disables
        ' the details grid, so no other row can be chosen mid-edit.
        ItemCmdsOnOff(False, False, True, False)
        ItemInputOnOff(True, False, False, False)
        ' Cleared so that Apply keeps the existing key id instead of issuing a new one.
        vp_AddingNewItem = False
        SetItemsOnOff(False)
        SetTabsOnOff(False, True, False, False, False, True, False)
    End Sub
    ''' <summary>
    ''' CmdSetItem is always disabled here, whatever OnOff is. Focus moves to the type filter only
    ''' when the search controls are turned on.
    ''' </summary>
    Private Sub SetItemsOnOff(ByRef OnOff As Boolean)
        InventoryDataGridView.Enabled = OnOff
        SubInvtListDataGridView.Enabled = OnOff
        m_TypeIDFilter.Enabled = OnOff
        m_ItemNoRadio.Enabled = OnOff
        m_VPNRadio.Enabled = OnOff
        m_DescripRadio.Enabled = OnOff
        m_AuxRadio.Enabled = OnOff
        m_CatalogRadio.Enabled = OnOff
        m_WarehouseCheckBox.Enabled = OnOff
        CmdSetItem.Enabled = False
        If OnOff = True Then : m_TypeIDFilter.Focus() : End If
    End Sub
    Private Sub ItemAddCmd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ItemAddCmd.Click
        ItemCmdsOnOff(False, False, True, False)
        ' The inventory table is emptied so no earlier lookup is shown against the new line.
        ItemInputOnOff(False, False, False, False)
        Me.InventoryDataSet.Inventory.Clear()
        vp_AddingNewItem = True
        CmdItemUnit1.CheckState = CheckState.Checked
        CmdItemUnit2.CheckState = CheckState.Unchecked
        CmdItemUnit3.CheckState = CheckState.Unchecked
        CmdItemUnit4.CheckState = CheckState.Unchecked
        CmdItemUnit5.CheckState = CheckState.Unchecked
        ' AddNew creates the pending detail row. It gets its key from f_SetNewItemKeyID("SetCode")
        ' and its defaults from f_SetUpDefaultLineItem before the item search opens.
        DetailsBindingSource.AddNew()
        f_SetNewItemKeyID("SetCode")
        f_SetUpDefaultLineItem()
        SetItemsOnOff(True)
        SetFilterItem()
        SetTabsOnOff(False, True, False, False, False, True, False)
        TabControl1.SelectedTab = Items
    End Sub
    ''' <summary>
    ''' CancelEdit throws away the pending edit or the row added by ItemAdd. Add and Delete are
    ''' restored, and the grid is re-enabled through the delete flag.
    ''' </summary>
    Private Sub ItemCancelCmd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ItemCancelCmd.Click
        vp_InputHasChg2 = False
        DetailsBindingSource.CancelEdit()
        vp_AddingNewItem = False
        ItemCmdsOnOff(True, False, False, True)
        ItemInputOnOff(False, False, False, False)
        SetTabsOnOff(True, True, False, True, False, False, True)
    End Sub
    Private Sub ItemApplyCmd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ItemApplyCmd.Click
        vp_InputHasChg2 = False
        ' The key id is captured before EndEdit so the binding source can be moved back onto this
        ' row afterwards.
        Dim v_KeyID As String = DetailC_keyidTextBox.Text

        ' Third allocation is the first minus the second, e.g. 10 - 4 gives "6.00". Unparsable
        ' text counts as zero.
        Dim tLoc As Decimal = New Decimal()
        Dim tLoc2 As Decimal = New Decimal()
        Dim tLoc3 As Decimal = New Decimal()
        Decimal.TryParse(DetailC_alocTextBox.Text, tLoc)
        Decimal.TryParse(DetailC_aloc2TextBox.Text, tLoc2)
        tLoc3 = tLoc - tLoc2
        DetailC_aloc3TextBox.Text = tLoc3.ToString("N2")

        ' Applying a line always resets back-order and ship quantities to 0.00, sets discid6 to
        ' "Y" and clears discid5.
        DetailC_qtybackTextBox.Text = "0.00"
        DetailC_qtyshipTextBox.Text = "0.00"
        DetailC_discid6TextBox.Text = "Y"
        DetailC_discid5CheckBox.CheckState = CheckState.Unchecked
        vp_LastTypeSale = Trim(DetailC_typesaleComboBox.Text)

        ' The sort key is recomputed only while the sort lock is off, so a locked line keeps its
        ' manual key.
        If DetailC_sortlockCheckBox.CheckState = CheckState.Unchecked Then
            ' With warehouse option 5 on, and a chop size that does not start with "** OutSide Cut
            ' **", the sort key is the location. If the license id matches or the 17th
            ' user-default character is "Y", it is instead characters 9 to 12 of the key id.
            If v_cWareHouseOpt(5) = True And Mid(DetailC_chopsizeTextBox.Text, 1, 17) <> "** OutSide Cut **" Then
                DetailC_sortkeyTextBox.Text = DetailC_locationTextBox.Text
                If v_ClientLicenseID = "001328" Then
                    DetailC_sortkeyTextBox.Text = Mid(DetailC_keyidTextBox.Text, 9, 4)
                End If
                If Mid(v_UserDefaults, 17, 1) = "Y" Then
                    DetailC_sortkeyTextBox.Text = Mid(DetailC_keyidTextBox.Text, 9, 4)
                End If
            Else
                ' Otherwise the key is type plus sale type, e.g. "Moulding" and "Chop" give
                ' "MouldingChop". Kit and frame types are prefixed with "ZZ" and the item number,
                ' so "Custom Kit", "K100" and "Each" give "ZZK100Custom KitEach".
                DetailC_sortkeyTextBox.Text = Trim(DetailC_typeTextBox.Text) & Trim(DetailC_typesaleComboBox.Text)
                If Trim(DetailC_typeTextBox.Text) = "Custom Kit" Or Trim(DetailC_typeTextBox.Text) = "Finish-BOM" _
                    Or Trim(DetailC_typeTextBox.Text) = "Custom Frame" Then
                    DetailC_sortkeyTextBox.Text = "ZZ" & Trim(DetailC_itemnoTextBox.Text) & Trim(DetailC_typeTextBox.Text) & Trim(DetailC_typesaleComboBox.Text)
                End If
            End If
        End If

        ' EndEdit commits the row. Find then puts the position back on the saved key.
        DetailsBindingSource.EndEdit()
        DetailsBindingSource.Position = DetailsBindingSource.Find("c_keyid", v_KeyID)
        ' Only newly added lines call f_SetNewItemKeyID("AddCode") here; edits opened by
        ' double-click skip it.
        If vp_AddingNewItem = True Then
            f_SetNewItemKeyID("AddCode")
        End If
        f_SetLostSalesAryUpd("AddCode", "2")
        vp_LastUSuInches = ""
        vp_LastMTuInches = ""
        ' The last measurement values are carried forward only for Chop or Join sales; any other
        ' sale type leaves them blank.
        If Trim(DetailC_typesaleComboBox.Text) = "Chop" Or Trim(DetailC_typesaleComboBox.Text) = "Join" Then
            vp_LastUSuInches = vp_LastUSuInches2
            vp_LastMTuInches = vp_LastMTuInches2
        End If
        ' These flags let the form know details changed and totals must be rebuilt after the item
        ' panel returns to browse mode.
        vp_HasDetailsChg = True
        vp_AddingNewItem = False
        ItemCmdsOnOff(True, False, False, True)
        ItemInputOnOff(False, False, False, False)
        SetTabsOnOff(True, True, False, True, False, False, True)
        vp_IsApplyOn = True
        vp_UpdTotals = True
    End Sub
    ''' <summary>
    ''' Nothing happens unless the user answers Yes. A No answer still returns focus to the grid.
    ''' </summary>
    Private Sub ItemDeleteCmd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ItemDeleteCmd.Click
        Dim Loadanswer As Boolean = True
        v_Msg = "This will Remove this line item from order... Are you sure? Delete this line item"
        v_MsgIcon = 2
        Call p_GetYesNo()
        If v_ans = "No" Then : Loadanswer = False : End If
        If Loadanswer = True Then
            Try
                'used for kits so that item data is activated for inv movement
                'its prevent the use of false data items/prices
                'key id changes to reflex new item entry
                f_SetNewItemKeyID("AddCode")
                f_SetLostSalesAryUpd("AddCode", "1")
                ' Kit, finish-BOM and custom-frame lines also go through f_SetUpKits with their
                ' invoice and item numbers.
                If Trim(DetailC_typeTextBox.Text) = "Custom Kit" Or Trim(DetailC_typeTextBox.Text) = "Finish-BOM" _
                    Or Trim(DetailC_typeTextBox.Text) = "Custom Frame" Then
                    f_SetUpKits("AddCode", DetailC_invnoTextBox.Text, DetailC_itemnoTextBox.Text)
                End If

                ' Both discid6 and statcode become "D", and EndEdit commits them on the current
                ' row, which stays in the grid.
                DetailC_discid6TextBox.Text = "D"
                f_SetLostSalesAryUpd("AddCode", "2")
                'mark the item for delete, its has not been deleted yet
                DetailC_statcodeTextBox.Text = "D"
                DetailsBindingSource.EndEdit()
                ItemCmdsOnOff(True, False, False, True)
                vp_IsApplyOn = True
                vp_UpdTotals = True
                vp_HasDetailsChg = True
            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.OkOnly Or MsgBoxStyle.Critical)
            End Try
        End If
        DetailsDataGridView.Focus()
    End Sub

    ''' <summary>
    ''' Each flag enables its button, and the grid follows the delete flag. Delete is forced off on
    ''' an empty grid, and Add takes focus when enabled.
    ''' </summary>
    Private Sub ItemCmdsOnOff(ByVal OnOffAdd As Boolean, ByVal OnOffApply As Boolean, _
                          ByVal OnOffCancel As Boolean, ByVal OnOffDelete As Boolean)
        Me.ItemAddCmd.Enabled = OnOffAdd
        Me.ItemApplyCmd.Enabled = OnOffApply
        Me.ItemCancelCmd.Enabled = OnOffCancel
        Me.ItemDeleteCmd.Enabled = OnOffDelete
        Me.DetailsDataGridView.Enabled = OnOffDelete
        If Me.DetailsDataGridView.RowCount = 0 Then
            Me.ItemDeleteCmd.Enabled = False
        End If
        If OnOffAdd = True Then : Me.ItemAddCmd.Focus() : End If
    End Sub

End Class
