Partial Public Class EditOrders
    Inherits System.Windows.Forms.Form

#Region "****Methods****"

    ''' <summary>
    ''' Decides whether the chosen terms need a card and, for an order with no card yet, opens the
    ''' card picker. It scans Terms for an active row whose c_codeid equals the first three
    ''' characters of the terms combo text and whose c_level is "2". For example, "N30 Net 30" is
    ''' matched on "N30". The first such row decides the outcome: v_FoundIt becomes True only if
    ''' that row has c_iscardon set. The dialog opens only when C_cardidTextBox still holds
    ''' "NOTUSED", which SetUpShipToVars(True) writes for new orders.
    ''' </summary>
    Private Sub AddDefCreditCard()
        Dim v_FoundIt As Boolean = False
        For Each r_Records In SystemDataSet.Terms.Rows
            If r_Records.c_active And r_Records.c_codeid = Mid(C_termsComboBox.Text, 1, 3) And r_Records.c_level = "2" Then
                ' Both branches stop the scan, so later matching rows are never looked at; a first
                ' match without a card flag leaves v_FoundIt False and skips everything below.
                If Not CBool(r_Records.c_iscardon) Then
                    Exit For
                Else
                    v_FoundIt = True
                    Exit For
                End If
            End If
        Next

        '+++++++++++++++++++++The CC Was Fed Up And is not Used Before!++NEVER Save Set up Special CASE
        If v_FoundIt = True AndAlso Trim(C_cardidTextBox.Text) = "NOTUSED" Then
            'Check and See if you have a Credit Card tied To Terms!
            p_PassValuesC(30, "")
            'take existing save set up!!
            Dim v_CCustNumber As String = C_custnoTextBox.Text
            ' These values are read before the dialog opens and passed to it. The invoice number
            ' is also what gets written into the card id box when a card is accepted.
            Dim v_CInvNumber As String = C_invnoTextBox.Text
            Dim v_CRoute As String = C_routeTextBox.Text
            '*************Ask User if he wants to Select or Add Credit Card
            Using NewCCard = New AutoCrdCard
                '************** AutoCrdCard.Vb
                NewCCard.ReceiveVars(v_CCustNumber, v_CInvNumber, v_CRoute, "N")
                ' ShowDialog blocks until the picker closes, and its return value is not used. The
                ' outcome is read afterward from f_ReturnValuesC, using slot 30, the same slot
                ' passed to p_PassValuesC before the dialog.
                NewCCard.TopLevel = True
                NewCCard.ShowDialog()
            End Using

            ' The result codes are tested with separate If blocks rather than ElseIf, so every
            ' test runs against the same returned value.
            If f_IsStringEmpty(f_ReturnValuesC(30, 1)) = False Then
                ' GOOD and GOTIT lead to the same action: the card id box gets the invoice number,
                ' which moves it off "NOTUSED" and changes the link caption below.
                If Trim(f_ReturnValuesC(30, 1)) = "GOOD" Then
                    'has one and found it.
                    C_cardidTextBox.Text = v_CInvNumber
                End If
                If Trim(f_ReturnValuesC(30, 1)) = "GOTIT" Then
                    'Just Ran into Expired Credit Cards!? so set it 
                    C_cardidTextBox.Text = v_CInvNumber
                End If
                ' NOCARD only warns the user. The card id stays "NOTUSED", so the link keeps
                ' offering Select.
                If Trim(f_ReturnValuesC(30, 1)) = "NOCARD" Then
                    'no cards on file
                    v_Msg = "NO Default Credit Card Found, consider editing and Setup Credit Card..."
                    ' p_GetOkOnly takes no arguments, so the message text and icon travel through
                    ' the shared v_Msg and v_MsgIcon, which must be assigned first.
                    v_MsgIcon = 1
                    p_GetOkOnly()
                End If
                ' This test reads slot 31 rather than 30, independently of the codes above, so the
                ' expiry warning can appear after any of them.
                If Trim(f_ReturnValuesC(31, 1)) = "EXPIRED" Then

                    v_Msg = "The Default Credit Card has expired, consider editing the Card Expiration Date..."
                    v_MsgIcon = 1
                    p_GetOkOnly()
                End If
            End If

            ' The link caption reflects the final card id. It stays "Select" unless GOOD or GOTIT
            ' replaced "NOTUSED".
            If Trim(C_cardidTextBox.Text) = "NOTUSED" Then
                m_SelCC_Link.Text = "Credit Card - Select"
            Else
                m_SelCC_Link.Text = "Credit Card - Edit"
            End If
        End If
    End Sub


