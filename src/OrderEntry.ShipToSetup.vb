Partial Public Class OrderEntry
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs the whole new-order setup in a fixed order, where each failed check exits before the
    ''' next. First it checks the type-order choice and the ship-to account. Then it settles the
    ''' warehouse, handles any credit alert, and draws a number from the counter dialog. Only then
    ''' does it add the row, fill it through SetUpShipToVars and validate the number through
    ''' v_TestInvNoID. A failure after AddNew cancels the row and puts the form back in browse mode.
    ''' </summary>
    Private Sub CmdSetShipTo_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CmdSetShipTo.Click
        ' The button text still holding the "**Select**" placeholder means no type order was
        ' chosen, and the header later needs its first character.
        If vp_AddingNewOrder And Trim(CmdTypeOrder.Text) = "**Select**" Then
            v_Msg = "You must select a Type Order when creating a new order..."
            v_MsgIcon = 3
            p_GetOkOnly()
            CmdTypeOrder.Focus()
            Exit Sub
        End If

        ' Without a ship-to number the header would get no C_shipno, so the new order is refused.
        If vp_AddingNewOrder And f_IsStringEmpty(ShipToC_shipnoTextBox.Text) Then
            v_Msg = "At least one ShipTo Account must be setup in CFM when creating a new order..."
            v_MsgIcon = 3
            p_GetOkOnly()
            m_BillFilterName.Focus()
            Exit Sub
        End If

        Dim cWarehouse As String
        ' Only the first three characters of the account's warehouse field take part in
        ' comparisons, both against the code list and against v_CompNo.
        cWarehouse = Mid(ShipToC_misc5WarehouseTextBox.Text, 1, 3)

        ' The flag starts True and is set False only when a matching code is found, so True here
        ' means the account's warehouse is not in v_cWarehouseCodes and the first alert below
        ' fires.
        Dim vWarehouseFound As Boolean = True

        ' Scans at most 100 entries and stops at the first empty one, so codes after a gap are
        ' never compared. Example: list "001","002","" with cWarehouse "002" matches at index 1
        ' and the flag becomes False.
        For iWarehouse As Int16 = 0 To 99
            If f_IsStringEmpty(v_cWarehouseCodes(iWarehouse)) Then
                Exit For
            Else
                If Mid(v_cWarehouseCodes(iWarehouse), 1, 3) = cWarehouse Then
                    vWarehouseFound = False
                    Exit For
                End If
            End If
        Next

        ' Answering Yes replaces the warehouse with the logged-in one, which also keeps the next
        ' check from firing a second prompt.
        If vp_AddingNewOrder And vWarehouseFound Then
            v_Msg = "WAREHOUSE ALERT - This account has no default Warehouse setup or the Warehouse is not active... This order will be created for Default Warehouse - " & Mid(v_CompNo, 1, 3) & "... Do you want to continue to create this order?"
            v_MsgIcon = 2
            p_GetYesNo()
            If v_ans = "No" Then
                m_BillFilterName.Focus()
                Exit Sub
            Else
                cWarehouse = Mid(v_CompNo, 1, 3)
            End If
        End If

        ' Even a listed warehouse is switched to the logged-in one. Example: cWarehouse "002" with
        ' v_CompNo starting "001" prompts, and Yes makes it "001". These warehouse checks only
        ' apply while adding a new order.
        If vp_AddingNewOrder And cWarehouse <> Mid(v_CompNo, 1, 3) Then
            v_Msg = "WAREHOUSE ALERT - This Order Entry Program will only create orders for the Warehouse that you're logged into... This order will be created for Default Warehouse - " & Mid(v_CompNo, 1, 3) & "... Do you want to continue to create this order?"
            v_MsgIcon = 2
            p_GetYesNo()
            If v_ans = "No" Then
                m_BillFilterName.Focus()
                Exit Sub
            Else
                cWarehouse = Mid(v_CompNo, 1, 3)
            End If
        End If

        ' The credit checks run whether or not a new order is being added. A lock is only
        ' considered when the credit-alert box is also checked.
        If BillingC_crdalertCheckBox.CheckState = CheckState.Checked Then
            If BillingC_lockalertCheckBox.CheckState = CheckState.Checked Then
                v_Msg = "CREDIT ALERT LOCK - This account has been put on credit hold lockdown... Please contact Administrator for the Allow Credit Lock Password... Do you want to continue to create this order?"
                v_MsgIcon = 2
                p_GetYesNo()
                If v_ans = "No" Then Exit Sub

                ' The dialog must run and close before slot 12 of the shared value store is read,
                ' because f_ReturnValuesC(12, 1) picks up what the dialog left there.
                Using f12 As New GLUpdates
                    With f12
                        .ReceiveVars("SetPassword12") : f12.TopLevel = True : f12.ShowDialog()
                    End With
                End Using

                Dim cCode As String = ""
                cCode = f_ReturnValuesC(12, 1)
                Dim strText As String = "Please enter the Allow Credit Lock Password:"
                Dim strCaption As String = "On Hold Lockdown Security"
                Dim strDefault As String = ""
                ' GetChar is 1-based, so this is the 44th character of v_UsersOptions. When it is
                ' "Y", the prompt opens with the expected password already filled in.
                If GetChar(v_UsersOptions, 44) = "Y" Then strDefault = cCode
                ' The entry must equal cCode exactly, case included. Cancel returns an empty
                ' string, which goes through the same comparison.
                If Not InputBox(strText, strCaption, strDefault) = cCode Then
                    v_Msg = "Invalid Password... This process requires a unique password for security reasons... Please contact Administrator for that password..."
                    v_MsgIcon = 3
                    p_GetOkOnly()
                    Exit Sub
                End If
            Else
                v_Msg = "CREDIT ALERT - This account has been put on credit alert... Do you want to continue to create this order?"
                v_MsgIcon = 2
                p_GetYesNo()
                If v_ans = "No" Then Exit Sub
            End If
        End If

        ' Slot 9 carries the warehouse into the MiscUpdates "WorkNo" dialog, and after the dialog
        ' closes the same slot holds the new order number or a "NOGOOD" marker.
        p_PassValuesC(9, cWarehouse)
        Using f9 As New MiscUpdates
            With f9
                .ReceiveVars("WorkNo") : f9.TopLevel = True : f9.ShowDialog()
            End With
        End Using

        Dim cValue As String = ""
        cValue = f_ReturnValuesC(9, 1)
        ' A "NOGOOD" prefix means no counter was available, so adding stops before any row is
        ' created and the form goes back to browse mode with the Header tab shown.
        If Mid(cValue, 1, 6) = "NOGOOD" Then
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

        ' The order-from text is saved first because AddNew makes a blank row current, and the
        ' bound text box would then show that row's empty value. The saved text is written back
        ' right after.
        Dim cOrderFrom As String = Trim(C_orderfromTextBox.Text)

        MasterBindingSource.AddNew()

        C_orderfromTextBox.Text = cOrderFrom
        ' Reads slot 9 again, which still holds the value checked above.
        C_invnoTextBox.Text = f_ReturnValuesC(9, 1)
        ' Only the first character of the chosen type order is stored, and later checks such as
        ' "R", "W" and "Q" test that character.
        C_typeorderTextBox.Text = Mid(CmdTypeOrder.Text, 1, 1)
        C_statcodeTextBox.Text = "O"
        C_warehouseTextBox.Text = cWarehouse

        ' Passing True makes SetUpShipToVars fill the header fields as well as refresh the account
        ' display.
        SetUpShipToVars(True)

        ' Hot notes are shown only when warehouse option 6 is on and the ship-to has notes.
        If v_cWareHouseOpt(6) And Not f_IsStringEmpty(ShipToC_hotnotesTextBox.Text) Then
            v_Msg = "HotNotes - " & Trim(ShipToC_hotnotesTextBox.Text)
            v_MsgIcon = 4
            p_GetOkOnly()
        End If

        ' An invalid or duplicate number discards the new row with CancelEdit, so nothing
        ' half-filled is left in Master.
        If Not v_TestInvNoID("nothing") Then
            MasterBindingSource.CancelEdit()
            vp_AddingNewOrder = False
            CmdsOnOff(True, True, False, False)
            InputsOnOff(False)
            SetTabsOnOff(True, False, False, False, False, False, False)
            TabControl1.SelectedTab = Header
            Exit Sub
        End If

        ' This flag is set only once the number has passed validation.
        vp_AddingNewOrderSet = True

        ' Type orders whose code contains W or Q go through TestShippingAuto.
        If f_IsThisCharPresent("WQ", C_typeorderTextBox.Text) Then TestShippingAuto()

        ' C_orderfromTextBox_TextChanged skips p_SetApplyMast while vp_AddingNewOrder is set, so
        ' this change flag does not trigger that handler during the new order.
        vp_InputHasChg = True

        ' Switches the buttons and inputs into edit mode and puts the cursor on terms, which
        ' SetUpShipToVars has already defaulted from billing.
        CmdsOnOff(False, False, False, True)
        InputsOnOff(True)
        C_termsComboBox.Focus()
        SetTabsOnOff(True, False, False, False, False, False, False)
        TabControl1.SelectedTab = Header
    End Sub

    ''' <summary>
    ''' Returns True unless C_invnoTextBox fails f_IsValidID8ad or matches c_invno of a row in
    ''' OrdersDataSet.Master. Each failure shows its own message, and the duplicate scan runs only
    ''' after the format check passes. The IsGood argument is not read.
    ''' </summary>
    Public Function v_TestInvNoID(ByVal IsGood As String) As Boolean
        v_TestInvNoID = True

        If Not f_IsValidID8ad(C_invnoTextBox.Text) Then
            v_Msg = "Invalid Order Number - Must be 0-9,A-Z... please contact System Administrator..." & vbCr & C_invnoTextBox.Text
            v_MsgIcon = 3
            p_GetOkOnly()
            v_TestInvNoID = False
        End If

        ' The scan stops at the first match, so only one duplicate message is shown.
        If v_TestInvNoID Then
            With Me.OrdersDataSet.Master
                Dim cValue As String
                cValue = C_invnoTextBox.Text
                For Each ntable As DataRow In .Rows
                    ' Deleted rows are skipped because reading a field of a deleted DataRow throws
                    ' in ADO.NET, and a deleted order's number is not counted as taken.
                    If ntable.RowState <> DataRowState.Deleted Then
                        If ntable("c_invno") = cValue Then
                            v_Msg = "Order Number already exist.. please contact System Administrator..." & vbCr & C_invnoTextBox.Text
                            v_MsgIcon = 1 : p_GetOkOnly()
                            v_TestInvNoID = False
                            Exit For
                        End If
                    End If
                Next
            End With
        End If
    End Function

    ''' <summary>
    ''' While adding a new order, this only refreshes the account display and takes the ship-to
    ''' contact as the order-from name. Otherwise it passes True, which rewrites the current
    ''' record's header fields from the selected ship-to.
    ''' </summary>
    Private Sub ShipToDataGridView_RowHeaderMouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellMouseEventArgs) Handles ShipToDataGridView.RowHeaderMouseDoubleClick
        ' Ignored while tabs are loading or the grid is disabled, so data binding during setup
        ' does not fire it.
        If vp_IsTabLoading OrElse Not ShipToDataGridView.Enabled Then Exit Sub

        If vp_AddingNewOrder Then
            SetUpShipToVars(False)
            C_orderfromTextBox.Text = ShipToC_contactTextBox.Text
        Else
            SetUpShipToVars(True)
        End If
    End Sub

    Private Sub BillingDataGridView_SelectionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles BillingDataGridView.SelectionChanged
        If vp_IsTabLoading OrElse Not BillingDataGridView.Enabled Then Exit Sub

        ' Starts from "Good" and moves up in severity. The lock only counts when the credit alert
        ' is also checked. SetUpShipToVars sets the same three states.
        BillingStatus.ForeColor = System.Drawing.Color.Black : BillingStatus.Text = "Good"
        If BillingC_crdalertCheckBox.CheckState = CheckState.Checked Then
            BillingStatus.ForeColor = System.Drawing.Color.DarkBlue : BillingStatus.Text = "Credit Alert"
            If BillingC_lockalertCheckBox.CheckState = CheckState.Checked Then
                BillingStatus.ForeColor = System.Drawing.Color.DarkRed : BillingStatus.Text = "Credit Alert - LOCKED"
            End If
        End If
        BillingStatus.Refresh()
    End Sub

    Private Sub C_orderfromTextBox_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles C_orderfromTextBox.TextChanged
        ' Edits to order-from on an existing order, once input has changed, mark the master for
        ' applying. A new order is left alone.
        If vp_InputHasChg And Not vp_AddingNewOrder Then p_SetApplyMast()
    End Sub

    ''' <summary>
    ''' With DoWhat False it only cleans the billing and ship-to display fields, totals the balance,
    ''' builds the default routes and sets the credit status. With True it also fills every header
    ''' field of the current order and resets its amounts, flags and dates.
    ''' </summary>
    Private Sub SetUpShipToVars(ByVal DoWhat As Boolean)
        ' Text that f_IsEnull flags is overwritten with the string form of DBNull.Value, so the
        ' Trim, Len and concatenation steps below work on plain strings.
        If f_IsEnull(BillingC_companyTextBox.Text) Then BillingC_companyTextBox.Text = System.DBNull.Value.ToString
        If f_IsEnull(BillingC_addr1TextBox.Text) Then BillingC_addr1TextBox.Text = System.DBNull.Value.ToString
        If f_IsEnull(BillingC_addr2TextBox.Text) Then BillingC_addr2TextBox.Text = System.DBNull.Value.ToString
        If f_IsEnull(BillingC_addr3TextBox.Text) Then BillingC_addr3TextBox.Text = System.DBNull.Value.ToString
        If f_IsEnull(BillingC_addr4TextBox.Text) Then BillingC_addr4TextBox.Text = System.DBNull.Value.ToString
        If f_IsEnull(BillingC_cityTextBox.Text) Then BillingC_cityTextBox.Text = System.DBNull.Value.ToString
        If f_IsEnull(BillingC_stateTextBox.Text) Then BillingC_stateTextBox.Text = System.DBNull.Value.ToString
        If f_IsEnull(BillingC_zipTextBox.Text) Then BillingC_zipTextBox.Text = System.DBNull.Value.ToString
        If f_IsEnull(BillingC_noteTextBox.Text) Then BillingC_noteTextBox.Text = System.DBNull.Value.ToString

        Dim nBalance As Decimal = 0
        Dim pBalance As Decimal = 0
        Dim cBalance As Decimal = 0

        ' TryParse leaves 0 when the text is not a number, so a blank balance adds nothing.
        Decimal.TryParse(BillingC_balanceTextBox.Text, nBalance)
        Decimal.TryParse(BillingC_pbalanceTextBox.Text, pBalance)
        Decimal.TryParse(BillingC_cbalanceTextBox.Text, cBalance)

        ' The combined balance is always recomputed from the two parts, whatever the field held
        ' before. Example: 120.50 plus 30 gives 150.50, shown with N2 as "150.50" (1234.5 would
        ' show "1,234.50" under en-US).
        cBalance = nBalance + pBalance
        BillingC_cbalanceTextBox.Text = cBalance.ToString("N2")

        If f_IsEnull(ShipToC_companyTextBox.Text) Then ShipToC_companyTextBox.Text = System.DBNull.Value.ToString
        If f_IsEnull(ShipToC_addr1TextBox.Text) Then ShipToC_addr1TextBox.Text = System.DBNull.Value.ToString
        If f_IsEnull(ShipToC_addr2TextBox.Text) Then ShipToC_addr2TextBox.Text = System.DBNull.Value.ToString
        If f_IsEnull(ShipToC_addr3TextBox.Text) Then ShipToC_addr3TextBox.Text = System.DBNull.Value.ToString
        If f_IsEnull(ShipToC_addr4TextBox.Text) Then ShipToC_addr4TextBox.Text = System.DBNull.Value.ToString
        If f_IsEnull(ShipToC_cityTextBox.Text) Then ShipToC_cityTextBox.Text = System.DBNull.Value.ToString
        If f_IsEnull(ShipToC_stateTextBox.Text) Then ShipToC_stateTextBox.Text = System.DBNull.Value.ToString
        If f_IsEnull(ShipToC_zipTextBox.Text) Then ShipToC_zipTextBox.Text = System.DBNull.Value.ToString
        If f_IsEnull(ShipToC_contactTextBox.Text) Then ShipToC_contactTextBox.Text = System.DBNull.Value.ToString
        If f_IsEnull(ShipToC_locphoneTextBox.Text) Then ShipToC_locphoneTextBox.Text = System.DBNull.Value.ToString
        If f_IsEnull(ShipToC_tolphoneTextBox.Text) Then ShipToC_tolphoneTextBox.Text = System.DBNull.Value.ToString
        If f_IsEnull(ShipToC_locfaxphoneTextBox.Text) Then ShipToC_locfaxphoneTextBox.Text = System.DBNull.Value.ToString
        If f_IsEnull(ShipToC_mobilephoneTextBox.Text) Then ShipToC_mobilephoneTextBox.Text = System.DBNull.Value.ToString
        If f_IsEnull(ShipToC_mapcodeTextBox.Text) Then ShipToC_mapcodeTextBox.Text = System.DBNull.Value.ToString
        If f_IsEnull(ShipToC_terrcodeTextBox.Text) Then ShipToC_terrcodeTextBox.Text = System.DBNull.Value.ToString
        If f_IsEnull(ShipToC_taxcodeTextBox.Text) Then ShipToC_taxcodeTextBox.Text = System.DBNull.Value.ToString
        If f_IsEnull(ShipToC_route1TextBox.Text) Then ShipToC_route1TextBox.Text = System.DBNull.Value.ToString
        If f_IsEnull(ShipToC_route2TextBox.Text) Then ShipToC_route2TextBox.Text = System.DBNull.Value.ToString
        If f_IsEnull(ShipToC_route3TextBox.Text) Then ShipToC_route3TextBox.Text = System.DBNull.Value.ToString
        If f_IsEnull(ShipToC_route4TextBox.Text) Then ShipToC_route4TextBox.Text = System.DBNull.Value.ToString
        If f_IsEnull(ShipToC_route5TextBox.Text) Then ShipToC_route5TextBox.Text = System.DBNull.Value.ToString
        If f_IsEnull(ShipToC_comt1TextBox.Text) Then ShipToC_comt1TextBox.Text = System.DBNull.Value.ToString
        If f_IsEnull(ShipToC_comt2TextBox.Text) Then ShipToC_comt2TextBox.Text = System.DBNull.Value.ToString
        If f_IsEnull(ShipToC_comt3TextBox.Text) Then ShipToC_comt3TextBox.Text = System.DBNull.Value.ToString
        If f_IsEnull(ShipToC_hotnotesTextBox.Text) Then ShipToC_hotnotesTextBox.Text = System.DBNull.Value.ToString
        If f_IsEnull(ShipToC_mdvendorTextBox.Text) Then ShipToC_mdvendorTextBox.Text = System.DBNull.Value.ToString
        If f_IsEnull(ShipToC_mbvendorTextBox.Text) Then ShipToC_mbvendorTextBox.Text = System.DBNull.Value.ToString
        If f_IsEnull(ShipToC_glvendorTextBox.Text) Then ShipToC_glvendorTextBox.Text = System.DBNull.Value.ToString
        If f_IsEnull(ShipToC_fbvendorTextBox.Text) Then ShipToC_fbvendorTextBox.Text = System.DBNull.Value.ToString

        ' Joins the five routes with single spaces and trims only the ends, so empty middle routes
        ' leave double spaces. Example: "A","","C","","" gives "A  C".
        m_DefaultRoutes.Text = Trim(ShipToC_route1TextBox.Text)
        m_DefaultRoutes.Text = m_DefaultRoutes.Text & " " & Trim(ShipToC_route2TextBox.Text)
        m_DefaultRoutes.Text = m_DefaultRoutes.Text & " " & Trim(ShipToC_route3TextBox.Text)
        m_DefaultRoutes.Text = m_DefaultRoutes.Text & " " & Trim(ShipToC_route4TextBox.Text)
        m_DefaultRoutes.Text = m_DefaultRoutes.Text & " " & Trim(ShipToC_route5TextBox.Text)
        m_DefaultRoutes.Text = Trim(m_DefaultRoutes.Text)

        BillingStatus.ForeColor = System.Drawing.Color.Black : BillingStatus.Text = "Good"
        If BillingC_crdalertCheckBox.CheckState = CheckState.Checked Then
            BillingStatus.ForeColor = System.Drawing.Color.DarkBlue : BillingStatus.Text = "Credit Alert"
            If BillingC_lockalertCheckBox.CheckState = CheckState.Checked Then
                BillingStatus.ForeColor = System.Drawing.Color.DarkRed : BillingStatus.Text = "Credit Alert - LOCKED"
            End If
        End If

        ' Everything after this point writes into the order header, so it runs only for DoWhat
        ' True.
        If Not DoWhat Then Exit Sub

        vp_UpdTotals = True

        ' The user code on the order is the first three characters of v_UserSelName.
        C_userctTextBox.Text = Mid(v_UserSelName, 1, 3)
        C_custnoTextBox.Text = BillingC_custnoTextBox.Text
        C_shipnoTextBox.Text = ShipToC_shipnoTextBox.Text
        C_companyTextBox.Text = BillingC_companyTextBox.Text
        ' Builds one address line: addr1, then each non-empty addr2 to addr4 after " - ", then the
        ' city, state and zip when a zip exists. Example: "12 Main", "Suite 4", "Akron", "OH",
        ' "44301" gives "12 Main - Suite 4 - Akron,OH 44301".
        C_addressTextBox.Text = Trim(ShipToC_addr1TextBox.Text)
        If Len(Trim(ShipToC_addr2TextBox.Text)) <> 0 Then C_addressTextBox.Text = C_addressTextBox.Text & " - " & Trim(ShipToC_addr2TextBox.Text)
        If Len(Trim(ShipToC_addr3TextBox.Text)) <> 0 Then C_addressTextBox.Text = C_addressTextBox.Text & " - " & Trim(ShipToC_addr3TextBox.Text)
        If Len(Trim(ShipToC_addr4TextBox.Text)) <> 0 Then C_addressTextBox.Text = C_addressTextBox.Text & " - " & Trim(ShipToC_addr4TextBox.Text)

        If Len(Trim(ShipToC_zipTextBox.Text)) > 0 Then
            C_addressTextBox.Text = C_addressTextBox.Text & " - " & Trim(ShipToC_cityTextBox.Text)
            If v_cCountry = "United States" Then
                C_addressTextBox.Text = C_addressTextBox.Text & "," & Trim(ShipToC_stateTextBox.Text)
            Else
                C_addressTextBox.Text = C_addressTextBox.Text & "," & Trim(ShipToC_stateTextBox.Text)
            End If
            C_addressTextBox.Text = C_addressTextBox.Text & " " & Trim(ShipToC_zipTextBox.Text)
        End If

        ' The length test uses the trimmed text and the cut keeps the first 99 characters, so a
        ' 100-character address stays whole and a 101-character one loses two.
        If CShort(Len(Trim(C_addressTextBox.Text))) > 100 Then C_addressTextBox.Text = Mid(C_addressTextBox.Text, 1, 99)
        ' For Mono: a text not in the list leaves the last entry selected, so picking that entry changed nothing; none is selected, as on Windows.
        If C_termsComboBox.FindStringExact(BillingC_termsTextBox.Text) = -1 Then C_termsComboBox.SelectedIndex = -1
        If C_shipviaComboBox.FindStringExact(ShipToC_shipviaTextBox.Text) = -1 Then C_shipviaComboBox.SelectedIndex = -1
        C_termsComboBox.Text = BillingC_termsTextBox.Text
        C_shipviaComboBox.Text = ShipToC_shipviaTextBox.Text
        ' For Mono: a list already on the entry just set raises no TextChanged, so its binding is written here.
        C_termsComboBox.DataBindings("Text").WriteValue() : C_shipviaComboBox.DataBindings("Text").WriteValue()
        ' Warehouse option 4 leaves the order route blank instead of taking ship-to route 1.
        C_routeTextBox.Text = ShipToC_route1TextBox.Text : If v_cWareHouseOpt(4) Then C_routeTextBox.Text = ""
        C_ponumTextBox.Text = ""
        C_terrcodeTextBox.Text = ShipToC_terrcodeTextBox.Text
        C_taxcodeTextBox.Text = ShipToC_taxcodeTextBox.Text
        ' The department code is cleared before SetSalesmanCode runs, so it stays empty unless the
        ' lookup finds an active salesman.
        C_deptcodeTextBox.Text = ""
        SetSalesmanCode(Trim(C_terrcodeTextBox.Text))
        C_mapcodeTextBox.Text = Trim(ShipToC_mapcodeTextBox.Text)
        C_comt1TextBox.Text = ShipToC_comt1TextBox.Text
        C_comt2TextBox.Text = ShipToC_comt2TextBox.Text
        C_comt3TextBox.Text = ShipToC_comt3TextBox.Text
        ' An order-from value already present, such as the one restored in CmdSetShipTo_Click, is
        ' kept. Only an empty one takes the ship-to contact.
        If f_IsStringEmpty(C_orderfromTextBox.Text) Then C_orderfromTextBox.Text = ShipToC_contactTextBox.Text

        ' v_StrToDayDate is read right after f_GetStrDate(True) runs.
        f_GetStrDate(True)
        C_dteaddedTextBox.Text = v_StrToDayDate
        Dim cValue As String = ""

        ' The 49th character of v_UserDefaults gives the default due days, 0 to 9, and a non-digit
        ' falls back to 0. Example: "3" sets the required date to today plus three days before
        ' f_ReturnMidNightOrDay adjusts its time.
        cValue = Mid(v_UserDefaults, 49, 1)
        If Not f_IsThisCharPresent("0123456789", cValue) Then cValue = "0"
        Dim nDueDays As Int16 = 0
        Int16.TryParse(cValue, nDueDays)
        C_dterequireDateTimePicker.Value = DateTime.Now.AddDays(nDueDays)
        f_ReturnStrDate(False, C_dterequireDateTimePicker.Value)
        C_dterequireDateTimePicker.Value = f_ReturnMidNightOrDay(True, C_dterequireDateTimePicker.Value)

        C_inhouseCheckBox.CheckState = CheckState.Unchecked
        C_cashdiscCheckBox.CheckState = CheckState.Checked

        C_taxitemCheckBox.CheckState = CheckState.Unchecked
        If BillingC_taxitemCheckBox.CheckState = CheckState.Checked Then C_taxitemCheckBox.CheckState = CheckState.Checked

        C_salestaxCheckBox.CheckState = CheckState.Unchecked
        If BillingC_salestaxCheckBox.CheckState = CheckState.Checked Then C_salestaxCheckBox.CheckState = CheckState.Checked

        C_shippingCheckBox.CheckState = CheckState.Unchecked : C_convquoteCheckBox.CheckState = CheckState.Unchecked
        C_colamtTextBox.Text = "0.00"
        C_subtotalTextBox.Text = "0.00" : C_totsaleTextBox.Text = "0.00" : C_shipamtTextBox.Text = "0.00" : C_sltaxTextBox.Text = "0.00"
        ' The collection amount comes from billing only when a collection notice is set, and a
        ' type "R" order always gets 0.00.
        If BillingC_colnoticeCheckBox.CheckState = CheckState.Checked Then
            C_colamtTextBox.Text = BillingC_colamtTextBox.Text
            If C_typeorderTextBox.Text = "R" Then C_colamtTextBox.Text = "0.00"
        End If
        C_ibalTextBox.Text = "0.00"
        C_discbalTextBox.Text = "0.00" : C_discamtTextBox.Text = "0.00" : C_discdaysTextBox.Text = "0"
        C_sttaxTextBox.Text = "0.00" : C_cttaxTextBox.Text = "0.00" : C_cytaxTextBox.Text = "0.00"
        C_ups1TextBox.Text = "0.00" : C_ups2TextBox.Text = "0.00" : C_ups3TextBox.Text = "0.00" : C_ups4TextBox.Text = "0.00" : C_ups5TextBox.Text = "0.00"
        C_taxableTextBox.Text = "0.00" : C_wholesaleTextBox.Text = "0.00"
        C_addonTextBox.Text = ""
        C_totbalpluscolTextBox.Text = "0.00"
        C_closedTextBox.Text = "N"
        C_cardidTextBox.Text = "NOTUSED"
    End Sub

    ''' <summary>
    ''' Makes two passes over LookUp2, each keeping only active level "2" rows. The first pass finds
    ''' the type "03" row whose code equals the territory and takes its salesman. The second finds
    ''' the type "02" row with that salesman code and puts it into the department code. Example:
    ''' territory "T1" with salesman "S5" sets "S5" only if an active type "02" row "S5" exists.
    ''' </summary>
    Private Sub SetSalesmanCode(ByVal cTerrCode As String)
        If f_IsStringEmpty(cTerrCode) Then Exit Sub

        Dim cSalesMan As String = ""
        With Me.SystemDataSet.LookUp2
            For Each ntable As DataRow In .Rows
                If ntable("c_level") = "2" And ntable("c_active") = True And ntable("c_typeid") = "03" Then
                    If ntable("c_codeid") = cTerrCode Then
                        ' A matching territory row with a null salesman is passed over, and the
                        ' search goes on to later rows.
                        If Not IsDBNull(ntable("c_salesman")) Then
                            cSalesMan = ntable("c_salesman") : Exit For
                        End If
                    End If
                End If
            Next

            ' With no salesman found, the department code keeps the empty value set by
            ' SetUpShipToVars.
            If f_IsStringEmpty(cSalesMan) Then Exit Sub

            For Each ntable As DataRow In .Rows
                If ntable("c_level") = "2" And ntable("c_active") = True And ntable("c_typeid") = "02" Then
                    If ntable("c_codeid") = cSalesMan Then
                        C_deptcodeTextBox.Text = ntable("c_codeid")
                        Exit Sub
                    End If
                End If
            Next
        End With
    End Sub
End Class
