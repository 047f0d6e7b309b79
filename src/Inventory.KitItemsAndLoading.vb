Imports System.data.SqlClient
Imports System.Drawing.Color
Imports System.Windows.Forms.DataGridViewCellStyle
Imports AccessControl
Imports Microsoft.VisualBasic.PowerPacks.Printing.Compatibility.VB6

Partial Public Class Inventory
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Toggling the outside cut first resets vp_InputHasChg2 and all six left/right dimension boxes
    ''' to "0" in both directions, so measurements from the previous mode never carry over. When
    ''' checked, it stages values in shared slots, runs the modal OrderUpdates dialog in
    ''' "OutSideCut" mode and reads its results back. When unchecked, it clears the cut marker and
    ''' footage.
    ''' </summary>
    Private Sub DetailC_outsidecutCheckBox_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles DetailC_outsidecutCheckBox.Click
        vp_InputHasChg2 = False
        DetailC_left1TextBox.Text = "0"
        DetailC_left2TextBox.Text = "0"
        DetailC_left3TextBox.Text = "0"
        DetailC_right1TextBox.Text = "0"
        DetailC_right2TextBox.Text = "0"
        DetailC_right3TextBox.Text = "0"
        If DetailC_outsidecutCheckBox.CheckState = CheckState.Checked Then
            DetailC_chopsizeTextBox.Text = "** OutSide Cut **"
            ' Slots 22 and 23 carry the last US and metric inch values, and slots 26 to 28 carry
            ' frame type, width and sale type. They are filled before the dialog opens because the
            ' same p_PassValuesC/f_ReturnValuesC slot mechanism is how the dialog and this form
            ' exchange data.
            p_PassValuesC(22, vp_LastUSuInches) : p_PassValuesC(23, vp_LastMTuInches) : p_PassValuesC(26, ItemC_frmtypeTextBox.Text) : p_PassValuesC(27, ItemC_iwidthTextBox.Text) : p_PassValuesC(28, DetailC_typesaleComboBox.Text)
            ' ShowDialog blocks, so the f_ReturnValuesC reads below only run after the dialog has
            ' closed. The Using block disposes the dialog on each click.
            Using ChgV3 As New OrderUpdates : ChgV3.ReceiveVars("OutSideCut", C_dteaddedTextBox.Text, NoAry) : ChgV3.TopLevel = True : ChgV3.ShowDialog()
            End Using
            ' Footage comes back in slot 20. The returned inch values go into the separate
            ' vp_LastUSuInches2 and vp_LastMTuInches2 fields, so the values that were passed in
            ' stay unchanged.
            DetailC_footageTextBox.Text = f_ReturnValuesC(20, 1)
            vp_LastUSuInches2 = f_ReturnValuesC(22, 1) : vp_LastMTuInches2 = f_ReturnValuesC(23, 1)
            ' The returned unit price from slot 21 replaces the running price only when the sale
            ' type is not "Square" and the frame type is not "000". For example, a "Square" sale
            ' keeps its current price and SetItemPrice is not called.
            If Not (Trim(DetailC_typesaleComboBox.Text) = "Square") And Not (Trim(ItemC_frmtypeTextBox.Text) = "000") Then
                DetailC_runitpriceTextBox.Text = f_ReturnValuesC(21, 1) : SetItemPrice()
            End If
            ItemInputOnOff(False, False, True)
        Else
            ' Unchecking blanks the "** OutSide Cut **" marker and zeroes the footage before input
            ' is switched back.
            DetailC_chopsizeTextBox.Text = "" : DetailC_footageTextBox.Text = "0.0"
            ItemInputOnOff(False, True, False)
        End If
    End Sub
    ''' <summary>
    ''' Builds a line key from the kit's item number plus a four-digit counter, vp_KeyIDCount2 + 1,
    ''' padded with zeros; only the last four digits are kept. For example, item "ABC" with counter
    ''' 6 gives "00007", length 5, Mid from 2 = "0007", so the key is "ABC0007". Counter 12344 gives
    ''' "000012345", Mid from 6 = "2345". The counter itself is not advanced here.
    ''' </summary>
    Private Sub f_SetNewKeyIDnow()   'uses itemno
        Dim xx_NewKeyID As String = CStr(vp_KeyIDCount2 + 1) : xx_NewKeyID = "0000" & Trim(xx_NewKeyID) : Dim xx_KeyLen As Int16 = Len(Trim(xx_NewKeyID))
        DetailC_keyidTextBox.Text = Trim(C_itemnoTextBox.Text) & Mid(xx_NewKeyID, xx_KeyLen - 3, 4)
    End Sub
    ''' <summary>
    ''' Keeps a list of freed line keys in vp_DeletedCodes slots 100 to 199, chosen by the mode
    ''' string "SetCode", "Empty" or "AddCode". Any other mode string does nothing.
    ''' </summary>
    Private Sub f_SetNewItemKeyID(ByVal v_SetID As String)
        If v_SetID = "SetCode" Then
            Dim v_ValidID As Boolean = False
            ' Regenerates the key until it matches none of the stored codes, and bumps the counter
            ' only on a collision. For example, counter 6 with "ABC0007" stored makes the counter
            ' 7, and "ABC0008" is then checked again. v_ValidID is reset to True for every slot,
            ' so it ends True only when the whole scan finds no match.
            Do
                Call f_SetNewKeyIDnow()
                For ii = 100 To 199
                    v_ValidID = True
                    If vp_DeletedCodes(ii) = DetailC_keyidTextBox.Text Then
                        vp_KeyIDCount2 = vp_KeyIDCount2 + 1 : v_ValidID = False : Exit For
                    End If
                Next ii
            Loop Until v_ValidID
        End If
        If v_SetID = "Empty" Then
            ' Clears all 100 freed-key slots so that no earlier key blocks a new one.
            For ii = 100 To 199 : vp_DeletedCodes(ii) = "" : Next ii
        End If
        If v_SetID = "AddCode" Then
            ' Records the current key in the first slot f_IsStringEmpty reports as empty. If all
            ' 100 slots are taken, the key is not recorded.
            For ii = 100 To 199
                If f_IsStringEmpty(vp_DeletedCodes(ii)) Then vp_DeletedCodes(ii) = DetailC_keyidTextBox.Text : Exit For
            Next ii
        End If
    End Sub
    ''' <summary>
    ''' Resets every detail field of a kit line to its blank or zero default. altqty becomes "1" and
    ''' altid becomes "0", which BomKitDataGridView_RowHeaderMouseDoubleClick maps back to
    ''' CmdItemUnit1. itemkey ties the line to the current parent item, and invtkeyid is cleared so
    ''' that no part is linked yet.
    ''' </summary>
    Private Sub f_SetUpDefaultLineItem()
        DetailC_itemnoTextBox.Text = "" : DetailC_descripTextBox.Text = "" : DetailC_qtyordTextBox.Text = "0.00" : DetailC_chopsizeTextBox.Text = "" : DetailC_footage2TextBox.Text = "0.00"
        DetailC_footageTextBox.Text = "0.00" : DetailC_discamtTextBox.Text = "0.00" : DetailC_discTextBox.Text = "0.00000" : DetailC_uomTextBox.Text = "" : DetailC_classTextBox.Text = "" : DetailC_typeTextBox.Text = ""
        DetailC_typesaleComboBox.SelectedIndex = (0)
        DetailC_left1TextBox.Text = "0" : DetailC_left2TextBox.Text = "0" : DetailC_left3TextBox.Text = "0" : DetailC_right1TextBox.Text = "0" : DetailC_right2TextBox.Text = "0" : DetailC_right3TextBox.Text = "0"
        DetailC_runitpriceTextBox.Text = "0.00" : DetailC_funitpriceTextBox.Text = "0.00" : DetailC_totpriceTextBox.Text = "0.00" : DetailC_subtotalTextBox.Text = "0.00" : DetailC_comt1TextBox.Text = "" : DetailC_comt2TextBox.Text = ""
        DetailC_comt3TextBox.Text = "" : DetailC_costTextBox.Text = "0.00" : DetailC_altqtyTextBox.Text = "1" : DetailC_altidTextBox.Text = "0"
        DetailC_outsidecutCheckBox.CheckState = System.Windows.Forms.CheckState.Unchecked : DetailC_sortlockCheckBox.CheckState = System.Windows.Forms.CheckState.Unchecked : DetailC_sortkeyTextBox.Text = ""
        DetailC_itemkeyTextBox.Text = C_itemnoTextBox.Text : DetailC_invtkeyidTextBox.Text = ""
    End Sub
    ''' <summary>
    ''' Ignored while vp_IsTabLoading is set. Entry into the sub-items tab is refused when
    ''' vp_UpdTabItems is set, or when vp_KitAddItem is not set. In those cases the selection is
    ''' forced back to KitSubKitTab and a message names the tab.
    ''' </summary>
    Private Sub KitTabAnyEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles KitSubItemsTab.Enter
        If Not vp_IsTabLoading Then
            Dim xx_TWhich As String = CType(sender, TabPage).Name
            Dim SwitchFocusOK As Boolean = True
            If vp_UpdTabItems Then
                SwitchFocusOK = False
            End If
            If SwitchFocusOK AndAlso xx_TWhich.StartsWith("KitSubItemsTab") AndAlso Not vp_KitAddItem Then
                SwitchFocusOK = False
            End If
            If Not SwitchFocusOK Then
                KitTabControl.SelectedTab = KitSubKitTab
                MsgBox(xx_TWhich & " KitTab Enter")
            End If
        End If
    End Sub
    ''' <summary>
    ''' Builds a BindingSource filter expression for the kit's part list from the search text and
    ''' the checked search column. It only runs while KitInvtDataGridView is enabled. CmdSetItem is
    ''' disabled while the filter is rebuilt.
    ''' </summary>
    Private Sub SetFilterItem()
        If KitInvtDataGridView.Enabled Then
            CmdSetItem.Enabled = False
            Try : m_KitFilterID.Text = Trim(m_KitFilterID.Text)
                ' Doubling single quotes keeps a quote in the search text literal inside the
                ' quoted filter value. The trailing % makes a prefix match, so "O'Ke" becomes LIKE
                ' 'O''Ke%'.
                Dim xx_FindString As String = m_KitFilterID.Text.Replace("'", "''") & "%"
                ' Both filter forms restrict rows to the warehouse given by the first three
                ' characters of v_CompNo.
                Dim xx_CompNo As String = Mid$(v_CompNo, 1, 3)
                Dim xx_YesString As String = ""
                ' xx_NoString is used when the search text is empty, so the list is still limited
                ' to the warehouse. If no radio is checked, both strings stay "" and that value is
                ' assigned to the filter.
                Dim xx_NoString As String = ""
                If m_KitItemNoRadio.Checked Then
                    xx_YesString = "(c_itemno LIKE '" & xx_FindString & "' AND c_warehouse LIKE '" & xx_CompNo & "')"
                    xx_NoString = "(c_itemno NOT LIKE 'XXZXZXZX' AND c_warehouse LIKE '" & xx_CompNo & "')"
                End If
                If m_KitvpnRadio.Checked Then
                    xx_YesString = "(c_vpartno LIKE '" & xx_FindString & "' AND c_warehouse LIKE '" & xx_CompNo & "')"
                    xx_NoString = "(c_vpartno NOT LIKE 'XXZXZXZX' AND c_warehouse LIKE '" & xx_CompNo & "')"
                End If
                If m_KitAuxRadio.Checked Then
                    xx_YesString = "(c_auxitemno LIKE '" & xx_FindString & "' AND c_warehouse LIKE '" & xx_CompNo & "')"
                    xx_NoString = "(c_auxitemno NOT LIKE 'XXZXZXZX' AND c_warehouse LIKE '" & xx_CompNo & "')"
                End If
                If m_KitDescripRadio.Checked Then
                    xx_YesString = "(c_descrip LIKE '" & xx_FindString & "' AND c_warehouse LIKE '" & xx_CompNo & "')"
                    xx_NoString = "(c_descrip NOT LIKE 'XXZXZXZX' AND c_warehouse LIKE '" & xx_CompNo & "')"
                End If
                If m_KitCatalogRadio.Checked Then
                    xx_YesString = "(c_catalog LIKE '" & xx_FindString & "' AND c_warehouse LIKE '" & xx_CompNo & "')"
                    xx_NoString = "(c_catalog NOT LIKE 'XXZXZXZX' AND c_warehouse LIKE '" & xx_CompNo & "')"
                End If
                ' Setting Filter can throw on an expression the data source rejects. The Catch
                ' shows the message instead of letting the handler fail.
                If m_KitFilterID.Text = "" Then InventoryBindingSourceKit.Filter = xx_NoString Else InventoryBindingSourceKit.Filter = xx_YesString
            Catch ex As Exception
                MessageBox.Show(ex.Message)
            End Try
            ' The Set button comes back only when an item number is showing, so it stays off after
            ' a rebuild that leaves the item number box empty.
            If Not f_IsStringEmpty(ItemC_itemnoTextBox.Text) Then CmdSetItem.Enabled = True
        End If
    End Sub
    ''' <summary>
    ''' Replaces each item field that f_IsEnull flags with DBNull.Value.ToString. With DoWhat True
    ''' it also copies the selected part into the kit detail line and derives altid from the checked
    ''' unit box.
    ''' </summary>
    Private Sub SetUpDetailVars(ByVal DoWhat As Boolean)
        If f_IsEnull(ItemC_descripTextBox.Text) Then ItemC_descripTextBox.Text = DBNull.Value.ToString
        If f_IsEnull(ItemC_vpartnoTextBox.Text) Then ItemC_vpartnoTextBox.Text = DBNull.Value.ToString
        If f_IsEnull(ItemC_auxitemnoTextBox.Text) Then ItemC_auxitemnoTextBox.Text = DBNull.Value.ToString
        If f_IsEnull(ItemC_vendnoTextBox.Text) Then ItemC_vendnoTextBox.Text = DBNull.Value.ToString
        If f_IsEnull(ItemC_catalogTextBox.Text) Then ItemC_catalogTextBox.Text = DBNull.Value.ToString
        If f_IsEnull(ItemC_altitemsTextBox.Text) Then ItemC_altitemsTextBox.Text = DBNull.Value.ToString
        If f_IsEnull(ItemC_mcwidthTextBox.Text) Then ItemC_mcwidthTextBox.Text = DBNull.Value.ToString
        If f_IsEnull(ItemC_mcheightTextBox.Text) Then ItemC_mcheightTextBox.Text = DBNull.Value.ToString
        If f_IsEnull(ItemC_mcrabbetTextBox.Text) Then ItemC_mcrabbetTextBox.Text = DBNull.Value.ToString
        If DoWhat Then
            DetailC_itemnoTextBox.Text = ItemC_itemnoTextBox.Text : DetailC_descripTextBox.Text = ItemC_descripTextBox.Text : DetailC_uomTextBox.Text = ItemC_uomTextBox.Text : DetailC_classTextBox.Text = ItemC_classTextBox.Text
            DetailC_typeTextBox.Text = ItemC_typeTextBox.Text : DetailC_costTextBox.Text = ItemC_costTextBox.Text : DetailC_itemkeyTextBox.Text = C_itemnoTextBox.Text : DetailC_invtkeyidTextBox.Text = ItemC_keyidTextBox.Text
            ' altid "0" means the standard unit. Only a "Standard Unit" class can map CmdItemUnit2
            ' to 5 to "1" to "4". Later checks override earlier ones, but AnyCmdItemUnit_Click
            ' leaves at most one box checked.
            DetailC_altidTextBox.Text = "0"
            If Trim(DetailC_classTextBox.Text) = "Standard Unit" Then
                If CmdItemUnit2.CheckState = CheckState.Checked Then DetailC_altidTextBox.Text = "1"
                If CmdItemUnit3.CheckState = CheckState.Checked Then DetailC_altidTextBox.Text = "2"
                If CmdItemUnit4.CheckState = CheckState.Checked Then DetailC_altidTextBox.Text = "3"
                If CmdItemUnit5.CheckState = CheckState.Checked Then DetailC_altidTextBox.Text = "4"
            End If
        End If
    End Sub
    Private Sub KitInvtDataGridView_RowHeaderMouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellMouseEventArgs) Handles KitInvtDataGridView.RowHeaderMouseDoubleClick
        ' A double-click only normalises the item fields; it does not copy them into the detail
        ' line.
        Call SetUpDetailVars(False)
    End Sub
    ''' <summary>
    ''' Makes the five unit check boxes act as one choice: all are cleared, then only the clicked
    ''' box is checked. For a "Standard Unit" item, units 2 to 5 stand only when the matching
    ''' alternate price 1 to 4 is greater than zero; otherwise unit 1 is checked. For example,
    ''' clicking unit 3 while altprice2 is "0.00" leaves unit 1 checked. Any other class always gets
    ''' unit 1.
    ''' </summary>
    Private Sub AnyCmdItemUnit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdItemUnit1.Click, CmdItemUnit2.Click, CmdItemUnit3.Click, CmdItemUnit4.Click, CmdItemUnit5.Click
        Dim xx_ClickWHich As String = CType(sender, CheckBox).Name
        CmdItemUnit1.CheckState = System.Windows.Forms.CheckState.Unchecked : CmdItemUnit2.CheckState = System.Windows.Forms.CheckState.Unchecked : CmdItemUnit3.CheckState = System.Windows.Forms.CheckState.Unchecked : CmdItemUnit4.CheckState = System.Windows.Forms.CheckState.Unchecked : CmdItemUnit5.CheckState = System.Windows.Forms.CheckState.Unchecked
        If Trim(ItemC_classTextBox.Text) = "Standard Unit" Then
            If xx_ClickWHich.StartsWith("CmdItemUnit1") Then CmdItemUnit1.CheckState = CheckState.Checked
            If xx_ClickWHich.StartsWith("CmdItemUnit2") Then
                CmdItemUnit2.CheckState = CheckState.Checked
                If Not f_IsGreaterThanZeroDec(ItemC_altprice1TextBox.Text) Then CmdItemUnit2.CheckState = CheckState.Unchecked : CmdItemUnit1.CheckState = CheckState.Checked
            End If
            If xx_ClickWHich.StartsWith("CmdItemUnit3") Then
                CmdItemUnit3.CheckState = CheckState.Checked
                If Not f_IsGreaterThanZeroDec(ItemC_altprice2TextBox.Text) Then CmdItemUnit3.CheckState = CheckState.Unchecked : CmdItemUnit1.CheckState = CheckState.Checked
            End If
            If xx_ClickWHich.StartsWith("CmdItemUnit4") Then
                CmdItemUnit4.CheckState = CheckState.Checked
                If Not f_IsGreaterThanZeroDec(ItemC_altprice3TextBox.Text) Then CmdItemUnit4.CheckState = CheckState.Unchecked : CmdItemUnit1.CheckState = CheckState.Checked
            End If
            If xx_ClickWHich.StartsWith("CmdItemUnit5") Then
                CmdItemUnit5.CheckState = CheckState.Checked
                If Not f_IsGreaterThanZeroDec(ItemC_altprice4TextBox.Text) Then CmdItemUnit5.CheckState = CheckState.Unchecked : CmdItemUnit1.CheckState = CheckState.Checked
            End If
        Else
            CmdItemUnit1.CheckState = CheckState.Checked
        End If
    End Sub
    ''' <summary>
    ''' Rejects parts whose number starts with "SHIPPING" or whose type starts with "Custom" or
    ''' "Finish". Otherwise it copies the part into the detail line, sets vp_KitEditKit, returns to
    ''' KitSubKitTab and switches on line input.
    ''' </summary>
    Private Sub CmdSetItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdSetItem.Click
        If ItemC_itemnoTextBox.Text.StartsWith("SHIPPING") Then
            v_Msg = "This type item is used for Shipping AddOns - Select another..." : v_MsgIcon = 3 : p_GetOkOnly()
        Else
            If ItemC_typeTextBox.Text.StartsWith("Custom") Or ItemC_typeTextBox.Text.StartsWith("Finish") Then
                v_Msg = "This type item cannot be included in this Assembly - Select another..." : v_MsgIcon = 3 : p_GetOkOnly()
            Else
                Call SetUpDetailVars(True) : vp_KitEditKit = True : KitTabControl.SelectedTab = KitSubKitTab : ItemInputOnOff(True, False, False)
            End If
        End If
    End Sub
    Private Sub BomKitDataGridView_RowHeaderMouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellMouseEventArgs) Handles BomKitDataGridView.RowHeaderMouseDoubleClick
        ' Clearing the search text first means the part list shows the whole warehouse, so Find
        ' below can reach the line's part.
        m_KitFilterID.Text = "" : Call SetFilterItem()
        Dim JoinField1 As String = DetailC_invtkeyidTextBox.Text
        ' Moves the part list to the inventory row whose c_keyid equals the line's stored
        ' invtkeyid, so that the item fields then describe that part.
        InventoryBindingSourceKit.Position = InventoryBindingSourceKit.Find("c_keyid", JoinField1)
        Call SetUpDetailVars(False)
        ' Rebuilds the unit boxes from the stored altid, reversing the mapping in SetUpDetailVars.
        ' "1" to "4" check units 2 to 5, and any other value leaves unit 1 checked.
        CmdItemUnit1.CheckState = System.Windows.Forms.CheckState.Checked : CmdItemUnit2.CheckState = System.Windows.Forms.CheckState.Unchecked : CmdItemUnit3.CheckState = System.Windows.Forms.CheckState.Unchecked : CmdItemUnit4.CheckState = System.Windows.Forms.CheckState.Unchecked : CmdItemUnit5.CheckState = System.Windows.Forms.CheckState.Unchecked
        If DetailC_altidTextBox.Text = "1" Then CmdItemUnit2.CheckState = System.Windows.Forms.CheckState.Checked : CmdItemUnit1.CheckState = System.Windows.Forms.CheckState.Unchecked
        If DetailC_altidTextBox.Text = "2" Then CmdItemUnit3.CheckState = System.Windows.Forms.CheckState.Checked : CmdItemUnit1.CheckState = System.Windows.Forms.CheckState.Unchecked
        If DetailC_altidTextBox.Text = "3" Then CmdItemUnit4.CheckState = System.Windows.Forms.CheckState.Checked : CmdItemUnit1.CheckState = System.Windows.Forms.CheckState.Unchecked
        If DetailC_altidTextBox.Text = "4" Then CmdItemUnit5.CheckState = System.Windows.Forms.CheckState.Checked : CmdItemUnit1.CheckState = System.Windows.Forms.CheckState.Unchecked
        Call ItemCmdsOnOff(False, False, True, False) : Call ItemInputOnOff(True, False, False) : vp_KitEditKit = True
        Dim ItemKeyEnter As Boolean = False : Call SetItemsOnOff(ItemKeyEnter)
    End Sub
    Private Sub m_KitFilterID_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles m_KitFilterID.TextChanged
        ' Every keystroke in the search box re-applies the filter.
        Call SetFilterItem()
    End Sub
    Private Sub AnyKitRadio_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles m_KitItemNoRadio.Click, m_KitDescripRadio.Click, m_KitvpnRadio.Click, m_KitAuxRadio.Click, m_KitCatalogRadio.Click
        ' Radio exclusivity is enforced by hand: the clicked button unchecks the other four, and
        ' the filter is rebuilt for the new column. Clicks are ignored while the part grid is
        ' disabled.
        If KitInvtDataGridView.Enabled Then
            Dim xx_RadioClick As String = CType(sender, RadioButton).Name
            If xx_RadioClick.StartsWith("m_KitItemNoRadio") Then m_KitDescripRadio.Checked = False : m_KitvpnRadio.Checked = False : m_KitAuxRadio.Checked = False : m_KitCatalogRadio.Checked = False
            If xx_RadioClick.StartsWith("m_KitDescripRadio") Then m_KitItemNoRadio.Checked = False : m_KitvpnRadio.Checked = False : m_KitAuxRadio.Checked = False : m_KitCatalogRadio.Checked = False
            If xx_RadioClick.StartsWith("m_KitvpnRadio") Then m_KitItemNoRadio.Checked = False : m_KitDescripRadio.Checked = False : m_KitAuxRadio.Checked = False : m_KitCatalogRadio.Checked = False
            If xx_RadioClick.StartsWith("m_KitAuxRadio") Then m_KitItemNoRadio.Checked = False : m_KitDescripRadio.Checked = False : m_KitvpnRadio.Checked = False : m_KitCatalogRadio.Checked = False
            If xx_RadioClick.StartsWith("m_KitCatalogRadio") Then m_KitItemNoRadio.Checked = False : m_KitDescripRadio.Checked = False : m_KitvpnRadio.Checked = False : m_KitAuxRadio.Checked = False
            Call SetFilterItem()
        End If
    End Sub
    ''' <summary>
    ''' Stages the item number and key ID in slots 19 and 20, then runs the "ReSet Aloc" dialog. Its
    ''' recomputed allocated and on-order counts come back in slots 21 and 22.
    ''' </summary>
    Private Sub CmdReset_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdReset.Click
        p_PassValuesC(19, C_itemnoTextBox.Text) : p_PassValuesC(20, C_keyidTextBox.Text)
        Using ChgV3 As New OrderUpdates : ChgV3.ReceiveVars("ReSet Aloc", C_dteaddedTextBox.Text, NoAry) : ChgV3.TopLevel = True : ChgV3.ShowDialog()
        End Using
        Dim xx_DoReset As Boolean = False
        If C_alocTextBox.Text <> f_ReturnValuesC(21, 1) Then C_alocTextBox.Text = f_ReturnValuesC(21, 1) : xx_DoReset = True
        If C_onorderTextBox.Text <> f_ReturnValuesC(22, 1) Then C_onorderTextBox.Text = f_ReturnValuesC(22, 1) : xx_DoReset = True
        ' Set_mVariables and p_SetApplyInvt run only if at least one count changed, so an
        ' unchanged reset writes nothing.
        If xx_DoReset Then Call Set_mVariables() : Call p_SetApplyInvt()
    End Sub
    Private Sub CmdWIPButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdWIPButton.Click
        ' Opens the work-in-progress inquiry for this item and key with the mode "I", modally, and
        ' disposes it afterwards.
        Using ChgV3 As New InqHostWIP : ChgV3.ReceiveVars("I", C_itemnoTextBox.Text, C_keyidTextBox.Text) : ChgV3.TopLevel = True : ChgV3.ShowDialog()
        End Using
    End Sub
    Private Sub CmdpoRecButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdpoRecButton.Click
        ' The location actually passed is the first three characters of v_CompNo, the same
        ' warehouse code the kit filter uses.
        Dim v_Location As String = C_warehouseTextBox.Text : v_Location = Mid$(v_CompNo, 1, 3)
        Using ChgV3 As New PoItemHsty : ChgV3.ReceiveVars(C_itemnoTextBox.Text, v_Location) : ChgV3.TopLevel = True : ChgV3.ShowDialog()
        End Using
    End Sub
    Private Sub m_KitFilterID_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles m_KitFilterID.Validated
        ' After leaving the search box with at least one matching row, the item fields are
        ' normalised and focus moves to the Set button if it is enabled.
        If InventoryBindingSourceKit.Count >= 1 Then Call SetUpDetailVars(False)
        If CmdSetItem.Enabled Then CmdSetItem.Focus()
    End Sub
