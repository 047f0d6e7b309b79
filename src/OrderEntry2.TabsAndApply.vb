Partial Public Class OrderEntry2
    Inherits System.Windows.Forms.Form

#Region "Global Variables OrderEntry2.vb"

    'Declare to capture changes made in input / fill from databasesource

#End Region

#Region "Tab Controls"

    ''' <summary>
    ''' Runs each time a page other than Header is entered: it refuses entry to disabled tabs, then
    ''' prepares that page; Shipping shows UPS defaults, Shipment fills lines once and sets post or
    ''' confirm mode, Details sets the key counter, and Payment creates the payment and distribution
    ''' rows once.
    ''' </summary>
    Private Sub AnyTabPage_Enter(sender As Object, e As System.EventArgs) Handles Details.Enter, Payment.Enter, ShipTo.Enter, Shipment.Enter, Items.Enter, Shipping.Enter
        Dim l_TabPageName As String
        Dim l_TotalRows As Integer
        Dim l_UseNewValue As Boolean

        If vp_IsTabLoading = True Then
            Exit Sub
        End If

        'Check to see if Tab was Clicked...
        l_TabPageName = CType(sender, TabPage).Name

        'Set TabPage Enable - to Process the Change...
        vp_IsTabActive = False
        ' Row 1 of vp_TabsOnOff holds which tabs are enabled; Header (index 0) is not counted
        ' here, so only tabs 1 to 6 make a tab active.
        If vp_TabsOnOff(1, 1) = True Then vp_IsTabActive = True
        If vp_TabsOnOff(1, 2) = True Then vp_IsTabActive = True
        If vp_TabsOnOff(1, 3) = True Then vp_IsTabActive = True
        If vp_TabsOnOff(1, 4) = True Then vp_IsTabActive = True
        If vp_TabsOnOff(1, 5) = True Then vp_IsTabActive = True
        If vp_TabsOnOff(1, 6) = True Then vp_IsTabActive = True

        'Determine Acceptance Criteria...
        l_UseNewValue = True
        ' l_UseNewValue ends False, so the check below runs whenever any tab is active.
        l_UseNewValue = False

        'No New Values - Stay On Current Tab Page...
        If vp_IsTabActive = True And l_UseNewValue = False Then
            If l_TabPageName.StartsWith("Details") = True Then
                If vp_TabsOnOff(1, 1) = False Then GoTo SkipDetail
            ElseIf l_TabPageName.StartsWith("Payment") = True Then
                If vp_TabsOnOff(1, 2) = False Then GoTo SkipDetail
            ElseIf l_TabPageName.StartsWith("ShipTo") = True Then
                If vp_TabsOnOff(1, 3) = False Then GoTo SkipDetail
            ElseIf l_TabPageName.StartsWith("Shipment") = True Then
                If vp_TabsOnOff(1, 4) = False Then GoTo SkipDetail
            ElseIf l_TabPageName.StartsWith("Items") = True Then
                If vp_TabsOnOff(1, 5) = False Then GoTo SkipDetail
            ElseIf l_TabPageName.StartsWith("Shipping") = True Then
                If vp_TabsOnOff(1, 6) = False Then GoTo SkipDetail
            End If
        End If

        'Set the Cancel / Apply buttons...
        If vp_IsTabActive = True Then
            ' Entering an enabled tab turns Cancel and Apply off until the user returns to Header,
            ' where TabChanged restores them.
            CmdCancelEdit.Enabled = False
            CmdApply.Enabled = False
        Else
            'No Tab Active - Return To Header Tab Page...
            TabControl1.SelectedTab = Header
            GoTo SkipDetail
        End If

        'Add New UPS Setting...
        If l_TabPageName.StartsWith("Shipping") = True Then
            'Set UPS Headers from subkey (n,0,0)...
            m_UPS1Header.Text = Trim(vp_ShippingUPS(1, 0, 0))
            m_UPS2Header.Text = Trim(vp_ShippingUPS(2, 0, 0))
            m_UPS3Header.Text = Trim(vp_ShippingUPS(3, 0, 0))
            m_UPS4Header.Text = Trim(vp_ShippingUPS(4, 0, 0))

            'Set UPS Defaults from subkey (n,1,0)...
            m_DefUPS1.Text = Trim(vp_ShippingUPS(1, 1, 0))
            m_DefUPS2.Text = Trim(vp_ShippingUPS(2, 1, 0))
            m_DefUPS3.Text = Trim(vp_ShippingUPS(3, 1, 0))
            m_DefUPS4.Text = Trim(vp_ShippingUPS(4, 1, 0))

            'Set Shipping Total Semi-Bound Textbox on Demand...
            m_TotalShipAmt.Text = C_shipamtTextBox.Text

        End If

        'Start Procedures for Items___________________________________________
        If l_TabPageName.StartsWith("Items") = True Then

        End If


        'Start Procedures for Shipment___________________________________________
        If l_TabPageName.StartsWith("Shipment") = True Then
            ' Setting this on every Shipment entry makes the next return to Header run the
            ' ShipMent quantity step.
            vp_PostShipment2 = True 'Resets Shipments...
            vp_InputHasChgCell = True  'Sets up datasource for WRITE...

            ' The row loop below works on the whole Details table rather than the filtered binding
            ' source, so it also reaches lines whose c_statcode is D.
            If vp_FillDetails = True Then
                'LoadShipmentSelect... Code from AddModOrders...
                Dim ActiveTable As DataTable = Me.OrdersDataSet.Details
                Dim SearchForValue As String

                'Set Test Variables with Current KeyID... and Initialize Row Variable...
                SearchForValue = ""
                SearchForValue = Trim(C_invnoTextBox.Text)

                'Load Shipment file with Details prior to After...
                For Each FndDetailRow As Object In ActiveTable.Rows
                    ' Rows are read late-bound through Object, so each column name is resolved at
                    ' run time against the typed row.
                    If FndDetailRow.c_invno = SearchForValue Then

                        ' A line flagged Y in c_discid6 gets its full ordered quantity copied to
                        ' shipped; every matching line then has the flag reset to N and is marked
                        ' done, so a second pass would not copy again.
                        If FndDetailRow.c_discid6 = "Y" Then
                            FndDetailRow.c_qtyship = FndDetailRow.c_qtyord
                        End If

                        FndDetailRow.c_discid6 = "N"
                        FndDetailRow.c_done = True
                        vp_HasDetailsChg = True

                        'Set Loadout - Current S/B Single Skid...
                        If m_LoadOutCheckBox.CheckState = System.Windows.Forms.CheckState.Checked Then
                            FndDetailRow.c_ship = True
                        Else
                            FndDetailRow.c_ship = False
                        End If

                    End If
                Next

                'Disable Print Order Button...
                CmdPrint.Enabled = False
                ' Print, add-on, confirm and post stay off while a shipment is being prepared.
                CmdAddOn.Enabled = False
                CmdConfirm.Enabled = False
                CmdPost.Enabled = False

                'Reload = Detail...
                '... Setup Standard Variables / Filter based on Var...
                Dim l_SearchForExpression As String
                Dim l_FilterExp As String

                l_SearchForExpression = C_invnoTextBox.Text
                ' With no wildcard in the text, LIKE matches the invoice number exactly; lines
                ' with status D are hidden.
                l_FilterExp = "(c_invno LIKE '" & l_SearchForExpression & "' AND c_statcode NOT LIKE 'D')"

                Me.DetailsBindingSource.Filter = l_FilterExp
                Me.DetailsBindingSource.Sort = "c_sortkey"

                Me.DetailsBindingSource.MoveFirst()

                'Mark All Lost Sales Codes...
                For l_LoopCounter = 0 To Me.DetailsBindingSource.Count - 1
                    ' The detail value is trimmed but the search text is not, so the match needs
                    ' the header invoice number without padding.
                    If Trim(DetailC_invnoTextBox.Text) = l_SearchForExpression Then
                        f_SetLostSalesAryUpd("AddCode", "1")
                    End If

                    Me.DetailsBindingSource.MoveNext()
                Next

                'Return to First Row...
                Me.DetailsBindingSource.MoveFirst()

                'Only Execute Fill One-Time - Post
                vp_FillDetails = False
            End If

            'Resolve Text On Post Button...
            If vp_PostShipment = True Then
                ShipHeader.Text = "Post Shipment"
                ' Order type R switches the heading to a credit return while keeping the
                ' post-shipment date controls.
                If C_typeorderTextBox.Text = "R" Then
                    ShipHeader.Text = "Post Credit Return"
                End If

                'Shipments Ready...
                C_dteshipTextBox.Enabled = True
                C_dteshipDateTimePicker.Enabled = True
                C_dteconfirmTextBox.Enabled = False
                C_dteconfirmDateTimePicker.Enabled = False

            Else
                ShipHeader.Text = "Confirm Order"

                'Confirmations Ready...
                C_dteshipTextBox.Enabled = False
                C_dteshipDateTimePicker.Enabled = False
                C_dteconfirmTextBox.Enabled = True
                C_dteconfirmDateTimePicker.Enabled = True
            End If

            'Filter Inventory List for Shipment...
            Dim l_FilterExp3 As String = ""

            ' Excludes rows whose item number or warehouse match the fixed codes, leaving the rest
            ' of the inventory list visible.
            l_FilterExp3 = "(c_itemno NOT LIKE 'XXZXZXZX' AND c_warehouse NOT LIKE 'XYZ')"
            Me.InventoryBindingSource.Filter = l_FilterExp3

        End If


        'Start Procedures for Details___________________________________________
        If l_TabPageName.StartsWith("Details") = True And vp_FillDetails = True Then

            '... Setup Standard Variables / Filter based on Var...
            Dim l_SearchForExpression As String
            Dim l_FilterExp As String
            Dim KeyVal As Short

            l_SearchForExpression = C_invnoTextBox.Text
            l_FilterExp = "(c_invno LIKE '" & l_SearchForExpression & "' AND c_statcode NOT LIKE 'D')"
            Me.DetailsBindingSource.Filter = l_FilterExp
            ' Sorting by c_keyid puts the highest key last, which MoveLast relies on to find the
            ' current sequence.
            Me.DetailsBindingSource.Sort = "c_keyid"

            l_TotalRows = Me.DetailsBindingSource.Count

            '... goto Last Row for KeyID Check...
            Me.DetailsBindingSource.MoveLast()

            'Get the KeyID Value...
            Short.TryParse(Mid(DetailC_keyidTextBox.Text, 9, 4), KeyVal)
            vp_KeyIDCount = KeyVal

            '... goto 1st Row for Default Loading...
            Me.DetailsBindingSource.MoveFirst()

            '... Reset flags...
            vp_InputHasChg2 = False
            vp_AddingNewItem = False
            vp_IncMentCounter = False
            vp_FillDetails = False

            ' The fourth command switch is turned on only when the invoice has at least one line.
            If l_TotalRows > 0 Then
                ItemCmdsOnOff(True, False, False, True)
            Else
                ItemCmdsOnOff(True, False, False, False)
            End If

            'Render form Controls ReadOnly Attribute...
            ItemInputOnOff(False, False, False, False)

        End If

        'Start Procedures for Payment___________________________________________
        If l_TabPageName.StartsWith("Payment") = True Then
            '... Generate Batch Number...
            If vp_PaymentLoaded = False Then
                vp_PaymentLoaded = True

                Dim l_BatchNo As String
                Dim l_NewCashNo As String
                Dim l_CalAmt As Decimal
                Dim l_DiscAmt As Decimal

                ' The dialog is shown modally and disposed by Using before the batch number is
                ' read back.
                Using l_GLUpdates As New GLUpdates()
                    With l_GLUpdates
                        .ReceiveVars("BatchNo")
                    End With
                    l_GLUpdates.ShowDialog()
                End Using

                l_BatchNo = f_ReturnValuesC(New String() {9, 1})

                'Verify Return is Real
                If Mid(l_BatchNo, 1, 6) = "NOGOOD" Then
                    v_Msg = "Counter not found... Check with administrator..."
                    v_MsgIcon = 1
                    p_GetOkOnly()

                    'Allow the payment setup to run again on the next entry...
                    vp_PaymentLoaded = False

                    'Set variable to allow Apply button to have an ON status...
                    vp_InputHasChg2 = False

                    '... Enable Form Level Commands...
                    CmdsOnOff(True, True, False, False)
                    SetTabsOnOff(True, False, False, False, False, False, False)
                    SetActiveTabsOff()
                    vp_TabsOnOff(2, 0) = True
                    TabControl1.SelectedTab = Header
                    Exit Sub
                End If

                'Open New Row...
                Me.PaymentBindingSource.AddNew()

                'Generate New CashID...
                l_NewCashNo = Mid(C_custnoTextBox.Text, 5, 2) & Date.Now.ToString("HHmmss")

                'Assign Batch Number...
                CashC_batchTextBox.Text = l_BatchNo
                CashC_cashidTextBox.Text = l_NewCashNo
                CashC_custnoTextBox.Text = C_custnoTextBox.Text
                CashC_warehouseTextBox.Text = C_warehouseTextBox.Text
                CashC_companyTextBox.Text = BillingC_companyTextBox.Text
                CashC_refnoTextBox.Text = "DEFAULTREF"

                CashC_dtepaidDateTimePicker.Value = Date.Now

                'At the UserDefault of Payment Default Date...
                If Mid(v_UserDefaults, 2, 1) = "Y" Then
                    CashC_dtepaidDateTimePicker.Value = C_dteshipDateTimePicker.Value
                End If

                CashC_amtpaidTextBox.Text = C_ibalTextBox.Text 'mibal = Confirm Orders = Ship Orders = CreditReturn
                ' The amount paid is left as the balance-plus-collection value, which is also the
                ' base for m_PayTopDiscBal below.
                CashC_amtpaidTextBox.Text = C_totbalpluscolTextBox.Text 'mibal = Confirm Orders = Ship Orders = CreditReturn
                CashC_openbalTextBox.Text = "0.00"

                CashC_arcodeTextBox.Text = "P"
                CashC_useridTextBox.Text = Mid(v_UserSelName, 1, 3)

                CashC_cardnameTextBox.Text = ""
                CashC_cardexpdteTextBox.Text = ""
                CashC_cardnumberTextBox.Text = ""
                CashC_cardvcodeTextBox.Text = ""
                ' Selects the first payment type in the list; an empty list would make index 0 out
                ' of range.
                CashC_typeComboBox.SelectedIndex = 0

                'Save Posting...
                Me.PaymentBindingSource.EndEdit()

                m_BillBalance.Text = BillingC_balanceTextBox.Text
                m_BillpBalance.Text = BillingC_pbalanceTextBox.Text
                m_BillcBalance.Text = BillingC_cbalanceTextBox.Text

                'Load Distrobution File for Payments...
                Me.DistributionBindingSource.AddNew()
                C_DistcashidTextBox.Text = CashC_cashidTextBox.Text
                ' The distribution key is the trimmed cash id with 0001 appended, for example
                ' 00140509 becomes 001405090001.
                C_DistkeyidTextBox.Text = Trim(CashC_cashidTextBox.Text) & "0001"

                m_PayInvNo.Text = C_invnoTextBox.Text
                C_DistcustnoTextBox.Text = C_custnoTextBox.Text
                C_DistamtpaidTextBox.Text = "0.00" 'mamtpaid
                C_DistdiscamtTextBox.Text = "0.00" 'mdiscamt
                m_Payibal.Text = C_ibalTextBox.Text 'mibal = Confirm Orders = Ship Orders = CreditReturn
                m_PayTerms.Text = C_termsComboBox.Text
                m_PayDiscBal.Text = C_discbalTextBox.Text 'mdiscbal

                Me.DistributionBindingSource.EndEdit()

                m_PayInvBalance.Text = C_ibalTextBox.Text
                m_PayColAmt.Text = C_colamtTextBox.Text

                '... Default Payment Amount to Invoice Balance...
                l_DiscAmt = Nothing
                l_CalAmt = Nothing

                ' Text that does not parse leaves the value at 0; amount paid 100.00 with discount
                ' 2.50 gives 97.50, formatted with two decimals.
                Decimal.TryParse(CashC_amtpaidTextBox.Text, l_CalAmt)
                Decimal.TryParse(C_discamtTextBox.Text, l_DiscAmt)

                l_DiscAmt = l_CalAmt - l_DiscAmt

                m_PayTopDiscBal.Text = l_DiscAmt.ToString("N2")

                'Set the Focus on the First Text Box after New Record...
                CashC_dtepaidDateTimePicker.Enabled = True
                CashC_dtepaidDateTimePicker.Focus()

                ' Leaves here after the payment setup; later Payment entries find vp_PaymentLoaded
                ' True and do nothing.
                Exit Sub

            End If
        End If

