Imports System.Data.SqlClient
Imports System.Drawing.Printing
Imports CustomReports
Imports CustomReports.CustomReportsFormulas
Partial Public Class OrderEntry
    Inherits System.Windows.Forms.Form

    Private Sub DetailsDataGridView_RowHeaderMouseDoubleClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellMouseEventArgs) Handles DetailsDataGridView.RowHeaderMouseDoubleClick
        ' Any filter left on the inventory list is replaced, so the Find below searches the list
        ' under this fixed condition and not under whatever the user last typed.
        Dim Filter As String = ""
        Filter = "(c_itemno NOT LIKE 'XXZXZXZX' AND c_warehouse NOT LIKE 'XYZ')"
        Me.InventoryBindingSource.Filter = Filter

        ' Find returns the index of the inventory row whose c_keyid matches this line's stored
        ' inventory key, or -1 when no row matches.
        Dim position As Integer = Me.InventoryBindingSource.Find("c_keyid", DetailC_invtkeyidTextBox.Text)
        Me.InventoryBindingSource.Position = position

        SetUpDetailVars(False)

        ' The unit buttons act as a radio group driven by c_altid: "1" through "4" select buttons
        ' 2 through 5, and any other value keeps button 1. For example, altid "3" leaves only
        ' CmdItemUnit4 checked.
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

        f_SetLostSalesAryUpd("AddCode", "1")

        ' Edit mode: only Cancel is enabled, and passing False for Delete also disables the
        ' details grid, so the user cannot move to another line mid-edit. Description and sale
        ' type are the only inputs opened here.
        ItemCmdsOnOff(False, False, True, False)
        ItemInputOnOff(True, False, False, False)
        vp_AddingNewItem = False
        SetItemsOnOff(False)
        SetTabsOnOff(False, True, False, False, False, True, False)
    End Sub
    ''' <summary>
    ''' Turns the inventory picker and its search controls on or off together; focus moves to the
    ''' type filter only when they are being enabled.
    ''' </summary>
    Private Sub SetItemsOnOff(ByRef OnOff As Boolean)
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
        ' All detail inputs stay disabled at this point, and the details grid is locked because
        ' Delete is passed False.
        ItemCmdsOnOff(False, False, True, False)
        ItemInputOnOff(False, False, False, False)
        vp_AddingNewItem = True
        CmdItemUnit1.CheckState = CheckState.Checked
        CmdItemUnit2.CheckState = CheckState.Unchecked
        CmdItemUnit3.CheckState = CheckState.Unchecked
        CmdItemUnit4.CheckState = CheckState.Unchecked
        CmdItemUnit5.CheckState = CheckState.Unchecked
        ' AddNew must come before the key and defaults, because the Detail text boxes are bound to
        ' the current row and would otherwise overwrite the line that was selected before.
        Me.DetailsBindingSource.AddNew()
        f_SetNewItemKeyID("SetCode")
        f_SetUpDefaultLineItem()
        SetItemsOnOff(True)
        SetFilterItem()
        SetTabsOnOff(False, True, False, False, False, True, False)
        TabControl1.SelectedTab = Items
    End Sub
    Private Sub ItemCancelCmd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ItemCancelCmd.Click
        ' CancelEdit discards the pending changes on the current row, including a row just created
        ' by AddNew. A new key is never recorded on cancel, so the next Add offers the same key
        ' again.
        vp_InputHasChg2 = False
        Me.DetailsBindingSource.CancelEdit()
        vp_AddingNewItem = False
        ItemCmdsOnOff(True, False, False, True)
        ItemInputOnOff(False, False, False, False)
        SetTabsOnOff(True, True, False, True, False, False, True)
    End Sub
    Private Sub ItemApplyCmd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ItemApplyCmd.Click
        vp_InputHasChg2 = False
        ' The key is saved before EndEdit because committing can move the row within the binding
        ' source, and the key is used afterwards to find it again.
        Dim v_TmpKeyID As String = ""
        v_TmpKeyID = DetailC_keyidTextBox.Text

        Dim v_AlocDecimal As Decimal = 0.0
        Dim v_AlocA2Decimal As Decimal = 0.0
        Dim v_Aloc3Decimal As Decimal = 0.0

        ' TryParse leaves 0 when the text is not a number. For example, aloc "5.00" and aloc2
        ' "2.00" give aloc3 "3.00", and N2 adds group separators to larger values.
        Decimal.TryParse(DetailC_alocTextBox.Text, v_AlocDecimal)
        Decimal.TryParse(DetailC_aloc2TextBox.Text, v_AlocA2Decimal)
        v_Aloc3Decimal = v_AlocDecimal - v_AlocA2Decimal
        DetailC_aloc3TextBox.Text = v_Aloc3Decimal.ToString("N2")
        DetailC_qtybackTextBox.Text = "0.00"
        DetailC_qtyshipTextBox.Text = "0.00"


        ' "Y" clears any delete marker; ItemDeleteCmd sets it to "D".
        DetailC_discid6TextBox.Text = "Y"
        DetailC_discid5CheckBox.CheckState = CheckState.Unchecked

        ' The last applied sale type is kept so ItemInputOnOff can lock the outside-cut box when
        ' the sale type later changes.
        vp_LastTypeSale = Trim(DetailC_typesaleComboBox.Text)


        ' Sort keys are recomputed only while the sort lock is unchecked (state 0); a locked line
        ' keeps its existing key.
        If DetailC_sortlockCheckBox.CheckState = 0 Then
            If v_cWareHouseOpt(5) And Mid(DetailC_chopsizeTextBox.Text, 1, 17) <> "** OutSide Cut **" Then

                ' When the warehouse option is on and the line is not an outside cut, lines sort
                ' by stock location. The two overrides below replace that with characters 9 to 12
                ' of the line key, which is the four-digit line suffix when the invoice number is
                ' eight characters long.
                DetailC_sortkeyTextBox.Text = DetailC_locationTextBox.Text

                If v_ClientLicenseID = "001328" Then
                    DetailC_sortkeyTextBox.Text = Mid(DetailC_keyidTextBox.Text, 9, 4)
                End If

                If Mid(v_UserDefaults, 17, 1) = "Y" Then
                    DetailC_sortkeyTextBox.Text = Mid(DetailC_keyidTextBox.Text, 9, 4)
                End If
            Else
                ' Otherwise the key is type plus sale type. Kit, BOM and custom-frame lines get a
                ' "ZZ" and item-number prefix, so they sort after ordinary lines and stay grouped
                ' by item. For example, type "Custom Frame", item "CF100" and sale "Join" give
                ' "ZZCF100Custom FrameJoin".
                DetailC_sortkeyTextBox.Text = Trim(DetailC_typeTextBox.Text) & Trim(DetailC_typesaleComboBox.Text)
                If Trim(DetailC_typeTextBox.Text) = "Custom Kit" Or Trim(DetailC_typeTextBox.Text) = "Finish-BOM" Or Trim(DetailC_typeTextBox.Text) = "Custom Frame" Then
                    DetailC_sortkeyTextBox.Text = "ZZ" & Trim(DetailC_itemnoTextBox.Text) & Trim(DetailC_typeTextBox.Text) & Trim(DetailC_typesaleComboBox.Text)
                End If

            End If
        End If

        Me.DetailsBindingSource.EndEdit()

        ' Find returns -1 when the key is no longer present.
        Dim FoundKeyID As Integer = DetailsBindingSource.Find("c_keyid", v_TmpKeyID)
        Me.DetailsBindingSource.Position = FoundKeyID

        If vp_AddingNewItem = True Then
            ' A new line's key is recorded only after the commit, so f_SetNewItemKeyID("SetCode")
            ' will skip it on the next Add.
            f_SetNewItemKeyID("AddCode")
        End If


        f_SetLostSalesAryUpd("AddCode", "2")

        vp_LastUSuInches = ""
        vp_LastMTuInches = ""
        ' Inch values carry over only for Chop or Join lines. Leaving vp_LastUSuInches empty makes
        ' ItemInputOnOff keep the outside-cut box disabled.
        If Trim(DetailC_typesaleComboBox.Text) = "Chop" Or Trim(DetailC_typesaleComboBox.Text) = "Join" Then
            vp_LastUSuInches = vp_LastUSuInches2
            vp_LastMTuInches = vp_LastMTuInches2
        End If


        vp_HasDetailsChg = True
        vp_AddingNewItem = False
        ItemCmdsOnOff(True, False, False, True)
        ItemInputOnOff(False, False, False, False)
        SetTabsOnOff(True, True, False, True, False, False, True)
        vp_IsApplyOn = True
        vp_UpdTotals = True
    End Sub
    Private Sub ItemDeleteCmd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ItemDeleteCmd.Click
        Dim v_DeleteItem As Boolean = True
        v_Msg = "This will Remove this line item from order... Are you sure? Delete this line item"
        v_MsgIcon = 2
        p_GetYesNo()
        ' Any answer other than "No" goes ahead with the delete.
        If v_ans = "No" Then v_DeleteItem = False

        If v_DeleteItem Then
            Try

                ' The row is not removed from the binding source. Its key is recorded so it is
                ' never handed out again, and the line is marked "D" in both discid6 and statcode.
                f_SetNewItemKeyID("AddCode")
                f_SetLostSalesAryUpd("AddCode", "1")
                ' Kit-type lines also pass their invoice and item numbers to f_SetUpKits, which is
                ' called with the same "AddCode" argument.
                If Trim(DetailC_typeTextBox.Text) = "Custom Kit" Or Trim(DetailC_typeTextBox.Text) = "Finish-BOM" Or Trim(DetailC_typeTextBox.Text) = "Custom Frame" Then
                    f_SetUpKits("AddCode", DetailC_invnoTextBox.Text, DetailC_itemnoTextBox.Text)
                End If



                DetailC_discid6TextBox.Text = "D"
                f_SetLostSalesAryUpd("AddCode", "2")

                DetailC_statcodeTextBox.Text = "D"
                Me.DetailsBindingSource.EndEdit()
                ItemCmdsOnOff(True, False, False, True)

                vp_IsApplyOn = True
                vp_UpdTotals = True
                vp_HasDetailsChg = True

            Catch ex As Exception
                ' If any step throws, the change flags below are not set, and focus still returns
                ' to the grid.
                MsgBox(ex.Message, MsgBoxStyle.Critical)
            End Try
        End If

        DetailsDataGridView.Focus()
    End Sub
    ''' <summary>
    ''' The details grid follows the Delete flag, so it is usable only when deleting is allowed.
    ''' Delete is forced off when the grid has no rows, whatever the caller passed.
    ''' </summary>
    Private Sub ItemCmdsOnOff(ByVal OnOffAdd As Boolean, ByVal OnOffApply As Boolean, ByVal OnOffCancel As Boolean, ByVal OnOffDelete As Boolean)
        ItemAddCmd.Enabled = OnOffAdd
        ItemApplyCmd.Enabled = OnOffApply
        ItemCancelCmd.Enabled = OnOffCancel
        ItemDeleteCmd.Enabled = OnOffDelete
        DetailsDataGridView.Enabled = OnOffDelete
        If DetailsDataGridView.RowCount = 0 Then
            ItemDeleteCmd.Enabled = False
        End If
        If OnOffAdd = True Then
            ItemAddCmd.Focus()
        End If
    End Sub
    Private Sub ItemInputOnOff(ByVal OnOff As Boolean, ByVal ChopOn As Boolean, ByVal QtyOrdOn As Boolean, ByVal CutMat As Boolean)
        ' The change flag is cleared first, so the sale-type defaults set further down do not
        ' count as user edits. It is raised at the end only when some input is enabled.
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

        ' The outside-cut box follows chop entry, but it is locked for Square sales, when no inch
        ' value was carried over from the last Chop or Join apply, when the sale type differs from
        ' the last applied one, and when mat cutting is also on.
        DetailC_outsidecutCheckBox.Enabled = ChopOn
        If Trim(DetailC_typesaleComboBox.Text) = "Square" Then
            DetailC_outsidecutCheckBox.Enabled = False
        End If
        If ChopOn And ValidationUtilities.f_IsStringEmpty(vp_LastUSuInches) Then
            DetailC_outsidecutCheckBox.Enabled = False
        End If
        If ChopOn And vp_LastTypeSale <> Trim(DetailC_typesaleComboBox.Text) Then    ' dont let the outside cut change if type sale change
            DetailC_outsidecutCheckBox.Enabled = False
        End If
        If ChopOn And CutMat Then
            DetailC_outsidecutCheckBox.Enabled = False
        End If

        ' Mat cutting also opens the left and right size boxes, even when ChopOn is False.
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

        ' Character 36 of the user options set to "N" blocks editing the final unit price on every
        ' line except Misc. The field is a tab stop only for an enabled Misc line.
        If GetChar(v_UsersOptions, 36) = "N" And Trim(DetailC_classTextBox.Text) <> "Misc" Then
            DetailC_funitpriceTextBox.Enabled = False
        End If
        If DetailC_funitpriceTextBox.Enabled = True And Trim(DetailC_classTextBox.Text) = "Misc" Then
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
        ' The back-to-top link is disabled whenever inputs are switched, whatever the arguments.
        m_BackToTopLink.Enabled = False
        ' When a new line is added, the sale type defaults to index 5. Moulding defaults to index
        ' 0, or to index 1 when character 14 of the user defaults is "N". A Standard Unit with
        ' altid "5" gets index 6. This overrides the index 0 set by f_SetUpDefaultLineItem.
        If OnOff AndAlso vp_AddingNewItem = True Then ' default to sell
            DetailC_typesaleComboBox.SelectedIndex = 5
            If Trim(DetailC_classTextBox.Text) = "Moulding" Then
                DetailC_typesaleComboBox.SelectedIndex = 0
                If Mid(v_UserDefaults, 14, 1) = "N" Then       ' not have chop option
                    DetailC_typesaleComboBox.SelectedIndex = 1
                End If
            End If


            If Trim(DetailC_classTextBox.Text) = "Standard Unit" AndAlso DetailC_altidTextBox.Text = "5" Then
                DetailC_typesaleComboBox.SelectedIndex = 6
            End If


        End If
        ' The focus calls run in sequence, so the last enabled group keeps focus: quantity, then
        ' chop, then mat cut, then description.
        If OnOff = True Then
            DetailC_descripTextBox.Focus()
        End If
        If CutMat = True Then
            m_CutLeft1.Focus()
        End If
        If ChopOn = True Then
            DetailC_left1TextBox.Focus()
        End If
        If QtyOrdOn = True Then
            DetailC_qtyordTextBox.Focus()
        End If

        If OnOff = True Or ChopOn = True Or QtyOrdOn = True Or CutMat = True Then
            vp_InputHasChg2 = True
        End If
    End Sub
    ''' <summary>
    ''' Builds the line key as the invoice number plus the next counter value, zero-padded and cut
    ''' to its last four digits. For example, vp_KeyIDCount 6 gives "00007" and the suffix "0007". A
    ''' count of 12345 gives "000012346" and the suffix "2346". The counter is not advanced here.
    ''' </summary>
    Private Sub f_SetNewKeyIDnow()
        Dim v_newKey As String = vp_KeyIDCount + 1
        v_newKey = "0000" & Trim(v_newKey)
        Dim v_LenStr As Int16 = Len(Trim(v_newKey))
        DetailC_keyidTextBox.Text = C_invnoTextBox.Text & Mid(v_newKey, v_LenStr - 3, 4)
    End Sub
    ''' <summary>
    ''' vp_DeletedCodes slots 100 to 499 hold keys that must not be handed out: applied new keys and
    ''' deleted keys. "SetCode" searches for a free key, "Empty" clears the list, and "AddCode"
    ''' records the current key.
    ''' </summary>
    Private Sub f_SetNewItemKeyID(ByVal v_SetID As String)
        If v_SetID = "SetCode" Then
            Dim KeySet As Boolean = False
            Dim v_Count As Integer = 0
            ' Each pass tries count+1 against every slot. On a match the counter advances and the
            ' loop retries. The loop ends only when a full scan finds no match, which leaves
            ' KeySet True from the last iteration.
            Do
                f_SetNewKeyIDnow()

                For v_Count = 100 To 499
                    KeySet = True ' set connot find 
                    If vp_DeletedCodes(v_Count) = DetailC_keyidTextBox.Text Then
                        vp_KeyIDCount = vp_KeyIDCount + 1
                        KeySet = False
                        Exit For
                    End If
                Next v_Count
            Loop While Not KeySet

            Return
        End If

        If v_SetID = "Empty" Then   ' start of day
            Dim v_Count3 As Integer
            For v_Count3 = 100 To 499
                vp_DeletedCodes(v_Count3) = ""
            Next v_Count3
            Return
        End If

        ' The key goes into the first empty slot. When all 400 slots are full, the key is not
        ' recorded and can be offered again.
        If v_SetID = "AddCode" Then
            Dim v_Count3 As Integer
            For v_Count3 = 100 To 499
                If ValidationUtilities.f_IsStringEmpty(vp_DeletedCodes(v_Count3)) Then
                    vp_DeletedCodes(v_Count3) = DetailC_keyidTextBox.Text
                    Return
                End If
            Next v_Count3
        End If
    End Sub
    ''' <summary>
    ''' Fills a freshly added row. It copies the order header's invoice, warehouse, customer,
    ''' ship-to, order type, status, add-on and required date, and sets every amount and quantity to
    ''' zero except an ordered quantity of 1.
    ''' </summary>
    Private Sub f_SetUpDefaultLineItem()

        DetailC_invnoTextBox.Text = C_invnoTextBox.Text
        DetailC_warehouseTextBox.Text = C_warehouseTextBox.Text
        DetailC_custnoTextBox.Text = C_custnoTextBox.Text
        DetailC_shipnoTextBox.Text = C_shipnoTextBox.Text
        DetailC_itemnoTextBox.Text = ""
        DetailC_descripTextBox.Text = ""
        DetailC_qtyordTextBox.Text = "1.00"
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
        ' Index 0 is provisional; ItemInputOnOff picks the real default when inputs open for a new
        ' line.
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
        ' The picker's date value is converted to text for both the required and ship dates.
        DetailC_dterequireTextBox.Text = C_dterequireDateTimePicker.Value
        DetailC_dteshipTextBox.Text = C_dterequireDateTimePicker.Value
        DetailC_discdepTextBox.Text = "Item"
        DetailC_comt1TextBox.Text = ""
        DetailC_comt2TextBox.Text = ""
        DetailC_comt3TextBox.Text = ""
        DetailC_shipfromTextBox.Text = v_CompNo
        DetailC_costTextBox.Text = "0.00"
        DetailC_discountonCheckBox.CheckState = CheckState.Checked
        DetailC_discid1TextBox.Text = "N"
        DetailC_discid2TextBox.Text = "N"
        DetailC_discid3TextBox.Text = "N"
        DetailC_discid4TextBox.Text = "N"
        DetailC_discid5CheckBox.CheckState = CheckState.Unchecked
        DetailC_discid6TextBox.Text = "Y"    ' set not to delete line item yet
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
        DetailC_altidTextBox.Text = "0"
        DetailC_outsidecutCheckBox.CheckState = CheckState.Unchecked
        DetailC_sortlockCheckBox.CheckState = CheckState.Unchecked
        DetailC_sortkeyTextBox.Text = ""
        ' "NOKEY" is the item-key value for a line with no item key assigned yet.
        DetailC_itemkeyTextBox.Text = "NOKEY"
        DetailC_doneCheckBox.CheckState = CheckState.Unchecked
        DetailC_addonTextBox.Text = C_addonTextBox.Text
        ' An empty inventory key means Find in the row-header double-click handler locates no
        ' inventory row for this line.
        DetailC_invtkeyidTextBox.Text = ""
        DetailC_done2CheckBox.CheckState = CheckState.Unchecked
        DetailC_spare1TextBox.Text = "None"
        DetailC_spare2CheckBox.CheckState = CheckState.Unchecked
        DetailC_spare3TextBox.Text = "0.00"
        DetailC_spare4TextBox.Text = "0"

    End Sub
End Class