#Region "Initialize EvmeRel DataBase and Thread"
    ''' <summary>
    ''' Clears the Inventory, BomKit and Adjust tables, then starts a background load chosen by
    ''' vp_RunType. "G" loads only when the company prefix is "001"; other run types start nothing.
    ''' Each branch keeps character 13 of m_DataTablesUpd and sets character 14 to "L", which
    ''' m_CompleteHandle reads to choose TrdMergeTables.
    ''' </summary>
    Private Sub TrdLoadTables()
        Call InventoryDataSet.Inventory.Clear() : Call InventoryDataSet.BomKit.Clear() : Call InventoryDataSet.Adjust.Clear()
        If vp_RunType = "G" And Mid(v_CompNo, 1, 3) = "001" Then
            m_DataTablesUpd = "yyy456789012" & Mid$(m_DataTablesUpd, 13, 1) & "L" : p_ProGressBar(True, "Loading Inventory Data...", 5)
            LoadDataThread1.WhatThread("Inventory", "Inventory", "BomKit", "Adjust", "na", "na", "na", "na", "na", "na", "na", "na", "Load")
        End If
        If vp_RunType = "H" Then
            m_DataTablesUpd = "1y34yy789012" & Mid$(m_DataTablesUpd, 13, 1) & "L" : p_ProGressBar(True, "Loading Inventory Data...", 5)
            LoadDataThread1.WhatThread("Inventory", "na", "BomKit", "na", "na", "Inventory", "Adjust", "na", "na", "na", "na", "na", "Load")
        End If
        If vp_RunType = "S" Then
            m_DataTablesUpd = "1y3456789012" & Mid$(m_DataTablesUpd, 13, 1) & "L" : p_ProGressBar(True, "Loading Sub Inventory Data...", 3)
            LoadDataThread1.WhatThread("Inventory", "na", "BomKit", "na", "na", "na", "na", "na", "na", "na", "na", "na", "Load")
        End If
    End Sub
    Private Sub TrdLoadSubTables(ByVal cKeyID As String, ByVal cFileID As String)
        ' Refuses to start while v_cThreadRunning(1) is set, so two loads never overlap on this
        ' form.
        If v_cThreadRunning(1) Then
            v_Msg = v_ThreadRunMessage : v_MsgIcon = 1 : p_GetOkOnly() : Exit Sub
        End If
        ' The key ID is staged in slot 11 before the loader starts.
        p_PassValuesC(11, cKeyID)
        If Trim(cFileID) = "D" Then
            ' File "D" sets character 14 to "S", so completion merges the second returned dataset
            ' through TrdMergeSubTables.
            m_DataTablesUpd = "123y56789012" & Mid$(m_DataTablesUpd, 13, 1) & "S" : p_ProGressBar(True, "Loading Sub Inventory Data...", 3)
            LoadDataThread1.WhatThread("Inventory", "na", "na", "na", "Details", "na", "na", "na", "na", "na", "na", "na", "Sub")
        End If
        If Trim(cFileID) = "S" Then
            ' File "S" clears Inventory and Adjust and takes the "L" path. Any other cFileID
            ' starts nothing.
            Call InventoryDataSet.Inventory.Clear() : Call InventoryDataSet.Adjust.Clear()
            m_DataTablesUpd = "123456yy9012" & Mid$(m_DataTablesUpd, 13, 1) & "L" : p_ProGressBar(True, "Loading Sub Inventory Data...", 3)
            LoadDataThread1.WhatThread("Inventory", "na", "na", "na", "na", "na", "na", "Inventory", "Adjust", "na", "na", "na", "Load")
        End If
    End Sub
    ''' <summary>
    ''' Runs on the UI thread through BeginInvoke. Character 14 of m_DataTablesUpd selects the
    ''' result. "L" keeps the first dataset and calls TrdMergeTables, passing True only when
    ''' character 13 is "T". "S" keeps the second dataset for TrdMergeSubTables.
    ''' </summary>
    Public Sub m_CompleteHandle(ByRef t_CloneName1 As DataSet, ByRef t_CloneName2 As DataSet, ByRef t_CloneName3 As DataSet, ByRef t_CloneName4 As DataSet)
        If Mid$(m_DataTablesUpd, 14, 1) = "L" Then m_DataSetClone1 = t_CloneName1 : If Mid$(m_DataTablesUpd, 13, 1) = "T" Then Call TrdMergeTables(True) Else Call TrdMergeTables(False)
        If Mid$(m_DataTablesUpd, 14, 1) = "S" Then m_DataSetClone2 = t_CloneName2 : Call TrdMergeSubTables()
        ' The busy flag is cleared only after merging, so TrdLoadSubTables stays blocked until the
        ' data is in place.
        v_cThreadRunning(1) = False
    End Sub
    Public Sub m_ErrorHandle(ByRef t_TableName As String)
        ' Clears the busy flag, hides the progress bar, names the failed table and closes the
        ' form.
        v_cThreadRunning(1) = False : v_WorkProGressBar.Hide() : v_Msg = "Error trying to load table - " & Trim(t_TableName) & vbCrLf & "This program will be closed..." : v_MsgIcon = 1 : p_GetOkOnly() : Me.Close()
    End Sub
    Public Sub m_ProgressBarHandle(ByVal t_Title As String)
        ' Passes the new progress title to p_ProGressBar with False and a step count of 0.
        p_ProGressBar(False, t_Title, 0)
    End Sub
    Public Sub m_CancelHandle()
        ' A cancelled load is handled like an error: the flag is cleared, the progress bar hidden,
        ' and the form closed.
        v_cThreadRunning(1) = False : v_WorkProGressBar.Hide() : v_Msg = "This operation has been cancelled..." & vbCrLf & "This program will be closed..." : v_MsgIcon = 1 : p_GetOkOnly() : Me.Close()
    End Sub
    Private Sub LoadDataThread1_LoadDataSetComplete(ByRef t_CloneName1 As System.Data.DataSet, ByRef t_CloneName2 As System.Data.DataSet, ByRef t_CloneName3 As System.Data.DataSet, ByRef t_CloneName4 As System.Data.DataSet) Handles LoadDataThread1.LoadDataSetComplete
        ' Loader events arrive on the loader's thread. BeginInvoke queues the handler on the UI
        ' thread without waiting, so controls and bound tables are only touched there.
        Me.BeginInvoke(New m_CompleteHandler(AddressOf m_CompleteHandle), t_CloneName1, t_CloneName2, t_CloneName3, t_CloneName4)
    End Sub
    Private Sub LoadDataThread1_LoadDataSetError(ByRef t_TableName As String) Handles LoadDataThread1.LoadDataSetError
        Me.BeginInvoke(New m_ErrorHandler(AddressOf m_ErrorHandle), t_TableName)
    End Sub
    Private Sub LoadDataThread1_UpdProgressBar(ByVal t_Title As String) Handles LoadDataThread1.UpdProgressBar
        Me.BeginInvoke(New m_ProgressBarHandler(AddressOf m_ProgressBarHandle), t_Title)
    End Sub
#End Region
End Class