SkipDetail:
    End Sub

    ''' <summary>
    ''' Only Shipping.Leave is wired, so in practice this recalculates the cash discount on leaving
    ''' Shipping while a tab is active and the discount amount is non-zero.
    ''' </summary>
    Private Sub AnyTabPage_Leave(sender As Object, e As System.EventArgs) Handles Shipping.Leave
        Dim l_TabPageName As String

        If vp_IsTabLoading = True Then
            Exit Sub
        End If

        If vp_IsTabActive = False Then
            Exit Sub
        Else
            l_TabPageName = CType(sender, TabPage).Name

            'Information Message...
            If l_TabPageName.StartsWith("Profile") Then
                v_Msg = "All e-mail options have been turned off - No e-mail Address Entry..."
            End If

            If l_TabPageName.StartsWith("Discounts") Then
                v_Msg = "Changes made during Edit Mode will be lost, You sould complete the Edit before leaving this Tab Page..."
            End If

            If l_TabPageName.StartsWith("ShipTo") Then
                v_Msg = "Changes made during Edit Mode will be lost, You sould complete the Edit before leaving this Tab Page..."
            End If

            If l_TabPageName.StartsWith("Details") Then
                v_Msg = "Changes made during Edit Mode will be lost, You sould complete the Edit before leaving this Tab Page..."
            End If

            If l_TabPageName.StartsWith("Shipping") Then

                Dim l_DiscAmt As Decimal = Nothing
                ' An empty or non-numeric discount parses as 0, which skips the recalculation.
                Decimal.TryParse(C_discamtTextBox.Text, l_DiscAmt)

                If l_DiscAmt <> 0.0 Then
                    CalCashDiscount()
                End If

                If f_IsGreaterThanZeroDec(C_shipamtTextBox.Text) = False And f_IsLessThanZeroDec(C_shipamtTextBox.Text) = False Then

                End If

            End If

        End If
    End Sub

    ''' <summary>
    ''' Keeps the selection on allowed tabs: an enabled target becomes the single active tab in row
    ''' 2 of vp_TabsOnOff; otherwise the selection jumps back to the first tab, in index order, that
    ''' is both enabled and active. Returning to Header also recalculates totals and restores Cancel
    ''' and Apply.
    ''' </summary>
    Private Sub TabChanged(sender As Object, e As System.EventArgs) Handles TabControl1.SelectedIndexChanged
        Dim l_TabIndex As String

        If vp_IsTabLoading = True Then
            Exit Sub
        End If

        If vp_IsTabActive = False Then
            Exit Sub
        End If

        l_TabIndex = CStr(Me.TabControl1.SelectedIndex)

        If l_TabIndex = "0" AndAlso vp_TabsOnOff(1, 0) = True Then
            SetActiveTabsOff()
            vp_TabsOnOff(2, 0) = True

            'Execute Totals Control Here...
            If vp_UpdTotals = True Then

                'Set Qty and Prices Zero within Detail table...
                SetDiscountQtys("Empty")

                'Post Shipments or Confirm Orders...
                If vp_PostShipment2 = True Then
                    SetDiscountQtys("ShipMent")
                End If

                'Set Prices = Qty Total...
                SetDiscountQtys("Total")

                If vp_DiscPriceChg = True Then
                    ReCalTotal(True)
                Else
                    ReCalTotal(False)
                End If


            End If

            'Turn Cancel on for Current Tab Page...
            CmdCancelEdit.Enabled = True

            'Turn Apply on / off for Current Tab Page...
            CmdApply.Enabled = vp_IsApplyOn

        ElseIf l_TabIndex = "1" AndAlso vp_TabsOnOff(1, 1) = True Then
            SetActiveTabsOff()
            vp_TabsOnOff(2, 1) = True
        ElseIf l_TabIndex = "2" AndAlso vp_TabsOnOff(1, 2) = True Then
            SetActiveTabsOff()
            vp_TabsOnOff(2, 2) = True
        ElseIf l_TabIndex = "3" AndAlso vp_TabsOnOff(1, 3) = True Then
            SetActiveTabsOff()
            vp_TabsOnOff(2, 3) = True
        ElseIf l_TabIndex = "4" AndAlso vp_TabsOnOff(1, 4) = True Then
            SetActiveTabsOff()
            vp_TabsOnOff(2, 4) = True
        ElseIf l_TabIndex = "5" AndAlso vp_TabsOnOff(1, 5) = True Then
            SetActiveTabsOff()
            vp_TabsOnOff(2, 5) = True
        ElseIf l_TabIndex = "6" AndAlso vp_TabsOnOff(1, 6) = True Then
            SetActiveTabsOff()
            vp_TabsOnOff(2, 6) = True
        ElseIf vp_TabsOnOff(1, 0) = True And vp_TabsOnOff(2, 0) = True Then
            TabControl1.SelectedTab = Header
        ElseIf vp_TabsOnOff(1, 1) = True And vp_TabsOnOff(2, 1) = True Then
            TabControl1.SelectedTab = Details
        ElseIf vp_TabsOnOff(1, 2) = True And vp_TabsOnOff(2, 2) = True Then
            TabControl1.SelectedTab = Payment
        ElseIf vp_TabsOnOff(1, 3) = True And vp_TabsOnOff(2, 3) = True Then
            TabControl1.SelectedTab = ShipTo
        ElseIf vp_TabsOnOff(1, 4) = True And vp_TabsOnOff(2, 4) = True Then
            TabControl1.SelectedTab = Shipment
        ElseIf vp_TabsOnOff(1, 5) = True And vp_TabsOnOff(2, 5) = True Then
            TabControl1.SelectedTab = Items
        ElseIf vp_TabsOnOff(1, 6) = True And vp_TabsOnOff(2, 6) = True Then
            TabControl1.SelectedTab = Shipping
        End If
    End Sub

    ''' <summary>
    ''' Clears row 2, the active-tab markers, for indexes 0 to 9, which requires the array's second
    ''' dimension to reach 9.
    ''' </summary>
    Private Sub SetActiveTabsOff()
        For l_Counter = 0 To 9
            vp_TabsOnOff(2, l_Counter) = False
        Next
    End Sub

