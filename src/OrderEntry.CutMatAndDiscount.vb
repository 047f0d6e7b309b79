Partial Public Class OrderEntry
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Builds a window and margin note from the Detail C fraction boxes and writes it to
    ''' DetailC_comt3TextBox. Each size is a whole part (box 1), a numerator (box 2) and a
    ''' denominator (box 3). A part is left out when its box holds exactly "0". Afterwards every
    ''' input box is reset to "0", ready for the next entry. Example: left 16, 1, 2 and right 20, 0,
    ''' 0 give "16-1/2 X 20".
    ''' </summary>
    Private Sub CalCutMatSize()
        ' Calulate a Cut Material Size from the Detail C Tab
        ' <I> nput or <O> utput Text Boxes from both located on Detail C
        If Trim(DetailC_left1TextBox.Text) = "0" Then
            ' p_GetOkOnly takes no arguments, so the message text and icon code go into v_Msg and
            ' v_MsgIcon before the call. Focus then returns to the offending box and the method
            ' stops, leaving all inputs as they were.
            v_Msg = "Invalid Fraction - You must enter a LEFT Side Whole Value..."
            v_MsgIcon = 3
            Call p_GetOkOnly()
            Call DetailC_left1TextBox.Focus()
            Exit Sub
        End If
        If Trim(DetailC_right1TextBox.Text) = "0" Then
            v_Msg = "Invalid Fraction - You must enter a Right Side Whole Value..."
            v_MsgIcon = 3
            Call p_GetOkOnly()
            Call DetailC_right1TextBox.Focus()
            Exit Sub
        End If
        Dim Tmp00 As String = ""
        Dim tmp As String = ""
        ' DetailC_chopsizeTextBox is used as a scratch buffer while the window part is assembled.
        ' It is cleared again once the note is written.
        DetailC_chopsizeTextBox.Text = ""
        Tmp00 = Trim(DetailC_left1TextBox.Text)
        If Tmp00 <> "0" Then DetailC_chopsizeTextBox.Text = DetailC_chopsizeTextBox.Text & Tmp00
        Tmp00 = Trim(DetailC_left2TextBox.Text)
        tmp = Trim(DetailC_left3TextBox.Text)
        ' A fraction is added only when its numerator is not "0". The denominator from box 3 is
        ' copied as typed, giving text like "-1/2" after the whole value.
        If Tmp00 <> "0" Then DetailC_chopsizeTextBox.Text = DetailC_chopsizeTextBox.Text & "-" & Tmp00 & "/" & tmp

        Dim Tmp01 As String = ""
        Tmp01 = Trim(DetailC_right1TextBox.Text)
        ' " X " separates the left and right dimensions. It is added only when the right whole
        ' value is not "0", which the check above already enforces.
        If Tmp01 <> "0" Then DetailC_chopsizeTextBox.Text = DetailC_chopsizeTextBox.Text & " X " & Tmp01
        Tmp00 = Trim(DetailC_right2TextBox.Text)
        tmp = Trim(DetailC_right3TextBox.Text)
        If Tmp00 <> "0" Then
            Tmp01 = "-" & Tmp00 & "/" & tmp
            DetailC_chopsizeTextBox.Text = DetailC_chopsizeTextBox.Text & Tmp01
        End If
        ' Trim removes any stray spaces from the edges of the assembled window size before it is
        ' read back into the note.
        DetailC_chopsizeTextBox.Text = Trim(DetailC_chopsizeTextBox.Text)

        ' Tmp02 gathers the four margins in left, top, right, bottom order, each in its own
        ' parentheses.
        Dim Tmp02 As String = ""
        ' The opening parenthesis comes with the whole value when there is one. Otherwise it comes
        ' with the fraction in the branch below.
        Tmp00 = Trim(m_CutLeft1.Text)
        If Tmp00 <> "0" Then
            Tmp02 = Tmp02 & "(" & Tmp00
        End If
        Tmp00 = Trim(m_CutLeft2.Text)
        tmp = Trim(m_CutLeft3.Text)
        If Tmp00 <> "0" Then
            ' With no whole value the fraction starts its own group, as in "(3/4)". With a whole
            ' value it joins it with a dash, as in "(2-1/2)". Either way the closing parenthesis
            ' ends the group.
            If Trim(m_CutLeft1.Text) = "0" Then
                Tmp02 = Tmp02 & "(" & Tmp00 & "/" & tmp & ")"
            Else
                Tmp02 = Tmp02 & "-" & Tmp00 & "/" & tmp & ")"
            End If
        ElseIf Trim(m_CutLeft1.Text) <> "0" Then
            ' With no fraction but a whole value only the closing parenthesis is added. A whole
            ' value of 2 alone gives "(2)".
            Tmp02 = Tmp02 & ")"
        End If

        ' The top margin follows the same rules as the left. Top 0, 3, 4 adds "(3/4)".
        Tmp00 = Trim(m_CutTop1.Text)
        If Tmp00 <> "0" Then
            Tmp02 = Tmp02 & "(" & Tmp00
        End If
        Tmp00 = Trim(m_CutTop2.Text)
        tmp = Trim(m_CutTop3.Text)
        If Tmp00 <> "0" Then
            If Trim(m_CutTop1.Text) = "0" Then
                Tmp02 = Tmp02 & "(" & Tmp00 & "/" & tmp & ")"
            Else
                Tmp02 = Tmp02 & "-" & Tmp00 & "/" & tmp & ")"
            End If
        ElseIf Trim(m_CutTop1.Text) <> "0" Then
            Tmp02 = Tmp02 & ")"
        End If

        ' The right margin follows the same rules and is added after top.
        Tmp00 = Trim(m_CutRight1.Text)
        If Tmp00 <> "0" Then
            Tmp02 = Tmp02 & "(" & Tmp00
        End If
        Tmp00 = Trim(m_CutRight2.Text)
        tmp = Trim(m_CutRight3.Text)
        If Tmp00 <> "0" Then
            If Trim(m_CutRight1.Text) = "0" Then
                Tmp02 = Tmp02 & "(" & Tmp00 & "/" & tmp & ")"
            Else
                Tmp02 = Tmp02 & "-" & Tmp00 & "/" & tmp & ")"
            End If
        ElseIf Trim(m_CutRight1.Text) <> "0" Then
            Tmp02 = Tmp02 & ")"
        End If

        ' The bottom margin follows the same rules and is always the last group in Tmp02.
        Tmp00 = Trim(m_CutBot1.Text)
        If Tmp00 <> "0" Then
            Tmp02 = Tmp02 & "(" & Tmp00
        End If
        Tmp00 = Trim(m_CutBot2.Text)
        tmp = Trim(m_CutBot3.Text)
        If Tmp00 <> "0" Then
            If Trim(m_CutBot1.Text) = "0" Then
                Tmp02 = Tmp02 & "(" & Tmp00 & "/" & tmp & ")"
            Else
                Tmp02 = Tmp02 & "-" & Tmp00 & "/" & tmp & ")"
            End If
        ElseIf Trim(m_CutBot1.Text) <> "0" Then
            Tmp02 = Tmp02 & ")"
        End If

        DetailC_comt3TextBox.Text = ""
        ' The note combines both parts. For example: "Window=16-1/2 X 20 Margin=(2)(3/4)(2)(2)".
        DetailC_comt3TextBox.Text = "Window=" & Trim(DetailC_chopsizeTextBox.Text) & " Margin=" & Trim(Tmp02)

        ' Every whole, numerator and denominator box is set back to "0". This restores the state
        ' the "0" tests above expect, so the next calculation starts clean.
        DetailC_chopsizeTextBox.Text = ""
        DetailC_left1TextBox.Text = "0"
        DetailC_left2TextBox.Text = "0"
        DetailC_left3TextBox.Text = "0"
        DetailC_right1TextBox.Text = "0"
        DetailC_right2TextBox.Text = "0"
        DetailC_right3TextBox.Text = "0"
        m_CutLeft1.Text = "0"
        m_CutLeft2.Text = "0"
        m_CutLeft3.Text = "0"
        m_CutTop1.Text = "0"
        m_CutTop2.Text = "0"
        m_CutTop3.Text = "0"
        m_CutRight1.Text = "0"
        m_CutRight2.Text = "0"
        m_CutRight3.Text = "0"
        m_CutBot1.Text = "0"
        m_CutBot2.Text = "0"
        m_CutBot3.Text = "0"
        ' SetTabsOnOff is called only when an existing item is being edited (vp_AddingNewItem is
        ' False). ItemInputOnOff is called in every case.
        If vp_AddingNewItem = False Then Call SetTabsOnOff(False, True, False, False, False, False, False)
        Call ItemInputOnOff(False, False, True, False)
    End Sub

    ''' <summary>
    ''' Reads the shared arrays v_OrderPrice, v_OrderQty and v_OrderDisc. Index 0 of v_OrderPrice
    ''' holds the running unit price, 1-5 hold the tier prices and 6 holds the cost. Indexes 1-5 of
    ''' v_OrderQty hold the tier quantities and 6-10 hold the item's schedule quantities. After the
    ''' discount dialog closes, the arrays are copied back into the text boxes.
    ''' </summary>
    Private Sub SetDiscountPrice()
        ' This sub is used for the non special items. It can add which possibly to ALL of the other ways to sell items.
        '   by getting what type of sale and then perform the price find by the searching for
        '       the correct pricing tier.
        ' Then it will find the item's discount amount(s) ands add them to the appropriate price 
        '   schedule variables...
        Dim tCheckDiscounts As Boolean = True
        ' tSaleType receives a three-digit code for each sale type and is passed to the discount
        ' dialog. For a Square sale without alt id 4 no code is set, so it stays empty.
        Dim tSaleType As String = ""
        ' The alternate quantity and unit of measure start from defaults. Only the alt-pricing
        ' branches below replace them.
        DetailC_altqtyTextBox.Text = "1"
        DetailC_uomTextBox.Text = ItemC_uomTextBox.Text
        Select Case Trim(DetailC_typesaleComboBox.Text)
            Case "Chop"
                ' For Chop and Join the unit price comes from the item only when the frame type is
                ' "000". Otherwise the current unit price is kept.
                If Trim(ItemC_frmtypeTextBox.Text) = "000" Then
                    DetailC_runitpriceTextBox.Text = ItemC_price1TextBox.Text
                End If
                tSaleType = "002" 'Chop
            Case "Length"
                DetailC_runitpriceTextBox.Text = ItemC_price2TextBox.Text
                tSaleType = "004" 'Lenth
            Case "Join"
                If Trim(ItemC_frmtypeTextBox.Text) = "000" Then
                    DetailC_runitpriceTextBox.Text = ItemC_price3TextBox.Text
                End If
                tSaleType = "003" 'Join
            Case "Box"
                DetailC_runitpriceTextBox.Text = ItemC_price4TextBox.Text
                tSaleType = "005" 'Box
            Case "Units"
                DetailC_runitpriceTextBox.Text = ItemC_price4TextBox.Text
                tSaleType = "001" 'Units
                'check for alt pricing from item if any are there...
                If DetailC_altidTextBox.Text = "1" Then
                    tSaleType = "007" 'ALT 1
                    DetailC_altqtyTextBox.Text = ItemC_altqty1TextBox.Text
                    DetailC_uomTextBox.Text = ItemC_altuom1TextBox.Text
                    DetailC_runitpriceTextBox.Text = ItemC_altprice1TextBox.Text
                    If ItemC_altdisc1CheckBox.CheckState = System.Windows.Forms.CheckState.Checked Then
                        DetailC_discountonCheckBox.CheckState = System.Windows.Forms.CheckState.Unchecked
                    End If
                End If
                If DetailC_altidTextBox.Text = "2" Then
                    tSaleType = "008" 'ALT 2
                    DetailC_altqtyTextBox.Text = ItemC_altqty2TextBox.Text
                    DetailC_uomTextBox.Text = ItemC_altuom2TextBox.Text
                    DetailC_runitpriceTextBox.Text = ItemC_altprice2TextBox.Text
                    If ItemC_altdisc2CheckBox.CheckState = System.Windows.Forms.CheckState.Checked Then
                        DetailC_discountonCheckBox.CheckState = System.Windows.Forms.CheckState.Unchecked
                    End If
                End If
                If DetailC_altidTextBox.Text = "3" Then
                    tSaleType = "009" 'ALT 3
                    DetailC_altqtyTextBox.Text = ItemC_altqty3TextBox.Text
                    DetailC_uomTextBox.Text = ItemC_altuom3TextBox.Text
                    DetailC_runitpriceTextBox.Text = ItemC_altprice3TextBox.Text
                    If ItemC_altdisc3CheckBox.CheckState = System.Windows.Forms.CheckState.Checked Then
                        DetailC_discountonCheckBox.CheckState = System.Windows.Forms.CheckState.Unchecked
                    End If
                End If
            Case "Split Box"
                DetailC_runitpriceTextBox.Text = ItemC_price5TextBox.Text
                tSaleType = "006" 'Split Box
            Case "Square"
                ' Square is priced only through alternate 4. Its unit of measure is always the
                ' literal "Square".
                If DetailC_altidTextBox.Text = "4" Then
                    tSaleType = "010" 'ALT 4
                    DetailC_altqtyTextBox.Text = ItemC_altqty4TextBox.Text
                    DetailC_uomTextBox.Text = "Square"
                    DetailC_runitpriceTextBox.Text = ItemC_altprice4TextBox.Text
                    If ItemC_altdisc4CheckBox.CheckState = System.Windows.Forms.CheckState.Checked Then
                        DetailC_discountonCheckBox.CheckState = System.Windows.Forms.CheckState.Unchecked
                    End If
                End If
        End Select
        ' The three discount id boxes are reset to "N" on every call. They are set again only
        ' after the discount dialog runs.
        DetailC_discid1TextBox.Text = "N"
        DetailC_discid2TextBox.Text = "N"
        DetailC_discid3TextBox.Text = "N"
        ' A "Y" in DetailC_discid4TextBox skips the tier reset and the whole discount step for
        ' this call.
        If DetailC_discid4TextBox.Text = "Y" Then tCheckDiscounts = False
        If tCheckDiscounts = True Then
            ' Clear out the others auto computed from the vendor warehouse 
            DetailC_aprice1TextBox.Text = DetailC_runitpriceTextBox.Text
            DetailC_aqty1TextBox.Text = "1"
            DetailC_aprice2TextBox.Text = "0.00"
            DetailC_aprice3TextBox.Text = "0.00"
            DetailC_aprice4TextBox.Text = "0.00"
            DetailC_aprice5TextBox.Text = "0.00"
            DetailC_aqty2TextBox.Text = "0"
            DetailC_aqty3TextBox.Text = "0"
            DetailC_aqty4TextBox.Text = "0"
            DetailC_aqty5TextBox.Text = "0"
        End If
        ' TryParse leaves 0 in the array slot when a box does not parse, so blank or bad text
        ' counts as a zero price or quantity.
        Decimal.TryParse(DetailC_runitpriceTextBox.Text, v_OrderPrice(0))
        Decimal.TryParse(DetailC_aprice1TextBox.Text, v_OrderPrice(1))
        Decimal.TryParse(DetailC_aprice2TextBox.Text, v_OrderPrice(2))
        Decimal.TryParse(DetailC_aprice3TextBox.Text, v_OrderPrice(3))
        Decimal.TryParse(DetailC_aprice4TextBox.Text, v_OrderPrice(4))
        Decimal.TryParse(DetailC_aprice5TextBox.Text, v_OrderPrice(5))
        Decimal.TryParse(DetailC_costTextBox.Text, v_OrderPrice(6))
        Short.TryParse(DetailC_aqty1TextBox.Text, v_OrderQty(1))
        Short.TryParse(DetailC_aqty2TextBox.Text, v_OrderQty(2))
        Short.TryParse(DetailC_aqty3TextBox.Text, v_OrderQty(3))
        Short.TryParse(DetailC_aqty4TextBox.Text, v_OrderQty(4))
        Short.TryParse(DetailC_aqty5TextBox.Text, v_OrderQty(5))
        ' Misc items, apart from those whose type starts with "Custom", get discount department
        ' "None" and skip the discount step.
        If Trim(DetailC_classTextBox.Text) = "Misc" And Mid(DetailC_typeTextBox.Text, 1, 6) <> "Custom" Then
            DetailC_discdepTextBox.Text = "None"
            tCheckDiscounts = False ' No Discounts follow at end during standard pricing 
        End If
        If DetailC_discountonCheckBox.CheckState = System.Windows.Forms.CheckState.Unchecked Then DetailC_discdepTextBox.Text = "None" : tCheckDiscounts = False
        If tCheckDiscounts = True Then
            DetailC_discdepTextBox.Text = "Item"
            ' The item's own quantity discount schedule applies only to plain Units sales with alt
            ' id "0". The disc boxes are read as fractions of the unit price.
            If Trim(DetailC_typesaleComboBox.Text) = "Units" And DetailC_altidTextBox.Text = "0" Then
                Single.TryParse(ItemC_disc1TextBox.Text, v_OrderDisc(1))
                Single.TryParse(ItemC_disc2TextBox.Text, v_OrderDisc(2))
                Single.TryParse(ItemC_disc3TextBox.Text, v_OrderDisc(3))
                Single.TryParse(ItemC_disc4TextBox.Text, v_OrderDisc(4))
                Single.TryParse(ItemC_disc5TextBox.Text, v_OrderDisc(5))
                ' Starting with the First Schedule X do the following points 
                Short.TryParse(ItemC_qty1TextBox.Text, v_OrderQty(6))
                Short.TryParse(ItemC_qty2TextBox.Text, v_OrderQty(7))
                Short.TryParse(ItemC_qty3TextBox.Text, v_OrderQty(8))
                Short.TryParse(ItemC_qty4TextBox.Text, v_OrderQty(9))
                Short.TryParse(ItemC_qty5TextBox.Text, v_OrderQty(10))
                Dim tDisc As Decimal = 0.0
                Dim tQty As Short = 0
                ' Each tier is checked only if the tier before it has both a discount and a
                ' quantity above 0. Example: unit price 10.00, discount 0.1, quantity 12 gives 10
                ' - 1 = 9. Since 9 is below tier 1's 10.00, tier 1 becomes 9.00 at quantity 12.
                If v_OrderDisc(1) > 0 And v_OrderQty(6) > 0 Then
                    tDisc = CSng(v_OrderPrice(0)) * v_OrderDisc(1)
                    tDisc = v_OrderPrice(0) - tDisc
                    tQty = v_OrderQty(6)
                    If tDisc < v_OrderPrice(1) Or CDbl(v_OrderPrice(1)) = 0 Then
                        ' The new tier price is written as N2 text, then parsed back into
                        ' v_OrderPrice. This keeps the array and the box in step at two decimals.
                        DetailC_aprice1TextBox.Text = tDisc.ToString("N2")
                        DetailC_aqty1TextBox.Text = tQty.ToString("D0")
                        Decimal.TryParse(DetailC_aprice1TextBox.Text, v_OrderPrice(1))
                        Short.TryParse(DetailC_aqty1TextBox.Text, v_OrderQty(1))
                    End If
                    ' Tier 2 works the same way, using discount 2 and schedule quantity 2
                    ' (v_OrderQty(7)). Because tier 2 was zeroed above, any positive discount
                    ' fills it.
                    If v_OrderDisc(2) > 0 And v_OrderQty(7) > 0 Then
                        tDisc = CSng(v_OrderPrice(0)) * v_OrderDisc(2)
                        tDisc = v_OrderPrice(0) - tDisc
                        tQty = v_OrderQty(7)
                        If tDisc < v_OrderPrice(2) Or CDbl(v_OrderPrice(2)) = 0 Then
                            DetailC_aprice2TextBox.Text = tDisc.ToString("N2")
                            DetailC_aqty2TextBox.Text = tQty.ToString("D0")
                            Decimal.TryParse(DetailC_aprice2TextBox.Text, v_OrderPrice(2))
                            Short.TryParse(DetailC_aqty2TextBox.Text, v_OrderQty(2))
                        End If
                        ' Tier 3 uses discount 3 and v_OrderQty(8). It is reached only when tier 2
                        ' had a discount and a quantity.
                        If v_OrderDisc(3) > 0 And v_OrderQty(8) > 0 Then
                            tDisc = CSng(v_OrderPrice(0)) * v_OrderDisc(3)
                            tDisc = v_OrderPrice(0) - tDisc
                            tQty = v_OrderQty(8)
                            If tDisc < v_OrderPrice(3) Or CDbl(v_OrderPrice(3)) = 0 Then
                                DetailC_aprice3TextBox.Text = tDisc.ToString("N2")
                                DetailC_aqty3TextBox.Text = tQty.ToString("D0")
                                Decimal.TryParse(DetailC_aprice3TextBox.Text, v_OrderPrice(3))
                                Short.TryParse(DetailC_aqty3TextBox.Text, v_OrderQty(3))
                            End If
                            ' Tier 4 uses discount 4 and v_OrderQty(9), under the same chaining
                            ' rule.
                            If v_OrderDisc(4) > 0 And v_OrderQty(9) > 0 Then
                                tDisc = CSng(v_OrderPrice(0)) * v_OrderDisc(4)
                                tDisc = v_OrderPrice(0) - tDisc
                                tQty = v_OrderQty(9)
                                If tDisc < v_OrderPrice(4) Or CDbl(v_OrderPrice(4)) = 0 Then
                                    DetailC_aprice4TextBox.Text = tDisc.ToString("N2")
                                    DetailC_aqty4TextBox.Text = tQty.ToString("D0")
                                    Decimal.TryParse(DetailC_aprice4TextBox.Text, v_OrderPrice(4))
                                    Short.TryParse(DetailC_aqty4TextBox.Text, v_OrderQty(4))
                                End If
                                ' Tier 5 uses discount 5 and v_OrderQty(10). It is the last tier
                                ' the item's schedule can fill.
                                If v_OrderDisc(5) > 0 And v_OrderQty(10) > 0 Then
                                    tDisc = CSng(v_OrderPrice(0)) * v_OrderDisc(5)
                                    tDisc = v_OrderPrice(0) - tDisc
                                    tQty = v_OrderQty(10)
                                    If tDisc < v_OrderPrice(5) Or CDbl(v_OrderPrice(5)) = 0 Then
                                        DetailC_aprice5TextBox.Text = tDisc.ToString("N2")
                                        DetailC_aqty5TextBox.Text = tQty.ToString("D0")
                                        Decimal.TryParse(DetailC_aprice5TextBox.Text, v_OrderPrice(5))
                                        Short.TryParse(DetailC_aqty5TextBox.Text, v_OrderQty(5))
                                    End If
                                End If
                            End If
                        End If
                    End If
                End If
            End If
            ' Slots 20 to 30 carry the customer, discount class, item, sale type, class, vendor,
            ' catalog, discount department and alternate vendors into the discount dialog.
            Call p_PassValuesC(20, C_custnoTextBox.Text)
            Call p_PassValuesC(21, BillingC_discclassTextBox.Text)
            Call p_PassValuesC(22, DetailC_itemnoTextBox.Text)
            Call p_PassValuesC(23, tSaleType)
            ' Custom Frame and Custom Kit details replace the sale type in slot 23 with their own
            ' codes. These later calls overwrite the value set just above.
            If Trim(DetailC_typeTextBox.Text) = "Custom Frame" Then Call p_PassValuesC(23, "011") ' Reroute for Frames in the discounting
            If Trim(DetailC_typeTextBox.Text) = "Custom Kit" Then Call p_PassValuesC(23, "012") ' Reroute for Kits in the discounting
            Call p_PassValuesC(24, DetailC_classTextBox.Text)
            Call p_PassValuesC(25, ItemC_vendnoTextBox.Text)
            Call p_PassValuesC(26, ItemC_catalogTextBox.Text)
            Call p_PassValuesC(27, DetailC_discdepTextBox.Text)
            Call p_PassValuesC(28, ItemC_altvnd1TextBox.Text)
            Call p_PassValuesC(29, ItemC_altvnd2TextBox.Text)
            Call p_PassValuesC(30, ItemC_altvnd3TextBox.Text)
            ' DetailC_discid4TextBox is set back to "N" before the dialog opens, so the skip it
            ' controls lasts for one call only.
            DetailC_discid4TextBox.Text = "N"
            ' The Using block disposes the OrderUpdates dialog once ShowDialog returns. Nothing
            ' below runs until the user closes it.
            Using frmSHDisc As New OrderUpdates
                frmSHDisc.ReceiveVars("Discounts", C_dteaddedTextBox.Text, NoAry)
                frmSHDisc.TopLevel = True
                frmSHDisc.ShowDialog()
            End Using
            ' Every price and quantity box is rewritten from the shared arrays, so whatever values
            ' they hold after the dialog become the displayed tiers.
            DetailC_runitpriceTextBox.Text = v_OrderPrice(0).ToString("N2")
            DetailC_aprice1TextBox.Text = v_OrderPrice(1).ToString("N2")
            DetailC_aqty1TextBox.Text = v_OrderQty(1).ToString("D0")
            DetailC_aprice2TextBox.Text = v_OrderPrice(2).ToString("N2")
            DetailC_aqty2TextBox.Text = v_OrderQty(2).ToString("D0")
            DetailC_aprice3TextBox.Text = v_OrderPrice(3).ToString("N2")
            DetailC_aqty3TextBox.Text = v_OrderQty(3).ToString("D0")
            DetailC_aprice4TextBox.Text = v_OrderPrice(4).ToString("N2")
            DetailC_aqty4TextBox.Text = v_OrderQty(4).ToString("D0")
            DetailC_aprice5TextBox.Text = v_OrderPrice(5).ToString("N2")
            DetailC_aqty5TextBox.Text = v_OrderQty(5).ToString("D0")
            ' The discount department and discount ids 1-3 are read back from return slots 20-23.
            DetailC_discdepTextBox.Text = f_ReturnValuesC(20, 1)
            DetailC_discid1TextBox.Text = f_ReturnValuesC(21, 1)
            DetailC_discid2TextBox.Text = f_ReturnValuesC(22, 1)
            DetailC_discid3TextBox.Text = f_ReturnValuesC(23, 1)
        End If
    End Sub

    ''' <summary>
    ''' Runs on every text change of the quantity, final unit price, discount and total boxes. It
    ''' checks only quantity, discount and final unit price for negative values. The total box
    ''' triggers the handler but has no check.
    ''' </summary>
    Private Sub AnyDollarValueDetail_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _
        DetailC_qtyordTextBox.TextChanged, DetailC_funitpriceTextBox.TextChanged, _
        DetailC_discTextBox.TextChanged, DetailC_totpriceTextBox.TextChanged
        ' No check runs unless vp_InputHasChg2 is True.
        If vp_InputHasChg2 Then
            Dim TxtBox As TextBox = CType(sender, TextBox)
            Dim TxtBoxName As String = TxtBox.Name
            ' Check for the input issues here for certain fields...
            If TxtBoxName.StartsWith("DetailC_qtyord") Then ' Could be a quantity of 0 but no negative number is allowed unless in Misc...
                ' Negative quantities are allowed only for Misc items whose type is not exactly
                ' "Custom". This is a whole-string compare, so a type such as "Custom Frame"
                ' counts as non-Custom here.
                If Trim(DetailC_classTextBox.Text) = "Misc" And Trim(DetailC_typeTextBox.Text) <> "Custom" Then
                    'OK on Misc items only the Detail Qty can be negative..not on OrderQty...it is exclusive of the detailQty
                    Exit Sub
                Else
                    ' A negative quantity shows a message and returns focus to the quantity box.
                    ' The text is left as typed.
                    If ValidationUtilities.f_IsLessThanZeroDec(DetailC_qtyordTextBox.Text) Then
                        v_Msg = "InValid Value - You must enter a positive Value... Use Misc items to reverse amounts!"
                        v_MsgIcon = 3
                        Call p_GetOkOnly()
                        Call DetailC_qtyordTextBox.Focus()
                        Exit Sub
                    End If
                End If
            End If
            ' A negative discount is rejected in the same way, with focus returned to the discount
            ' box.
            If TxtBoxName.StartsWith("DetailC_discTextBox") Then
                If ValidationUtilities.f_IsLessThanZeroDec(DetailC_discTextBox.Text) Then
                    v_Msg = "InValid Value - You must enter a positive Value..."
                    v_MsgIcon = 3
                    Call p_GetOkOnly()
                    Call DetailC_discTextBox.Focus()
                    Exit Sub
                End If
            End If
            ' A negative final unit price is always rejected. Unlike quantity, it has no Misc
            ' exception.
            If TxtBoxName.StartsWith("DetailC_funitprice") Then
                If ValidationUtilities.f_IsLessThanZeroDec(DetailC_funitpriceTextBox.Text) Then
                    v_Msg = "InValid Value - You must enter a positive Value... Use Misc items to reverse amounts!"
                    v_MsgIcon = 3
                    Call p_GetOkOnly()
                    Call DetailC_funitpriceTextBox.Focus()
                    Exit Sub
                End If
            End If
        End If
        Exit Sub
    End Sub

End Class
