Partial Public Class OrderEntry3
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Fills the tab page being entered, but only if that page is enabled in row 1 of vp_TabsOnOff.
    ''' Sending the user back to an allowed tab is left to TabChanged. When no tab other than Header
    ''' is enabled, the selection is forced back to Header.
    ''' </summary>
    Private Sub AnyTabPage_Enter(sender As Object, e As EventArgs) _
                                Handles Details.Enter, Payment.Enter, ShipTo.Enter, Shipment.Enter,
                                Items.Enter, Shipping.Enter


        ' Enter events raised while the form is loading tabs by code are ignored, so no fill runs
        ' against half-loaded data.
        If vp_IsTabLoading Then
            Exit Sub
        End If

        Dim p_TabName As String
        p_TabName = CType(sender, TabPage).Name

        Dim v_GoodExit As Boolean = True
        vp_IsTabActive = False

        ' Header (column 0) is not checked here. Only an enabled sub-tab counts as an active tab.
        If vp_TabsOnOff(1, 1) = True Then
            vp_IsTabActive = True
        End If
        If vp_TabsOnOff(1, 2) = True Then
            vp_IsTabActive = True
        End If
        If vp_TabsOnOff(1, 3) = True Then
            vp_IsTabActive = True
        End If
        If vp_TabsOnOff(1, 4) = True Then
            vp_IsTabActive = True
        End If
        If vp_TabsOnOff(1, 5) = True Then
            vp_IsTabActive = True
        End If
        If vp_TabsOnOff(1, 6) = True Then
            vp_IsTabActive = True
        End If

        Dim v_AskingBefore As Boolean = True

        v_AskingBefore = False

        ' v_AskingBefore is False at this point, so the per-tab check runs whenever any sub-tab is
        ' enabled. Names are matched by prefix, so each tab page's Name must begin with the word
        ' tested.
        If vp_IsTabActive = True And v_AskingBefore = False Then

            If p_TabName.StartsWith("Details") Then
                If vp_TabsOnOff(1, 1) = False Then
                    v_GoodExit = False
                End If
            End If
            If p_TabName.StartsWith("Payment") Then
                If vp_TabsOnOff(1, 2) = False Then
                    v_GoodExit = False
                End If
            End If
            If p_TabName.StartsWith("ShipTo") Then
                If vp_TabsOnOff(1, 3) = False Then
                    v_GoodExit = False
                End If
            End If
            If p_TabName.StartsWith("Shipment") Then
                If vp_TabsOnOff(1, 4) = False Then
                    v_GoodExit = False
                End If
            End If

            If p_TabName.StartsWith("Items") Then
                If vp_TabsOnOff(1, 5) = False Then
                    v_GoodExit = False
                End If
            End If
            If p_TabName.StartsWith("Shipping") Then
                If vp_TabsOnOff(1, 6) = False Then
                    v_GoodExit = False
                End If
            End If
        End If

        ' Entering a disabled tab leaves without filling anything or changing the buttons.
        If v_GoodExit = False Then
            Exit Sub
        End If

        If vp_IsTabActive = True Then

            ' Cancel and Apply stay off while a sub-tab is shown. TabChanged turns them back on
            ' when the user returns to Header.
            CmdCancelEdit.Enabled = False
            CmdApply.Enabled = False


            If p_TabName.StartsWith("Shipping") Then

                ' Columns 1 to 4 of the rate table give the four headers (second index 0) and the
                ' four default values (second index 1).
                m_UPS1Header.Text = Trim(vp_ShippingUPS(1, 0, 0))
                m_UPS2Header.Text = Trim(vp_ShippingUPS(2, 0, 0))
                m_UPS3Header.Text = Trim(vp_ShippingUPS(3, 0, 0))
                m_UPS4Header.Text = Trim(vp_ShippingUPS(4, 0, 0))

                m_DefUPS1.Text = Trim(vp_ShippingUPS(1, 1, 0))
                m_DefUPS2.Text = Trim(vp_ShippingUPS(2, 1, 0))
                m_DefUPS3.Text = Trim(vp_ShippingUPS(3, 1, 0))
                m_DefUPS4.Text = Trim(vp_ShippingUPS(4, 1, 0))

                ' Starts the Shipping tab's total from the header's current shipping amount.
                m_TotalShipAmt.Text = C_shipamtTextBox.Text

            End If

            If p_TabName.StartsWith("Items") Then
            End If

            If p_TabName.StartsWith("Shipment") Then

                vp_PostShipment2 = True
                vp_InputHasChgCell = True

                ' The loop runs over every row in the Details table, not just the filtered view,
                ' so rows are matched on invoice number by hand. Rows are typed As Object, so
                ' c_invno and the other columns are resolved late-bound at run time.
                If vp_FillDetails = True Then
                    Dim v_Details As DataTable
                    v_Details = OrdersDataSet.Details
                    Dim v_RowLoc As Object
                    Dim v_SearchInvNo As String = ""
                    v_SearchInvNo = Trim(C_invnoTextBox.Text)
                    For Each v_RowLoc In v_Details.Rows
                        If v_RowLoc.c_invno = v_SearchInvNo Then
                            ' A row marked "Y" gets its ordered quantity copied into the shipped
                            ' quantity. The mark is then reset to "N" on every matching row, so a
                            ' later pass copies nothing again.
                            If v_RowLoc.c_discid6 = "Y" Then
                                v_RowLoc.c_qtyship = v_RowLoc.c_qtyord
                            End If
                            v_RowLoc.c_discid6 = "N"
                            v_RowLoc.c_done = True
                            vp_HasDetailsChg = True
                            ' The load-out checkbox decides the c_ship flag for every line of the
                            ' invoice in one go.
                            If m_LoadOutCheckBox.CheckState = CheckState.Checked Then
                                v_RowLoc.c_ship = True
                            Else
                                v_RowLoc.c_ship = False
                            End If
                        End If
                    Next
                    ' Print, add-on, confirm and post stay off while the shipment is being worked.
                    CmdPrint.Enabled = False
                    CmdAddOn.Enabled = False
                    CmdConfirm.Enabled = False
                    CmdPost.Enabled = False
                    Dim v_InvNo As String = C_invnoTextBox.Text
                    ' LIKE with no wildcard acts as an exact match, so the view shows only this
                    ' invoice's lines that are not in status D, ordered by c_sortkey.
                    Dim strFilter As String = "(c_invno LIKE '" & v_InvNo & "' AND c_statcode NOT LIKE 'D')"
                    DetailsBindingSource.Filter = strFilter
                    DetailsBindingSource.Sort = "c_sortkey"
                    DetailsBindingSource.MoveFirst()
                    ' Walking the binding source moves the current row, and DetailC_invnoTextBox
                    ' follows it. Each line whose invoice number matches gets
                    ' f_SetLostSalesAryUpd("AddCode", "1") once. The view is then put back on its
                    ' first row.
                    For i = 0 To DetailsBindingSource.Count - 1
                        If Trim(DetailC_invnoTextBox.Text) = v_InvNo Then
                            f_SetLostSalesAryUpd("AddCode", "1")
                        End If
                        DetailsBindingSource.MoveNext()
                    Next
                    DetailsBindingSource.MoveFirst()
                    vp_FillDetails = False
                End If

                If vp_PostShipment = True Then
                    ShipHeader.Text = "Post Shipment"
                    ' Order type "R" keeps the posting layout but changes the label to a credit
                    ' return.
                    If C_typeorderTextBox.Text = "R" Then ShipHeader.Text = "Post Credit Return"
                    C_dteshipDateTimePicker.Enabled = True
                    C_dteconfirmDateTimePicker.Enabled = False
                Else
                    ShipHeader.Text = "Confirm Order"
                    C_dteshipDateTimePicker.Enabled = False
                    C_dteconfirmDateTimePicker.Enabled = True
                End If


                ' Both tests must pass, so inventory rows whose item number or warehouse equals
                ' either literal are hidden.
                Dim strFilterInv As String = ""
                strFilterInv = "(c_itemno NOT LIKE 'XXZXZXZX' AND c_warehouse NOT LIKE 'XYZ')"
                InventoryBindingSource.Filter = strFilterInv


            End If



            If p_TabName.StartsWith("Details") = True Then
                If vp_FillDetails = True Then


                    ' Sorting by c_keyid and moving to the last row makes DetailC_keyidTextBox
                    ' show the highest key for this invoice. Characters 9 to 12 of that key become
                    ' the counter. For example, a key "ABCDEFGH0007" gives 7. A key that is too
                    ' short or not numeric leaves the counter at 0.
                    Dim v_invno As String = C_invnoTextBox.Text
                    Dim strFilter As String = "(c_invno LIKE '" & v_invno & "' AND c_statcode NOT LIKE 'D')"
                    DetailsBindingSource.Filter = strFilter
                    DetailsBindingSource.Sort = "c_keyid"
                    Dim i As Integer = DetailsBindingSource.Count()
                    DetailsBindingSource.MoveLast()
                    Dim x As Short
                    Short.TryParse(Microsoft.VisualBasic.Mid(DetailC_keyidTextBox.Text, 9, 4), x)
                    vp_KeyIDCount = x

                    DetailsBindingSource.MoveFirst()
                    ' Resets the item edit flags so the grid opens in browse mode.
                    vp_InputHasChg2 = False
                    vp_AddingNewItem = False
                    vp_IncMentCounter = False
                    vp_FillDetails = False

                    ' i holds the filtered line count taken before the cursor moved. The fourth
                    ' flag to ItemCmdsOnOff is True only when the invoice already has lines.
                    If i > 0 Then
                        ItemCmdsOnOff(True, False, False, True)
                    Else
                        ItemCmdsOnOff(True, False, False, False)
                    End If

                    ItemInputOnOff(False, False, False, False)

                End If
            End If


            If p_TabName.StartsWith("Payment") Then
                If vp_PaymentLoaded = False Then

                    'Get New CashReceiptNo
                    vp_PaymentLoaded = True
                    ' The call order matters. Values are passed to Main first, the GLUpdates
                    ' dialog runs modally with the "BatchNo" request and is disposed by Using, and
                    ' only then is the returned batch value read from Main.
                    Main.p_PassValuesC(15, "Single")
                    Using MyGLForm As New GLUpdates()
                        MyGLForm.ReceiveVars("BatchNo")
                        MyGLForm.ShowDialog()
                    End Using
                    Dim v_ReturnVars As String
                    v_ReturnVars = Main.f_ReturnValuesC(9, 1)
                    ' A result starting with "NOGOOD" stops the payment setup. The message text
                    ' and icon are placed in shared variables and p_GetOkOnly is called with no
                    ' arguments. The tabs are reset, Header is marked as the active tab and
                    ' selected, and no receipt row is added.
                    If Mid(v_ReturnVars, 1, 6) = "NOGOOD" Then
                        v_Msg = "Counter not found... Check with administrator..."
                        v_MsgIcon = 1
                        Main.p_GetOkOnly()
                        vp_PaymentLoaded = False
                        vp_InputHasChg2 = False
                        CmdsOnOff(True, True, False, False)
                        SetTabsOnOff(True, False, False, False, False, False, False)
                        SetActiveTabsOff()
                        vp_TabsOnOff(2, 0) = True
                        TabControl1.SelectedTab = Header
                        Exit Sub
                    End If

                    ' The new receipt row is added first so the payment controls point at it while
                    ' they are filled. EndEdit then closes the edit.
                    PaymentBindingSource.AddNew()

                    ' The receipt id is characters 5 and 6 of the customer number followed by the
                    ' time as HHmmss. For example, customer "CUST42AB" at 14:30:05 gives
                    ' "42143005".
                    Dim v_NewCustReceiptNo As String = Microsoft.VisualBasic.Mid(C_custnoTextBox.Text, 5, 2) &
                                                       System.DateTime.Now.ToString("HHmmss")


                    CashC_batchTextBox.Text = v_ReturnVars
                    CashC_cashidTextBox.Text = v_NewCustReceiptNo
                    CashC_custnoTextBox.Text = C_custnoTextBox.Text
                    CashC_warehouseTextBox.Text = C_warehouseTextBox.Text
                    CashC_companyTextBox.Text = BillingC_companyTextBox.Text
                    CashC_refnoTextBox.Text = "DEFAULTREF"
                    CashC_dtepaidDateTimePicker.Value = System.DateTime.Now
                    ' When the second character of v_UserDefaults is "Y", the paid date follows
                    ' the ship date instead of the current time.
                    If Microsoft.VisualBasic.Mid(v_UserDefaults, 2, 1) = "Y" Then
                        CashC_dtepaidDateTimePicker.Value = C_dteshipDateTimePicker.Value
                    End If
                    ' The second assignment wins, so the amount paid starts at the header's total
                    ' balance plus the collection amount.
                    CashC_amtpaidTextBox.Text = C_ibalTextBox.Text
                    CashC_amtpaidTextBox.Text = C_totbalpluscolTextBox.Text
                    CashC_openbalTextBox.Text = "0.00"
                    CashC_arcodeTextBox.Text = "P"
                    ' Only the first three characters of v_UserSelName are stored as the user id.
                    CashC_useridTextBox.Text = Mid(v_UserSelName, 1, 3)
                    CashC_cardnameTextBox.Text = ""
                    CashC_cardexpdteTextBox.Text = ""
                    CashC_cardnumberTextBox.Text = ""
                    CashC_cardvcodeTextBox.Text = ""
                    ' Selects the first payment type. The combo box must already hold at least one
                    ' item, or this assignment throws.
                    CashC_typeComboBox.SelectedIndex = 0
                    PaymentBindingSource.EndEdit()

                    m_BillBalance.Text = BillingC_balanceTextBox.Text
                    m_BillpBalance.Text = BillingC_pbalanceTextBox.Text
                    m_BillcBalance.Text = BillingC_cbalanceTextBox.Text


                    ' Adds a single distribution line tied to the receipt. Its key is the receipt
                    ' id with "0001" appended, so "42143005" becomes "421430050001". The amount
                    ' paid and the discount on this line start at zero.
                    DistributionBindingSource.AddNew()
                    C_DistcashidTextBox.Text = CashC_cashidTextBox.Text
                    C_DistkeyidTextBox.Text = Trim(CashC_cashidTextBox.Text) & "0001"
                    m_PayInvNo.Text = C_invnoTextBox.Text
                    C_DistcustnoTextBox.Text = C_custnoTextBox.Text
                    C_DistamtpaidTextBox.Text = "0.00"
                    C_DistdiscamtTextBox.Text = "0.00"
                    m_Payibal.Text = C_ibalTextBox.Text
                    m_PayTerms.Text = C_termsComboBox.Text
                    m_PayDiscBal.Text = C_discbalTextBox.Text
                    DistributionBindingSource.EndEdit()

                    m_PayInvBalance.Text = C_ibalTextBox.Text
                    m_PayColAmt.Text = C_colamtTextBox.Text
                    ' The top discount balance is the amount paid less the header discount amount.
                    ' For example, 250.00 paid with a 5.00 discount shows 245.00. Text that fails
                    ' to parse counts as 0.
                    Dim v_TopDiscount As Decimal = 0
                    Dim v_AmtPaid As Decimal = 0
                    Decimal.TryParse(CashC_amtpaidTextBox.Text, v_AmtPaid)
                    Decimal.TryParse(C_discamtTextBox.Text, v_TopDiscount)
                    v_TopDiscount = v_AmtPaid - v_TopDiscount
                    m_PayTopDiscBal.Text = (v_TopDiscount).ToString("N2")
                    CashC_dtepaidDateTimePicker.Enabled = True
                    CashC_dtepaidDateTimePicker.Focus()
                    Exit Sub

                End If
            End If


        Else

            ' No sub-tab is enabled, so the user is held on Header.
            TabControl1.SelectedTab = Header

        End If
    End Sub

    ''' <summary>
    ''' Bound only to the Shipping page's Leave event, so of the name tests below only the Shipping
    ''' branch can match.
    ''' </summary>
    Private Sub AnyTabPage_Leave(sender As Object, e As EventArgs) Handles Shipping.Leave

        If vp_IsTabLoading Then Exit Sub
        If vp_IsTabActive = False Then Exit Sub

        Dim p_TabName As String = CType(sender, TabPage).Name

        If p_TabName.StartsWith("Profile") = True Then
            v_Msg = "All e-mail options have been turned off - No e-mail Address Entry..."
        End If
        If p_TabName.StartsWith("Discounts") = True Then
            v_Msg = "Changes made during Edit Mode will be lost, " &
                    "You sould complete the Edit before leaving this Tab Page..."
        End If
        If p_TabName.StartsWith("ShipTo") = True Then
            v_Msg = "Changes made during Edit Mode will be lost, " &
                    "You sould complete the Edit before leaving this Tab Page..."
        End If

        If p_TabName.StartsWith("Details") = True Then
            v_Msg = "Changes made during Edit Mode will be lost, " &
                    "You sould complete the Edit before leaving this Tab Page..."
        End If

        ' A nonzero header discount is recalculated so it reflects any shipping change made on the
        ' tab.
        If p_TabName.StartsWith("Shipping") = True Then

            Dim v_DiscAmt As Decimal = 0
            Decimal.TryParse(C_discamtTextBox.Text, v_DiscAmt)
            If Convert.ToDouble(v_DiscAmt) <> 0 Then CalCashDiscount()

            Dim v_ShipAmt As Boolean = ValidationUtilities.f_IsGreaterThanZeroDec(C_shipamtTextBox.Text)
            Dim v_ShipAmtLess As Boolean = ValidationUtilities.f_IsLessThanZeroDec(C_shipamtTextBox.Text)
            Dim v_GoodExit As Boolean
            ' v_GoodExit is True only when the shipping amount is neither above nor below zero.
            v_GoodExit = Not v_ShipAmt And Not v_ShipAmtLess


        End If

    End Sub

    ''' <summary>
    ''' Accepts a tab switch only when the target index is enabled in row 1 of vp_TabsOnOff, and
    ''' then records it as the active tab in row 2. Otherwise it reselects the tab last recorded as
    ''' active. Assigning SelectedTab raises this event again, and that call passes the enabled
    ''' check. The indexes are hard-coded to the order of the pages in TabControl1.
    ''' </summary>
    Private Sub TabChanged(sender As Object, e As EventArgs) _
        Handles TabControl1.SelectedIndexChanged


        If vp_IsTabLoading Then Exit Sub
        If vp_IsTabActive = False Then Exit Sub

        Dim v_ActiveInd As String
        v_ActiveInd = CStr(TabControl1.SelectedIndex)

        ' Returning to Header rebuilds the discount quantities in a fixed order: "Empty", then
        ' "ShipMent" only if the Shipment tab was entered, then "Total". Totals are then
        ' recalculated, with the discount and price flag deciding the argument.
        If v_ActiveInd = "0" Then
            If vp_TabsOnOff(1, 0) = True Then
                SetActiveTabsOff()
                vp_TabsOnOff(2, 0) = True
                If vp_UpdTotals Then
                    SetDiscountQtys("Empty")
                    If vp_PostShipment2 Then
                        SetDiscountQtys("ShipMent")
                    End If
                    SetDiscountQtys("Total")
                    If vp_DiscPriceChg Then
                        ReCalTotal(True)
                    Else
                        ReCalTotal(False)
                    End If
                End If
                CmdCancelEdit.Enabled = True
                ' Apply is restored from vp_IsApplyOn, which p_SetApplyMast set, because the
                ' button was switched off when the sub-tab was entered.
                CmdApply.Enabled = vp_IsApplyOn
                Exit Sub
            End If
        End If

        If v_ActiveInd = "1" Then
            If vp_TabsOnOff(1, 1) = True Then
                SetActiveTabsOff()
                vp_TabsOnOff(2, 1) = True
                Exit Sub
            End If
        End If

        If v_ActiveInd = "2" Then
            If vp_TabsOnOff(1, 2) = True Then
                SetActiveTabsOff()
                vp_TabsOnOff(2, 2) = True
                Exit Sub
            End If
        End If

        If v_ActiveInd = "3" Then
            If vp_TabsOnOff(1, 3) = True Then
                SetActiveTabsOff()
                vp_TabsOnOff(2, 3) = True
                Exit Sub
            End If
        End If

        If v_ActiveInd = "4" Then
            If vp_TabsOnOff(1, 4) = True Then
                SetActiveTabsOff()
                vp_TabsOnOff(2, 4) = True
                Exit Sub
            End If
        End If

        If v_ActiveInd = "5" Then
            If vp_TabsOnOff(1, 5) = True Then
                SetActiveTabsOff()
                vp_TabsOnOff(2, 5) = True
                Exit Sub
            End If
        End If

        If v_ActiveInd = "6" Then
            If vp_TabsOnOff(1, 6) = True Then
                SetActiveTabsOff()
                vp_TabsOnOff(2, 6) = True
                Exit Sub
            End If
        End If

        ' This point is reached only when the target tab is disabled. For example, with Payment
        ' recorded as active, a click on a disabled ShipTo fails its check at index 3 and ends
        ' here, reselecting Payment.
        If vp_TabsOnOff(1, 0) = True And vp_TabsOnOff(2, 0) = True Then
            TabControl1.SelectedTab = Header
            Exit Sub
        End If

        If vp_TabsOnOff(1, 1) = True And vp_TabsOnOff(2, 1) = True Then
            TabControl1.SelectedTab = Details
            Exit Sub
        End If

        If vp_TabsOnOff(1, 2) = True And vp_TabsOnOff(2, 2) = True Then
            TabControl1.SelectedTab = Payment
            Exit Sub
        End If

        If vp_TabsOnOff(1, 3) = True And vp_TabsOnOff(2, 3) = True Then
            TabControl1.SelectedTab = ShipTo
            Exit Sub
        End If

        If vp_TabsOnOff(1, 4) = True And vp_TabsOnOff(2, 4) = True Then
            TabControl1.SelectedTab = Shipment
            Exit Sub
        End If

        If vp_TabsOnOff(1, 5) = True And vp_TabsOnOff(2, 5) = True Then
            TabControl1.SelectedTab = Items
            Exit Sub
        End If

        If vp_TabsOnOff(1, 6) = True And vp_TabsOnOff(2, 6) = True Then
            TabControl1.SelectedTab = Shipping
            Exit Sub
        End If

    End Sub

    ''' <summary>
    ''' Clears the active marker in row 2 for columns 0 to 9, so that at most one tab is recorded as
    ''' active after the caller sets its own.
    ''' </summary>
    Private Sub SetActiveTabsOff()

        For i = 0 To 9
            vp_TabsOnOff(2, i) = False
        Next

    End Sub

    ''' <summary>
    ''' Edits to header fields only count while vp_InputHasChg is True. Values loaded by code with
    ''' the flag off do not affect Apply.
    ''' </summary>
    Private Sub AnyTextChanged_Mast(sender As Object, e As EventArgs) _
            Handles C_termsComboBox.TextChanged,
                    C_shipviaComboBox.TextChanged,
                    C_ponumTextBox.TextChanged,
                    C_comt3TextBox.TextChanged,
                    C_comt2TextBox.TextChanged,
                    C_comt1TextBox.TextChanged,
                    C_mapcodeTextBox.TextChanged,
                    C_inhouseCheckBox.Click,
                    C_taxitemCheckBox.Click,
                    C_convquoteCheckBox.Click

        If vp_InputHasChg = True Then
            p_SetApplyMast()
            Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' Decides whether the header may be applied. No tracked checkbox may be indeterminate, terms
    ''' and ship via must be filled in, and, when a shipment is posted after visiting the Shipment
    ''' tab, the ship date must fall after vp_LastPeriodDate and no later than vp_NextPeriodDate. A
    ''' ship date equal to the last period date fails, and one equal to the next period date passes.
    ''' </summary>
    Private Sub p_SetApplyMast()

        If vp_InputHasChg = True Then

            Dim v_GoodExit As Boolean = True

            If C_cashdiscCheckBox.CheckState = CheckState.Indeterminate Then v_GoodExit = False
            If C_salestaxCheckBox.CheckState = CheckState.Indeterminate Then v_GoodExit = False
            If C_taxitemCheckBox.CheckState = CheckState.Indeterminate Then v_GoodExit = False
            If C_shippingCheckBox.CheckState = CheckState.Indeterminate Then v_GoodExit = False
            If C_inhouseCheckBox.CheckState = CheckState.Indeterminate Then v_GoodExit = False
            If C_convquoteCheckBox.CheckState = CheckState.Indeterminate Then v_GoodExit = False
            If ValidationUtilities.f_IsStringEmpty(C_termsComboBox.Text) = True Then v_GoodExit = False
            If ValidationUtilities.f_IsStringEmpty(C_shipviaComboBox.Text) = True Then v_GoodExit = False

            If vp_PostShipment2 And vp_PostShipment Then

                If C_dteshipDateTimePicker.Value > vp_NextPeriodDate Then v_GoodExit = False
                If C_dteshipDateTimePicker.Value <= vp_LastPeriodDate Then v_GoodExit = False
            End If

            ' Apply is switched off first, so any failed check leaves it off.
            vp_IsApplyOn = False
            CmdApply.Enabled = False

            ' Apply is allowed only while CmdAddNewRec is disabled. The button itself is enabled
            ' only on the Header tab, and vp_IsApplyOn remembers the result so TabControl1 can
            ' restore it later.
            If CmdAddNewRec.Enabled = False And v_GoodExit = True Then

                vp_IsApplyOn = True


                Dim v_ActiveInd As String
                v_ActiveInd = CStr(TabControl1.SelectedIndex)

                If v_ActiveInd = "0" Then

                    CmdApply.Enabled = True

                End If

                ' f_GetStrDate must run first because it refreshes v_StrToDayDate, which is then
                ' written as the updated date.
                Main.f_GetStrDate(True)
                C_dteupdatedTextBox.Text = v_StrToDayDate

                Exit Sub

            End If
        End If
    End Sub

    ''' <summary>
    ''' Routes each totals checkbox to its own recalculation and then rechecks Apply. On a checkbox
    ''' Click the CheckState has already changed, so the state read here is the new one.
    ''' </summary>
    Private Sub AnyTotalChange(sender As Object, e As EventArgs) _
            Handles C_shippingCheckBox.Click,
                    C_salestaxCheckBox.Click,
                    C_cashdiscCheckBox.Click


        If vp_InputHasChg = False Then Exit Sub

        Dim v_SenderName As String = CType(sender, CheckBox).Name

        If v_SenderName.StartsWith("C_salestaxCheckBox") = True Then
            ReCalTotal(True)
        End If

        If v_SenderName.StartsWith("C_cashdiscCheckBox") = True Then
            CalCashDiscount()
        End If

        If v_SenderName.StartsWith("C_shippingCheckBox") = True Then
            ' Checking shipping enables the Shipping tab and moves to it, which goes through
            ' TabControl1's checks. Unchecking disables the tab and recalculates the shipping
            ' amount at once.
            If C_shippingCheckBox.CheckState = CheckState.Checked Then
                vp_TabsOnOff(1, 6) = True
                TabControl1.SelectedTab = Shipping
            Else
                vp_TabsOnOff(1, 6) = False
                CalShippingAmt()
            End If
        End If

        ' Runs after every branch, so a totals change also updates the updated date and the Apply
        ' state.
        p_SetApplyMast()

    End Sub

End Class
