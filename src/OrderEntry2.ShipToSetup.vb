Imports System.Threading

Partial Public Class OrderEntry2
    Inherits System.Windows.Forms.Form

#Region "Shared Code"

    ''' <summary>
    ''' Validates a new order before creating it, in this order: type chosen, ship-to account
    ''' present, warehouse resolved, credit status cleared, order number issued and checked. Each
    ''' failed check shows a message and returns before MasterBindingSource.AddNew is reached, so no
    ''' header row exists yet.
    ''' </summary>
    Private Sub CmdSetShipTo_Click(ByVal sender As Object, ByVal e As EventArgs) Handles CmdSetShipTo.Click
        ' The "**Select**" text in CmdTypeOrder means no order type was picked; only its first
        ' character is later stored in C_typeorderTextBox.
        If vp_AddingNewOrder And Trim(CmdTypeOrder.Text) = "**Select**" Then
            v_Msg = "You must select a Type Order when creating a new order..."
            v_MsgIcon = 3
            p_GetOkOnly()
            CmdTypeOrder.Focus()
            Exit Sub
        End If
        ' A new order needs a ship-to number because SetUpShipToVars copies it into
        ' C_shipnoTextBox.
        If vp_AddingNewOrder And f_IsStringEmpty(ShipToC_shipnoTextBox.Text) Then
            v_Msg = "At least one Service Account must be setup in CFM when creating a new order..."
            v_MsgIcon = 3
            p_GetOkOnly()
            m_BillFilterName.Focus()
            Exit Sub
        End If
        ' Warehouses are compared on their first three characters only, both here and in
        ' v_cWarehouseCodes.
        Dim cWarehouse As String = Mid(ShipToC_misc5WarehouseTextBox.Text, 1, 3)
        Dim lNoWarehouse As Boolean = True
        Dim cOrderFrom As String
        ' Scans at most 100 entries and stops at the first empty one, so codes placed after a gap
        ' are never checked; lNoWarehouse stays True when nothing matches.
        For n As Short = 0 To 99
            If f_IsStringEmpty(v_cWarehouseCodes(n)) Then Exit For
            If Mid(v_cWarehouseCodes(n), 1, 3) = cWarehouse Then
                lNoWarehouse = False
                Exit For
            End If
        Next
        ' The user may continue despite the warning; the warehouse then becomes the first three
        ' characters of v_CompNo.
        If vp_AddingNewOrder And lNoWarehouse Then
            v_Msg = "WAREHOUSE ALERT - This account has no default Warehouse setup or the Warehouse is not active... This order will be created for Default Warehouse - " & Mid(v_CompNo, 1, 3) & "... Do you want to continue to create this order?"
            v_MsgIcon = 2
            p_GetYesNo()
            If v_ans = "No" Then
                m_BillFilterName.Focus()
                Exit Sub
            End If
            cWarehouse = Mid(v_CompNo, 1, 3)
        End If
        ' When adding, any other warehouse is replaced, so a new order always carries the first
        ' three characters of v_CompNo, whether or not the account's warehouse was found.
        If vp_AddingNewOrder And cWarehouse <> Mid(v_CompNo, 1, 3) Then
            cWarehouse = Mid(v_CompNo, 1, 3)
        End If

        ' Runs whether or not vp_AddingNewOrder is set. The lock box is only consulted when the
        ' alert box is checked, matching the BillingStatus logic.
        If BillingC_crdalertCheckBox.CheckState = CheckState.Checked Then
            If BillingC_lockalertCheckBox.CheckState = CheckState.Checked Then
                v_Msg = "CREDIT ALERT LOCK - This account has been put on credit hold lockdown... Please contact Administrator for the Allow Credit Lock Password... Do you want to continue to create this order?"
                v_MsgIcon = 2
                p_GetYesNo()
                If v_ans = "No" Then Exit Sub
                ' The GLUpdates dialog must be shown and closed before slot 12 is read on the next
                ' line.
                Using frmGL As New GLUpdates
                    With frmGL
                        .ReceiveVars("SetPassword12")
                        .TopLevel = True
                        .ShowDialog()
                    End With
                End Using
                Dim cPassword As String = f_ReturnValuesC(12, 1)
                Dim cPrompt As String = "Please enter the Allow Credit Lock Password:"
                Dim cTitle As String = "On Hold Lockdown Security"
                Dim cDefault As String = ""
                ' When the 44th character of v_UsersOptions is "Y", the input box opens already
                ' holding the expected password.
                If GetChar(v_UsersOptions, 44) = "Y" Then cDefault = cPassword
                ' The typed text must equal the value read back exactly. Cancel or a wrong entry
                ' aborts before any order number is requested.
                If InputBox(cPrompt, cTitle, cDefault) <> cPassword Then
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

        ' Slot 9 carries the warehouse into MiscUpdates. After the dialog closes, the same slot
        ' holds either the new order number or a value starting with "NOGOOD".
        p_PassValuesC(9, cWarehouse)
        Using frmMisc As New MiscUpdates
            With frmMisc
                .ReceiveVars("WorkNo")
                .TopLevel = True
                .ShowDialog()
            End With
        End Using
        ' AddNew has not run yet, so restoring the browse state is enough; there is no new row to
        ' cancel.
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

        ' AddNew moves the bound controls to the new row and blanks them. The typed order-from
        ' text is saved first and written back afterwards.
        cOrderFrom = Trim(C_orderfromTextBox.Text)
        MasterBindingSource.AddNew()
        C_orderfromTextBox.Text = cOrderFrom
        C_invnoTextBox.Text = f_ReturnValuesC(9, 1)
        C_typeorderTextBox.Text = Mid(CmdTypeOrder.Text, 1, 1)
        C_statcodeTextBox.Text = "O"
        C_warehouseTextBox.Text = cWarehouse
        ' Fills the rest of the header from the current billing and ship-to rows.
        ' C_orderfromTextBox is left alone because it was just restored and is not empty.
        SetUpShipToVars(True)
        If v_cWareHouseOpt(6) And Not f_IsStringEmpty(ShipToC_hotnotesTextBox.Text) Then
            v_Msg = "HotNotes - " & Trim(ShipToC_hotnotesTextBox.Text)
            v_MsgIcon = 4
            p_GetOkOnly()
        End If
        ' If the issued number fails the format or duplicate check, CancelEdit discards the row
        ' added above and the form returns to browse mode.
        If Not v_TestInvNoID("nothing") Then
            MasterBindingSource.CancelEdit()
            vp_AddingNewOrder = False
            CmdsOnOff(True, True, False, False)
            InputsOnOff(False)
            SetTabsOnOff(True, False, False, False, False, False, False)
            TabControl1.SelectedTab = Header
            Exit Sub
        End If
        ' These flags are set only once the number has passed, which puts the form into editing
        ' with the Header tab shown.
        vp_AddingNewOrderSet = True
        vp_InputHasChg = True
        CmdsOnOff(False, False, False, True)
        InputsOnOff(True)
        C_termsComboBox.Focus()
        SetTabsOnOff(True, False, False, False, False, False, False)
        TabControl1.SelectedTab = Header
    End Sub

    ''' <summary>
    ''' Returns False and shows one message on the first failure: first the f_IsValidID8ad format
    ''' test, then a duplicate search. The argument is not read.
    ''' </summary>
    Public Function v_TestInvNoID(ByVal IsGood As String) As Boolean
        Dim lGood As Boolean = True
        If Not f_IsValidID8ad(C_invnoTextBox.Text) Then
            v_Msg = "Invalid Order Number - Must be 0-9,A-Z... please contact System Administrator..." & vbCr & C_invnoTextBox.Text
            v_MsgIcon = 3
            p_GetOkOnly()
            lGood = False
        End If
        If lGood Then
            With OrdersDataSet.Master
                Dim cInvNo As String = C_invnoTextBox.Text
                ' Only rows loaded in OrdersDataSet.Master are searched. Deleted rows are skipped
                ' because reading a field of a deleted DataRow throws in ADO.NET.
                For Each fndrow As DataRow In .Rows
                    If fndrow.RowState <> DataRowState.Deleted AndAlso fndrow.Item("c_invno") = cInvNo Then
                        v_Msg = "Order Number already exist.. please contact System Administrator..." & vbCr & C_invnoTextBox.Text
                        v_MsgIcon = 1
                        p_GetOkOnly()
                        lGood = False
                        Exit For
                    End If
                Next
            End With
        End If
        Return lGood
    End Function

    ''' <summary>
    ''' When adding, a double-click only refreshes the ship-to and billing display and resets
    ''' order-from to the new contact. Otherwise it rewrites the header fields from the selected
    ''' ship-to row.
    ''' </summary>
    Private Sub ShipToDataGridView_RowHeaderMouseDoubleClick(ByVal sender As Object, ByVal e As DataGridViewCellMouseEventArgs) Handles ShipToDataGridView.RowHeaderMouseDoubleClick
        If Not vp_IsTabLoading AndAlso ShipToDataGridView.Enabled Then
            If vp_AddingNewOrder Then
                SetUpShipToVars(False)
                C_orderfromTextBox.Text = ShipToC_contactTextBox.Text
                Exit Sub
            End If
            SetUpShipToVars(True)
        End If
    End Sub

    ''' <summary>
    ''' Colours the status label: black "Good", dark blue when the alert box is checked, dark red
    ''' when the lock box is also checked. A lock without an alert still shows "Good".
    ''' </summary>
    Private Sub BillingDataGridView_SelectionChanged(ByVal sender As Object, ByVal e As EventArgs) Handles BillingDataGridView.SelectionChanged
        If Not vp_IsTabLoading AndAlso BillingDataGridView.Enabled Then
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
            BillingStatus.Refresh()
        End If
    End Sub

    Private Sub C_orderfromTextBox_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles C_orderfromTextBox.TextChanged
        ' Marks the master as changed only when editing an existing order. The order-from
        ' assignments made while creating a new order do not trigger an apply.
        If vp_InputHasChg And Not vp_AddingNewOrder Then
            p_SetApplyMast()
        End If
    End Sub

    ' This sub can do one of two things:
    ' If adding a new order the method must complete the setting of the ship to fields
    ' If updating an order this will simply clear out the bill to fields. Ideally, clearing the fields  should be done with the DataConnector.
    Private Sub SetUpShipToVars(ByVal DoWhat As Boolean)

        ' Billing and ship-to texts that f_IsEnull flags are overwritten with
        ' DBNull.Value.ToString before any of them is copied or joined below.
        If f_IsEnull(BillingC_companyTextBox.Text) Then BillingC_companyTextBox.Text = DBNull.Value.ToString
        If f_IsEnull(BillingC_addr1TextBox.Text) Then BillingC_addr1TextBox.Text = DBNull.Value.ToString
        If f_IsEnull(BillingC_addr2TextBox.Text) Then BillingC_addr2TextBox.Text = DBNull.Value.ToString
        If f_IsEnull(BillingC_addr3TextBox.Text) Then BillingC_addr3TextBox.Text = DBNull.Value.ToString
        If f_IsEnull(BillingC_addr4TextBox.Text) Then BillingC_addr4TextBox.Text = DBNull.Value.ToString
        If f_IsEnull(BillingC_cityTextBox.Text) Then BillingC_cityTextBox.Text = DBNull.Value.ToString
        If f_IsEnull(BillingC_stateTextBox.Text) Then BillingC_stateTextBox.Text = DBNull.Value.ToString
        If f_IsEnull(BillingC_zipTextBox.Text) Then BillingC_zipTextBox.Text = DBNull.Value.ToString
        If f_IsEnull(BillingC_noteTextBox.Text) Then BillingC_noteTextBox.Text = DBNull.Value.ToString
        Dim darBal As Decimal = 0
        Dim dPendBal As Decimal = 0
        Dim dTotBal As Decimal = 0
        ' A text that does not parse leaves its value at 0. The combined balance is always
        ' recomputed rather than taken from its own box: posted 120.50 plus pending 30.00 shows
        ' "150.50", and 1234.5 shows "1,234.50" under N2.
        Decimal.TryParse(BillingC_balanceTextBox.Text, darBal)
        Decimal.TryParse(BillingC_pbalanceTextBox.Text, dPendBal)
        Decimal.TryParse(BillingC_cbalanceTextBox.Text, dTotBal)
        dTotBal = darBal + dPendBal
        BillingC_cbalanceTextBox.Text = dTotBal.ToString("N2")

        If f_IsEnull(ShipToC_companyTextBox.Text) Then ShipToC_companyTextBox.Text = DBNull.Value.ToString
        If f_IsEnull(ShipToC_addr1TextBox.Text) Then ShipToC_addr1TextBox.Text = DBNull.Value.ToString
        If f_IsEnull(ShipToC_addr2TextBox.Text) Then ShipToC_addr2TextBox.Text = DBNull.Value.ToString
        If f_IsEnull(ShipToC_addr3TextBox.Text) Then ShipToC_addr3TextBox.Text = DBNull.Value.ToString
        If f_IsEnull(ShipToC_addr4TextBox.Text) Then ShipToC_addr4TextBox.Text = DBNull.Value.ToString
        If f_IsEnull(ShipToC_cityTextBox.Text) Then ShipToC_cityTextBox.Text = DBNull.Value.ToString
        If f_IsEnull(ShipToC_stateTextBox.Text) Then ShipToC_stateTextBox.Text = DBNull.Value.ToString
        If f_IsEnull(ShipToC_zipTextBox.Text) Then ShipToC_zipTextBox.Text = DBNull.Value.ToString
        If f_IsEnull(ShipToC_contactTextBox.Text) Then ShipToC_contactTextBox.Text = DBNull.Value.ToString
        If f_IsEnull(ShipToC_locphoneTextBox.Text) Then ShipToC_locphoneTextBox.Text = DBNull.Value.ToString
        If f_IsEnull(ShipToC_tolphoneTextBox.Text) Then ShipToC_tolphoneTextBox.Text = DBNull.Value.ToString
        If f_IsEnull(ShipToC_locfaxphoneTextBox.Text) Then ShipToC_locfaxphoneTextBox.Text = DBNull.Value.ToString
        If f_IsEnull(ShipToC_mobilephoneTextBox.Text) Then ShipToC_mobilephoneTextBox.Text = DBNull.Value.ToString
        If f_IsEnull(ShipToC_mapcodeTextBox.Text) Then ShipToC_mapcodeTextBox.Text = DBNull.Value.ToString
        If f_IsEnull(ShipToC_terrcodeTextBox.Text) Then ShipToC_terrcodeTextBox.Text = DBNull.Value.ToString
        If f_IsEnull(ShipToC_taxcodeTextBox.Text) Then ShipToC_taxcodeTextBox.Text = DBNull.Value.ToString
        If f_IsEnull(ShipToC_route1TextBox.Text) Then ShipToC_route1TextBox.Text = DBNull.Value.ToString
        If f_IsEnull(ShipToC_route2TextBox.Text) Then ShipToC_route2TextBox.Text = DBNull.Value.ToString
        If f_IsEnull(ShipToC_route3TextBox.Text) Then ShipToC_route3TextBox.Text = DBNull.Value.ToString
        If f_IsEnull(ShipToC_route4TextBox.Text) Then ShipToC_route4TextBox.Text = DBNull.Value.ToString
        If f_IsEnull(ShipToC_route5TextBox.Text) Then ShipToC_route5TextBox.Text = DBNull.Value.ToString
        If f_IsEnull(ShipToC_comt1TextBox.Text) Then ShipToC_comt1TextBox.Text = DBNull.Value.ToString
        If f_IsEnull(ShipToC_comt2TextBox.Text) Then ShipToC_comt2TextBox.Text = DBNull.Value.ToString
        If f_IsEnull(ShipToC_comt3TextBox.Text) Then ShipToC_comt3TextBox.Text = DBNull.Value.ToString
        If f_IsEnull(ShipToC_hotnotesTextBox.Text) Then ShipToC_hotnotesTextBox.Text = DBNull.Value.ToString
        If f_IsEnull(ShipToC_mdvendorTextBox.Text) Then ShipToC_mdvendorTextBox.Text = DBNull.Value.ToString
        If f_IsEnull(ShipToC_mbvendorTextBox.Text) Then ShipToC_mbvendorTextBox.Text = DBNull.Value.ToString
        If f_IsEnull(ShipToC_glvendorTextBox.Text) Then ShipToC_glvendorTextBox.Text = DBNull.Value.ToString
        If f_IsEnull(ShipToC_fbvendorTextBox.Text) Then ShipToC_fbvendorTextBox.Text = DBNull.Value.ToString
        ' Joins the five routes with single spaces and trims the ends. Empty middle routes leave
        ' inner double spaces: "R1", "", "R3", "", "" gives "R1  R3".
        m_DefaultRoutes.Text = Trim(ShipToC_route1TextBox.Text)
        m_DefaultRoutes.Text = m_DefaultRoutes.Text & " " & Trim(ShipToC_route2TextBox.Text)
        m_DefaultRoutes.Text = m_DefaultRoutes.Text & " " & Trim(ShipToC_route3TextBox.Text)
        m_DefaultRoutes.Text = m_DefaultRoutes.Text & " " & Trim(ShipToC_route4TextBox.Text)
        m_DefaultRoutes.Text = m_DefaultRoutes.Text & " " & Trim(ShipToC_route5TextBox.Text)
        m_DefaultRoutes.Text = Trim(m_DefaultRoutes.Text)
        ' Setup the Bill to Status... (Good, Credit Alert, Credit Lock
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

        ' With DoWhat False the method stops here, after the display refresh, so no header field
        ' of the current order is touched.
        If Not DoWhat Then Exit Sub

        vp_UpdTotals = True
        ' Only the first three characters of v_UserSelName are stored.
        C_userctTextBox.Text = Mid$(v_UserSelName, 1, 3)
        C_custnoTextBox.Text = BillingC_custnoTextBox.Text
        C_shipnoTextBox.Text = ShipToC_shipnoTextBox.Text
        C_companyTextBox.Text = ShipToC_companyTextBox.Text

        ' Builds a one-line address: addr1, then each non-empty addr2 to addr4 after " - ". City,
        ' state and zip are added only when the zip is non-empty, for example "12 Main St - Suite
        ' 4 - Springfield,IL 62701".
        C_addressTextBox.Text = Trim(ShipToC_addr1TextBox.Text)
        ' Len returns an Integer here, so any non-zero length counts as True.
        If Len(Trim$(ShipToC_addr2TextBox.Text)) Then
            C_addressTextBox.Text = C_addressTextBox.Text & " - " & Trim(ShipToC_addr2TextBox.Text)
        End If
        If Len(Trim$(ShipToC_addr3TextBox.Text)) Then
            C_addressTextBox.Text = C_addressTextBox.Text & " - " & Trim(ShipToC_addr3TextBox.Text)
        End If
        If Len(Trim$(ShipToC_addr4TextBox.Text)) Then
            C_addressTextBox.Text = C_addressTextBox.Text & " - " & Trim(ShipToC_addr4TextBox.Text)
        End If
        If Len(Trim$(ShipToC_zipTextBox.Text)) > 0 Then
            C_addressTextBox.Text = C_addressTextBox.Text & " - " & Trim(ShipToC_cityTextBox.Text)
            If v_cCountry = "United States" Then
                C_addressTextBox.Text = C_addressTextBox.Text & "," & Trim(ShipToC_stateTextBox.Text)
            Else
                C_addressTextBox.Text = C_addressTextBox.Text & "," & Trim(ShipToC_stateTextBox.Text)
            End If
            C_addressTextBox.Text = C_addressTextBox.Text & " " & Trim(ShipToC_zipTextBox.Text)
        End If
        ' When the trimmed address is longer than 100 characters, only its first 99 are kept.
        If CShort(Len(Trim$(C_addressTextBox.Text))) > 100 Then C_addressTextBox.Text = Mid(C_addressTextBox.Text, 1, 99)

        C_termsComboBox.Text = BillingC_termsTextBox.Text
        C_shipviaComboBox.Text = ShipToC_shipviaTextBox.Text

        C_routeTextBox.Text = ShipToC_route1TextBox.Text
        ' When v_cWareHouseOpt(4) is set, no route is preset on the order.
        If v_cWareHouseOpt(4) Then C_routeTextBox.Text = ""

        C_ponumTextBox.Text = ""
        C_terrcodeTextBox.Text = ShipToC_terrcodeTextBox.Text
        C_taxcodeTextBox.Text = ShipToC_taxcodeTextBox.Text
        ' Cleared first so that the department stays blank whenever SetSalesmanCode finds no
        ' match.
        C_deptcodeTextBox.Text = ""

        SetSalesmanCode(Trim(C_terrcodeTextBox.Text))

        C_mapcodeTextBox.Text = Trim(ShipToC_mapcodeTextBox.Text)

        C_comt1TextBox.Text = ShipToC_comt1TextBox.Text
        C_comt2TextBox.Text = ShipToC_comt2TextBox.Text
        C_comt3TextBox.Text = ShipToC_comt3TextBox.Text

        If f_IsStringEmpty(C_orderfromTextBox.Text) Then C_orderfromTextBox.Text = ShipToC_contactTextBox.Text
        ' f_GetStrDate fills v_StrToDayDate. It must be copied before f_ReturnStrDate reuses that
        ' variable for the required date two steps later.
        f_GetStrDate(True)
        C_dteaddedTextBox.Text = v_StrToDayDate
        Dim i As Short, cTmp As String
        ' The 49th character of v_UserDefaults gives the lead days. Anything but a digit counts as
        ' 0, so "3" makes the required date three days from now and the range is 0 to 9.
        cTmp = Mid$(v_UserDefaults, 49, 1)
        If Not f_IsThisCharPresent("0123456789", cTmp) Then cTmp = "0"
        Short.TryParse(cTmp, i)
        C_dterequireDateTimePicker.Value = Date.Now.AddDays(i)
        f_ReturnStrDate(False, C_dterequireDateTimePicker.Value)
        C_dterequireTextBox.Text = v_StrToDayDate

        ' The text copy is taken first; only the picker value is then passed through
        ' f_ReturnMidNightOrDay(True, ...).
        Dim dVal As DateTime = f_ReturnMidNightOrDay(True, C_dterequireDateTimePicker.Value)
        C_dterequireDateTimePicker.Value = dVal
        C_inhouseCheckBox.CheckState = CheckState.Unchecked
        C_cashdiscCheckBox.CheckState = CheckState.Checked

        C_taxitemCheckBox.CheckState = CheckState.Unchecked
        ' Tax-item and sales-tax flags are copied from the billing account; otherwise they stay
        ' unchecked.
        If BillingC_taxitemCheckBox.CheckState = CheckState.Checked Then
            C_taxitemCheckBox.CheckState = CheckState.Checked
        End If

        C_salestaxCheckBox.CheckState = CheckState.Unchecked
        If BillingC_salestaxCheckBox.CheckState = CheckState.Checked Then
            C_salestaxCheckBox.CheckState = CheckState.Checked
        End If

        C_shippingCheckBox.CheckState = CheckState.Unchecked
        C_convquoteCheckBox.CheckState = CheckState.Unchecked
        C_colamtTextBox.Text = "0.00"
        C_subtotalTextBox.Text = "0.00"
        C_totsaleTextBox.Text = "0.00"
        C_shipamtTextBox.Text = "0.00"
        C_sltaxTextBox.Text = "0.00"
        ' The collection amount comes from the billing record only when its collection notice is
        ' checked; otherwise it stays "0.00".
        If BillingC_colnoticeCheckBox.CheckState = CheckState.Checked Then
            C_colamtTextBox.Text = BillingC_colamtTextBox.Text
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
    End Sub

    ''' <summary>
    ''' Resolves the department in two passes over SystemDataSet.LookUp2. Pass one finds the
    ''' salesman for the territory; pass two looks that value up among department codes. An empty
    ''' territory or no match at either step leaves C_deptcodeTextBox untouched.
    ''' </summary>
    Private Sub SetSalesmanCode(ByVal cTerrCode As String)
        Dim cDeptCode As String = ""
        If f_IsStringEmpty(cTerrCode) Then Exit Sub
        With SystemDataSet.LookUp2
            ' Step 1: Get the Salesman...
            For Each fndrow As DataRow In .Rows
                ' Only active level "2" rows of type "03" count. The first with this territory
                ' code and a non-null c_salesman wins; a null c_salesman lets the scan move on to
                ' later rows.
                If fndrow.Item("c_level") = "2" And fndrow.Item("c_active") = True And fndrow.Item("c_typeid") = "03" Then
                    If fndrow.Item("c_codeid") = cTerrCode Then
                        If Not IsDBNull(fndrow.Item("c_salesman")) Then
                            cDeptCode = fndrow.Item("c_salesman")
                            Exit For
                        End If
                    End If
                End If
            Next
            ' Step 2: Get the Department
            If f_IsStringEmpty(cDeptCode) Then Exit Sub
            For Each fndrow As DataRow In .Rows
                ' Department rows are active level "2" rows of type "02". The written code is the
                ' matched c_codeid, which equals the salesman value from pass one.
                If fndrow.Item("c_level") = "2" And fndrow.Item("c_active") = True And fndrow.Item("c_typeid") = "02" Then
                    If fndrow.Item("c_codeid") = cDeptCode Then
                        C_deptcodeTextBox.Text = fndrow.Item("c_codeid")
                        Exit Sub
                    End If
                End If
            Next
        End With
    End Sub

#End Region

End Class
