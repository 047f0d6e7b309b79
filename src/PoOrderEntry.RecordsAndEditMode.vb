Partial Public Class PoOrderEntry
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Saves the current order number in vp_KeyIDpointer before anything else, so it is recorded
    ''' even when the user then declines or a load thread blocks the reload.
    ''' </summary>
    Private Sub CmdRefresh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdRefresh.Click
        'Set Up Refresh [reload] 
        vp_KeyIDpointer = C_invnoTextBox.Text   ' Use Master pk for Repeat Ponter
        ' vp_AllowSaveAll is set by Apply and Delete, so it marks a session with changes that Save
        ' All has not yet written; a reload would discard them, so the user must confirm first.
        If vp_AllowSaveAll Then        'Gives  oppurtunity to cancel & resave before leaving...
            v_Msg = v_RefreshMessage : v_MsgIcon = 2
            p_GetYesNo()
            If v_ans = "No" Then Exit Sub
        End If
        ' Only one load may run on thread slot 1 at a time; while it is busy, the refresh is
        ' refused rather than queued.
        If v_cThreadRunning(1) Then
            v_Msg = v_ThreadRunMessage : v_MsgIcon = 1
            p_GetOkOnly() : Exit Sub
        Else
            ' The table-selection string goes into m_DataTablesUpd and must be set before
            ' TrdLoadTables runs.
            m_DataTablesUpd = "123456789012FL" : TrdLoadTables()
        End If

    End Sub
    ''' <summary>
    ''' Scans the Vendor, Master and Details tables in that order for rows flagged with errors,
    ''' stops at the first one found, and reports only that row's key. Later tables are skipped once
    ''' an error is found, so at most one message is shown.
    ''' </summary>
    Private Sub FindUpdErrors()
        v_WorkProGressBar.Hide() : Dim Errors As Boolean = False
        ''All must be set up for this to work else we lose code tht is not reslving error
        Dim ComparerTest1 = InventoryDataSet.Vendor
        For Each row1 As DataRow In ComparerTest1.Rows
            If row1.HasErrors Then
                v_Msg = "Vendor Account Number " & row1.Item("c_vendor") : Errors = True : Exit For
            End If
        Next
        If Not Errors Then
            Dim ComparerTest1a = InventoryDataSet.Master
            For Each row1a As DataRow In ComparerTest1a.Rows
                If row1a.HasErrors Then
                    v_Msg = "Order Number (Master) " & row1a.Item("c_invno") : Errors = True : Exit For
                End If
            Next
        End If
        If Not Errors Then
            Dim ComparerTest2a = InventoryDataSet.Details
            For Each row2a As DataRow In ComparerTest2a.Rows
                If row2a.HasErrors Then
                    v_Msg = "Order Number (Details) " & row2a.Item("c_invno") : Errors = True : Exit For
                End If
            Next
        End If
        ' v_Msg holds only the key text of the first bad row; the warning line is appended here so
        ' the dialog shows both.
        If Errors Then
            v_Msg = v_Msg + vbNewLine + "All session changes will be lost..." : v_MsgIcon = 1
            p_GetOkOnly()
        End If
    End Sub
    ''' <summary>
    ''' Starts a new order by putting the form into vendor-selection mode; the order itself is not
    ''' created here.
    ''' </summary>
    Private Sub CmdAddNewRec_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdAddNewRec.Click
        vp_PostShipment2 = False : vp_AddingNewOrder = True
        VendorDataGridView.Enabled = True : WarehouseDataGridView.Enabled = False
        ' Preselects the warehouse whose c_sysid equals the first three characters of v_CompNo, so
        ' the new order starts on the company's own warehouse.
        WarehouseBindingSource.Position = WarehouseBindingSource.Find("c_sysid", Mid(v_CompNo, 1, 3))
        ' Other warehouses can only be chosen when the company prefix is "001" and vp_RunType is
        ' "G"; otherwise the grid stays locked to the preselected row.
        If Mid(v_CompNo, 1, 3) = "001" And vp_RunType = "G" Then WarehouseDataGridView.Enabled = True
        CmdSetVendor.Enabled = True : m_VendorFilterCustNo.Enabled = True : m_VendorFilterName.Enabled = True
        ' Both vendor search boxes are cleared before VendorSetFilter runs, so the vendor list
        ' starts unfiltered.
        m_VendorFilterCustNo.Text = "" : m_VendorFilterName.Text = "" : VendorSetFilter()
        vp_UpdTotals = False : CmdsOnOff(False, False, False, True)
        SetTabsOnOff(True, False, False, True, False, False, False) : SetActiveTabsOff()
        ' Row 1 of vp_TabsOnOff holds which tabs are enabled and row 2 which is active; index 3 is
        ' the Vendor tab, matching the fourth SetTabsOnOff argument.
        vp_TabsOnOff(2, 3) = True : TabControl1.SelectedTab = Vendor : m_VendorFilterName.Focus()
    End Sub
    Private Sub CmdCancelEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdCancelEdit.Click
        ' The order number is read before CancelEdit, because cancelling can revert the bound text
        ' box to the row's stored value.
        vp_InputHasChg = False : vp_InputHasChg2 = False : Dim Incoming = C_invnoTextBox.Text : MasterBindingSource.CancelEdit()
        ' Pairs with the CloneDetails("S", …) call made when editing starts in SetEditUp, using
        ' the same order number.
        CloneDetails("R", Incoming)
        If vp_AddingNewOrder Then TabControl1.SelectedTab = Header
        vp_AddingNewOrder = False : vp_PostShipment2 = False : vp_PostShipment = False
        CmdsOnOff(True, True, False, False) : InputsOnOff(False)
        SetTabsOnOff(True, False, False, False, False, False, False)
    End Sub
    ''' <summary>
    ''' Commits the header edit, sets the order's type and status according to the confirm/post
    ''' flags, then reselects the order by number and locks the inputs again.
    ''' </summary>
    Private Sub CmdApply_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdApply.Click
        ' Marks the session as having unsaved changes, which lets CmdsOnOff enable Save All.
        vp_HasDetailsChg = False : vp_AllowSaveAll = True : vp_InputHasChg = False : vp_InputHasChg2 = False
        vp_UpdLineTots = False : Dim Incoming = C_invnoTextBox.Text
        ' A quote ("W") is auto-confirmed only when the convert box is checked, character 12 of
        ' v_UserDefaults is "Y" and character 46 of v_UsersOptions is "Y"; the confirm date is
        ' then stamped with today.
        If C_convquoteCheckBox.CheckState = CheckState.Checked And Mid(v_UserDefaults, 12, 1) = "Y" And C_typeorderTextBox.Text = "W" And GetChar(v_UsersOptions, 46) = "Y" Then
            vp_PostShipment = False : vp_PostShipment2 = True : f_GetStrDate(True) : C_dteconfirmDispyTextBox.Text = v_StrToDayDate
        End If
        If vp_PostShipment2 Then
            ' With both flags set, the order becomes type "P" and status "P", and the first three
            ' characters of the user name go into C_userspTextBox. With only vp_PostShipment2 set,
            ' it becomes type "O" and the user goes into C_usercfTextBox.
            If vp_PostShipment Then
                C_typeorderTextBox.Text = "P" : SubUpdOrdType("P", "P") : C_statcodeTextBox.Text = "P" : C_userspTextBox.Text = Mid(v_UserSelName, 1, 3)
                f_SetUpPrintUpd("AddCode", True)
            Else
                C_typeorderTextBox.Text = "O" : SubUpdOrdType("O", "O") : C_usercfTextBox.Text = Mid(v_UserSelName, 1, 3)
                f_SetUpPrintUpd("AddCode", True)
            End If
        Else
            ' On a plain save, vp_AddOn decides the second argument to f_SetUpPrintUpd.
            ' SubUpdOrdType is skipped for quotes, so a "W" order keeps its lines' type unchanged.
            If vp_AddOn Then f_SetUpPrintUpd("AddCode", True) Else f_SetUpPrintUpd("AddCode", False)
            If C_typeorderTextBox.Text <> "W" Then SubUpdOrdType(C_typeorderTextBox.Text, C_statcodeTextBox.Text)
            C_useredTextBox.Text = Mid(v_UserSelName, 1, 3)
        End If
        ' EndEdit can move the row within the filtered view, so the saved order number is used to
        ' find the row again.
        vp_PostShipment2 = False : vp_PostShipment = False : MasterBindingSource.EndEdit() : MasterBindingSource.Position = MasterBindingSource.Find("c_invno", Incoming)
        CmdsOnOff(True, True, False, False) : InputsOnOff(False) : SetTabsOnOff(True, False, False, False, False, False, False)
        vp_FillDetails = False
        ' A newly added order goes straight back into edit mode through SetEditUp, which re-runs
        ' the vendor and warehouse checks.
        If vp_AddingNewOrder Then       'createAdd Priced Item for field in CompanyVendor
            SetEditUp()
        Else
            vp_AddingNewOrder = False
            ' Journal posting happens only for a completed order (type and status both "P") and
            ' only when the post-to-AP box is checked.
            If C_typeorderTextBox.Text = "P" And C_statcodeTextBox.Text = "P" And m_PostToAPCheckBox.CheckState = CheckState.Checked Then PostInvHistory("Journal")
        End If
        TestTranCount()
    End Sub
    ''' <summary>
    ''' Warns when the session's pending-change arrays are close to full. In each slot range the
    ''' loop stops at the first empty slot, so the warning fires only if every slot up to the
    ''' threshold is filled. For example, slots 0–41 must all hold codes for a = 41 to pass the
    ''' empty test and exceed 40.
    ''' </summary>
    Private Sub TestTranCount()
        Dim cOver As Boolean = False, a As Integer
        ' The ranges and their trigger points are 0–49 (after 40), 50–99 (after 85), 100–249
        ' (after 235) and 250–9999 (after 9000); a fill in any range is enough.
        For a = 0 To 49
            If f_IsStringEmpty(vp_DeletedCodes(a)) = True Then Exit For
            If a > 40 Then cOver = True : Exit For
        Next
        For a = 50 To 99
            If f_IsStringEmpty(vp_DeletedCodes(a)) = True Then Exit For
            If a > 85 Then cOver = True : Exit For
        Next
        For a = 100 To 249
            If f_IsStringEmpty(vp_DeletedCodes(a)) = True Then Exit For
            If a > 235 Then cOver = True : Exit For
        Next
        For a = 250 To 9999
            If f_IsStringEmpty(vp_DeletedCodes(a)) = True Then Exit For
            If a > 9000 Then cOver = True : Exit For
        Next
        ' The journal array is checked the same way, over rows 350–399 of column 0, and only when
        ' no code range has already tripped.
        If Not cOver Then   'Check if Slotary is Cleared... 5% and #=950
            For a = 350 To 399
                If f_IsStringEmpty(v_GLJournalAry(a, 0)) = True Then Exit For
                If a > 390 Then cOver = True : Exit For
            Next
        End If
        If cOver Then
            v_Msg = "System counters indicates - that you have made a large amount of changes during this session without saving those changes back to the Live Databases... It’s Critical that you SAVE this session at this point  or you may lose all the work you've done so far... "
            v_MsgIcon = 1 : p_GetOkOnly()
        End If
    End Sub
    Private Sub AllCmdMove_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CmdMoveFirstRec.Click, CmdMovePrvRec.Click, CmdMoveNextRec.Click, CmdMoveLastRec.Click
        ' Clearing the flag before navigation means the text changes caused by moving to another
        ' record do not trigger p_SetApplyMast.
        vp_InputHasChg = False
    End Sub
    Private Sub CmdDeleteRec_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdDeleteRec.Click
        v_Msg = "After deleting this order, it cannot be recovered... Are you sure? Delete this order"
        v_MsgIcon = 2 : p_GetYesNo() : If v_ans = "No" Then Exit Sub
        Dim cOK As Boolean = True
        ' Character 51 of v_UsersOptions set to "N" denies deletion; this is checked only after
        ' the user has already confirmed.
        If GetChar(v_UsersOptions, 51) = "N" Then
            v_Msg = "Security Restriction – This user account does not have permissions to perform this action.. Please contact Administrator..."
            v_MsgIcon = 3 : p_GetOkOnly()
            Exit Sub
        End If
        ' The GLUpdates dialog is run modally with "GetPassword" and disposed before the expected
        ' password is read from f_ReturnValuesC(14, 1).
        Using p_GLUpdatesCall As New GLUpdates()
            p_GLUpdatesCall.ReceiveVars("GetPassword")
            p_GLUpdatesCall.TopLevel = True : p_GLUpdatesCall.ShowDialog() 'Write to...
        End Using
        Dim GetPassword As String = ""
        GetPassword = f_ReturnValuesC(14, 1)
        ' The typed password must equal that value exactly; any other input, including a cancelled
        ' box, ends the delete.
        If InputBox("Please enter the Delete Password:", "Delete Security") <> GetPassword Then
            v_Msg = "Invalid Password... This process requires a unique password for security reasons... Please contact Administrator for that password..."
            v_MsgIcon = 3 : p_GetOkOnly()
            Exit Sub
        End If

        If cOK Then
            Try
                ' f_SetUpDelete runs while the order is still the current row, before
                ' RemoveCurrent takes it out of the binding source.
                f_SetUpDelete("AddCode")
                Me.MasterBindingSource.RemoveCurrent()
                ' The removal exists only in the local data set until Save All, so Save All is
                ' enabled here.
                vp_AllowSaveAll = True
                CmdsOnOff(True, True, False, False)
            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.OkOnly Or MsgBoxStyle.Critical)
            End Try
        End If
    End Sub
    Private Sub CmdEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdEdit.Click
        SetEditUp()
    End Sub
    Private Sub MasterDataGridView_RowHeaderMouseDoubleClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellMouseEventArgs) Handles MasterDataGridView.RowHeaderMouseDoubleClick
        SetEditUp()
    End Sub
    ''' <summary>
    ''' Puts the current order into edit mode, but only after checking that its vendor and warehouse
    ''' rows still exist; any failed check leaves the form in browse mode.
    ''' </summary>
    Private Sub SetEditUp()        'Separate Sub so can also be called from else...
        ' When vp_LoadType is "C", only open orders (status "O") can be edited.
        If C_statcodeTextBox.Text <> "O" And vp_LoadType = "C" Then
            v_Msg = "This Order has already been Posted... Consider Refresh without saving changes to data store... "
            v_MsgIcon = 3 : p_GetOkOnly() : Exit Sub
        End If
        ' vp_InputHasChg stays False for the whole setup and is set True only at the end, so text
        ' changes made while loading fields do not run p_SetApplyMast.
        vp_PostShipment2 = False : vp_InsideLoad = False : vp_UpdTotals = False : vp_UpdLineTots = False : vp_InputHasChg = False
        CloneDetails("S", C_invnoTextBox.Text) : vp_AddingNewOrder = False : Dim b As String = "ZXZXZX" : Dim m_BFilter As String = "(c_vendno NOT LIKE '" + b + "')"
        ' Resets the vendor list to a NOT LIKE filter on a fixed literal, which keeps every vendor
        ' except one whose number equals that literal exactly, so Find can reach the order's
        ' vendor.
        m_VendorFilterCustNo.Text = "" : m_VendorFilterName.Text = "" : VendorBindingSource.Filter = m_BFilter
        VendorBindingSource.Position = VendorBindingSource.Find("c_vendno", C_custnoTextBox.Text)
        ' Success is judged by comparing the order's vendor number with the vendor panel's bound
        ' number, not by Find's return value.
        If C_custnoTextBox.Text <> VendorC_vendnoTextBox.Text Then
            v_Msg = "Vendor Account NOT found... Check that the account has not been deleted or set to In-Active..."
            v_MsgIcon = 3 : p_GetOkOnly() : Exit Sub
        Else
            vp_DefVendNo = Trim(C_custnoTextBox.Text)
            ' An empty vendor number is replaced by a fixed non-blank value, so vp_DefVendNo is
            ' never blank.
            If Trim(vp_DefVendNo) = "" Then vp_DefVendNo = "ZZZXZX"
        End If
        WarehouseBindingSource.Position = WarehouseBindingSource.Find("c_sysid", C_warehouseTextBox.Text)
        ' The warehouse panel's name field is expected to begin with the three-character warehouse
        ' ID; a mismatch means the Find did not land on this warehouse.
        If C_warehouseTextBox.Text <> Mid(WhC_selnameTextBox.Text, 1, 3) Then
            v_Msg = "Warehouse ID NOT found... Check that the account has not been deleted or set to In-Active..."
            v_MsgIcon = 3 : p_GetOkOnly() : Exit Sub
        End If
        VendorDataGridView.Enabled = False : WarehouseDataGridView.Enabled = False : SetUpVendorVars(False)
        CmdSetVendor.Enabled = False : m_VendorFilterCustNo.Enabled = False : m_VendorFilterName.Enabled = False
        m_ALvendorNumber.Text = "" : m_ALallvendorsCheckBox.CheckState = CheckState.Unchecked
        ' Load type "C" enables the fifth tab flag (vp_TabsOnOff(1, 5)); other load types enable
        ' the fourth (vp_TabsOnOff(1, 4)). SetTabsOnOff may still clear the fifth flag for non-"W"
        ' orders.
        If vp_LoadType = "C" Then
            SetTabsOnOff(True, True, False, True, False, True, False)
        Else
            SetTabsOnOff(True, True, False, True, True, False, False)
        End If
        CmdsOnOff(False, False, False, True) : SetActiveTabsOff() : vp_TabsOnOff(2, 0) = True : vp_FillDetails = True
        TabControl1.SelectedTab = Header : InputsOnOff(True) : vp_InputHasChg = True
    End Sub
    ''' <summary>
    ''' Writes row 1 of vp_TabsOnOff, one flag per tab index 0–6, in parameter order.
    ''' </summary>
    Private Sub SetTabsOnOff(ByVal OnOffHeader As Boolean, ByVal OnOffDetails As Boolean, ByVal OnOffItems As Boolean, _
                             ByVal OnOffVendor As Boolean, ByVal OnOffShipment As Boolean, ByVal OnOffAutoLoad As Boolean, ByVal OnOffShipping As Boolean)
        vp_TabsOnOff(1, 0) = OnOffHeader : vp_TabsOnOff(1, 1) = OnOffDetails : vp_TabsOnOff(1, 2) = OnOffItems : vp_TabsOnOff(1, 3) = OnOffVendor
        vp_TabsOnOff(1, 4) = OnOffShipment : vp_TabsOnOff(1, 5) = OnOffAutoLoad
        ' Because of this rule, vp_TabsOnOff(1, 5) can stay set only for quotes ("W"), whatever
        ' the caller passes.
        If OnOffAutoLoad = True And C_typeorderTextBox.Text <> "W" Then vp_TabsOnOff(1, 5) = False
        vp_TabsOnOff(1, 6) = OnOffShipping
    End Sub
    Private Sub SetActiveTabsOff()
        For a As Integer = 0 To 9 : vp_TabsOnOff(2, a) = False : Next
    End Sub
    ''' <summary>
    ''' OnOff controls navigation and record-level buttons, OnOffEdit the Edit button, search boxes
    ''' and order grid, OnOffApply the Apply button, and OnOffCancel the Cancel, Confirm, Add-On,
    ''' Post and Print buttons. The overrides that follow must come after these assignments, or they
    ''' would be undone.
    ''' </summary>
    Private Sub CmdsOnOff(ByVal OnOff As Boolean, ByVal OnOffEdit As Boolean, ByVal OnOffApply As Boolean, ByVal OnOffCancel As Boolean)
        CmdMoveFirstRec.Enabled = OnOff : CmdMovePrvRec.Enabled = OnOff : CmdMoveLastRec.Enabled = OnOff : CmdMoveNextRec.Enabled = OnOff
        CmdAddNewRec.Enabled = OnOff : CmdDeleteRec.Enabled = OnOff : CmdSaveAll.Enabled = OnOff : CmdRefresh.Enabled = OnOff
        ' Save All also requires vp_AllowSaveAll, so it stays off until Apply or Delete has set
        ' that flag.
        CmdPrtQue.Enabled = OnOff : If vp_AllowSaveAll = False Then CmdSaveAll.Enabled = False
        BindingNavigatorPositionItem.Enabled = OnOff : CmdEdit.Enabled = OnOffEdit : CmdApply.Enabled = OnOffApply
        CmdConfirm.Enabled = OnOffCancel : CmdAddOn.Enabled = OnOffCancel : CmdPost.Enabled = OnOffCancel : CmdPrint.Enabled = OnOffCancel
        vp_IsApplyOn = OnOffApply
        CmdCancelEdit.Enabled = OnOffCancel : m_TypeIDFilterOrderNo.Enabled = OnOffEdit : m_TypeIDFilterCustNo.Enabled = OnOffEdit
        m_TypeIDFilterName.Enabled = OnOffEdit : MasterDataGridView.Enabled = OnOffEdit
        ' A navigator position of 0 means there is no current record, so Delete and Edit are
        ' switched off.
        If BindingNavigatorPositionItem.Text = 0 Then CmdDeleteRec.Enabled = False : CmdEdit.Enabled = False
        ' The print-queue button needs both vp_IsManualPrt and a non-empty slot 50 in
        ' vp_DeletedCodes.
        If f_IsStringEmpty(vp_DeletedCodes(50)) Or vp_IsManualPrt = False Then CmdPrtQue.Enabled = False
        ' Load type "H" turns off every command that would change data, whatever the arguments
        ' were.
        If (vp_LoadType = "H") Then
            CmdAddNewRec.Enabled = False : CmdDeleteRec.Enabled = False : CmdSaveAll.Enabled = False : CmdApply.Enabled = False
            CmdConfirm.Enabled = False : CmdAddOn.Enabled = False
            CmdPost.Enabled = False
        End If
        If OnOffEdit Then m_TypeIDFilterOrderNo.Focus()
    End Sub
    ''' <summary>
    ''' Sets the header caption and enables or disables the header inputs, then narrows the order
    ''' commands by order type, the convert box, new-order state and load type.
    ''' </summary>
    Private Sub InputsOnOff(ByVal OnOff As Boolean)
        Dim Incoming As String = "Work-In-Process - "
        ' The caption prefix follows the order type, and anything other than B, O or P shows as
        ' work in process. For example, type "O" with order 1001 gives "Ordered - 1001 - "
        ' followed by the trimmed company name.
        Select Case C_typeorderTextBox.Text
            Case "B" : Incoming = "Back Order - "
            Case "O" : Incoming = "Ordered - "
            Case "P" : Incoming = "Completed - "
            Case Else
        End Select
        If Not OnOff Then
            FormHeader.Text = "Make Order Selection"
        Else
            FormHeader.Text = Incoming + Me.C_invnoTextBox.Text + " - " + Trim(Me.C_companyTextBox.Text)
        End If
        C_termsComboBox.Enabled = OnOff : C_shipviaComboBox.Enabled = OnOff : C_dterequireDateTimePicker.Enabled = OnOff : C_convquoteCheckBox.Enabled = OnOff
        C_subtotalTextBox.Enabled = OnOff : C_shipamtTextBox.Enabled = OnOff : C_inhouseCheckBox.Enabled = OnOff : m_EditShipToLink.Enabled = OnOff
        ' The ship-to link is usable only for in-house orders, even while inputs are on.
        If OnOff And C_inhouseCheckBox.CheckState = CheckState.Unchecked Then m_EditShipToLink.Enabled = False
        C_comt1TextBox.Enabled = OnOff : C_comt2TextBox.Enabled = OnOff : C_comt3TextBox.Enabled = OnOff
        Comt1ShipToCmd.Enabled = OnOff : Comt2ShipToCmd.Enabled = OnOff : Comt3ShipToCmd.Enabled = OnOff
        ' The convert box can be changed only on a quote ("W") whose user option 46 is not "N",
        ' and never on an order still being added.
        If GetChar(v_UsersOptions, 46) = "N" Or C_typeorderTextBox.Text <> "W" Then C_convquoteCheckBox.Enabled = False
        If vp_AddingNewOrder = True Then C_convquoteCheckBox.Enabled = False
        If vp_AddingNewOrder Or vp_PostShipment Then
            CmdAddOn.Enabled = False : CmdPrint.Enabled = False : CmdReCalTot.Enabled = False : CmdConfirm.Enabled = False : CmdPost.Enabled = False
        Else
            CmdPrint.Enabled = OnOff : CmdReCalTot.Enabled = OnOff : CmdConfirm.Enabled = OnOff : CmdPost.Enabled = OnOff : CmdAddOn.Enabled = OnOff
            If OnOff Then
                ' Add-On is offered only for ordered ("O") orders and Confirm only for quotes. An
                ' unchecked convert box blocks Confirm, Print, Post and Add-On together.
                If C_typeorderTextBox.Text <> "O" Then CmdAddOn.Enabled = False
                If C_typeorderTextBox.Text <> "W" Then CmdConfirm.Enabled = False
                If C_convquoteCheckBox.CheckState = CheckState.Unchecked Then
                    CmdConfirm.Enabled = False : CmdPrint.Enabled = False : CmdPost.Enabled = False : CmdAddOn.Enabled = False
                End If
                ' Post's last gate is f_IsThisCharPresent applied to "OB" and the order type.
                If f_IsThisCharPresent("OB", C_typeorderTextBox.Text) = False Then CmdPost.Enabled = False
            End If
        End If
        If vp_LoadType = "H" Then
            CmdAddOn.Enabled = False : CmdReCalTot.Enabled = False : CmdConfirm.Enabled = False : CmdPost.Enabled = False
            C_inhouseCheckBox.Enabled = False : m_EditShipToLink.Enabled = False
        End If
        ' vp_ValidateEntry is reset every time inputs are switched, whichever way.
        vp_ValidateEntry = False : If OnOff Then C_termsComboBox.Focus()
    End Sub
    Private Sub C_convquoteCheckBox_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles C_convquoteCheckBox.Click
        If vp_InputHasChg Then p_SetApplyMast()
    End Sub
    Private Sub AnyTextChanged_Mast(ByVal sender As System.Object, ByVal e As System.EventArgs) _
        Handles C_convquoteCheckBox.Click, C_shipviaComboBox.TextChanged, C_termsComboBox.TextChanged, _
        C_comt3TextBox.TextChanged, C_comt2TextBox.TextChanged, C_comt1TextBox.TextChanged
        If vp_InputHasChg Then p_SetApplyMast()
    End Sub
    ''' <summary>
    ''' Re-validates the header after each field change and enables Apply only when every check
    ''' passes. Apply is first switched off, so any failed check leaves it disabled.
    ''' </summary>
    Private Sub p_SetApplyMast()      ' Called by Any Mast Change Fields
        If vp_InputHasChg Then
            Dim IsOK As Boolean = True : Dim Indicator As String

            ' An indeterminate check box counts as unanswered. Terms and ship-via must be filled
            ' in, and subtotal and shipping amount must pass the f_IsLessThanZeroDec test.
            If Me.C_cashdiscCheckBox.CheckState = CheckState.Indeterminate Then IsOK = False
            If Me.C_salestaxCheckBox.CheckState = CheckState.Indeterminate Then IsOK = False
            If Me.C_taxitemCheckBox.CheckState = CheckState.Indeterminate Then IsOK = False
            If Me.C_shippingCheckBox.CheckState = CheckState.Indeterminate Then IsOK = False
            If Me.C_inhouseCheckBox.CheckState = CheckState.Indeterminate Then IsOK = False
            If Me.C_convquoteCheckBox.CheckState = CheckState.Indeterminate Then IsOK = False
            If f_IsStringEmpty(Me.C_termsComboBox.Text) Then IsOK = False
            If f_IsStringEmpty(Me.C_shipviaComboBox.Text) Then IsOK = False
            If f_IsLessThanZeroDec(Me.C_subtotalTextBox.Text) Then IsOK = False
            If f_IsLessThanZeroDec(Me.C_shipamtTextBox.Text) Then IsOK = False
            CmdApply.Enabled = False : vp_IsApplyOn = False
            ' A disabled Add button shows the form is in edit or add mode, since CmdsOnOff(False,
            ' …) clears it then.
            If CmdAddNewRec.Enabled = False And IsOK Then
                Indicator = Me.TabControl1.SelectedIndex
                vp_IsApplyOn = True
                ' vp_IsApplyOn records that the entry is valid on any tab, but the button itself
                ' is enabled only on the first tab (index 0), and never for load type "H".
                If Indicator = "0" Then
                    CmdApply.Enabled = True
                    If vp_LoadType = "H" Then CmdApply.Enabled = False : vp_IsApplyOn = False
                End If
                ' The last-updated date is stamped on every valid change, not only when Apply is
                ' pressed.
                f_GetStrDate(True) : C_dteupdatedTextBox.Text = v_StrToDayDate
            End If
        End If
    End Sub
    Private Sub AnySearch_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) _
        Handles m_TypeIDFilterOrderNo.TextChanged, m_TypeIDFilterCustNo.TextChanged, m_TypeIDFilterName.TextChanged
        SetFilter(True)
    End Sub
    ''' <summary>
    ''' Builds the order-list filter from the first non-empty search box, in the order number,
    ''' vendor number, name. With cAllowSkip set, it does nothing while the order grid is disabled
    ''' during editing.
    ''' </summary>
    Private Sub SetFilter(ByVal cAllowSkip As Boolean)
        If MasterDataGridView.Enabled = False And cAllowSkip = True Then Exit Sub
        Try
            Dim Indicator As Short = 1 : Dim FieldToSearch As String = ""
            FieldToSearch = Trim(m_TypeIDFilterOrderNo.Text)
            If Len(FieldToSearch) = 0 Then FieldToSearch = Trim(m_TypeIDFilterCustNo.Text) : Indicator = 2
            If Len(FieldToSearch) = 0 Then FieldToSearch = Trim(m_TypeIDFilterName.Text) : Indicator = 3
            If Len(FieldToSearch) = 0 Then Indicator = 4
            ' Single quotes are doubled so they stay literal inside the filter expression, [ ] and a
            ' * or % after the first character are bracketed so they match literally, and "%" makes
            ' it a prefix match. For example, typing O'B in the name box gives "(c_company LIKE
            ' 'O''B%' AND c_typeorder NOT LIKE 'X')".
            Dim Filter As String = EscapeLikeText(FieldToSearch).Replace("'", "''") & "%"
            Dim cFilter As String = "" : Dim cFilter2 As String = ""
            Dim coldfilter As String = "X"
            Dim cInvFilter As String = "ZXZXZXZX"
            If Indicator = 1 Then
                cFilter = "(c_invno LIKE '" & Filter & "' AND c_typeorder NOT LIKE '" & coldfilter & "')"
                cFilter2 = "(c_invno NOT LIKE '" & cInvFilter & "' AND c_typeorder NOT LIKE '" & coldfilter & "')"
            End If
            If Indicator = 2 Then
                cInvFilter = "ZXZXZX"
                cFilter = "(c_custno LIKE '" & Filter & "' AND c_typeorder NOT LIKE '" & coldfilter & "')"
                cFilter2 = "(c_custno NOT LIKE '" & cInvFilter & "' AND c_typeorder NOT LIKE '" & coldfilter & "')"
            End If
            If Indicator = 3 Then
                cFilter = "(c_company LIKE '" & Filter & "' AND c_typeorder NOT LIKE '" & coldfilter & "')"
                cFilter2 = "(c_company NOT LIKE '" & cInvFilter & "' AND c_typeorder NOT LIKE '" & coldfilter & "')"
            End If
            ' With all boxes empty, every order except type "X" is shown.
            If Indicator = 4 Then cFilter2 = "(c_invno NOT LIKE '" & cInvFilter & "' AND c_typeorder NOT LIKE '" & coldfilter & "')"
            If Indicator = 4 Then
                Me.MasterBindingSource.Filter = cFilter2
            Else
                Me.MasterBindingSource.Filter = cFilter
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' When OnOff is True, clears all add and edit flags and resets the inventory, master, details
    ''' and vendor filters. Each filter is a NOT LIKE on a fixed literal, which shows every row
    ''' whose key does not equal that literal.
    ''' </summary>
    Private Sub UnFilterAll(ByVal OnOff As Boolean)
        If OnOff Then
            vp_AddingNewItem = False : vp_AddingNewOrder = False : vp_InputHasChg = False : vp_InputHasChg2 = False
            vp_InputHasChgCell = False
            Dim cFilter2 As String = "(c_itemno NOT LIKE 'XXZXZXZXDXZZDFX')" : Me.InventoryBindingSource.Filter = cFilter2
            cFilter2 = "(c_invno NOT LIKE 'XXZXZXZX')" : Me.MasterBindingSource.Filter = cFilter2
            cFilter2 = "(c_invno NOT LIKE 'XXZXZXZX')" : Me.DetailsBindingSource.Filter = cFilter2
            cFilter2 = "(c_vendno NOT LIKE 'XXZXZX')" : Me.VendorBindingSource.Filter = cFilter2
        End If
    End Sub
End Class
