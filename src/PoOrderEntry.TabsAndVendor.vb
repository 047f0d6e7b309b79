Partial Public Class PoOrderEntry
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Gatekeeper for entering the Details, Items, Vendor, Shipment and AutoLoad pages.
    ''' vp_TabsOnOff is read here as a table: row 1 holds which pages are allowed and row 2 is set
    ''' by TabChanged to the page currently in use. Column indexes follow the tab order: 0 Header, 1
    ''' Details, 2 Items, 3 Vendor, 4 Shipment, 5 AutoLoad. Entering a page that is not allowed
    ''' exits without the page's setup work. When no page is allowed at all, the user is sent back
    ''' to Header.
    ''' </summary>
    Private Sub AnyTabPage_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles _
         Details.Enter, Items.Enter, Vendor.Enter, Shipment.Enter, AutoLoad.Enter

        Dim v_TabName As String
        Dim v_SkipInExit As Boolean

        ' While tabs are being built or reloaded, every handler here exits at once, so setup code
        ' can change pages without triggering page logic.
        If vp_IsTabLoading = True Then
            Exit Sub
        End If
        ' The page's Name drives every branch below through StartsWith checks, so renaming a
        ' TabPage changes which branch runs.
        v_TabName = CType(sender, System.Windows.Forms.TabPage).Name
        ' vp_IsTabActive is recomputed on each entry as "any of columns 1 to 6 in row 1 is
        ' allowed". TabChanged and AnyTabPage_Leave read it later. Column 0 (Header) is not part
        ' of this test.
        vp_IsTabActive = False
        If vp_TabsOnOff(1, 1) = True Then vp_IsTabActive = True
        If vp_TabsOnOff(1, 2) = True Then vp_IsTabActive = True
        If vp_TabsOnOff(1, 3) = True Then vp_IsTabActive = True
        If vp_TabsOnOff(1, 4) = True Then vp_IsTabActive = True
        If vp_TabsOnOff(1, 5) = True Then vp_IsTabActive = True
        If vp_TabsOnOff(1, 6) = True Then vp_IsTabActive = True
        v_SkipInExit = True

        v_SkipInExit = False

        ' Each page is matched to its own allow flag. For example, entering Shipment while
        ' vp_TabsOnOff(1, 4) is False leaves without any of the setup below.
        If vp_IsTabActive = True And v_SkipInExit = False Then
            If v_TabName.StartsWith("Details") = True Then
                If vp_TabsOnOff(1, 1) = False Then
                    Exit Sub
                End If
            End If
            If v_TabName.StartsWith("Items") = True Then
                If vp_TabsOnOff(1, 2) = False Then
                    Exit Sub
                End If
            End If

            If v_TabName.StartsWith("Vendor") = True Then
                If vp_TabsOnOff(1, 3) = False Then
                    Exit Sub
                End If
            End If

            If v_TabName.StartsWith("Shipment") = True Then
                If vp_TabsOnOff(1, 4) = False Then
                    Exit Sub
                End If
            End If

            If v_TabName.StartsWith("AutoLoad") = True Then
                If vp_TabsOnOff(1, 5) = False Then
                    Exit Sub
                End If
            End If

            If v_TabName.StartsWith("Not Used") = True Then
                If vp_TabsOnOff(1, 6) = False Then
                    Exit Sub
                End If
            End If
        Else
            ' With no page allowed, selecting Header raises TabChanged and the Enter event of
            ' Header instead, so control ends on the only page always reachable.
            TabControl1.SelectedTab = Header
            Exit Sub
        End If

        ' Cancel Edit and Apply are turned off on every sub-page. TabChanged turns them back on
        ' only when the user returns to Header.
        If vp_IsTabActive = True Then
            CmdCancelEdit.Enabled = False
            CmdApply.Enabled = False
            ' For one specific client license ID, the Items page always starts with the
            ' item-number radio option selected.
            If v_TabName.StartsWith("Items") AndAlso v_ClientLicenseID = "001248" Then
                m_ItemNoRadio.Checked = True
            End If

            ' Entering Shipment marks the order as being posted (vp_PostShipment2) and allows cell
            ' edits (vp_InputHasChgCell). AnyTabPage_Leave clears vp_InputHasChgCell again.
            If v_TabName.StartsWith("Shipment") = True Then
                vp_PostShipment2 = True
                vp_InputHasChgCell = True
                If vp_FillDetails = True Then
                    Dim v_DetailsTable As DataTable = InventoryDataSet.Details
                    Dim v_ShipIn As String = ""
                    v_ShipIn = Trim(C_invnoTextBox.Text)
                    ' The rows are walked as late-bound objects. Only detail lines whose c_invno
                    ' equals the trimmed order number are touched, and each matching line is
                    ' marked done. A change flag is raised so the details get saved.
                    For Each v_MasterRow As Object In v_DetailsTable.Rows
                        If v_MasterRow.c_invno = v_ShipIn Then
                            ' A line flagged "Y" is treated as fully received, for example qtyord
                            ' 12 gives qtyship 12. The flag is then cleared to "N" for every
                            ' matching line, so a second pass copies nothing.
                            If v_MasterRow.c_discid6 = "Y" Then
                                v_MasterRow.c_qtyship = v_MasterRow.c_qtyord
                            End If
                            v_MasterRow.c_discid6 = "N"
                            v_MasterRow.c_done = True
                            vp_HasDetailsChg = True
                        End If
                    Next
                    If vp_LoadType = "C" Then
                        CmdPrint.Enabled = False
                    End If

                    ' While shipment receipt is in progress, add-on, confirm and post are
                    ' disabled, and print is also disabled for load type "C".
                    CmdAddOn.Enabled = False
                    CmdConfirm.Enabled = False
                    CmdPost.Enabled = False
                    Dim v_TIStrItems As String = C_invnoTextBox.Text

                    ' Restricts the shipment grid to this order's lines, excluding status "D", and
                    ' orders them by c_sortkey. vp_FillDetails is then cleared so re-entering the
                    ' page does not redo the marking loop above.
                    Dim v_StrToDetailsData As String = ("(c_invno LIKE '" & v_TIStrItems & "' AND c_statcode NOT LIKE 'D')")
                    DetailsBindingSource.Filter = v_StrToDetailsData
                    DetailsBindingSource.Sort = "c_sortkey"
                    DetailsBindingSource.MoveFirst()
                    vp_FillDetails = False
                End If

                ' The heading and the ship-date picker are set up for receipt posting. Order type
                ' "R" is labelled as a credit return instead.
                If vp_PostShipment = True Then
                    ShipHeader.Text = "Post Receipts"
                    If C_typeorderTextBox.Text = "R" Then
                        ShipHeader.Text = "Post Credit Return"
                    End If
                    C_dteshipDateTimePicker.Enabled = True
                End If
            End If

            ' First entry to Details after a load filters the lines to this order, excluding
            ' status "D", and sorts them by c_keyid. This makes the last row the highest key.
            If v_TabName.StartsWith("Details") = True And vp_FillDetails = True Then
                Dim v_TIStrItems As String = C_invnoTextBox.Text
                Dim v_StrToDetailsData As String = ("(c_invno LIKE '" & v_TIStrItems & "' AND c_statcode NOT LIKE 'D')")
                DetailsBindingSource.Filter = v_StrToDetailsData
                DetailsBindingSource.Sort = "c_keyid"
                Dim cnt As Integer = DetailsBindingSource.Count
                ' The highest key is read from the last row. Characters 9 to 12 are parsed as the
                ' running line counter, for example a key ending "...0007" at positions 9 to 12
                ' sets vp_KeyIDCount to 7. A non-numeric slice leaves 0 because TryParse fails.
                DetailsBindingSource.MoveLast()
                Dim v_TempS As Short
                Short.TryParse(Mid(DetailC_keyidTextBox.Text, 9, 4), v_TempS)
                vp_KeyIDCount = v_TempS
                DetailsBindingSource.MoveFirst()
                vp_InputHasChg2 = False
                vp_AddingNewItem = False
                vp_FillDetails = False
                ' Details opens in browse mode, with item inputs locked and only the first and
                ' last item command buttons on.
                ItemInputOnOff(False, False, False)
                ItemCmdsOnOff(False, False, False, False)
            End If
            ' This runs on every entry to Details, not only the first. It restores browse buttons
            ' unless an item edit is still cancellable, and it clears the type-ID filter.
            If v_TabName.StartsWith("Details") = True Then
                If ItemCancelCmd.Enabled = False Then
                    ItemCmdsOnOff(True, False, False, True)
                End If
                m_TypeIDFilter.Text = ""
            End If

            ' The AutoLoad change flags are cleared while its fields are prefilled, so the prefill
            ' is not counted as a user change. vp_InputHasChg3 is set back to True at the end of
            ' this branch.
            If v_TabName.StartsWith("AutoLoad") = True Then
                vp_InputHasChg3 = False
                vp_InputHasChg2 = False
                vp_InputHasChg4 = False
                ' When a single vendor is wanted but none is entered yet, the order's own vendor
                ' number and company are used, and the catalog field is blanked.
                If m_ALallvendorsCheckBox.CheckState = CheckState.Unchecked And f_IsStringEmpty(m_ALvendorNumber.Text) = True Then
                    m_ALvendorNumber.Text = C_custnoTextBox.Text
                    m_ALvendnameTextBox.Text = C_companyTextBox.Text
                    m_ALcatalog1TextBox.Text = ""
                End If
                ' "All vendors" makes a vendor number meaningless, so both the vendor number and
                ' alternate-vendor options are locked.
                If m_ALallvendorsCheckBox.CheckState = CheckState.Checked Then
                    m_ALvendorNumber.Enabled = False
                    m_CkAltVendorsCheckbox.Enabled = False
                Else
                    m_ALvendorNumber.Enabled = True
                    m_CkAltVendorsCheckbox.Enabled = True
                End If
                ' The month-count and stock-level fields matter only when the reorder point is
                ' being reset.
                If Me.m_CkResetReOrderPoint.CheckState = CheckState.Unchecked Then
                    m_CkLastXmonthsTextBox.Enabled = False
                    m_CkStockLevelTextBox.Enabled = False
                Else
                    m_CkLastXmonthsTextBox.Enabled = True
                    m_CkStockLevelTextBox.Enabled = True
                End If
                ' Unless the company number starts with "001" and user option 52 is not "N",
                ' loading is forced to home items only.
                If Mid(v_CompNo, 1, 3) <> "001" Or GetChar(v_UsersOptions, 52) = "N" Then
                    m_CkOnlyHome.CheckState = CheckState.Checked
                End If
                ' Load stays disabled until the user acts, and AutoLoad becomes the only page
                ' marked as in use.
                m_ALloadCmd.Enabled = False
                SetActiveTabsOff()
                vp_TabsOnOff(2, 5) = True
                vp_AddingNewItem = False
                ' This is the same filter and key-counter read as on Details, so AutoLoad can
                ' number new lines after the last existing key.
                If vp_FillDetails = True Then
                    Dim v_TIStrItems As String = C_invnoTextBox.Text
                    Dim v_StrToDetailsData As String = ("(c_invno LIKE '" & v_TIStrItems & "' AND c_statcode NOT LIKE 'D')")
                    DetailsBindingSource.Filter = v_StrToDetailsData
                    DetailsBindingSource.Sort = "c_keyid"
                    DetailsBindingSource.MoveLast()
                    Dim v_TempS As Short
                    Short.TryParse(Mid(DetailC_keyidTextBox.Text, 9, 4), v_TempS)
                    vp_KeyIDCount = v_TempS
                    DetailsBindingSource.MoveFirst()
                End If
                vp_InputHasChg3 = True

            End If

        End If

    End Sub

    ''' <summary>
    ''' Only Shipment.Leave is wired to this handler. Leaving Shipment ends cell editing, and when
    ''' receipts are being posted to payables it shows a reminder.
    ''' </summary>
    Private Sub AnyTabPage_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Shipment.Leave

        Dim v_TabName As String

        If vp_IsTabLoading = True Then
            Exit Sub
        End If
        v_TabName = CType(sender, System.Windows.Forms.TabPage).Name

        If v_TabName.StartsWith("Details") = True Then
            vp_InputHasChg4 = False
        End If
        If vp_IsTabActive = True Then
            If v_TabName.StartsWith("Profile") = True Then
                v_Msg = "All e-mail options have been turned off - No e-mail Address Entry..."
            End If

            If v_TabName.StartsWith("Discounts") = True Then
                v_Msg = "Changes made during Edit Mode will be lost, You sould complete the Edit before leaving this Tab Page..."
            End If

            If v_TabName.StartsWith("ShipTo") = True Then
                v_Msg = "Changes made during Edit Mode will be lost, You sould complete the Edit before leaving this Tab Page..."
            End If
            If v_TabName.StartsWith("Details") = True Then
                v_Msg = "Changes made during Edit Mode will be lost, You sould complete the Edit before leaving this Tab Page..."
            End If

            If v_TabName.StartsWith("Shipment") = True Then
                vp_InputHasChgCell = False
                ' All three conditions must hold: the Shipment page was entered
                ' (vp_PostShipment2), posting mode is on (vp_PostShipment), and the post-to-AP box
                ' is checked.
                If vp_PostShipment2 = True And vp_PostShipment = True And m_PostToAPCheckBox.CheckState = CheckState.Checked Then
                    v_Msg = "Reminder - Make sure the Total Costs matches Vendor Invoice (Accounts Payable) "
                    ' The stronger reminder replaces the first one when no vendor invoice number
                    ' was entered. The message is staged in v_Msg and v_MsgIcon before p_GetOkOnly
                    ' is called.
                    If f_IsStringEmpty(apC_InvNoTextBox.Text) = True Then
                        v_Msg = "Reminder - You did not enter a Vendor Invoice Number... Also - Make sure the Total Costs matches Vendor Invoice (Accounts Payable) "
                    End If
                    v_MsgIcon = 4
                    p_GetOkOnly()
                End If
            End If

        End If

    End Sub
    ''' <summary>
    ''' Enforces the allowed pages after the user clicks a tab. An allowed index becomes the only
    ''' page marked in row 2, through SetActiveTabsOff plus the single flag. A disallowed index
    ''' snaps the selection back to the page still marked as in use.
    ''' </summary>
    Private Sub TabChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TabControl1.SelectedIndexChanged

        If vp_IsTabLoading = True Then
            Exit Sub
        End If

        If vp_IsTabActive = True Then
            ' The selected index is compared as a string. Index 1 (Details) keeps vp_InputHasChg4,
            ' and any other page clears it.
            Select Case CStr(TabControl1.SelectedIndex)
                Case "1"
                Case Else
                    vp_InputHasChg4 = False
            End Select

            ' Header is allowed by any of rows 1, 4 or 5 in column 0, unlike the other pages,
            ' which only check row 1.
            If TabControl1.SelectedIndex = 0 And (vp_TabsOnOff(1, 0) = True Or vp_TabsOnOff(4, 0) = True Or vp_TabsOnOff(5, 0) = True) Then
                SetActiveTabsOff()
                vp_TabsOnOff(2, 0) = True
                ' Totals are recalculated only when something flagged vp_UpdTotals. The True
                ' argument is used while posting a shipment or after line totals changed.
                If vp_UpdTotals = True Then
                    If vp_PostShipment = True Or vp_UpdLineTots = True Then
                        ReCalTotal(True)
                    Else
                        ReCalTotal(False)
                    End If
                End If
                CmdCancelEdit.Enabled = True
                CmdApply.Enabled = vp_IsApplyOn
                ' Load type "H" never allows Apply, and the stored Apply state is reset too, so it
                ' stays off on later returns.
                If vp_LoadType = "H" Then
                    CmdApply.Enabled = False
                    vp_IsApplyOn = False

                End If

            ElseIf TabControl1.SelectedIndex = 1 And (vp_TabsOnOff(1, 1) = True) Then
                ' Each allowed sub-page replaces the previous in-use mark with its own column in
                ' row 2.
                SetActiveTabsOff()
                vp_TabsOnOff(2, 1) = True
            ElseIf TabControl1.SelectedIndex = 2 And (vp_TabsOnOff(1, 2) = True) Then
                SetActiveTabsOff()
                vp_TabsOnOff(2, 2) = True
            ElseIf TabControl1.SelectedIndex = 3 And (vp_TabsOnOff(1, 3) = True) Then
                SetActiveTabsOff()
                vp_TabsOnOff(2, 3) = True
            ElseIf TabControl1.SelectedIndex = 4 And (vp_TabsOnOff(1, 4) = True) Then
                SetActiveTabsOff()
                vp_TabsOnOff(2, 4) = True
            ElseIf TabControl1.SelectedIndex = 5 And (vp_TabsOnOff(1, 5) = True) Then
                SetActiveTabsOff()
                vp_TabsOnOff(2, 5) = True
            ElseIf TabControl1.SelectedIndex = 6 And (vp_TabsOnOff(1, 6) = True) Then
                SetActiveTabsOff()
                vp_TabsOnOff(2, 6) = True
            Else
                ' A disallowed tab is undone by reselecting the first page that is both allowed
                ' and in use. If none matches, the selection is left as it is. Column 6 has no
                ' page to return to.
                If vp_TabsOnOff(1, 0) = True And vp_TabsOnOff(2, 0) = True Then
                    TabControl1.SelectedTab = Header
                ElseIf vp_TabsOnOff(1, 1) = True And vp_TabsOnOff(2, 1) = True Then
                    TabControl1.SelectedTab = Details
                ElseIf vp_TabsOnOff(1, 2) = True And vp_TabsOnOff(2, 2) = True Then
                    TabControl1.SelectedTab = Items
                ElseIf vp_TabsOnOff(1, 3) = True And vp_TabsOnOff(2, 3) = True Then
                    TabControl1.SelectedTab = Vendor
                ElseIf vp_TabsOnOff(1, 4) = True And vp_TabsOnOff(2, 4) = True Then
                    TabControl1.SelectedTab = Shipment
                ElseIf vp_TabsOnOff(1, 5) = True And vp_TabsOnOff(2, 5) = True Then
                    TabControl1.SelectedTab = AutoLoad
                End If
                Exit Sub
            End If
        End If

    End Sub
    ''' <summary>
    ''' Handling DataError stops the grids' default error dialog, and both grids show the same
    ''' stored message instead.
    ''' </summary>
    Private Sub AnyDataGridView_DataError(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles DetailsDataGridView.DataError, ShipMentDataGridView.DataError
        v_Msg = v_DataGridMessage
        v_MsgIcon = 3
        p_GetOkOnly()
    End Sub

    ''' <summary>
    ''' Both filter boxes re-run the same filter on every keystroke.
    ''' </summary>
    Private Sub VendorSetFilter_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles m_VendorFilterCustNo.TextChanged, m_VendorFilterName.TextChanged
        VendorSetFilter()
    End Sub
    ''' <summary>
    ''' Rebuilds the vendor grid filter from the filter boxes, then enables Set Vendor only when the
    ''' grid has a current vendor.
    ''' </summary>
    Private Sub VendorSetFilter()

        ' A disabled grid means vendor picking is not open, so the filter and the button state are
        ' left untouched.
        If VendorDataGridView.Enabled = False Then
            Exit Sub
        End If
        CmdSetVendor.Enabled = False
        Try
            ' The name box takes priority (1), then the vendor-number box (2). With both empty,
            ' mode 3 shows every active vendor.
            Dim v_Which As Short = 1
            Dim v_StrToFind = Trim(m_VendorFilterName.Text)
            If Len(v_StrToFind) = 0 Then
                v_StrToFind = Trim(m_VendorFilterCustNo.Text)
                v_Which = 2
            End If
            If Len(v_StrToFind) = 0 Then
                v_Which = 3
            End If

            ' Quotes are doubled for the filter expression, [ ] and a * or % after the first character
            ' are bracketed so they match literally, and "%" is appended for a prefix match. For
            ' example, O'Br becomes O''Br%, which matches O'Brien.
            v_StrToFind = EscapeLikeText(v_StrToFind).Replace("'", "''") & "%"
            Dim v_StrToIvData As String = ""
            ' Mode 3 always lists active vendors except the fixed vendor number 'XXZXZZ'.
            Dim v_StrToNoData As String = "(c_vendno NOT LIKE 'XXZXZZ' AND c_active = True)"
            If v_Which = 1 Then
                v_StrToIvData = "(c_active = True AND c_company LIKE '" & v_StrToFind & "')"
            End If
            If v_Which = 2 Then
                v_StrToIvData = "(c_vendno LIKE '" & v_StrToFind & "' AND c_active = True)"
            End If
            If v_Which = 3 Then
                VendorBindingSource.Filter = v_StrToNoData
            Else
                VendorBindingSource.Filter = v_StrToIvData
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try

        ' This runs even after a filter error, so the button reflects whatever row the grid now
        ' shows.
        If f_IsStringEmpty(VendorC_vendnoTextBox.Text) = False Then
            CmdSetVendor.Enabled = True
        End If

    End Sub
    ''' <summary>
    ''' Starts a new order for the selected vendor. It gets a new order number from the MiscUpdates
    ''' dialog, adds a master row, fills it from the vendor and warehouse, and validates the number.
    ''' On any failure it falls back to Header-only browse mode.
    ''' </summary>
    Private Sub CmdSetVendor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdSetVendor.Click

        If vp_AddingNewOrder = True Then
            v_Msg = "You must select a Type Order when creating a new order..."
            v_MsgIcon = 3
        End If

        ' The dialog is modal, and the new order number comes back through f_ReturnValuesC(9, 1).
        Using CData As New MiscUpdates()
            Dim v_Formname As String = "InvtPO"
            CData.ReceiveVars((v_Formname))
            CData.TopLevel = True
            CData.ShowDialog()
        End Using
        ' A returned value starting with "NOGOOD" means no counter was issued. Nothing has been
        ' added yet, so only the UI state is reset.
        If Mid(f_ReturnValuesC(9, 1), 1, 6) = "NOGOOD" Then
            v_Msg = "Counter not found... Check with administrator..."
            v_MsgIcon = 1
            p_GetOkOnly()
            vp_AddingNewOrder = False
            CmdsOnOff(True, True, False, False)
            InputsOnOff(False)
            SetTabsOnOff(True, False, False, False, False, False, False)
            TabControl1.SelectedTab = Header
            Exit Sub
        End If
        ' AddNew must come before the fields below are written, so the values land in the new row
        ' rather than in the current order.
        MasterBindingSource.AddNew()
        C_invnoTextBox.Text = f_ReturnValuesC(9, 1)
        C_typeorderTextBox.Text = "W"
        C_statcodeTextBox.Text = "O" 'In Process

        ' True fills the order header from the vendor and warehouse fields and zeroes all totals.
        SetUpVendorVars(True)

        ' A bad or duplicate number cancels the pending row, so no order is left half-created.
        If v_TestInvNoID("nothing") = False Then
            MasterBindingSource.CancelEdit()
            vp_AddingNewOrder = False
            CmdsOnOff(True, True, False, False)
            InputsOnOff(False)
            SetTabsOnOff(True, False, False, False, False, False, False)
            TabControl1.SelectedTab = Header
            Exit Sub
        End If
        ' The order is marked changed so saving is required. Only the Header page stays allowed
        ' while the header is completed.
        vp_InputHasChg = True
        CmdsOnOff(False, False, False, True)
        InputsOnOff(True)
        C_termsComboBox.Focus()
        SetTabsOnOff(True, False, False, False, False, False, False)
        TabControl1.SelectedTab = Header

    End Sub
    ''' <summary>
    ''' Returns False and shows a message when the order number fails f_IsValidID8ad, or when a
    ''' non-deleted master row already has the same c_invno. Otherwise it returns True. The argument
    ''' is not read.
    ''' </summary>
    Public Function v_TestInvNoID(ByVal IsGood As String) As Boolean
        v_TestInvNoID = True
        If f_IsValidID8ad(C_invnoTextBox.Text) = False Then
            v_Msg = "Invalid Order Number - Must be 0-9,A-Z... please contact System Administrator..." & Chr(13) & C_invnoTextBox.Text
            v_MsgIcon = 3
            p_GetOkOnly()
            v_TestInvNoID = False
        End If
        If v_TestInvNoID = True Then
            Dim v_MasterTable As DataTable = InventoryDataSet.Master
            Dim v_ShipIn As String = C_invnoTextBox.Text
            ' The duplicate scan runs only after the format check passes, and it stops at the
            ' first match.
            For Each v_MasterRow As DataRow In v_MasterTable.Rows
                ' Deleted rows are skipped because reading a field of a deleted DataRow throws.
                If v_MasterRow.RowState <> DataRowState.Deleted Then
                    If v_MasterRow.Item("c_invno") = v_ShipIn Then
                        v_Msg = "Order Number already exist.. please contact System Administrator..." & Chr(13) & C_invnoTextBox.Text
                        v_MsgIcon = 1
                        p_GetOkOnly()
                        v_TestInvNoID = False
                        Exit Function
                    End If
                End If
            Next
        End If
    End Function
    ''' <summary>
    ''' Clears empty or null vendor and warehouse fields to an empty string, because
    ''' DBNull.Value.ToString yields String.Empty. It also records the default vendor number. With
    ''' True, it also fills a new order header from those fields.
    ''' </summary>
    Private Sub SetUpVendorVars(ByVal DoWhat As Boolean)

        If f_IsEnull(VendorC_companyTextBox.Text) = True Then
            VendorC_companyTextBox.Text = DBNull.Value.ToString
        End If
        If f_IsEnull(VendorC_addr1TextBox.Text) = True Then
            VendorC_addr1TextBox.Text = DBNull.Value.ToString
        End If
        If f_IsEnull(VendorC_addr2TextBox.Text) = True Then
            VendorC_addr2TextBox.Text = DBNull.Value.ToString
        End If
        If f_IsEnull(VendorC_addr3TextBox.Text) = True Then
            VendorC_addr3TextBox.Text = DBNull.Value.ToString
        End If
        If f_IsEnull(VendorC_addr4TextBox.Text) = True Then
            VendorC_addr4TextBox.Text = DBNull.Value.ToString
        End If
        If f_IsEnull(VendorC_cityTextBox.Text) = True Then
            VendorC_cityTextBox.Text = DBNull.Value.ToString
        End If
        If f_IsEnull(VendorC_stateTextBox.Text) = True Then
            VendorC_stateTextBox.Text = DBNull.Value.ToString
        End If
        If f_IsEnull(VendorC_zipTextBox.Text) = True Then
            VendorC_zipTextBox.Text = DBNull.Value.ToString
        End If
        If f_IsEnull(VendorC_noteTextBox.Text) = True Then
            VendorC_noteTextBox.Text = DBNull.Value.ToString
        End If
        If f_IsEnull(VendorC_contactTextBox.Text) = True Then
            VendorC_contactTextBox.Text = DBNull.Value.ToString
        End If
        If f_IsEnull(VendorC_locphoneTextBox.Text) = True Then
            VendorC_locphoneTextBox.Text = DBNull.Value.ToString
        End If
        If f_IsEnull(VendorC_tolphoneTextBox.Text) = True Then
            VendorC_tolphoneTextBox.Text = DBNull.Value.ToString
        End If
        If f_IsEnull(VendorC_locfaxphoneTextBox.Text) = True Then
            VendorC_locfaxphoneTextBox.Text = DBNull.Value.ToString
        End If
        If f_IsEnull(VendorC_mobilephoneTextBox.Text) = True Then
            VendorC_mobilephoneTextBox.Text = DBNull.Value.ToString
        End If
        If f_IsEnull(WhC_selnameTextBox.Text) = True Then
            WhC_selnameTextBox.Text = DBNull.Value.ToString
        End If
        If f_IsEnull(WhC_companyTextBox.Text) = True Then
            WhC_companyTextBox.Text = DBNull.Value.ToString
        End If
        If f_IsEnull(WhC_addr1TextBox.Text) = True Then
            WhC_addr1TextBox.Text = DBNull.Value.ToString
        End If
        If f_IsEnull(WhC_addr2TextBox.Text) = True Then
            WhC_addr2TextBox.Text = DBNull.Value.ToString
        End If
        If f_IsEnull(WhC_addr3TextBox.Text) = True Then
            WhC_addr3TextBox.Text = DBNull.Value.ToString
        End If
        If f_IsEnull(WhC_addr4TextBox.Text) = True Then
            WhC_addr4TextBox.Text = DBNull.Value.ToString
        End If

        ' A blank vendor number falls back to the fixed value "ZZZXZX", so vp_DefVendNo is never
        ' empty.
        vp_DefVendNo = Trim(VendorC_vendnoTextBox.Text)
        If Trim(vp_DefVendNo) = "" Then
            vp_DefVendNo = "ZZZXZX"
        End If
        If DoWhat = True Then
            vp_UpdTotals = True
            ' The user field keeps only the first three characters of the user's name.
            C_userctTextBox.Text = Mid(v_UserSelName, 1, 3)

            C_custnoTextBox.Text = VendorC_vendnoTextBox.Text
            C_shipnoTextBox.Text = "None"
            C_companyTextBox.Text = VendorC_companyTextBox.Text

            C_addressTextBox.Text = Trim(WhC_companyTextBox.Text)
            If Len(Trim(WhC_addr2TextBox.Text)) <> 0 Then
                C_addressTextBox.Text = C_addressTextBox.Text + " - " + Trim(WhC_addr2TextBox.Text)
            End If
            If Len(Trim(WhC_addr3TextBox.Text)) <> 0 Then
                C_addressTextBox.Text = C_addressTextBox.Text + " - " + Trim(WhC_addr3TextBox.Text)
            End If
            If Len(Trim(WhC_addr4TextBox.Text)) <> 0 Then
                C_addressTextBox.Text = C_addressTextBox.Text + " - " + Trim(WhC_addr4TextBox.Text)
            End If
            ' Over 100 trimmed characters cuts the address to its first 99, for example 105
            ' becomes 99. Exactly 100 is kept.
            If CShort(Len(Trim(C_addressTextBox.Text))) > 100 Then
                C_addressTextBox.Text = Mid(C_addressTextBox.Text, 1, 99)
            End If

            C_termsComboBox.SelectedIndex = -1 : C_shipviaComboBox.SelectedIndex = -1 ' Mono: a list showing the new row's blank keeps its item selected and raises no change (so writes nothing into the row) when given that item again
            C_termsComboBox.Text = VendorC_termsTextBox.Text
            C_shipviaComboBox.SelectedIndex = 0

            ' The warehouse code is the first three characters of its name, and the vendor's
            ' account number becomes the PO number.
            C_warehouseTextBox.Text = Mid(WhC_selnameTextBox.Text, 1, 3)
            C_ponumTextBox.Text = VendorC_acctnumberTextBox.Text
            C_terrcodeTextBox.Text = ""
            C_taxcodeTextBox.Text = ""
            C_deptcodeTextBox.Text = ""
            apC_InvNoTextBox.Text = ""

            ' The added date comes from v_StrToDayDate after f_GetStrDate. The required date
            ' starts at now and is replaced by f_ReturnMidNightOrDay's result.
            f_GetStrDate(True)
            C_dteaddedTextBox.Text = v_StrToDayDate
            C_dterequireDateTimePicker.Value = Date.Now
            Dim v_SetEndDay As DateTime = f_ReturnMidNightOrDay(True, C_dterequireDateTimePicker.Value)
            C_dterequireDateTimePicker.Value = v_SetEndDay
            C_inhouseCheckBox.CheckState = CheckState.Unchecked
            C_cashdiscCheckBox.CheckState = CheckState.Unchecked
            C_taxitemCheckBox.CheckState = CheckState.Unchecked
            C_salestaxCheckBox.CheckState = CheckState.Unchecked
            C_shippingCheckBox.CheckState = CheckState.Unchecked
            C_convquoteCheckBox.CheckState = CheckState.Unchecked
            ' Every amount starts at "0.00" and discount days at "0", so the totals recalculation
            ' starts from a clean base.
            C_colamtTextBox.Text = "0.00"
            C_subtotalTextBox.Text = "0.00"
            C_totsaleTextBox.Text = "0.00"
            C_shipamtTextBox.Text = "0.00"
            C_sltaxTextBox.Text = "0.00"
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
    ''' Double-clicking a vendor row applies it to the current order. While a new order is being
    ''' created, only the field cleanup runs, and CmdSetVendor_Click does the fill.
    ''' </summary>
    Private Sub VendorDataGridView_RowHeaderMouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellMouseEventArgs) Handles VendorDataGridView.RowHeaderMouseDoubleClick

        If vp_IsTabLoading = True Then
            Exit Sub
        End If

        If VendorDataGridView.Enabled = False Then
            Exit Sub
        End If

        If vp_AddingNewOrder = True Then
            SetUpVendorVars(False)
            Exit Sub
        End If
        SetUpVendorVars(True)

    End Sub

End Class