#End Region 'Methods 

#Region "****User Sub Functions****"

    ''' <summary>
    ''' Prepares the order screen from the billing and ship-to records. It normalizes empty fields,
    ''' recomputes the combined balance, and builds the route summary, the credit status and the
    ''' four-line ship-to display. A matching poShipTo row overrides that display as a manual
    ''' address. With DoWhat True it also fills the order fields for a new order and resets every
    ''' total, tax, flag and the card id. AddDefCreditCard relies on that reset to "NOTUSED".
    ''' </summary>
    Private Sub SetUpShipToVars(ByVal DoWhat As Boolean)
        'IF DO What IS TRUE WE ARE CHANGE ADDR 
        'NEED TO LOAD ALL VALUES NEEDED FOR ORDER
        If f_IsEnull(BillingC_companyTextBox.Text) Then BillingC_companyTextBox.Text = DBNull.Value.ToString
        ' Every billing box that f_IsEnull flags gets replaced, so the Trim and concatenation
        ' calls below always work on string text.
        If f_IsEnull(BillingC_addr1TextBox.Text) Then BillingC_addr1TextBox.Text = DBNull.Value.ToString
        If f_IsEnull(BillingC_addr2TextBox.Text) Then BillingC_addr2TextBox.Text = DBNull.Value.ToString
        If f_IsEnull(BillingC_addr3TextBox.Text) Then BillingC_addr3TextBox.Text = DBNull.Value.ToString
        If f_IsEnull(BillingC_addr4TextBox.Text) Then BillingC_addr4TextBox.Text = DBNull.Value.ToString
        If f_IsEnull(BillingC_cityTextBox.Text) Then BillingC_cityTextBox.Text = DBNull.Value.ToString
        If f_IsEnull(BillingC_stateTextBox.Text) Then BillingC_stateTextBox.Text = DBNull.Value.ToString
        If f_IsEnull(BillingC_zipTextBox.Text) Then BillingC_zipTextBox.Text = DBNull.Value.ToString
        If f_IsEnull(BillingC_noteTextBox.Text) Then BillingC_noteTextBox.Text = DBNull.Value.ToString

        Dim v_Balance As Decimal = 0
        Dim v_Pbalance As Decimal = 0
        Dim v_Cbalance As Decimal = 0
        ' TryParse leaves a value at 0 when its text is not numeric. The parsed cbalance is then
        ' overwritten: for example, balance "120.50" and pbalance "30.00" give 150.50, shown as
        ' "150.50". N2 also adds group separators, so 1234.5 shows as "1,234.50".
        Decimal.TryParse(BillingC_balanceTextBox.Text, v_Balance)
        Decimal.TryParse(BillingC_pbalanceTextBox.Text, v_Pbalance)
        Decimal.TryParse(BillingC_cbalanceTextBox.Text, v_Cbalance)
        v_Cbalance = v_Balance + v_Pbalance
        BillingC_cbalanceTextBox.Text = v_Cbalance.ToString("N2")


        '***** shipTo DATA SECTION
        If f_IsEnull(ShipToC_companyTextBox.Text) Then ShipToC_companyTextBox.Text = DBNull.Value.ToString
        ' The same normalization covers all ship-to fields that the display and the DoWhat branch
        ' copy from.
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

        'FIX the Routes
        m_DefaultRoutes.Text = Trim(ShipToC_route1TextBox.Text)
        ' The five routes are joined with single spaces. Empty middle routes leave doubled spaces,
        ' because the final Trim only strips the ends: route1 "A1" and route3 "C3" give "A1  C3".
        m_DefaultRoutes.Text = m_DefaultRoutes.Text & " " & Trim(ShipToC_route2TextBox.Text)
        m_DefaultRoutes.Text = m_DefaultRoutes.Text & " " & Trim(ShipToC_route3TextBox.Text)
        m_DefaultRoutes.Text = m_DefaultRoutes.Text & " " & Trim(ShipToC_route4TextBox.Text)
        m_DefaultRoutes.Text = m_DefaultRoutes.Text & " " & Trim(ShipToC_route5TextBox.Text)

        m_DefaultRoutes.Text = Trim(m_DefaultRoutes.Text)

        ' The status starts as Good. The lock alert matters only when the credit alert is also
        ' checked, so a lock without a credit alert still shows Good.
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
        ' All four display lines are cleared first, so a shorter address never leaves text from an
        ' earlier call behind.
        m_ShipToAddr1.Text = ""
        m_ShipToAddr2.Text = ""
        m_ShipToAddr3.Text = ""
        m_ShipToAddr4.Text = ""
        ' A previous call may have stamped the manual marker into the company box. It is swapped
        ' back to the billing company before the display is rebuilt.
        If Trim(ShipToC_companyTextBox.Text) = "***Manual ShipTo Address***" Then
            ShipToC_companyTextBox.Text = BillingC_companyTextBox.Text
        End If

        m_ShipToAddr1.Text = Trim(ShipToC_companyTextBox.Text)
        m_ShipToAddr2.Text = Trim(ShipToC_addr1TextBox.Text)
        If f_IsStringEmpty(ShipToC_addr2TextBox.Text) = False Then
            m_ShipToAddr3.Text = Trim(ShipToC_addr2TextBox.Text)
            m_ShipToAddr4.Text = Trim(ShipToC_cityTextBox.Text) & ", " & Trim(ShipToC_stateTextBox.Text) & " " & Trim(ShipToC_zipTextBox.Text)
        Else
            m_ShipToAddr3.Text = Trim(ShipToC_cityTextBox.Text) & ", " & Trim(ShipToC_stateTextBox.Text) & " " & Trim(ShipToC_zipTextBox.Text)
        End If

        ' These are the default link states for a normal ship-to. A manual row found below
        ' reverses them.
        m_DeltShipToLink.Enabled = False
        m_ChgShipToLink.Enabled = True
        ' The lookup loads rows for this invoice number with "S". The first row whose c_ponum
        ' equals the trimmed invoice number is the only one used.
        PoShipToTableAdapter.FillByInvNo(InventoryDataSet.poShipTo, C_invnoTextBox.Text, "S")
        For Each singleRow As DataRow In InventoryDataSet.poShipTo.Rows
            If singleRow("c_ponum") = Trim(C_invnoTextBox.Text) Then
                ' A matching row with status "D" ends the search. The address built above and the
                ' default link states are kept.
                If singleRow("c_statcode") = "D" Then
                    Exit For
                End If

                ' The marker written here is what the check above recognizes on the next call.
                ' When DoWhat is True, the one-line address built later overwrites the marker in
                ' C_addressTextBox.
                ShipToC_companyTextBox.Text = "***Manual ShipTo Address***"
                C_addressTextBox.Text = "***Manual ShipTo Address***"
                m_DeltShipToLink.Enabled = True
                m_ChgShipToLink.Enabled = False
                m_ShipToAddr1.Text = ""
                m_ShipToAddr2.Text = ""
                m_ShipToAddr3.Text = ""
                m_ShipToAddr4.Text = ""
                m_ShipToAddr1.Text = Trim(singleRow("c_addr1"))
                If Not IsDBNull(singleRow("c_addr2")) Then
                    m_ShipToAddr2.Text = Trim(singleRow("c_addr2"))
                End If
                If Not IsDBNull(singleRow("c_addr3")) Then
                    m_ShipToAddr3.Text = Trim(singleRow("c_addr3"))
                End If
                If Not IsDBNull(singleRow("c_addr4")) Then
                    m_ShipToAddr4.Text = Trim(singleRow("c_addr4"))
                End If
                Exit For

            Else
                Continue For
            End If

        Next


        ' Runs only for a new or re-addressed order. It copies the customer data into the order
        ' fields and resets all money fields and flags.
        If DoWhat = True Then
            vp_UpdTotals = True
            ' Only the first three characters of the user name are stored.
            C_userctTextBox.Text = Mid(v_UserSelName, 1, 3)

            C_custnoTextBox.Text = BillingC_custnoTextBox.Text
            C_shipnoTextBox.Text = ShipToC_shipnoTextBox.Text
            C_companyTextBox.Text = BillingC_companyTextBox.Text

            'SHIPTO ADDRESS INTO ONE LINE
            C_addressTextBox.Text = Trim(ShipToC_addr1TextBox.Text)

            ' Non-blank address lines are joined with " - ". City and state are added only when a
            ' zip exists. For example, "12 Main" with addr3 "Suite 4", city "Dayton", state "OH"
            ' and zip "45402" becomes "12 Main - Suite 4 - Dayton,OH 45402".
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

            ' A trimmed length above 100 cuts the text to its first 99 characters. Text of exactly
            ' 100 characters is kept.
            If CShort(Len(Trim(C_addressTextBox.Text))) > 100 Then
                C_addressTextBox.Text = Mid(C_addressTextBox.Text, 1, 99)
            End If


            ' AddDefCreditCard later matches Terms rows on the first three characters of this
            ' text.
            C_termsComboBox.Text = BillingC_termsTextBox.Text
            C_shipviaComboBox.Text = ShipToC_shipviaTextBox.Text
            ' For Mono: a list already on the entry just set raises no TextChanged, so its binding is written here.
            C_termsComboBox.DataBindings("Text").WriteValue() : C_shipviaComboBox.DataBindings("Text").WriteValue()

            C_routeTextBox.Text = ShipToC_route1TextBox.Text
            ' When warehouse option 4 is set, the route is always cleared, whatever route1 holds.
            If v_cWareHouseOpt(4) = True Then C_routeTextBox.Text = ""

            C_ponumTextBox.Text = ""
            C_terrcodeTextBox.Text = ShipToC_terrcodeTextBox.Text
            C_taxcodeTextBox.Text = ShipToC_taxcodeTextBox.Text
            C_deptcodeTextBox.Text = ""
            ' Runs after the territory is copied, so the salesman lookup uses the new customer's
            ' trimmed territory code.
            SetSalesmanCode(Trim(C_terrcodeTextBox.Text))
            C_mapcodeTextBox.Text = Trim(ShipToC_mapcodeTextBox.Text)
            C_comt1TextBox.Text = ShipToC_comt1TextBox.Text
            C_comt2TextBox.Text = ShipToC_comt2TextBox.Text
            C_comt3TextBox.Text = ShipToC_comt3TextBox.Text
            ''+++++If Default Order From Is Blank fill in the ShiptoContact Name
            If f_IsStringEmpty(C_orderfromTextBox.Text) Then C_orderfromTextBox.Text = ShipToC_contactTextBox.Text

            f_GetStrDate(True)
            C_dteaddedTextBox.Text = v_StrToDayDate

            ' The 49th character of v_UserDefaults sets how many days ahead the required date
            ' falls. A digit "3" gives today plus 3 days. A missing or non-digit character falls
            ' back to "0", which gives today.
            Dim v_tempv As String = Mid(v_UserDefaults, 49, 1)
            If f_IsThisCharPresent("0123456789", v_tempv) = False Then v_tempv = "0"
            Dim v_SysTemp As Short = 0
            Short.TryParse(v_tempv, v_SysTemp)
            C_dterequireDateTimePicker.Value = Date.Now.AddDays(v_SysTemp)
            f_ReturnStrDate(False, C_dterequireDateTimePicker.Value)
            ' The date picker takes the value returned by f_ReturnMidNightOrDay for the computed
            ' date, replacing the raw Now-based time.
            Dim MidNightOrDay As Date = f_ReturnMidNightOrDay(True, C_dterequireDateTimePicker.Value)
            C_dterequireDateTimePicker.Value = MidNightOrDay
            ' Order flags start from fixed defaults. Only the tax-item and sales-tax flags follow
            ' the billing record's checkboxes.
            C_inhouseCheckBox.CheckState = CheckState.Unchecked
            C_cashdiscCheckBox.CheckState = CheckState.Checked
            C_taxitemCheckBox.CheckState = CheckState.Unchecked
            If BillingC_taxitemCheckBox.CheckState = CheckState.Checked Then C_taxitemCheckBox.CheckState = CheckState.Checked
            C_salestaxCheckBox.CheckState = CheckState.Unchecked
            If BillingC_salestaxCheckBox.CheckState = CheckState.Checked Then C_salestaxCheckBox.CheckState = CheckState.Checked
            C_shippingCheckBox.CheckState = CheckState.Unchecked
            C_convquoteCheckBox.CheckState = CheckState.Unchecked

            C_colamtTextBox.Text = "0.00"
            C_subtotalTextBox.Text = "0.00"
            C_totsaleTextBox.Text = "0.00"

            C_shipamtTextBox.Text = "0.00"
            C_sltaxTextBox.Text = "0.00"
            ' The collection amount comes from billing only when the collection notice is checked,
            ' and an order type of "R" still forces it to 0.00.
            If BillingC_colnoticeCheckBox.CheckState = CheckState.Checked Then
                C_colamtTextBox.Text = BillingC_colamtTextBox.Text
                If C_typeorderTextBox.Text = "R" Then C_colamtTextBox.Text = "0.00"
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
            ' "NOTUSED" means no card is attached to the order. AddDefCreditCard prompts only
            ' while the box holds this exact text.
            C_cardidTextBox.Text = "NOTUSED"
        End If
    End Sub

    ''' <summary>
    ''' Rebuilds the same one-line address and ship-to-derived order fields as the DoWhat branch of
    ''' SetUpShipToVars. It leaves totals, terms, dates, flags and the card id untouched. The
    ''' address-building steps are duplicated, so a change to one copy must be made to both.
    ''' </summary>
    Private Sub SetUpShipToVarsReSet()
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

        ' The same 100-character limit applies here: longer text is cut to its first 99
        ' characters.
        If CShort(Len(Trim(C_addressTextBox.Text))) > 100 Then
            C_addressTextBox.Text = Mid(C_addressTextBox.Text, 1, 99)
        End If

        C_shipviaComboBox.Text = ShipToC_shipviaTextBox.Text

        ' The route follows route1, except that warehouse option 4 blanks it, as in
        ' SetUpShipToVars.
        C_routeTextBox.Text = ShipToC_route1TextBox.Text
        If v_cWareHouseOpt(4) = True Then C_routeTextBox.Text = ""

        C_terrcodeTextBox.Text = ShipToC_terrcodeTextBox.Text
        C_taxcodeTextBox.Text = ShipToC_taxcodeTextBox.Text
        C_mapcodeTextBox.Text = Trim(ShipToC_mapcodeTextBox.Text)

        ' The comments are replaced from ship-to every time. The order-from name, below, is filled
        ' only while it is blank, so a name the user typed survives a reset.
        C_comt1TextBox.Text = ShipToC_comt1TextBox.Text
        C_comt2TextBox.Text = ShipToC_comt2TextBox.Text
        C_comt3TextBox.Text = ShipToC_comt3TextBox.Text

        ''+++++If Default Order From Is Blank fill in the ShiptoContact Name
        If f_IsStringEmpty(C_orderfromTextBox.Text) Then C_orderfromTextBox.Text = ShipToC_contactTextBox.Text
    End Sub

#End Region


End Class