#End Region

#Region "Apply Control"

    ''' <summary>
    ''' Any edit to the listed header fields re-evaluates whether Apply can be enabled; checkboxes
    ''' use Click, so only user clicks and not code setting Checked trigger it.
    ''' </summary>
    Private Sub AnyTextChanged_Mast(ByVal sender As Object, ByVal e As EventArgs) Handles _
        C_ponumTextBox.TextChanged,
        C_termsComboBox.TextChanged,
        C_shipviaComboBox.TextChanged,
        C_comt1TextBox.TextChanged,
        C_comt2TextBox.TextChanged,
        C_inhouseCheckBox.Click,
        C_taxitemCheckBox.Click,
        C_convquoteCheckBox.Click,
        C_dterequireTextBox.TextChanged,
        C_comt3TextBox.TextChanged,
        C_mapcodeTextBox.TextChanged
        If vp_InputHasChg = False Then
            Exit Sub
        End If

        p_SetApplyMast()
    End Sub

    ''' <summary>
    ''' Allows Apply only when none of the six option checkboxes is indeterminate, terms and
    ''' ship-via are filled, and CmdAddNewRec is off; when allowed it records vp_IsApplyOn, enables
    ''' Apply on Header and stamps today's date as the last-updated date.
    ''' </summary>
    Private Sub p_SetApplyMast()
        Dim l_AllowApply As Boolean

        If vp_InputHasChg = False Then
            Exit Sub
        End If

        l_AllowApply = True

        If C_cashdiscCheckBox.CheckState = CheckState.Indeterminate Then
            l_AllowApply = False
        End If
        If C_salestaxCheckBox.CheckState = CheckState.Indeterminate Then
            l_AllowApply = False
        End If
        If C_taxitemCheckBox.CheckState = CheckState.Indeterminate Then
            l_AllowApply = False
        End If
        If C_shippingCheckBox.CheckState = CheckState.Indeterminate Then
            l_AllowApply = False
        End If
        If C_inhouseCheckBox.CheckState = CheckState.Indeterminate Then
            l_AllowApply = False
        End If
        If C_convquoteCheckBox.CheckState = CheckState.Indeterminate Then
            l_AllowApply = False
        End If

        'Key Validation Before Enable Apply...
        If f_IsStringEmpty(C_termsComboBox.Text) Then
            l_AllowApply = False
        End If

        If f_IsStringEmpty(C_shipviaComboBox.Text) Then
            l_AllowApply = False
        End If

        'Turn Apply on / off for Current TabPage...
        If CmdAddNewRec.Enabled = False And l_AllowApply = True Then
            'Render True...
            Dim l_CurrentTab As String
            ' The index is stored as a String, so the Case below compares against the text "0".
            l_CurrentTab = CType(Me.TabControl1.SelectedIndex, Integer)
            vp_IsApplyOn = True

            Select Case l_CurrentTab
                Case "0" 'Header = 0 = Show Apply Button on Comp File... Scroll change Automatic in other...
                    CmdApply.Enabled = True
            End Select

            'Update changes from input forms...
            'Update Last Revision Date...
            f_GetStrDate(True)
            C_dteupdatedTextBox.Text = v_StrToDayDate

        End If
    End Sub

    ''' <summary>
    ''' Option clicks that change money recalculate first: sales tax reruns ReCalTotal, cash
    ''' discount reruns CalCashDiscount, and shipping either opens the Shipping tab or recalculates
    ''' the shipping amount; all then re-check Apply.
    ''' </summary>
    Private Sub AnyTotalChange(sender As Object, ByVal e As EventArgs) Handles C_shippingCheckBox.Click, _
    C_salestaxCheckBox.Click, C_cashdiscCheckBox.Click
        Dim l_SenderName As String

        If vp_InputHasChg = False Then
            Exit Sub
        End If

        ' Only CheckBox senders are wired here, so the cast holds for every handled event.
        l_SenderName = CType(sender, CheckBox).Name

        'Recalculate based on the CheckBox clicked...
        If l_SenderName.StartsWith("C_salestaxCheckBox") Then
            ReCalTotal(True)
        End If

        If l_SenderName.StartsWith("C_cashdiscCheckBox") Then
            CalCashDiscount()
        End If

        If l_SenderName.StartsWith("C_shippingCheckBox") Then
            'Check to see if ship box is true...
            If C_shippingCheckBox.CheckState = CheckState.Checked Then
                'Set Shipping True...
                vp_TabsOnOff(1, 6) = True

                'Turn on Shipping Tab...
                TabControl1.SelectedTab = Shipping
            Else
                'Set Shipping False... 
                vp_TabsOnOff(1, 6) = False
                'Check for UPS / Non-UPS
                CalShippingAmt()
            End If
        End If

        'Apply Control...
        p_SetApplyMast()
    End Sub

#End Region

End Class
