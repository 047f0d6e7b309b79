Partial Public Class OrderEntry2
    Inherits System.Windows.Forms.Form

#Region "Detail Line Item Events"

    ''' <summary>
    ''' Opens the selected line for editing: positions the inventory list on the line's item,
    ''' restores its unit choice, takes the line's lost-sales entry out and locks every control
    ''' except Cancel and the basic inputs until Apply or Cancel.
    ''' </summary>
    Private Sub DetailsDataGridView_RowHeaderMouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellMouseEventArgs) Handles DetailsDataGridView.RowHeaderMouseDoubleClick
        Dim v_Filter As String = ""
        ' The filter is set before the Find below, so the search runs over exactly the rows this
        ' filter admits rather than whatever filter was active before.
        v_Filter = "(c_itemno NOT LIKE 'XXZXZXZX' AND c_warehouse NOT LIKE 'XYZ')"
        Me.InventoryBindingSource.Filter = v_Filter
        Dim v_Find As String = DetailC_invtkeyidTextBox.Text
        ' Moves the inventory list to the row whose c_keyid equals the line's stored inventory
        ' key, so SetUpDetailVars works from that item.
        InventoryBindingSource.Position = InventoryBindingSource.Find("c_keyid", v_Find)
        SetUpDetailVars(False)

        ' Unit 1 is the default. An altid of "1" to "4" moves the check to unit 2 to 5; for
        ' example, "3" checks CmdItemUnit4. Any other value, such as the "0" set for a new line,
        ' leaves unit 1 checked.
        CmdItemUnit1.CheckState = CheckState.Checked
        CmdItemUnit2.CheckState = CheckState.Unchecked
        CmdItemUnit3.CheckState = CheckState.Unchecked
        CmdItemUnit4.CheckState = CheckState.Unchecked
        CmdItemUnit5.CheckState = CheckState.Unchecked

        If DetailC_altidTextBox.Text = "1" Then
            CmdItemUnit2.CheckState = CheckState.Checked
            CmdItemUnit1.CheckState = CheckState.Unchecked
        End If
        If DetailC_altidTextBox.Text = "2" Then
            CmdItemUnit3.CheckState = CheckState.Checked
            CmdItemUnit1.CheckState = CheckState.Unchecked
        End If
        If DetailC_altidTextBox.Text = "3" Then
            CmdItemUnit4.CheckState = CheckState.Checked
            CmdItemUnit1.CheckState = CheckState.Unchecked
        End If
        If DetailC_altidTextBox.Text = "4" Then
            CmdItemUnit5.CheckState = CheckState.Checked
            CmdItemUnit1.CheckState = CheckState.Unchecked
        End If

        ' Phase "1" removes the line's current lost-sales entry before it is edited. Apply later
        ' calls phase "2" to record the edited state, so the entry is never counted twice.
        f_SetLostSalesAryUpd("AddCode", "1")

        ' Only Cancel stays enabled. The details grid is disabled with Delete, so the user cannot
        ' move to another row mid-edit.
        ItemCmdsOnOff(False, False, True, False)
        ' Only description, sale type and the discount toggle open. The chop, cut-mat and quantity
        ' groups stay closed.
        ItemInputOnOff(True, False, False, False)

        ' Cleared so that Apply will not record a new key ID for an existing line, and
        ' ItemInputOnOff will not overwrite its sale type with the new-line default.
        vp_AddingNewItem = False

        Dim v_OffOn As Boolean = False
        ' The inventory picker is locked because the line's item is fixed once the line exists.
        SetItemsOnOff(v_OffOn)

        SetTabsOnOff(False, True, False, False, False, True, False)

    End Sub

#End Region

#Region "Detail Command Click Events"

    ' Detail item manipulation
    Private Sub SetItemsOnOff(ByRef OnOff As Boolean)
        ' Enables or disables the inventory grid and all its search controls as one group. Focus
        ' goes to the type filter only when the group is being enabled.
        InventoryDataGridView.Enabled = OnOff
        m_TypeIDFilter.Enabled = OnOff
        m_ItemNoRadio.Enabled = OnOff
        m_VPNRadio.Enabled = OnOff
        m_DescripRadio.Enabled = OnOff
        m_AuxRadio.Enabled = OnOff
        m_CatalogRadio.Enabled = OnOff
        m_WarehouseCheckBox.Enabled = OnOff
        If OnOff Then
            m_TypeIDFilter.Focus()
        End If
    End Sub


    Private Sub ItemAddCmd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ItemAddCmd.Click
        ' While a new line is being set up, only Cancel is usable. All detail inputs stay off
        ' until an item is chosen from the inventory list.
        ItemCmdsOnOff(False, False, True, False)
        ItemInputOnOff(False, False, False, False)
        ' Read by Apply to record the new key ID and by ItemInputOnOff to choose the default sale
        ' type.
        vp_AddingNewItem = True

        CmdItemUnit1.CheckState = CheckState.Checked
        CmdItemUnit2.CheckState = CheckState.Unchecked
        CmdItemUnit3.CheckState = CheckState.Unchecked
        CmdItemUnit4.CheckState = CheckState.Unchecked
        CmdItemUnit5.CheckState = CheckState.Unchecked

        ' The row must exist before the next two calls, because they write the key and defaults
        ' into the text boxes bound to it.
        Me.DetailsBindingSource.AddNew()
        ' "SetCode" builds a key of the form invoice number plus four digits and skips any key
        ' already listed in vp_DeletedCodes.
        f_SetNewItemKeyID("SetCode")
        f_SetUpDefaultLineItem()
        Dim v_OnOff As Boolean = True
        ' Opens the inventory picker so the user can choose the item for the new line.
        SetItemsOnOff(v_OnOff)
        SetFilterItem()
        SetTabsOnOff(False, True, False, False, False, True, False)
        TabControl1.SelectedTab = Items
    End Sub

    Private Sub ItemCancelCmd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ItemCancelCmd.Click
        vp_InputHasChg2 = False
        ' Discards the pending edits on the current row. For a row just created by AddNew, the
        ' BindingSource removes the row entirely.
        DetailsBindingSource.CancelEdit()
        vp_AddingNewItem = False
        ItemCmdsOnOff(True, False, False, True)
        ItemInputOnOff(False, False, False, False)
        SetTabsOnOff(True, True, False, True, False, False, True)

    End Sub

    Private Sub ItemApplyCmd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ItemApplyCmd.Click
        Dim v_KeyID As String = ""
        vp_InputHasChg2 = False
        ' The key is read before EndEdit so the same line can be found again if committing the
        ' edit moves it in the list.
        v_KeyID = DetailC_keyidTextBox.Text
        Dim v_UnitsAvailable, e_QtyOrd As Decimal
        v_UnitsAvailable = 0.0
        e_QtyOrd = 0.0
        Dim v_QtyAvail As Decimal = 0.0
        ' TryParse leaves zero when the text is not a number. For example, aloc "10" and aloc2 "4"
        ' store "6.00" in aloc3.
        Decimal.TryParse(DetailC_alocTextBox.Text, v_UnitsAvailable)
        Decimal.TryParse(DetailC_aloc2TextBox.Text, e_QtyOrd)
        v_QtyAvail = v_UnitsAvailable - e_QtyOrd
        DetailC_aloc3TextBox.Text = v_QtyAvail.ToString("N2")
        DetailC_qtybackTextBox.Text = "0.00"
        DetailC_qtyshipTextBox.Text = "0.00"

        ' "Y" marks an active line. Delete sets this field to "D" instead.
        DetailC_discid6TextBox.Text = "Y"

        DetailC_discid5CheckBox.CheckState = CheckState.Unchecked

        ' ItemInputOnOff compares this against the current sale type and disables outside cut when
        ' they differ.
        vp_LastTypeSale = Trim(DetailC_typesaleComboBox.Text)

        ' A locked sort key is kept as it is. Otherwise it is rebuilt from either the location or
        ' the type and sale type.
        If DetailC_sortlockCheckBox.CheckState = CheckState.Unchecked Then
            ' With warehouse option 5 on, lines sort by location unless their chop size starts
            ' with the outside-cut marker.
            If v_cWareHouseOpt(5) And Not Mid(DetailC_chopsizeTextBox.Text, 1, 17) = "** OutSide Cut **" Then
                DetailC_sortkeyTextBox.Text = DetailC_locationTextBox.Text
            Else
                DetailC_sortkeyTextBox.Text = Trim(DetailC_typeTextBox.Text) & Trim(DetailC_typesaleComboBox.Text)
                ' Kits get a "ZZ" prefix plus the item number so they sort after ordinary lines
                ' and stay together. Type "Custom Kit", item "A100" and sale "Chop" give
                ' "ZZA100Custom KitChop".
                If Trim(DetailC_typeTextBox.Text) = "Custom Kit" Or Trim(DetailC_typeTextBox.Text) = "Finish-BOM" Then
                    DetailC_sortkeyTextBox.Text = "ZZ" & Trim(DetailC_itemnoTextBox.Text) & Trim(DetailC_typeTextBox.Text) & Trim(DetailC_typesaleComboBox.Text)
                End If
            End If
        End If

        Me.DetailsBindingSource.EndEdit()
        ' Returns the binding source to the applied line by its key after the commit.
        Me.DetailsBindingSource.Position = Me.DetailsBindingSource.Find("c_keyid", v_KeyID)
        If vp_AddingNewItem Then
            ' Records the new line's key in vp_DeletedCodes so SetCode will not issue it again for
            ' this order.
            f_SetNewItemKeyID("AddCode")
        End If
        ' Here we check to see if this item will add new lost sales items
        f_SetLostSalesAryUpd("AddCode", "2")

        ' The remembered inches are kept only after a Chop or Join line. An empty vp_LastUSuInches
        ' keeps outside cut disabled in ItemInputOnOff.
        vp_LastUSuInches = ""
        vp_LastMTuInches = ""
        If Trim(DetailC_typesaleComboBox.Text) = "Chop" Or Trim(DetailC_typesaleComboBox.Text) = "Join" Then
            vp_LastUSuInches = vp_LastMTuInches2
            vp_LastMTuInches = vp_LastMTuInches2
        End If

        ' These flags tell the rest of the form that the details changed and that totals must be
        ' recalculated.
        vp_HasDetailsChg = True
        vp_AddingNewItem = False
        ItemCmdsOnOff(True, False, False, True)
        ItemInputOnOff(False, False, False, False)
        SetTabsOnOff(True, True, False, True, False, False, True)
        vp_IsApplyOn = True
        vp_UpdTotals = True
    End Sub

    Private Sub ItemDeleteCmd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ItemDeleteCmd.Click
        Dim v_DO As Boolean = True
        ' p_GetYesNo reads v_Msg and v_MsgIcon and leaves the reply in v_ans. Only an exact "No"
        ' cancels the delete.
        v_Msg = "This will Remove this line item from order... Are you sure? Delete this line item"
        v_MsgIcon = 2
        p_GetYesNo()
        If v_ans = "No" Then
            v_DO = False
        End If
        If v_DO Then
            Try

                ' The deleted line's key is recorded so the key is never reused for a new line on
                ' this order.
                f_SetNewItemKeyID("AddCode")  ' this added to delete reserve items (new line item)
                ' Here we remove this item from the lost sales file
                f_SetLostSalesAryUpd("AddCode", "1")
                ' now set up any (kits) that had been ordered
                If Trim(DetailC_typeTextBox.Text) = "Custom Kit" Or Trim(DetailC_typeTextBox.Text) = "Finish-BOM" Then
                    f_SetUpKits("AddCode", DetailC_invnoTextBox.Text, DetailC_itemnoTextBox.Text)
                End If
                DetailC_discid6TextBox.Text = "D"

                ' Here we add this item from the lost sales file
                f_SetLostSalesAryUpd("AddCode", "2")

                ' The row is marked deleted through its status code rather than removed from the
                ' binding source, so it is still saved with the order.
                DetailC_statcodeTextBox.Text = "D"

                ' Commits the "D" markings to the bound row before totals are flagged for update.
                Me.DetailsBindingSource.EndEdit()
                ItemCmdsOnOff(True, False, False, True)
                vp_IsApplyOn = True
                vp_UpdTotals = True
                vp_HasDetailsChg = True

            Catch exp As Exception
                MsgBox(exp.Message, MsgBoxStyle.Critical)
            End Try
        End If
        ' Focus returns to the grid whether the delete ran, was refused or failed.
        DetailsDataGridView.Focus()
    End Sub

    Private Sub ItemCmdsOnOff(ByVal OnOffAdd As Boolean, ByVal OnOffApply As Boolean, ByVal OnOffCancel As Boolean, ByVal OnOffDelete As Boolean)
        ItemAddCmd.Enabled = OnOffAdd
        ItemApplyCmd.Enabled = OnOffApply
        ItemCancelCmd.Enabled = OnOffCancel
        ItemDeleteCmd.Enabled = OnOffDelete
        ' The grid follows the Delete flag, so it is unusable whenever a line is being added or
        ' edited.
        DetailsDataGridView.Enabled = OnOffDelete
        ' An empty grid always disables Delete, whatever was passed in.
        If DetailsDataGridView.RowCount = 0 Then
            ItemDeleteCmd.Enabled = False
        End If
        If OnOffAdd Then
            ItemAddCmd.Focus()
        End If
    End Sub

    Private Sub ItemInputOnOff(ByVal OnOff As Boolean, ByVal ChopOn As Boolean, ByVal QtyOrdOn As Boolean, ByVal CutMat As Boolean)
        ' The flag is cleared first and set again at the end only if some input group was enabled.
        vp_InputHasChg2 = False
        vp_CutMatsOn = CutMat
        DetailC_descripTextBox.Enabled = OnOff
        DetailC_typesaleComboBox.Enabled = OnOff
        DetailC_discountonCheckBox.Enabled = OnOff
        m_CutLeft1.Enabled = CutMat
        m_CutLeft2.Enabled = CutMat
        m_CutLeft3.Enabled = CutMat
        m_CutTop1.Enabled = CutMat
        m_CutTop2.Enabled = CutMat
        m_CutTop3.Enabled = CutMat
        m_CutRight1.Enabled = CutMat
        m_CutRight2.Enabled = CutMat
        m_CutRight3.Enabled = CutMat
        m_CutBot1.Enabled = CutMat
        m_CutBot2.Enabled = CutMat
        m_CutBot3.Enabled = CutMat

        DetailC_left1TextBox.Enabled = ChopOn
        DetailC_left2TextBox.Enabled = ChopOn
        DetailC_left3TextBox.Enabled = ChopOn
        DetailC_right1TextBox.Enabled = ChopOn
        DetailC_right2TextBox.Enabled = ChopOn
        DetailC_right3TextBox.Enabled = ChopOn
        ' Outside cut follows ChopOn, then is turned off for Square sales, when no inches are
        ' remembered, when the sale type changed since the last apply, or when cut mats are also
        ' on.
        DetailC_outsidecutCheckBox.Enabled = ChopOn
        If Trim(DetailC_typesaleComboBox.Text) = "Square" Then
            DetailC_outsidecutCheckBox.Enabled = False
        End If
        ' above change in code 9/3/2012, was commented out before...
        If ChopOn = True And ValidationUtilities.f_IsStringEmpty(vp_LastUSuInches) Then
            DetailC_outsidecutCheckBox.Enabled = False
        End If
        If ChopOn = True And vp_LastTypeSale <> Trim(DetailC_typesaleComboBox.Text) Then
            DetailC_outsidecutCheckBox.Enabled = False
        End If
        If ChopOn And CutMat Then
            DetailC_outsidecutCheckBox.Enabled = False
        End If

        ' Cut mats reopen the left and right boxes even when ChopOn is False.
        If CutMat Then
            DetailC_left1TextBox.Enabled = CutMat
            DetailC_left2TextBox.Enabled = CutMat
            DetailC_left3TextBox.Enabled = CutMat
            DetailC_right1TextBox.Enabled = CutMat
            DetailC_right2TextBox.Enabled = CutMat
            DetailC_right3TextBox.Enabled = CutMat
        End If

        DetailC_qtyordTextBox.Enabled = QtyOrdOn
        DetailC_discTextBox.Enabled = QtyOrdOn

        DetailC_funitpriceTextBox.Enabled = QtyOrdOn

        ' GetChar is 1-based, so this is the 36th user option. "N" locks the price on every class
        ' except Misc.
        If GetChar(v_UsersOptions, 36) = "N" And Not Trim(DetailC_classTextBox.Text) = "Misc" Then
            DetailC_funitpriceTextBox.Enabled = False
        End If

        ' The price field is a tab stop only for Misc lines that are enabled, so tabbing skips it
        ' on normal lines.
        If DetailC_funitpriceTextBox.Enabled And Trim(DetailC_classTextBox.Text) = "Misc" Then
            DetailC_funitpriceTextBox.TabStop = True
        Else
            DetailC_funitpriceTextBox.TabStop = False
        End If

        DetailC_salestaxCheckBox.Enabled = QtyOrdOn

        DetailC_comt1TextBox.Enabled = QtyOrdOn
        DetailC_comt2TextBox.Enabled = QtyOrdOn
        DetailC_comt3TextBox.Enabled = QtyOrdOn
        CmdComt1Detail.Enabled = QtyOrdOn
        CmdComt2Detail.Enabled = QtyOrdOn
        CmdComt3Detail.Enabled = QtyOrdOn
        ' A new line defaults to sale index 5. Moulding uses index 0, and a Standard Unit with
        ' altid "5" uses index 6.
        If OnOff AndAlso vp_AddingNewItem Then
            DetailC_typesaleComboBox.SelectedIndex = 5
            If Trim(DetailC_classTextBox.Text) = "Moulding" Then
                DetailC_typesaleComboBox.SelectedIndex = 0   ' Since they are not going to desire the unit (at least yet 11/09/09)
            End If
            If Trim(DetailC_classTextBox.Text) = "Standard Unit" AndAlso DetailC_altidTextBox.Text = "5" Then
                DetailC_typesaleComboBox.SelectedIndex = 6
            End If
        End If
        ' Each later Focus call overrides the earlier ones, so the order of priority is quantity,
        ' then chop, then cut mats, then description.
        If OnOff Then
            DetailC_descripTextBox.Focus()
        End If
        If CutMat Then
            m_CutLeft1.Focus()
        End If
        If ChopOn Then
            DetailC_left1TextBox.Focus()
        End If
        If QtyOrdOn Then
            DetailC_qtyordTextBox.Focus()
        End If
        If OnOff Or ChopOn Or QtyOrdOn Or CutMat Then
            vp_InputHasChg2 = True
        End If

    End Sub

    Private Sub f_SetNewKeyIDnow()
        ' Builds the next key from vp_KeyIDCount without changing the counter. A count of 6 gives
        ' "00007" and then "0007". A count of 12344 gives "000012345" and then "2345", so only the
        ' last four digits are kept.
        Dim v_KeyID As String = CStr(vp_KeyIDCount + 1)
        v_KeyID = "0000" & Trim(v_KeyID)
        Dim v_Leng As Int16 = Len(Trim(v_KeyID))
        ' The key is the header invoice number with four digits appended.
        DetailC_keyidTextBox.Text = C_invnoTextBox.Text & Mid(v_KeyID, v_Leng - 3, 4)
    End Sub

    Private Sub f_SetNewItemKeyID(ByVal v_SetID As String)
        If v_SetID = "SetCode" Then      ' This does the checking for a unique ID
            Dim kk As Boolean = False
            ' kk is reset to True for each slot and set False on a match. The loop repeats with
            ' the next count until a key matches none of slots 100 to 499.
            Do
                f_SetNewKeyIDnow()
                For l_Cnt As Integer = 100 To 499
                    kk = True
                    If vp_DeletedCodes(l_Cnt) = DetailC_keyidTextBox.Text Then
                        vp_KeyIDCount += 1
                        kk = False
                        Exit For
                    End If
                Next l_Cnt
            Loop Until kk

        ElseIf v_SetID = "Empty" Then     ' This initializes the array to blank
            ' Clears the key list. Only slots 100 to 499 are used by every branch.
            For l_Cnt As Integer = 100 To 499
                vp_DeletedCodes(l_Cnt) = ""
            Next l_Cnt

        ElseIf v_SetID = "AddCode" Then    ' This puts the used Item number into the array
            ' Stores the key in the first empty slot. If all 400 slots are filled, the key is not
            ' recorded.
            For l_Cnt As Integer = 100 To 499
                If ValidationUtilities.f_IsStringEmpty(vp_DeletedCodes(l_Cnt)) Then
                    vp_DeletedCodes(l_Cnt) = DetailC_keyidTextBox.Text
                    Exit For
                End If
            Next l_Cnt
        End If

    End Sub


    Private Sub f_SetUpDefaultLineItem()
        ' The new line copies the order header's invoice, warehouse, customer and ship-to so it
        ' belongs to the current order.
        DetailC_invnoTextBox.Text = C_invnoTextBox.Text
        DetailC_warehouseTextBox.Text = C_warehouseTextBox.Text
        DetailC_custnoTextBox.Text = C_custnoTextBox.Text
        DetailC_shipnoTextBox.Text = C_shipnoTextBox.Text
        DetailC_itemnoTextBox.Text = ""
        DetailC_descripTextBox.Text = ""

        DetailC_qtyordTextBox.Text = "0.00"
        DetailC_qtyshipTextBox.Text = "0.00"
        DetailC_qtybackTextBox.Text = "0.00"
        DetailC_chopsizeTextBox.Text = ""
        DetailC_alocTextBox.Text = "0.00"
        DetailC_aloc2TextBox.Text = "0.00"
        DetailC_aloc3TextBox.Text = "0.00"
        DetailC_locationTextBox.Text = ""
        DetailC_usageTextBox.Text = "0.00"
        DetailC_shipCheckBox.CheckState = CheckState.Unchecked
        DetailC_footageTextBox.Text = "0.00"
        DetailC_footage2TextBox.Text = "0.00"
        DetailC_discamtTextBox.Text = "0.00"
        DetailC_discTextBox.Text = "0.00000"
        DetailC_uomTextBox.Text = ""
        DetailC_classTextBox.Text = ""
        DetailC_typeTextBox.Text = ""
        DetailC_typesaleComboBox.SelectedIndex = 0

        DetailC_typeorderTextBox.Text = C_typeorderTextBox.Text
        DetailC_statcodeTextBox.Text = C_statcodeTextBox.Text
        DetailC_left1TextBox.Text = "0"
        DetailC_left2TextBox.Text = "0"
        DetailC_left3TextBox.Text = "0"
        DetailC_right1TextBox.Text = "0"
        DetailC_right2TextBox.Text = "0"
        DetailC_right3TextBox.Text = "0"
        DetailC_runitpriceTextBox.Text = "0.00"
        DetailC_funitpriceTextBox.Text = "0.00"
        DetailC_totpriceTextBox.Text = "0.00"
        DetailC_subtotalTextBox.Text = "0.00"
        DetailC_sltaxTextBox.Text = "0.00"
        DetailC_totsaleTextBox.Text = "0.00"
        DetailC_salestaxCheckBox.CheckState = CheckState.Unchecked
        DetailC_sttaxTextBox.Text = "0.00"
        DetailC_cttaxTextBox.Text = "0.00"
        DetailC_cytaxTextBox.Text = "0.00"
        DetailC_taxableTextBox.Text = "0.00"
        DetailC_wholesaleTextBox.Text = "0.00"
        ' Both dates start from the header's required date.
        DetailC_dterequireTextBox.Text = C_dterequireDateTimePicker.Value
        DetailC_dteshipTextBox.Text = C_dterequireDateTimePicker.Value

        DetailC_discdepTextBox.Text = "Item"
        DetailC_comt1TextBox.Text = ""
        DetailC_comt2TextBox.Text = ""
        DetailC_comt3TextBox.Text = ""
        ' Ship-from defaults to the header warehouse. It is then replaced by the first of the 50
        ' warehouse codes whose first three characters equal that warehouse.
        DetailC_shipfromTextBox.Text = C_warehouseTextBox.Text
        Dim l_y As Int16 = 0
        For l_y = 0 To 49 ' WAREHOUSE
            If Mid(v_cWarehouseCodes(l_y), 1, 3) = C_warehouseTextBox.Text Then
                DetailC_shipfromTextBox.Text = v_cWarehouseCodes(l_y)
                Exit For
            End If
        Next l_y

        DetailC_costTextBox.Text = "0.00"
        DetailC_discountonCheckBox.CheckState = CheckState.Checked
        DetailC_discid1TextBox.Text = "N"
        DetailC_discid2TextBox.Text = "N"
        DetailC_discid3TextBox.Text = "N"
        DetailC_discid4TextBox.Text = "N"
        DetailC_discid5CheckBox.CheckState = CheckState.Unchecked
        DetailC_discid6TextBox.Text = "Y"
        DetailC_aprice1TextBox.Text = "0.00"
        DetailC_aprice2TextBox.Text = "0.00"
        DetailC_aprice3TextBox.Text = "0.00"
        DetailC_aprice4TextBox.Text = "0.00"
        DetailC_aprice5TextBox.Text = "0.00"
        DetailC_aqty1TextBox.Text = "0"
        DetailC_aqty2TextBox.Text = "0"
        DetailC_aqty3TextBox.Text = "0"
        DetailC_aqty4TextBox.Text = "0"
        DetailC_aqty5TextBox.Text = "0"

        DetailC_altqtyTextBox.Text = "1"
        ' An altid of "0" makes a double-click on the line select unit 1.
        DetailC_altidTextBox.Text = "0"
        DetailC_outsidecutCheckBox.CheckState = CheckState.Unchecked
        DetailC_sortlockCheckBox.CheckState = CheckState.Unchecked
        DetailC_sortkeyTextBox.Text = ""
        ' "NOKEY" is the item key for a line that has no item key yet.
        DetailC_itemkeyTextBox.Text = "NOKEY"
        DetailC_doneCheckBox.CheckState = CheckState.Unchecked
        DetailC_addonTextBox.Text = C_addonTextBox.Text
        DetailC_invtkeyidTextBox.Text = ""
        DetailC_done2CheckBox.CheckState = CheckState.Unchecked
        DetailC_spare1TextBox.Text = "None"
        DetailC_spare2CheckBox.CheckState = CheckState.Unchecked
        DetailC_spare3TextBox.Text = "0.00"
        DetailC_spare4TextBox.Text = "0"
    End Sub


#End Region

End Class
