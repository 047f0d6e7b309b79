Partial Public Class OrderEntry2
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Builds a text description of a mat cut from eighteen input boxes and stores it in
    ''' DetailC_comt3TextBox. Width and height go in as window text, and each side's margin goes in
    ''' as a bracketed group. The method then resets every input to "0" and switches the input
    ''' areas. For example, left 8, 1, 2 and right 10, 3, 4, with margins left 2-1/4, top 2, right
    ''' 3/8 and bottom none, give "Window=8-1/2 X 10-3/4 Margin=(2-1/4)(2)(3/8)".
    ''' </summary>
    Private Sub CalCutMatSize()

        ' Will Calculate the Size of the Material that the Customer wants cut

        If Trim(DetailC_left1TextBox.Text) = "0" Then
            ' The guard runs before any field is cleared or built, so exiting here keeps
            ' everything the user typed and returns focus to the width's whole-inch box.
            v_Msg = "Invalid Fraction - You must enter a LEFT Side Whole Value..."
            v_MsgIcon = 3
            Call p_GetOkOnly()
            DetailC_left1TextBox.Focus()
            Exit Sub
        End If

        ' The height gets the same guard. Because of the Exit Sub, the left side is always checked
        ' first and the user sees at most one message per call.
        If Trim(DetailC_right1TextBox.Text) = "0" Then
            v_Msg = "Invalid Fraction - You must enter a Right Side Whole Value..."
            v_MsgIcon = 3
            Call p_GetOkOnly()
            DetailC_right1TextBox.Focus()
            Exit Sub
        End If

        Dim tWholeNumber As String = ""         ' Used to Hold the picture of the Whole Number
        Dim tBaseFraction As String = ""        ' Used to Hold the picture of the Base Fraction of the Inch
        Dim tNumerator As String = ""           ' Used to Hold the picture of the Numerator only
        Dim tCalSplit As String = ""            ' Used to CALCULATE the Numerator from the Base Fraction
        Dim tMarg As String = ""                ' Used to CalCulate the Margins inputed by the Customer

        ' Used to Hold the picture of the # of Fraction Inches that comes out at the End
        DetailC_chopsizeTextBox.Text = ""        ' Initialize Field

        ' Now that we have all the Matl Size Comp.... Calculate the Size of the Matl Cut
        tWholeNumber = Trim(DetailC_left1TextBox.Text)  ' This takes care of the 1 Inch Char Fraction
        ' A value of "0" means no part to add. Any other text is appended unchanged, because no
        ' numeric validation happens here.
        If tWholeNumber = "0" Then
            ' Do Nothing
        Else
            DetailC_chopsizeTextBox.Text = DetailC_chopsizeTextBox.Text & tWholeNumber
        End If

        ' Now take care of any more Inches
        tWholeNumber = Trim(DetailC_left2TextBox.Text)
        tBaseFraction = Trim(DetailC_left3TextBox.Text)
        ' The fraction is written as "-numerator/denominator" and only when the numerator box is
        ' not "0". The denominator box is not checked, so its text goes after the slash as it
        ' stands. For example, 1 and 2 append "-1/2" to give "8-1/2".
        If tWholeNumber = "0" Then
            ' Do Nothing
        Else
            DetailC_chopsizeTextBox.Text = DetailC_chopsizeTextBox.Text & "-" & tWholeNumber & "/" & tBaseFraction
        End If

        ' Now we need to add the Other size of the Matl Cut  - Initialize Fields if Needed
        Dim RtCutPic As String = ""

        ' Now take care of the RIGHT 1/X Size of Material being Cut.
        tWholeNumber = Trim(DetailC_right1TextBox.Text)
        ' The " X " separator joins width and height, so the window text reads like "8-1/2 X
        ' 10-3/4".
        If tWholeNumber = "0" Then
            ' Do Nothing
        Else
            DetailC_chopsizeTextBox.Text = DetailC_chopsizeTextBox.Text & " X " & tWholeNumber
        End If

        ' Now take care of any more Inches - Over One Inch type
        tWholeNumber = Trim(DetailC_right2TextBox.Text)
        tBaseFraction = Trim(DetailC_right3TextBox.Text)
        If tWholeNumber = "0" Then
            ' Do Nothing
        Else
            RtCutPic = "-" & tWholeNumber & "/" & tBaseFraction
            DetailC_chopsizeTextBox.Text = DetailC_chopsizeTextBox.Text & RtCutPic
        End If

        ' Now Calculate the Margins
        DetailC_chopsizeTextBox.Text = Trim(DetailC_chopsizeTextBox.Text)         ' Jusitfy Right

        ' The margin text is rebuilt from empty on every call. The four sides are always appended
        ' in the fixed order left, top, right, bottom.
        tMarg = ""

        ' NOW DO THE LEFT MARGIN
        tWholeNumber = Trim(m_CutLeft1.Text)
        ' Each side opens a bracket with its whole-inch value, and the fraction block below closes
        ' it. Together they give four shapes: whole only "(2)", fraction only "(3/8)", both
        ' "(2-1/4)", and neither, which adds nothing for that side.
        If tWholeNumber = "0" Then
            ' Do Nothing
        Else
            tMarg = tMarg & "(" & tWholeNumber ' Skip 1 Inch (Assume when you enter you are going to cut)
        End If

        ' Now take care of any more lefts
        tWholeNumber = Trim(m_CutLeft2.Text)
        tBaseFraction = Trim(m_CutLeft3.Text)
        ' With no fractional part, the bracket is closed only if the whole part opened one. This
        ' keeps the brackets balanced when both parts are "0".
        If tWholeNumber = "0" Then
            If Trim(m_CutLeft1.Text) <> "0" Then
                tMarg = tMarg & ")"
            End If
        Else
            If Trim(m_CutLeft1.Text) = "0" Then
                ' Whole part was "0", so no bracket is open yet and the fraction needs its own
                ' opening and closing brackets, as in "(3/8)".
                tMarg = tMarg & "(" & tWholeNumber & "/" & tBaseFraction & ")"
            Else
                ' A bracket is already open from the whole part, so the fraction is joined with
                ' "-" and the bracket closed, as in "(2-1/4)".
                tMarg = tMarg & "-" & tWholeNumber & "/" & tBaseFraction & ")"
            End If
        End If

        ' NOW DO THE TOP MARGIN
        tWholeNumber = Trim(m_CutTop1.Text)
        ' The top margin follows exactly the same open/close pattern as the left one.
        If tWholeNumber = "0" Then
            ' Do Nothing
        Else
            tMarg = tMarg & "(" & tWholeNumber ' Skip 1 Inch (Assume when you enter you are going to cut)
        End If

        ' Now take care of any more TOP Inches
        tWholeNumber = Trim(m_CutTop2.Text)
        tBaseFraction = Trim(m_CutTop3.Text)
        ' Uses the same bracket rules as the left margin, so a top of 2 with fraction "0" adds
        ' "(2)".
        If tWholeNumber = "0" Then
            If Trim(m_CutTop1.Text) <> "0" Then
                tMarg = tMarg & ")"
            End If
        Else
            If Trim(m_CutTop1.Text) = "0" Then
                tMarg = tMarg & "(" & tWholeNumber & "/" & tBaseFraction & ")"
            Else
                tMarg = tMarg & "-" & tWholeNumber & "/" & tBaseFraction & ")"
            End If
        End If

        ' NOW DO THE Right MARGIN
        tWholeNumber = Trim(m_CutRight1.Text)
        ' The right margin uses the same bracket pattern.
        If tWholeNumber = "0" Then
            ' Do Nothing
        Else
            tMarg = tMarg & "(" & tWholeNumber ' Skip 1 Inch (Assume when you enter you are going to cut)
        End If

        ' Now take care of any more Right Inches
        tWholeNumber = Trim(m_CutRight2.Text)
        tBaseFraction = Trim(m_CutRight3.Text)
        ' Uses the same bracket rules, so a right margin of 0 whole with 3/8 adds "(3/8)".
        If tWholeNumber = "0" Then
            If Trim(m_CutRight1.Text) <> "0" Then
                tMarg = tMarg & ")"
            End If
        Else
            If Trim(m_CutRight1.Text) = "0" Then
                tMarg = tMarg & "(" & tWholeNumber & "/" & tBaseFraction & ")"
            Else
                tMarg = tMarg & "-" & tWholeNumber & "/" & tBaseFraction & ")"
            End If
        End If

        ' NOW DO THE Bottom MARGIN
        tWholeNumber = Trim(m_CutBot1.Text)
        ' The bottom margin uses the same bracket pattern and is always the last group in the
        ' margin text.
        If tWholeNumber = "0" Then
            ' Do Nothing
        Else
            tMarg = tMarg & "(" & tWholeNumber ' Skip 1 Inch (Assume when you enter you are going to cut)
        End If

        ' Now take care of any more bottom Inches
        tWholeNumber = Trim(m_CutBot2.Text)
        tBaseFraction = Trim(m_CutBot3.Text)
        ' Uses the same bracket rules. If all six bottom values are "0", nothing is added for this
        ' side.
        If tWholeNumber = "0" Then
            If Trim(m_CutBot1.Text) <> "0" Then
                tMarg = tMarg & ")"
            End If
        Else
            If Trim(m_CutBot1.Text) = "0" Then
                tMarg = tMarg & "(" & tWholeNumber & "/" & tBaseFraction & ")"
            Else
                tMarg = tMarg & "-" & tWholeNumber & "/" & tBaseFraction & ")"
            End If
        End If

        ' Now Concatenate the Wind and Margins and then blank the fields that were entered.
        DetailC_comt3TextBox.Text = ""     ' initialize the comments to say " Window is ->      with the margins Top ->"
        ' The comment text is assigned outright, so any earlier content of comt3 is replaced. If
        ' every margin is "0", the text ends with "Margin=" and nothing after it.
        DetailC_comt3TextBox.Text = "Window=" & Trim(DetailC_chopsizeTextBox.Text) & " Margin=" & Trim(tMarg)

        If ItemC_warehouseTextBox.Text = Mid(v_CompNo, 1, 3) Then ' Check if the company's own Warehouse which holds real inventory
            ' Dont need to do anything yet
        End If

        ' The window text now lives only in comt3, so chopsize and all inputs are reset to "0".
        ' The next cut starts from a clean state, and the guards above will stop a call made
        ' without new width and height values.
        DetailC_chopsizeTextBox.Text = ""              ' Initialize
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

        ' Tabs are switched only when an existing line is being edited, not while a new item is
        ' being added. The meaning of each flag is defined by SetTabsOnOff.
        If vp_AddingNewItem = False Then
            Call SetTabsOnOff(False, True, False, False, False, False, False)
        End If

        ' This runs on every successful call, after all fields are reset.
        Call ItemInputOnOff(False, False, True, False)

    End Sub

    ''' <summary>
    ''' Sets the line's unit price, unit of measure and alternate quantity from the sale type. It
    ''' may reset the five price/quantity discount tiers and loads them into the shared v_OrderPrice
    ''' and v_OrderQty arrays. It may also build item-based tier prices, pass context values through
    ''' p_PassValuesC and open the OrderUpdates dialog. After the dialog closes, the screen tiers
    ''' are rewritten from those arrays.
    ''' </summary>
    Private Sub SetDiscountPrice()
        ' Set the correct price that is passed to DiscountSubForm

        Dim tPullPrice As Boolean = True
        ' This holds the sale-type code passed later in slot 23. It stays empty if no case below
        ' assigns it.
        Dim tPassVar As String = ""

        ' These are the defaults for a normal unit sale. The alternate-unit and Square branches
        ' overwrite both.
        DetailC_altqtyTextBox.Text = "1"
        DetailC_uomTextBox.Text = ItemC_uomTextBox.Text
        ' A sale type that matches no case leaves the unit price as it was and tPassVar empty.
        Select Case Trim(DetailC_typesaleComboBox.Text)
            Case Is = "Chop"
                ' For Chop and Join, the price is taken from the item only when the frame type is
                ' "000". For other frame types, the unit price keeps whatever it held before, but
                ' the sale-type code is still set.
                If Trim(ItemC_frmtypeTextBox.Text) = "000" Then
                    DetailC_runitpriceTextBox.Text = ItemC_price1TextBox.Text ' Can Get Price Matrix when item is a Frame
                End If
                tPassVar = "002" ' Chop

            Case Is = "Length"
                DetailC_runitpriceTextBox.Text = ItemC_price2TextBox.Text
                tPassVar = "004" ' Length

            Case Is = "Join"
                If Trim(ItemC_frmtypeTextBox.Text) = "000" Then
                    DetailC_runitpriceTextBox.Text = ItemC_price3TextBox.Text
                End If
                tPassVar = "003" ' Join

            Case Is = "Box"
                DetailC_runitpriceTextBox.Text = ItemC_price4TextBox.Text
                tPassVar = "005" ' Box

            Case Is = "Units"
                DetailC_runitpriceTextBox.Text = ItemC_price4TextBox.Text
                tPassVar = "001" ' Units
                ' The alternate id chooses one of three alternate units. Since it is one text
                ' value, at most one of these three blocks runs. Each block replaces the code,
                ' quantity, unit of measure and price set above.
                If DetailC_altidTextBox.Text = "1" Then
                    tPassVar = "007" ' Units Alternate Unit #1
                    DetailC_altqtyTextBox.Text = ItemC_altqty1TextBox.Text
                    DetailC_uomTextBox.Text = ItemC_altuom1TextBox.Text
                    DetailC_runitpriceTextBox.Text = ItemC_altprice1TextBox.Text
                    ' A checked alternate-discount flag turns off contract discounting for the
                    ' line. The later check on DetailC_discountonCheckBox then also sets the
                    ' department to "None".
                    If ItemC_altdisc1CheckBox.CheckState = CheckState.Checked Then
                        DetailC_discountonCheckBox.CheckState = CheckState.Unchecked
                        tPullPrice = False      ' Dont do kit price date adjustment logic
                    End If
                End If
                If DetailC_altidTextBox.Text = "2" Then
                    tPassVar = "008" ' Units Alternate Unit #2
                    DetailC_altqtyTextBox.Text = ItemC_altqty2TextBox.Text
                    DetailC_uomTextBox.Text = ItemC_altuom2TextBox.Text
                    DetailC_runitpriceTextBox.Text = ItemC_altprice2TextBox.Text
                    If ItemC_altdisc2CheckBox.CheckState = CheckState.Checked Then
                        DetailC_discountonCheckBox.CheckState = CheckState.Unchecked
                        tPullPrice = False      ' Dont do kit price date adjustment logic
                    End If
                End If
                If DetailC_altidTextBox.Text = "3" Then
                    tPassVar = "009" ' Units Alternate Unit #3
                    DetailC_altqtyTextBox.Text = ItemC_altqty3TextBox.Text
                    DetailC_uomTextBox.Text = ItemC_altuom3TextBox.Text
                    DetailC_runitpriceTextBox.Text = ItemC_altprice3TextBox.Text
                    If ItemC_altdisc3CheckBox.CheckState = CheckState.Checked Then
                        DetailC_discountonCheckBox.CheckState = CheckState.Unchecked
                        tPullPrice = False      ' Dont do kit price date adjustment logic
                    End If
                End If

            Case Is = "Split Box"
                DetailC_runitpriceTextBox.Text = ItemC_price5TextBox.Text
                tPassVar = "006" ' Split Box

            Case Is = "Square"
                ' Square acts only when the alternate id is "4". Otherwise nothing is assigned:
                ' the unit price keeps its old value and tPassVar stays empty.
                If DetailC_altidTextBox.Text = "4" Then
                    tPassVar = "010" ' Square
                    DetailC_altqtyTextBox.Text = ItemC_altqty4TextBox.Text
                    DetailC_uomTextBox.Text = "Square"           ' Just for Show, db has M²ea for Delivery Purposes
                    DetailC_runitpriceTextBox.Text = ItemC_altprice4TextBox.Text
                    If ItemC_altdisc4CheckBox.CheckState = CheckState.Checked Then
                        DetailC_discountonCheckBox.CheckState = CheckState.Unchecked
                        tPullPrice = False      ' Dont do kit price date adjustment logic
                    End If
                End If
        End Select

        ' The three discount ids are always reset to "N" here, whatever the sale type. When the
        ' dialog runs, they are overwritten from f_ReturnValuesC at the end.
        DetailC_discid1TextBox.Text = "N"      ' Make sure all Price Discounting is setup for later change by checking the Reset Price Button
        DetailC_discid2TextBox.Text = "N"
        DetailC_discid3TextBox.Text = "N"

        ' With discid4 set to "Y", the existing tier fields are kept and the dialog is never
        ' opened. It is reset to "N" only just before the dialog.
        If DetailC_discid4TextBox.Text = "Y" Then '  This is So I wont make Kits, Custom Frames or Continerized Custom Frames change Basic 
            tPullPrice = False
        End If

        ' The tiers reset so that tier 1 is the plain unit price at quantity 1. Tiers 2 to 5
        ' become zero price at zero quantity, and a zero price is treated below as an empty tier.
        If tPullPrice = True Then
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

        ' Initialize Discount Arrays
        Decimal.TryParse(DetailC_runitpriceTextBox.Text, v_OrderPrice(0))
        ' Array layout: v_OrderPrice(0) is the unit price, 1 to 5 are the tier prices, and 6 is
        ' the cost. v_OrderQty 1 to 5 are the tier quantities. Text that fails to parse leaves 0
        ' in its slot.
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

        ' Dont let dealer's use this basic discounts on Misc Lines.
        If (Trim(DetailC_classTextBox.Text) = "Misc" And Mid(DetailC_typeTextBox.Text, 1, 6) <> "Custom") Then
            ' Here "Custom" is matched as a six-character prefix, so "Custom Frame" and "Custom
            ' Kit" lines of class Misc still go on to discount handling.
            DetailC_discdepTextBox.Text = "None"
            tPullPrice = False          ' Set to NOT do the  Discount Maint Logic and Keep the OverRide Fields at 0
        End If

        ' Do the same deal when enetering Items not on Contract Discounts
        If DetailC_discountonCheckBox.CheckState = 0 Then
            ' CheckState value 0 is Unchecked. Lines not on contract discounts skip both the item
            ' tiers and the dialog.
            DetailC_discdepTextBox.Text = "None"
            tPullPrice = False          ' Set to NOT do the Discount Maint Logic
        End If

        If tPullPrice = True Then
            ' Reached only when no earlier rule cleared tPullPrice. Marks the discount source as
            ' the item before the item tiers are applied.
            DetailC_discdepTextBox.Text = "Item"

            ' Hook up the Item's  Unit Quantity Discounts to here_______________________________________
            If Trim(DetailC_typesaleComboBox.Text) = "Units" And DetailC_altidTextBox.Text = "0" Then
                ' Item discount rates go into v_OrderDisc 1 to 5, and their break quantities go
                ' into v_OrderQty 6 to 10. This keeps them apart from the tier quantities in slots
                ' 1 to 5.
                Single.TryParse(ItemC_disc1TextBox.Text, v_OrderDisc(1))
                Single.TryParse(ItemC_disc2TextBox.Text, v_OrderDisc(2))
                Single.TryParse(ItemC_disc3TextBox.Text, v_OrderDisc(3))
                Single.TryParse(ItemC_disc4TextBox.Text, v_OrderDisc(4))
                Single.TryParse(ItemC_disc5TextBox.Text, v_OrderDisc(5))
                Short.TryParse(ItemC_qty1TextBox.Text, v_OrderQty(6))
                Short.TryParse(ItemC_qty2TextBox.Text, v_OrderQty(7))
                Short.TryParse(ItemC_qty3TextBox.Text, v_OrderQty(8))
                Short.TryParse(ItemC_qty4TextBox.Text, v_OrderQty(9))
                Short.TryParse(ItemC_qty5TextBox.Text, v_OrderQty(10))

                ' Do the next two lines so if there is another THEN will diff Tiered Discount for the Dealer Created Basic Price
                Dim tDiscPrice As Decimal = 0.0
                Dim tDiscQty As Short = 0
                ' Each tier is looked at only when every earlier tier had a positive rate and a
                ' positive quantity. So a missing rate or quantity on tier 2 stops tiers 3 to 5
                ' from being built.
                If v_OrderDisc(1) > 0 And v_OrderQty(6) > 0 Then
                    ' The rate is a fraction of the unit price. For example, a price of 10.00 with
                    ' a rate of 0.10 gives a 1.00 discount, so the tier price becomes 9.00.
                    tDiscPrice = v_OrderPrice(0) * v_OrderDisc(1) ' Get the Discount Amount in dollar value
                    tDiscPrice = v_OrderPrice(0) - tDiscPrice ' Get the new non-Dealer Price Discounted from Item Master file
                    tDiscQty = v_OrderQty(6) ' Get the Quantity Price Kicks in
                    ' A computed price replaces the tier only if it is lower, or if the tier is
                    ' empty (price 0). For example, 9.00 against a tier-1 price of 10.00 sets tier
                    ' 1 to 9.00 at quantity 12.
                    If tDiscPrice < v_OrderPrice(1) Or v_OrderPrice(1) = 0 Then   ' Get Dealer Avail price lowest
                        ' The "N2" format rounds to two decimals. The array is then re-parsed from
                        ' this text, so v_OrderPrice holds exactly the rounded value shown on
                        ' screen.
                        DetailC_aprice1TextBox.Text = tDiscPrice.ToString("N2")
                        DetailC_aqty1TextBox.Text = tDiscQty.ToString("D0")
                        ' UPDATE AVAL PRICE ARRAys AGAIN SINCE THEY WERE CHANGED
                        Decimal.TryParse(DetailC_aprice1TextBox.Text, v_OrderPrice(1))
                        Short.TryParse(DetailC_aqty1TextBox.Text, v_OrderQty(1))
                    End If
                    ' This is the same calculation for tier 2. It is built from v_OrderPrice(0),
                    ' the unit price, and not from tier 1.
                    If v_OrderDisc(2) > 0 And v_OrderQty(7) > 0 Then
                        tDiscPrice = v_OrderPrice(0) * v_OrderDisc(2) ' Get the Discount Amount in dollar value
                        tDiscPrice = v_OrderPrice(0) - tDiscPrice ' Get the new non-Dealer Price Discounted from Item Master file
                        tDiscQty = v_OrderQty(7) ' Get the Quantity Price Kicks in
                        If tDiscPrice < v_OrderPrice(2) Or v_OrderPrice(2) = 0 Then ' Get Dealer Avail price lowest
                            DetailC_aprice2TextBox.Text = tDiscPrice.ToString("N2")
                            DetailC_aqty2TextBox.Text = tDiscQty.ToString("D0")
                            ' UPDATE AVAL PRICE ARRAys AGAIN SINCE THEY WERE CHANGED
                            Decimal.TryParse(DetailC_aprice2TextBox.Text, v_OrderPrice(2))
                            Short.TryParse(DetailC_aqty2TextBox.Text, v_OrderQty(2))
                        End If
                        ' Tier 3 follows the same rule, against v_OrderPrice(3).
                        If v_OrderDisc(3) > 0 And v_OrderQty(8) > 0 Then
                            tDiscPrice = v_OrderPrice(0) * v_OrderDisc(3) ' Get the Discount Amount in dollar value
                            tDiscPrice = v_OrderPrice(0) - tDiscPrice ' Get the new non-Dealer Price Discounted from Item Master file
                            tDiscQty = v_OrderQty(8) ' Get the Quantity Price Kicks in
                            If tDiscPrice < v_OrderPrice(3) Or v_OrderPrice(3) = 0 Then ' Get Dealer Avail price lowest
                                DetailC_aprice3TextBox.Text = tDiscPrice.ToString("N2")
                                DetailC_aqty3TextBox.Text = tDiscQty.ToString("D0")
                                ' UPDATE AVAL PRICE ARRAys AGAIN SINCE THEY WERE CHANGED
                                Decimal.TryParse(DetailC_aprice3TextBox.Text, v_OrderPrice(3))
                                Short.TryParse(DetailC_aqty3TextBox.Text, v_OrderQty(3))
                            End If
                            ' Tier 4 follows the same rule, against v_OrderPrice(4).
                            If v_OrderDisc(4) > 0 And v_OrderQty(9) > 0 Then
                                tDiscPrice = v_OrderPrice(0) * v_OrderDisc(4) ' Get the Discount Amount in dollar value
                                tDiscPrice = v_OrderPrice(0) - tDiscPrice ' Get the new non-Dealer Price Discounted from Item Master file
                                tDiscQty = v_OrderQty(9) ' Get the Quantity Price Kicks in
                                If tDiscPrice < v_OrderPrice(4) Or v_OrderPrice(4) = 0 Then ' Get Dealer Avail price lowest
                                    DetailC_aprice4TextBox.Text = tDiscPrice.ToString("N2")
                                    DetailC_aqty4TextBox.Text = tDiscQty.ToString("D0")
                                    ' UPDATE AVAL PRICE ARRAys AGAIN SINCE THEY WERE CHANGED
                                    Decimal.TryParse(DetailC_aprice4TextBox.Text, v_OrderPrice(4))
                                    Short.TryParse(DetailC_aqty4TextBox.Text, v_OrderQty(4))
                                End If
                                ' Tier 5 is the last one. Its break quantity comes from
                                ' v_OrderQty(10).
                                If v_OrderDisc(5) > 0 And v_OrderQty(10) > 0 Then
                                    tDiscPrice = v_OrderPrice(0) * v_OrderDisc(5) ' Get the Discount Amount in dollar value
                                    tDiscPrice = v_OrderPrice(0) - tDiscPrice ' Get the new non-Dealer Price Discounted from Item Master file
                                    tDiscQty = v_OrderQty(10) ' Get the Quantity Price Kicks in
                                    If tDiscPrice < v_OrderPrice(5) Or v_OrderPrice(5) = 0 Then ' Get Dealer Avail price lowest
                                        DetailC_aprice5TextBox.Text = tDiscPrice.ToString("N2")
                                        DetailC_aqty5TextBox.Text = tDiscQty.ToString("D0")
                                        ' UPDATE AVAL PRICE ARRAys AGAIN SINCE THEY WERE CHANGED
                                        Decimal.TryParse(DetailC_aprice5TextBox.Text, v_OrderPrice(5))
                                        Short.TryParse(DetailC_aqty5TextBox.Text, v_OrderQty(5))
                                    End If
                                End If
                            End If
                        End If
                    End If
                End If
            End If

            ' Context values go to slots 20 to 30 for the discount dialog. What each slot means is
            ' defined by p_PassValuesC and its reader.
            Call p_PassValuesC(20, C_custnoTextBox.Text)
            Call p_PassValuesC(21, BillingC_discclassTextBox.Text)
            Call p_PassValuesC(22, DetailC_itemnoTextBox.Text)
            Call p_PassValuesC(23, tPassVar)
            ' These calls come after the tPassVar call for slot 23. For Custom Frame and Custom
            ' Kit lines, the code sent last is "011" or "012" instead of the sale-type code.
            If Trim(DetailC_typeTextBox.Text) = "Custom Frame" Then
                Call p_PassValuesC(23, "011") ' OverRide weather or not User changed screen to Units or Box Sale for Price Matrix pricing
            End If
            If Trim(DetailC_typeTextBox.Text) = "Custom Kit" Then
                Call p_PassValuesC(23, "012") ' OverRide weather or not User changed screen to From Box Sale for Price Matrix pricing
            End If
            Call p_PassValuesC(24, DetailC_classTextBox.Text)
            Call p_PassValuesC(25, ItemC_vendnoTextBox.Text)
            Call p_PassValuesC(26, ItemC_catalogTextBox.Text)
            Call p_PassValuesC(27, DetailC_discdepTextBox.Text)
            Call p_PassValuesC(28, ItemC_altvnd1TextBox.Text)
            Call p_PassValuesC(29, ItemC_altvnd2TextBox.Text)
            Call p_PassValuesC(30, ItemC_altvnd3TextBox.Text)
            ' The override is cleared before the dialog opens. The next call will then rebuild the
            ' tiers unless something sets "Y" again.
            DetailC_discid4TextBox.Text = "N" ' Uncheck the Override Check Box temp.
            ' ShowDialog blocks until the dialog closes, and the Using block disposes it
            ' afterwards. All code below runs only after the user has finished with the dialog.
            Using OrderUpdates1 As New OrderUpdates
                OrderUpdates1.ReceiveVars("Discounts", C_dteaddedTextBox.Text, NoAry)  ' Must use ReceiveVars to Pass Array Similar to "AryName" in ByRef
                OrderUpdates1.TopLevel = True                                    ' Sets the Module/Form to be the REAL ONE and not a cloned Child Class
                OrderUpdates1.ShowDialog()                                 ' Loads Sub-Form here, Next is to DB Close after this line

            End Using

            ' Now Initialize the DisplayFields again to display
            DetailC_runitpriceTextBox.Text = v_OrderPrice(0).ToString("N2")
            ' Each tier is rewritten from the arrays as they stand after the dialog. Whatever they
            ' hold then, including values the item tiers set, is what the screen shows.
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
            ' The department and the three discount ids are read back from return slots 20 to 23.
            ' These are the values that replace the "N" defaults set earlier.
            DetailC_discdepTextBox.Text = f_ReturnValuesC(20, 1)
            DetailC_discid1TextBox.Text = f_ReturnValuesC(21, 1)
            DetailC_discid2TextBox.Text = f_ReturnValuesC(22, 1)
            DetailC_discid3TextBox.Text = f_ReturnValuesC(23, 1)
        End If

    End Sub

    ''' <summary>
    ''' Runs on every text change of the four price and quantity boxes. It checks only the changed
    ''' box and stops at the first negative value it reports.
    ''' </summary>
    Private Sub AnyDollarValueDetail_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles DetailC_qtyordTextBox.TextChanged, DetailC_funitpriceTextBox.TextChanged, DetailC_discTextBox.TextChanged, DetailC_totpriceTextBox.TextChanged
        ' Call Validation here because of keydown-delete.
        If vp_InputHasChg2 = True Then
            ' All four handled controls are TextBoxes, so the cast always succeeds here. The box
            ' is identified by its name.
            Dim tName As String = CType(sender, System.Windows.Forms.TextBox).Name ' Prevent Run when screens loading actually..
            If tName.StartsWith("DetailC_qtyord") Then
                ' Here the type must equal "Custom" exactly, unlike the prefix test in
                ' SetDiscountPrice. Misc lines typed "Custom Frame" are therefore skipped and not
                ' checked.
                If Trim(DetailC_classTextBox.Text) = "Misc" And Trim(DetailC_typeTextBox.Text) <> "Custom" Then
                    Exit Sub
                Else
                    ' A negative quantity shows the message and returns focus to the box. The text
                    ' itself is not changed.
                    If f_IsLessThanZeroDec(DetailC_qtyordTextBox.Text) = True Then
                        v_Msg = "InValid Value - You must enter a positive Value... Use Misc items to reverse amounts!"
                        v_MsgIcon = 3
                        Call p_GetOkOnly()
                        DetailC_qtyordTextBox.Focus()
                        Exit Sub
                    End If
                End If
            End If
            ' Discounts are checked for every class, with no Misc exemption.
            If tName.StartsWith("DetailC_discTextBox") AndAlso f_IsLessThanZeroDec(DetailC_discTextBox.Text) = True Then
                v_Msg = "InValid Value - You must enter a positive Value..."
                v_MsgIcon = 3
                Call p_GetOkOnly()
                DetailC_discTextBox.Focus()
                Exit Sub
            End If
            ' This is the last check, so no Exit Sub is needed. The total price box fires this
            ' handler but has no check.
            If tName.StartsWith("DetailC_funitprice") AndAlso f_IsLessThanZeroDec(DetailC_funitpriceTextBox.Text) = True Then
                v_Msg = "InValid Value - You must enter a positive Value... Use Misc items to reverse amounts!"
                v_MsgIcon = 3
                Call p_GetOkOnly()
                DetailC_funitpriceTextBox.Focus()
            End If
        End If
    End Sub

End Class
