Partial Public Class ShipOrders
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Attaches a default credit card only when the order's terms allow cards and the order has
    ''' no card yet. In every other case the method does nothing. It relies on the "NOTUSED"
    ''' marker that SetUpShipToVars writes into C_cardidTextBox, so calling it after a ship-to
    ''' change lets it search again.
    ''' </summary>
    Private Sub AddDefCreditCard()

        ' Stays False unless a matching terms row has c_iscardon set, so an unknown or
        ' inactive terms code leaves the card fields untouched.
        Dim C_TerOk As Boolean = False

        ' Rows are walked as Object, so c_active, c_codeid, c_level and c_iscardon are
        ' resolved late-bound at run time rather than checked when compiling.
        For Each c_Row As Object In SystemDataSet.Terms.Rows
            ' The terms code is the first three characters of the combo text, so "N30 - Net
            ' 30" matches a row whose c_codeid is "N30". Only active rows at level "2" count.
            If c_Row.c_active And
                c_Row.c_codeid = Mid(C_termsComboBox.Text, 1, 3) And
                c_Row.c_level = "2" Then

                If c_Row.c_iscardon Then
                    C_TerOk = True
                End If
                ' The loop stops at the first matching row whether or not that row allows
                ' cards, so a later row with the same code never changes the answer.
                Exit For
            End If
        Next

        If C_TerOk Then
            ' A real card id already on the order is kept. Only the "NOTUSED" marker starts
            ' the search.
            If Trim(C_cardidTextBox.Text) = "NOTUSED" Then
                'Go and Find the first Card on the file
                p_PassValuesC(30, "")
                Dim CustomerId As String
                Dim InvId As String
                Dim Route As String

                ' The three values are captured before the dialog opens. InvId is reused
                ' afterwards as the card id written back on success.
                CustomerId = C_custnoTextBox.Text
                InvId = C_invnoTextBox.Text
                Route = C_routeTextBox.Text
                ' The dialog is modal and is disposed by Using. Its outcome is read through
                ' f_ReturnValuesC after it closes, once p_PassValuesC has put "" into slot 30
                ' beforehand.
                Using CardForm = New AutoCrdCard
                    CardForm.ReceiveVars(CustomerId, InvId, Route, "N")
                    CardForm.TopLevel = True
                    CardForm.ShowDialog()
                End Using

                ' When slot 30 comes back empty, none of the checks below run, including the
                ' expiry check on slot 31.
                If Not f_IsStringEmpty(f_ReturnValuesC(30, 1)) Then
                    ' Both "GOOD" and "GOTIT" store the invoice number as the card id, which
                    ' also switches the link label below to Edit.
                    If Trim(f_ReturnValuesC(30, 1)) = "GOOD" Then
                        C_cardidTextBox.Text = InvId
                    End If
                    If Trim(f_ReturnValuesC(30, 1)) = "GOTIT" Then
                        C_cardidTextBox.Text = InvId
                    End If
                    ' "NOCARD" leaves the marker in place, so the user sees the warning and
                    ' the link stays on Select.
                    If Trim(f_ReturnValuesC(30, 1)) = "NOCARD" Then
                        v_Msg = "NO Default Credit Card Found, consider editing and Setup Credit Card..."
                        v_MsgIcon = 1
                        p_GetOkOnly()
                    End If
                    ' The expiry warning reads slot 31 rather than slot 30 and does not depend
                    ' on the slot 30 code. A card can therefore be attached and still produce
                    ' this warning.
                    If Trim(f_ReturnValuesC(31, 1)) = "EXPIRED" Then
                        v_Msg = "The Default Credit Card has expired, consider editing the Card Expiration Date..."
                        v_MsgIcon = 1
                        p_GetOkOnly()
                    End If
                End If

                ' The label is chosen from the final card id, so it reflects whatever the
                ' dialog result did above.
                If Trim(C_cardidTextBox.Text) = "NOTUSED" Then
                    m_SelCC_Link.Text = "Credit Card - Select"
                Else
                    m_SelCC_Link.Text = "Credit Card - Edit"
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Normalises the billing and ship-to fields loaded on the form, builds the display lines
    ''' and sets the ship-to links. When DoWhat is True it also resets the order header for the
    ''' new ship-to. With DoWhat False it only refreshes the display text, the links and the
    ''' manual-address override, leaving order totals and flags alone.
    ''' </summary>
    Private Sub SetUpShipToVars(ByVal DoWhat As Boolean)
        ' Each billing field that f_IsEnull flags is overwritten with DBNull.Value.ToString,
        ' so the Trim and concatenation steps further down always work on a String.
        If f_IsEnull(BillingC_companyTextBox.Text) Then
            BillingC_companyTextBox.Text = DBNull.Value.ToString
        End If
        If f_IsEnull(BillingC_addr1TextBox.Text) Then
            BillingC_addr1TextBox.Text = DBNull.Value.ToString
        End If
        If f_IsEnull(BillingC_addr2TextBox.Text) Then
            BillingC_addr2TextBox.Text = DBNull.Value.ToString
        End If
        If f_IsEnull(BillingC_addr3TextBox.Text) Then
            BillingC_addr3TextBox.Text = DBNull.Value.ToString
        End If
        If f_IsEnull(BillingC_addr4TextBox.Text) Then
            BillingC_addr4TextBox.Text = DBNull.Value.ToString
        End If
        If f_IsEnull(BillingC_cityTextBox.Text) Then
            BillingC_cityTextBox.Text = DBNull.Value.ToString
        End If
        If f_IsEnull(BillingC_stateTextBox.Text) Then
            BillingC_stateTextBox.Text = DBNull.Value.ToString
        End If
        If f_IsEnull(BillingC_zipTextBox.Text) Then
            BillingC_zipTextBox.Text = DBNull.Value.ToString
        End If
        If f_IsEnull(BillingC_noteTextBox.Text) Then
            BillingC_noteTextBox.Text = DBNull.Value.ToString
        End If
        Dim CurBalance As Decimal = 0.0 : Dim PoBalance As Decimal = 0.0 : Dim Balance As Decimal = 0.0

        ' TryParse leaves a value at 0 when the text does not parse, so a blank balance box
        ' adds nothing.
        Decimal.TryParse(BillingC_balanceTextBox.Text, CurBalance)
        Decimal.TryParse(BillingC_pbalanceTextBox.Text, PoBalance)
        Decimal.TryParse(BillingC_cbalanceTextBox.Text, Balance)
        ' The combined balance is always recomputed from the two parts, replacing what was
        ' parsed from the cbalance box. For example, 120.50 plus 30 is shown as "150.50", and
        ' N2 adds group separators such as "1,234.50" under a US culture.
        Balance = CurBalance + PoBalance
        BillingC_cbalanceTextBox.Text = Balance.ToString("N2")

        ' Ship-to fields get the same treatment as the billing fields, so the route, address
        ' and comment copies below never see a flagged value.
        If f_IsEnull(ShipToC_companyTextBox.Text) Then
            ShipToC_companyTextBox.Text = DBNull.Value.ToString
        End If
        If f_IsEnull(ShipToC_addr1TextBox.Text) Then
            ShipToC_addr1TextBox.Text = DBNull.Value.ToString
        End If
        If f_IsEnull(ShipToC_addr2TextBox.Text) Then
            ShipToC_addr2TextBox.Text = DBNull.Value.ToString
        End If
        If f_IsEnull(ShipToC_addr3TextBox.Text) Then
            ShipToC_addr3TextBox.Text = DBNull.Value.ToString
        End If
        If f_IsEnull(ShipToC_addr4TextBox.Text) Then
            ShipToC_addr4TextBox.Text = DBNull.Value.ToString
        End If
        If f_IsEnull(ShipToC_cityTextBox.Text) Then
            ShipToC_cityTextBox.Text = DBNull.Value.ToString
        End If
        If f_IsEnull(ShipToC_stateTextBox.Text) Then
            ShipToC_stateTextBox.Text = DBNull.Value.ToString
        End If
        If f_IsEnull(ShipToC_zipTextBox.Text) Then
            ShipToC_zipTextBox.Text = DBNull.Value.ToString
        End If
        If f_IsEnull(ShipToC_contactTextBox.Text) Then
            ShipToC_contactTextBox.Text = DBNull.Value.ToString
        End If
        If f_IsEnull(ShipToC_locphoneTextBox.Text) Then
            ShipToC_locphoneTextBox.Text = DBNull.Value.ToString
        End If
        If f_IsEnull(ShipToC_tolphoneTextBox.Text) Then
            ShipToC_tolphoneTextBox.Text = DBNull.Value.ToString
        End If
        If f_IsEnull(ShipToC_locfaxphoneTextBox.Text) Then
            ShipToC_locfaxphoneTextBox.Text = DBNull.Value.ToString
        End If
        If f_IsEnull(ShipToC_mobilephoneTextBox.Text) Then
            ShipToC_mobilephoneTextBox.Text = DBNull.Value.ToString
        End If
        If f_IsEnull(ShipToC_mapcodeTextBox.Text) Then
            ShipToC_mapcodeTextBox.Text = DBNull.Value.ToString
        End If
        If f_IsEnull(ShipToC_terrcodeTextBox.Text) Then
            ShipToC_terrcodeTextBox.Text = DBNull.Value.ToString
        End If
        If f_IsEnull(ShipToC_taxcodeTextBox.Text) Then
            ShipToC_taxcodeTextBox.Text = DBNull.Value.ToString
        End If
        If f_IsEnull(ShipToC_route1TextBox.Text) Then
            ShipToC_route1TextBox.Text = DBNull.Value.ToString
        End If
        If f_IsEnull(ShipToC_route2TextBox.Text) Then
            ShipToC_route2TextBox.Text = DBNull.Value.ToString
        End If
        If f_IsEnull(ShipToC_route3TextBox.Text) Then
            ShipToC_route3TextBox.Text = DBNull.Value.ToString
        End If
        If f_IsEnull(ShipToC_route4TextBox.Text) Then
            ShipToC_route4TextBox.Text = DBNull.Value.ToString
        End If
        If f_IsEnull(ShipToC_route5TextBox.Text) Then
            ShipToC_route5TextBox.Text = DBNull.Value.ToString
        End If
        If f_IsEnull(ShipToC_comt1TextBox.Text) Then
            ShipToC_comt1TextBox.Text = DBNull.Value.ToString
        End If
        If f_IsEnull(ShipToC_comt2TextBox.Text) Then
            ShipToC_comt2TextBox.Text = DBNull.Value.ToString
        End If
        If f_IsEnull(ShipToC_comt3TextBox.Text) Then
            ShipToC_comt3TextBox.Text = DBNull.Value.ToString
        End If
        If f_IsEnull(ShipToC_hotnotesTextBox.Text) Then
            ShipToC_hotnotesTextBox.Text = DBNull.Value.ToString
        End If
        If f_IsEnull(ShipToC_mdvendorTextBox.Text) Then
            ShipToC_mdvendorTextBox.Text = DBNull.Value.ToString
        End If
        If f_IsEnull(ShipToC_mbvendorTextBox.Text) Then
            ShipToC_mbvendorTextBox.Text = DBNull.Value.ToString
        End If
        If f_IsEnull(ShipToC_glvendorTextBox.Text) Then
            ShipToC_glvendorTextBox.Text = DBNull.Value.ToString
        End If
        If f_IsEnull(ShipToC_fbvendorTextBox.Text) Then
            ShipToC_fbvendorTextBox.Text = DBNull.Value.ToString
        End If

        ' Each route is trimmed and the routes are joined with single spaces, then only the
        ' ends are trimmed. Routes "A1", "", "B2", "", "" give "A1  B2", keeping the doubled
        ' space where a route is blank.
        m_DefaultRoutes.Text = Trim(ShipToC_route1TextBox.Text)
        m_DefaultRoutes.Text = m_DefaultRoutes.Text + " " + Trim(ShipToC_route2TextBox.Text)
        m_DefaultRoutes.Text = m_DefaultRoutes.Text + " " + Trim(ShipToC_route3TextBox.Text)
        m_DefaultRoutes.Text = m_DefaultRoutes.Text + " " + Trim(ShipToC_route4TextBox.Text)
        m_DefaultRoutes.Text = m_DefaultRoutes.Text + " " + Trim(ShipToC_route5TextBox.Text)
        m_DefaultRoutes.Text = Trim(m_DefaultRoutes.Text)

        ' The status starts at Good and can only be raised. The lock check sits inside the
        ' alert check, so a locked flag without the alert flag still shows Good.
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

        m_ShipToAddr1.Text = "" : m_ShipToAddr2.Text = "" : m_ShipToAddr3.Text = "" : m_ShipToAddr4.Text = ""
        ' This marker is what the poShipTo override below writes into the company box. On a
        ' later call it is swapped back to the billing company before the display lines are
        ' rebuilt, and the override rewrites it if the stored row still applies.
        If Trim(ShipToC_companyTextBox.Text) = "***Manual ShipTo Address***" Then
            ShipToC_companyTextBox.Text = BillingC_companyTextBox.Text
        End If
        m_ShipToAddr1.Text = Trim(ShipToC_companyTextBox.Text)

        m_ShipToAddr2.Text = Trim(ShipToC_addr1TextBox.Text)
        ' With an addr2 the display uses four lines. Without one, the city line moves up to
        ' line three and line four stays blank. addr3 and addr4 are not shown here; the city
        ' line reads like "Atlanta, GA 30301".
        If Not f_IsStringEmpty(ShipToC_addr2TextBox.Text) Then
            m_ShipToAddr3.Text = Trim(ShipToC_addr2TextBox.Text)
            m_ShipToAddr4.Text = Trim(ShipToC_cityTextBox.Text) +
                    ", " + Trim(ShipToC_stateTextBox.Text) + " " + Trim(ShipToC_zipTextBox.Text)
        Else
            m_ShipToAddr3.Text = Trim(ShipToC_cityTextBox.Text) +
                    ", " + Trim(ShipToC_stateTextBox.Text) + " " + Trim(ShipToC_zipTextBox.Text)
        End If

        ' The default link state assumes the regular ship-to. The loop below swaps both links
        ' when a manual override row is found.
        m_DeltShipToLink.Enabled = False
        m_ChgShipToLink.Enabled = True
        ' Loads the poShipTo rows for this invoice number with "S" as the second key. Only the
        ' first row whose c_ponum equals the trimmed invoice number is acted on.
        PoShipToTableAdapter.FillByInvNo(InventoryDataSet.poShipTo, C_invnoTextBox.Text, "S")
        For Each PoShipToRow As DataRow In InventoryDataSet.poShipTo.Rows
            If PoShipToRow.Item("c_ponum") = Trim(C_invnoTextBox.Text) Then
                ' A "D" status row ends the search and keeps the regular ship-to address,
                ' links and display lines.
                If PoShipToRow.Item("c_statcode") = "D" Then
                    Exit For
                Else
                    ' Any other status makes the stored row the ship-to. The marker goes into
                    ' the company and address boxes, Delete is enabled and Change disabled,
                    ' and the display lines come from c_addr1 to c_addr4, with null columns
                    ' left blank.
                    ShipToC_companyTextBox.Text = "***Manual ShipTo Address***"
                    C_addressTextBox.Text = "***Manual ShipTo Address***"
                    m_DeltShipToLink.Enabled = True
                    m_ChgShipToLink.Enabled = False
                    m_ShipToAddr1.Text = "" : m_ShipToAddr2.Text = "" : m_ShipToAddr3.Text = "" : m_ShipToAddr4.Text = ""
                    m_ShipToAddr1.Text = Trim(PoShipToRow.Item("c_addr1"))
                    If Not IsDBNull(PoShipToRow.Item("c_addr2")) Then
                        m_ShipToAddr2.Text = Trim(PoShipToRow.Item("c_addr2"))
                    End If
                    If Not IsDBNull(PoShipToRow.Item("c_addr3")) Then
                        m_ShipToAddr3.Text = Trim(PoShipToRow.Item("c_addr3"))
                    End If
                    If Not IsDBNull(PoShipToRow.Item("c_addr4")) Then
                        m_ShipToAddr4.Text = Trim(PoShipToRow.Item("c_addr4"))
                    End If
                    Exit For
                End If
            End If
        Next
        '*************  added this part for ShipTo Change *******************
        If DoWhat Then
            ' Everything from here runs only for a ship-to change. Because it rewrites
            ' C_addressTextBox, a manual marker set by the loop above is replaced by the
            ' regular address text when DoWhat is True.
            vp_UpdTotals = True
            ' The user code is the first three characters of v_UserSelName. A shorter name is
            ' used whole.
            C_userctTextBox.Text = Mid(v_UserSelName, 1, 3)
            C_custnoTextBox.Text = BillingC_custnoTextBox.Text        '- Not Null and Use BackUp Value
            C_shipnoTextBox.Text = ShipToC_shipnoTextBox.Text        '- Not Null and Use BackUp Value
            C_companyTextBox.Text = BillingC_companyTextBox.Text      '- Not Null and Use BackUp Value
            ' Address parts are joined with " - ", and a blank part is skipped because a zero
            ' length counts as False in the If. City, state and zip are added only when a zip
            ' exists. For example, "12 Main St", "Suite 4", "Atlanta", "GA", "30301" give "12
            ' Main St - Suite 4 - Atlanta,GA 30301".
            C_addressTextBox.Text = Trim(ShipToC_addr1TextBox.Text)
            If Len(Trim(ShipToC_addr2TextBox.Text)) Then
                C_addressTextBox.Text = C_addressTextBox.Text + " - " +
                                        Trim(ShipToC_addr2TextBox.Text)
            End If
            If Len(Trim(ShipToC_addr3TextBox.Text)) Then
                C_addressTextBox.Text = C_addressTextBox.Text + " - " +
                                        Trim(ShipToC_addr3TextBox.Text)
            End If
            If Len(Trim(ShipToC_addr4TextBox.Text)) Then
                C_addressTextBox.Text = C_addressTextBox.Text + " - " +
                                        Trim(ShipToC_addr4TextBox.Text)
            End If
            If Len(Trim(ShipToC_zipTextBox.Text)) > 0 Then
                C_addressTextBox.Text = C_addressTextBox.Text + " - " +
                                        Trim(ShipToC_cityTextBox.Text)
                If v_cCountry = "United States" Then
                    C_addressTextBox.Text = C_addressTextBox.Text &
                                            "," + Trim(ShipToC_stateTextBox.Text)
                Else
                    C_addressTextBox.Text = C_addressTextBox.Text &
                                            "," + Trim(ShipToC_stateTextBox.Text)
                End If
                C_addressTextBox.Text = C_addressTextBox.Text + " " +
                                        Trim(ShipToC_zipTextBox.Text)
            End If
            ' Length is measured after trimming, and text over 100 characters is cut to its
            ' first 99.
            If CShort(Len(Trim(C_addressTextBox.Text))) > 100 Then
                C_addressTextBox.Text =
                    Mid(C_addressTextBox.Text, 1, 99)
            End If

            ' Terms are copied from billing, so AddDefCreditCard later reads the billing terms
            ' code through C_termsComboBox.
            C_termsComboBox.Text = BillingC_termsTextBox.Text
            C_shipviaComboBox.Text = ShipToC_shipviaTextBox.Text
            C_routeTextBox.Text = ShipToC_route1TextBox.Text
            ' When v_cWareHouseOpt(Sop.Firefly) is set, the route is left blank instead of
            ' taking route1.
            If v_cWareHouseOpt(Sop.Firefly) Then
                C_routeTextBox.Text = ""
            End If
            C_ponumTextBox.Text = ""
            C_terrcodeTextBox.Text = ShipToC_terrcodeTextBox.Text
            C_taxcodeTextBox.Text = ShipToC_taxcodeTextBox.Text
            C_deptcodeTextBox.Text = ""

            ' Runs after C_terrcodeTextBox has been set, so it receives the new ship-to
            ' territory.
            SetSalesmanCode(Trim(C_terrcodeTextBox.Text))
            C_mapcodeTextBox.Text = Trim(ShipToC_mapcodeTextBox.Text)
            C_comt1TextBox.Text =
                ShipToC_comt1TextBox.Text
            C_comt2TextBox.Text =
                ShipToC_comt2TextBox.Text
            C_comt3TextBox.Text =
                ShipToC_comt3TextBox.Text
            ' An order-from name already typed is kept. Only a blank one takes the ship-to
            ' contact.
            If f_IsStringEmpty(C_orderfromTextBox.Text) Then
                C_orderfromTextBox.Text =
                    ShipToC_contactTextBox.Text
            End If
            f_GetStrDate(True)
            ' C_dteaddedTextBox takes v_StrToDayDate, which is read only after
            ' f_GetStrDate(True) has run.
            C_dteaddedTextBox.Text = v_StrToDayDate
            ' The 49th character of v_UserDefaults gives the number of days until the required
            ' date, and a character outside the digit list falls back to "0". With "3" the
            ' picker is set to three days from now and then passed through
            ' f_ReturnMidNightOrDay.
            Dim v_frgt_terms = Mid(v_UserDefaults, 49, 1)
            If Not f_IsThisCharPresent("0123456789", v_frgt_terms) Then
                v_frgt_terms = "0"
            End If
            Dim v_Days As Short = 0
            Short.TryParse(v_frgt_terms, v_Days)
            C_dterequireDateTimePicker.Value = Date.Now.AddDays(v_Days)
            f_ReturnStrDate(False, C_dterequireDateTimePicker.Value)
            'This is a time picker. Make sure we don't have a midnight time.
            C_dterequireDateTimePicker.Value = f_ReturnMidNightOrDay(True, C_dterequireDateTimePicker.Value)

            ' Order flags are reset for the new ship-to: in-house off and cash discount on.
            C_inhouseCheckBox.CheckState = System.Windows.Forms.CheckState.Unchecked
            C_cashdiscCheckBox.CheckState = System.Windows.Forms.CheckState.Checked
            'Ship to Change should not change taxitem/salestax columns. They should remain
            'linked to the underlying billto, and shipping and convert quote should remain empty.
            C_taxitemCheckBox.CheckState = System.Windows.Forms.CheckState.Unchecked
            ' The tax item and sales tax boxes end up matching the billing boxes exactly. Each
            ' is unchecked first and then checked only when billing is.
            If BillingC_taxitemCheckBox.CheckState = System.Windows.Forms.CheckState.Checked Then
                C_taxitemCheckBox.CheckState = System.Windows.Forms.CheckState.Checked
            End If
            C_salestaxCheckBox.CheckState = System.Windows.Forms.CheckState.Unchecked
            If BillingC_salestaxCheckBox.CheckState = System.Windows.Forms.CheckState.Checked Then
                C_salestaxCheckBox.CheckState = System.Windows.Forms.CheckState.Checked
            End If
            ' Shipping and convert-quote always start unchecked after a ship-to change.
            C_shippingCheckBox.CheckState = System.Windows.Forms.CheckState.Unchecked
            C_convquoteCheckBox.CheckState = System.Windows.Forms.CheckState.Unchecked
            ' All money fields start at "0.00", so the order's totals are rebuilt from nothing
            ' after the change.
            C_colamtTextBox.Text = "0.00"
            C_subtotalTextBox.Text = "0.00"
            C_totsaleTextBox.Text = "0.00"
            C_shipamtTextBox.Text = "0.00"
            C_sltaxTextBox.Text = "0.00"
            ' The collection amount comes from billing only when a collection notice is on,
            ' and an order of type "R" still gets "0.00".
            If BillingC_colnoticeCheckBox.CheckState = System.Windows.Forms.CheckState.Checked Then
                C_colamtTextBox.Text = BillingC_colamtTextBox.Text
                If C_typeorderTextBox.Text = "R" Then
                    C_colamtTextBox.Text = "0.00"
                End If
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

            ' Writing the marker lets the next AddDefCreditCard call search for a default card
            ' again.
            C_cardidTextBox.Text = "NOTUSED"
        End If
    End Sub

    ''' <summary>
    ''' Refreshes only the ship-to fields on the order: address, ship via, route, territory, tax
    ''' code, map code, comments and a blank order-from. It follows the same rules as the DoWhat
    ''' branch of SetUpShipToVars. Unlike SetUpShipToVars(True), it leaves terms, totals, flags,
    ''' the card id and the customer and user fields as they are, and it does not call
    ''' SetSalesmanCode.
    ''' </summary>
    Private Sub SetUpShipToVarsReSet()

        C_addressTextBox.Text = Trim(ShipToC_addr1TextBox.Text)
        ' Uses the same joining rule as the DoWhat branch: blank parts are skipped, and the
        ' rest are separated by " - ".
        If Len(Trim(ShipToC_addr2TextBox.Text)) Then C_addressTextBox.Text = C_addressTextBox.Text + " - " + Trim(ShipToC_addr2TextBox.Text)
        If Len(Trim(ShipToC_addr3TextBox.Text)) Then C_addressTextBox.Text = C_addressTextBox.Text + " - " + Trim(ShipToC_addr3TextBox.Text)
        If Len(Trim(ShipToC_addr4TextBox.Text)) Then C_addressTextBox.Text = C_addressTextBox.Text + " - " + Trim(ShipToC_addr4TextBox.Text)
        If Len(Trim(ShipToC_zipTextBox.Text)) > 0 Then
            C_addressTextBox.Text = C_addressTextBox.Text + " - " + Trim(ShipToC_cityTextBox.Text)
            If v_cCountry = "United States" Then
                C_addressTextBox.Text = C_addressTextBox.Text & "," + Trim(ShipToC_stateTextBox.Text)
            Else
                C_addressTextBox.Text = C_addressTextBox.Text & "," + Trim(ShipToC_stateTextBox.Text)
            End If
            C_addressTextBox.Text = C_addressTextBox.Text + " " + Trim(ShipToC_zipTextBox.Text)
        End If
        ' A trimmed length over 100 cuts the text to its first 99 characters.
        If CShort(Len(Trim(C_addressTextBox.Text))) > 100 Then C_addressTextBox.Text = Mid(C_addressTextBox.Text, 1, 99)

        C_shipviaComboBox.Text = ShipToC_shipviaTextBox.Text
        C_routeTextBox.Text = ShipToC_route1TextBox.Text
        ' As in SetUpShipToVars, the Sop.Firefly option blanks the route instead of copying
        ' route1.
        If v_cWareHouseOpt(Sop.Firefly) Then
            C_routeTextBox.Text = ""
        End If
        C_terrcodeTextBox.Text = ShipToC_terrcodeTextBox.Text
        C_taxcodeTextBox.Text = ShipToC_taxcodeTextBox.Text

        C_mapcodeTextBox.Text = Trim(ShipToC_mapcodeTextBox.Text)
        C_comt1TextBox.Text = ShipToC_comt1TextBox.Text
        C_comt2TextBox.Text = ShipToC_comt2TextBox.Text
        C_comt3TextBox.Text = ShipToC_comt3TextBox.Text

        ' A name already typed in order-from is kept. Only a blank one is filled from the
        ' ship-to contact.
        If f_IsStringEmpty(C_orderfromTextBox.Text) Then
            C_orderfromTextBox.Text = ShipToC_contactTextBox.Text
        End If

    End Sub

End Class
