Partial Public Class Inventory
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs after any of the six chop-size boxes passes validation. The left boxes hold whole,
    ''' numerator and denominator, and the right boxes hold the same. Each box is checked only when
    ''' it is the sender. The fraction check waits until a denominator box is left, so both halves
    ''' of that fraction are present. Only leaving the right denominator goes on to CalUnitInches.
    ''' </summary>
    Private Sub ValidDimensions(sender As Object, e As EventArgs) Handles DetailC_left1TextBox.Validated, DetailC_left2TextBox.Validated, DetailC_left3TextBox.Validated, DetailC_right1TextBox.Validated, DetailC_right2TextBox.Validated, DetailC_right3TextBox.Validated
        ' vp_InputHasChg2 is false while ItemInputOnOff is switching controls and moving focus, so
        ' validation caused by that switching is ignored.
        If vp_InputHasChg2 = False Then
            Exit Sub
        End If
        Dim SenderValue As String = DirectCast(sender, TextBox).Name
        ' v_Msg is shared state read by p_GetOkOnly, so each block loads its message before its
        ' checks. Later blocks overwrite it even when they do not apply to the sender.
        v_Msg = "Invalid Input - enter a numeric value from 0 to 999"
        If SenderValue.StartsWith("DetailC_left1") Then
            If f_IsValidInterger(DetailC_left1TextBox.Text) = False Then
                v_MsgIcon = 3
                p_GetOkOnly()
                DetailC_left1TextBox.Focus()
                Exit Sub
            End If
            ' The left whole number is the only box that must also be above zero. The right whole
            ' number may be 0, which CalUnitInches treats as a one-sided size.
            If f_IsGreaterThanZeroInt(DetailC_left1TextBox.Text) = False Then
                v_Msg = "Invalid Input - enter a numeric value from 1 to 999"
                v_MsgIcon = 3
                p_GetOkOnly()
                DetailC_left1TextBox.Focus()
                Exit Sub
            End If
        End If
        v_Msg = "Invalid Input - enter a numeric value from 0 to 31"
        If SenderValue.StartsWith("DetailC_left2") Then
            If f_IsValidInterger(DetailC_left2TextBox.Text) = False Then
                v_MsgIcon = 3
                p_GetOkOnly()
                DetailC_left2TextBox.Focus()
                Exit Sub
            End If
        End If
        v_Msg = "Invalid Input - enter a numeric value from 0 to 32"
        If SenderValue.StartsWith("DetailC_left3") Then
            If f_IsValidInterger(DetailC_left3TextBox.Text) = False Then
                v_MsgIcon = 3
                p_GetOkOnly()
                DetailC_left3TextBox.Focus()
                Exit Sub
            End If


            ' A bad fraction sends focus back to the numerator box rather than the denominator, so
            ' the user re-enters the fraction from its start.
            If f_IsValidFraction(DetailC_left2TextBox.Text, DetailC_left3TextBox.Text) = False Then
                v_Msg = "Invalid Fraction - Please enter a proper fraction from 1/8 to 31/32..."
                v_MsgIcon = 3
                p_GetOkOnly()
                DetailC_left2TextBox.Focus()
                Exit Sub
            End If
        End If
        v_Msg = "Invalid Input - enter a numeric value from 0 to 999"
        If SenderValue.StartsWith("DetailC_right1") Then
            If f_IsValidInterger(DetailC_right1TextBox.Text) = False Then
                v_MsgIcon = 3
                p_GetOkOnly()
                DetailC_right1TextBox.Focus()
                Exit Sub
            End If
        End If
        v_Msg = "Invalid Input - enter a numeric value from 0 to 31"
        If SenderValue.StartsWith("DetailC_right2") Then
            If f_IsValidInterger(DetailC_right2TextBox.Text) = False Then
                v_MsgIcon = 3
                p_GetOkOnly()
                DetailC_right2TextBox.Focus()
                Exit Sub
            End If
        End If
        v_Msg = "Invalid Input - enter a numeric value from 0 to 32"

        If SenderValue.StartsWith("DetailC_right3") Then
            If f_IsValidInterger(DetailC_right3TextBox.Text) = False Then
                v_MsgIcon = 3
                p_GetOkOnly()
                DetailC_right3TextBox.Focus()
                Exit Sub
            End If
            If f_IsValidFraction(DetailC_right2TextBox.Text, DetailC_right3TextBox.Text) = False Then
                v_Msg = "Invalid Fraction - Please enter a proper fraction from 1/8 to 31/32..."
                v_MsgIcon = 3
                p_GetOkOnly()
                DetailC_right2TextBox.Focus()
                Exit Sub
            End If
            ' Reached only after the right denominator is valid, which makes it the last step of
            ' dimension entry.
            CalUnitInches()
        End If
    End Sub
    Private Sub CalUnitInches()
        ' Compares against the exact text "0", so a blank whole value is not caught here. Only a
        ' right fraction with a literal zero whole number is rejected.
        If Trim(DetailC_right1TextBox.Text) = "0" And Trim(DetailC_right2TextBox.Text) <> "0" Then
            v_Msg = "Invalid Fraction - Right Side Whole Value cannot be Zero..."
            v_MsgIcon = 3
            p_GetOkOnly()
            DetailC_right1TextBox.Focus()
            Exit Sub
        End If
        Dim NoNumberEntered As Boolean = True
        If f_IsGreaterThanZeroInt(DetailC_left1TextBox.Text) Then
            NoNumberEntered = False
        End If
        'if no number was entered in left then error
        If NoNumberEntered = True Then
            v_Msg = "Invalid Fraction - You must enter a LEFT Side Whole Value..."
            v_MsgIcon = 3
            p_GetOkOnly()
            DetailC_left1TextBox.Focus()
            Exit Sub
        End If

        ' Square sales need both sides. Other sale types can have a left side only.
        If Trim(DetailC_typesaleComboBox.Text) = "Square" Then
            NoNumberEntered = True
            If f_IsGreaterThanZeroInt(DetailC_right1TextBox.Text) Then
                NoNumberEntered = False
            End If
            'if no number was entered in right then error
            If NoNumberEntered = True Then
                v_Msg = "Invalid Fraction - You must enter a RIGHT Side for Square..."
                v_MsgIcon = 3
                p_GetOkOnly()
                DetailC_right1TextBox.Focus()
                Exit Sub
            End If
        End If

        'set strings
        Dim SetValue As String = ""
        Dim SetValue2 As String = ""
        DetailC_chopsizeTextBox.Text = ""
        SetValue = Trim(DetailC_left1TextBox.Text)
        If SetValue <> "0" Then
            DetailC_chopsizeTextBox.Text = DetailC_chopsizeTextBox.Text & SetValue
        End If
        SetValue = Trim(DetailC_left2TextBox.Text)
        SetValue2 = Trim(DetailC_left3TextBox.Text)
        If SetValue <> "0" Then
            DetailC_chopsizeTextBox.Text = DetailC_chopsizeTextBox.Text & "-" & SetValue & "/" & SetValue2
        End If
        Dim RightValue As String = ""
        RightValue = Trim(DetailC_right1TextBox.Text)
        If RightValue <> "0" Then
            DetailC_chopsizeTextBox.Text = DetailC_chopsizeTextBox.Text & " X " & RightValue
        End If
        SetValue = Trim(DetailC_right2TextBox.Text)
        SetValue2 = Trim(DetailC_right3TextBox.Text)
        If SetValue <> "0" Then
            RightValue = "-" & SetValue & "/" & SetValue2
            DetailC_chopsizeTextBox.Text = DetailC_chopsizeTextBox.Text & RightValue
        End If
        ' Trims the built text; a left whole of "0" cannot reach here because of the check above,
        ' so the text always starts with the left whole number.
        DetailC_chopsizeTextBox.Text = Trim(DetailC_chopsizeTextBox.Text)

        'pass values to OrderUps
        p_PassValuesC(20, DetailC_left1TextBox.Text)
        p_PassValuesC(21, DetailC_left2TextBox.Text)
        p_PassValuesC(22, DetailC_left3TextBox.Text)
        p_PassValuesC(23, DetailC_right1TextBox.Text)
        p_PassValuesC(24, DetailC_right2TextBox.Text)
        p_PassValuesC(25, DetailC_right3TextBox.Text)
        p_PassValuesC(26, ItemC_frmtypeTextBox.Text)
        p_PassValuesC(27, ItemC_iwidthTextBox.Text)
        p_PassValuesC(28, DetailC_typesaleComboBox.Text)
        ' Using disposes the dialog once it closes. The results are read from the shared store
        ' after that, not from the form.
        Using frm As New OrderUpdates
            frm.ReceiveVars("United Inches",
                            C_dteaddedTextBox.Text, NoAry)
            frm.TopLevel = True
            frm.ShowDialog()
        End Using
        ' Key 20 becomes the footage that CalExtItemSale later multiplies by quantity and unit
        ' price.
        DetailC_footageTextBox.Text = f_ReturnValuesC(20, 1)
        vp_LastUSuInches2 = f_ReturnValuesC(22, 1)
        vp_LastMTuInches2 = f_ReturnValuesC(23, 1)
        ' For priced frame types other than "000", the dialog supplies the regular unit price.
        ' SetItemPrice then sets alt qty and unit of measure. For Chop and Join it leaves that
        ' dialog price in place. For other sale types it replaces the price with the item's stored
        ' one.
        If Trim(DetailC_typesaleComboBox.Text) <> "Square" And Trim(ItemC_frmtypeTextBox.Text) <> "000" Then
            DetailC_runitpriceTextBox.Text = f_ReturnValuesC(21, 1)
            SetItemPrice()
        End If
        ' Dimensions are done, so input moves to the quantity group and focus goes to the quantity
        ' box.
        ItemInputOnOff(False, False, True)
    End Sub
    ''' <summary>
    ''' The delete button and the BOM grid share one flag. Delete is still forced off when the grid
    ''' has no rows, whatever flag is passed. Focus goes to Add only when Add is enabled.
    ''' </summary>
    Private Sub ItemCmdsOnOff(ByVal OnOffAdd As Boolean,
                              ByVal OnOffApply As Boolean,
                              ByVal OnOffCancel As Boolean,
                              ByVal OnOffDelete As Boolean)

        ItemAddCmd.Enabled = OnOffAdd
        ItemApplyCmd.Enabled = OnOffApply
        ItemCancelCmd.Enabled = OnOffCancel
        ItemDeleteCmd.Enabled = OnOffDelete
        BomKitDataGridView.Enabled = OnOffDelete
        If BomKitDataGridView.RowCount = 0 Then
            ItemDeleteCmd.Enabled = False
        End If
        If OnOffAdd = True Then
            ItemAddCmd.Focus()
        End If
    End Sub
    ''' <summary>
    ''' Switches between three input stages: description and sale type, chop dimensions, then
    ''' quantity and pricing. vp_InputHasChg2 is held false during the switch so Leave and
    ''' TextChanged handlers fired by enabling or focusing controls do nothing. It is set true again
    ''' at the end only if some group is on.
    ''' </summary>
    Private Sub ItemInputOnOff(ByVal OnOff As Boolean, ByVal ChopOn As Boolean, ByVal QtyOrdOn As Boolean)
        vp_InputHasChg2 = False
        DetailC_descripTextBox.Enabled = OnOff
        DetailC_typesaleComboBox.Enabled = OnOff
        DetailC_left1TextBox.Enabled = ChopOn
        DetailC_left2TextBox.Enabled = ChopOn
        DetailC_left3TextBox.Enabled = ChopOn
        DetailC_right1TextBox.Enabled = ChopOn
        DetailC_right2TextBox.Enabled = ChopOn
        DetailC_right3TextBox.Enabled = ChopOn
        DetailC_outsidecutCheckBox.Enabled = ChopOn
        ' The outside-cut box stays off for Square sales. It also stays off when no previous
        ' united-inches value exists, or when the sale type differs from vp_LastTypeSale.
        If Trim(DetailC_typesaleComboBox.Text) = "Square" Then
            DetailC_outsidecutCheckBox.Enabled = False
        End If
        If ChopOn = True And f_IsStringEmpty(vp_LastUSuInches) = True Then
            DetailC_outsidecutCheckBox.Enabled = False
        End If

        If ChopOn = True And vp_LastTypeSale <> Trim(DetailC_typesaleComboBox.Text) Then
            DetailC_outsidecutCheckBox.Enabled = False
        End If

        DetailC_qtyordTextBox.Enabled = QtyOrdOn
        DetailC_discTextBox.Enabled = QtyOrdOn
        DetailC_funitpriceTextBox.Enabled = QtyOrdOn
        ' GetChar is 1-based, so this reads the 36th character of v_UsersOptions. An "N" there
        ' locks the unit price box except on Misc sales.
        If GetChar(v_UsersOptions, 36) = "N" And Trim(DetailC_typesaleComboBox.Text) <> "Misc" Then
            DetailC_funitpriceTextBox.Enabled = False
        End If
        DetailC_comt1TextBox.Enabled = QtyOrdOn
        DetailC_comt2TextBox.Enabled = QtyOrdOn
        DetailC_comt3TextBox.Enabled = QtyOrdOn
        CmdComt1Detail.Enabled = QtyOrdOn
        CmdComt2Detail.Enabled = QtyOrdOn
        CmdComt3Detail.Enabled = QtyOrdOn
        If OnOff = True Then
            ' vp_KitAddItem is a one-shot flag cleared here, so the default sale type is chosen
            ' only for the first switch after a kit item is added. The class and alt id pick the
            ' index, and later matches override earlier ones.
            If vp_KitAddItem = True Then
                DetailC_typesaleComboBox.SelectedIndex = 5
                If Trim(DetailC_classTextBox.Text) = "Moulding" Then
                    DetailC_typesaleComboBox.SelectedIndex = 0
                End If
                If Trim(DetailC_classTextBox.Text) = "Standard Unit" _
                    AndAlso DetailC_altidTextBox.Text = "5" Then
                    DetailC_typesaleComboBox.SelectedIndex = 6
                End If
                vp_KitAddItem = False
            End If
            DetailC_descripTextBox.Focus()
        End If

        'if item was just added to an order then move the focus
        If ChopOn = True Then
            DetailC_left1TextBox.Focus()
        End If
        If QtyOrdOn = True Then
            DetailC_qtyordTextBox.Focus()
        End If
        If OnOff = True Or ChopOn = True Or QtyOrdOn = True Then
            vp_InputHasChg2 = True
        End If
    End Sub
    ''' <summary>
    ''' Checks the chosen sale type against the item class and alt id when the combo loses focus.
    ''' Chop, Length, Join, Box and Split Box need a Moulding item. Units needs a non-Moulding item
    ''' whose alt id is not "4". Square needs a non-Moulding item with alt id "4". Any other sale
    ''' type passes.
    ''' </summary>
    Private Sub Detail_TypeSaleCombo_Leave(sender As Object, e As EventArgs) Handles DetailC_typesaleComboBox.Leave
        If vp_InputHasChg2 = False Then
            Exit Sub
        End If
        Dim Bad As Boolean
        Bad = False
        v_Msg = "This Type Sale is not available for this Item Class... " +
            Trim(DetailC_classTextBox.Text) + "  Select Another!"
        Select Case Trim(DetailC_typesaleComboBox.Text)
            Case "Chop"
                If Trim(DetailC_classTextBox.Text) <> "Moulding" Then
                    Bad = True
                End If
            Case "Length"

                If Trim(DetailC_classTextBox.Text) <> "Moulding" Then
                    Bad = True
                End If

            Case "Join"
                If Trim(DetailC_classTextBox.Text) <> "Moulding" Then
                    Bad = True
                End If

            Case "Box"
                If Trim(DetailC_classTextBox.Text) <> "Moulding" Then
                    Bad = True
                End If

            Case "Split Box"
                If Trim(DetailC_classTextBox.Text) <> "Moulding" Then
                    Bad = True
                End If

            Case "Units"
                If Trim(DetailC_classTextBox.Text) = "Moulding" Then
                    Bad = True
                End If
                If DetailC_altidTextBox.Text = "4" Then
                    Bad = True
                End If


            Case "Square"
                If Trim(DetailC_classTextBox.Text) = "Moulding" Then
                    Bad = True
                End If
                If DetailC_altidTextBox.Text <> "4" Then
                    Bad = True
                End If
        End Select

        ' On a bad pair the focus is kept on the combo, and no price or input stage is set.
        If Bad = True Then
            v_MsgIcon = 3
            p_GetOkOnly()
            DetailC_typesaleComboBox.Focus()
            Exit Sub
        End If

        ' Chop and Join on a frame type other than "000" are skipped here, because CalUnitInches
        ' gets their price from the OrderUpdates dialog after the dimensions are entered.
        If Not ((Trim(DetailC_typesaleComboBox.Text) = "Chop" Or Trim(DetailC_typesaleComboBox.Text) = "Join") _
            And Trim(ItemC_frmtypeTextBox.Text) <> "000") Then
            SetItemPrice()
        End If
        ' Sale types priced by size go to dimension entry first. All others go straight to
        ' quantity.
        If Trim(DetailC_typesaleComboBox.Text) = "Chop" Or
                Trim(DetailC_typesaleComboBox.Text) = "Square" Or
                    Trim(DetailC_typesaleComboBox.Text) = "Join" Then
            ItemInputOnOff(False, True, False)
        Else
            ItemInputOnOff(False, False, True)
        End If
    End Sub
    ''' <summary>
    ''' Rejects negative amounts as they are typed. This also runs when CalExtItemSale writes its
    ''' formatted results back into these boxes. The total price box is wired in but has no check.
    ''' </summary>
    Private Sub AnyDollarValueDetail_TextChanged(sender As Object, e As EventArgs) Handles DetailC_qtyordTextBox.TextChanged, DetailC_discTextBox.TextChanged, DetailC_funitpriceTextBox.TextChanged, DetailC_totpriceTextBox.TextChanged
        If vp_InputHasChg2 = False Then
            Exit Sub
        End If
        Dim SenderValue As String = DirectCast(sender, TextBox).Name
        If SenderValue.StartsWith("DetailC_qtyord") Then
            ' Misc items whose type is not Custom skip the quantity sign check.
            If Trim(DetailC_classTextBox.Text) = "Misc" And Trim(DetailC_typeTextBox.Text) <> "Custom" Then
                Exit Sub
            End If
            If f_IsLessThanZeroDec(DetailC_qtyordTextBox.Text) = True Then
                v_Msg = "InValid Value - You must enter a positive Value... Use Misc items to reverse amounts!"
                v_MsgIcon = 3
                p_GetOkOnly()
                DetailC_qtyordTextBox.Focus()
                Exit Sub
            End If
        End If
        If SenderValue.StartsWith("DetailC_discTextBox") =
        True AndAlso f_IsLessThanZeroDec(DetailC_discTextBox.Text) = True Then
            v_Msg = "InValid Value - You must enter a positive Value..."
            v_MsgIcon = 3
            p_GetOkOnly()
            DetailC_discTextBox.Focus()
            Exit Sub
        End If
        If SenderValue.StartsWith("DetailC_funitprice") = True AndAlso f_IsLessThanZeroDec(DetailC_funitpriceTextBox.Text) = True Then
            v_Msg = "InValid Value - You must enter a positive Value... Use Misc items to reverse amounts!"
            v_MsgIcon = 3
            p_GetOkOnly()
            DetailC_funitpriceTextBox.Focus()
            Exit Sub
        End If
    End Sub
    ''' <summary>
    ''' Recalculates the line when one of the amount boxes is left. Each box tells CalExtItemSale
    ''' what changed. A typed unit price counts only when its box is enabled, so a locked price
    ''' never triggers the "Nothing" recalculation.
    ''' </summary>
    Private Sub AnyDollarValueDetail_Leave(sender As Object, e As EventArgs) Handles DetailC_qtyordTextBox.Leave, DetailC_discTextBox.Leave, DetailC_funitpriceTextBox.Leave, DetailC_totpriceTextBox.Leave
        If vp_InputHasChg2 = False Then
            Exit Sub
        End If
        Dim SenderValue As String = DirectCast(sender, TextBox).Name
        If SenderValue.StartsWith("DetailC_qtyord") =
        True Then
            CalExtItemSale("Qty")
        End If
        If SenderValue.StartsWith("DetailC_discT") =
        True Then
            CalExtItemSale("Disc")
        End If
        If SenderValue.StartsWith("DetailC_funitprice") =
        True And DetailC_funitpriceTextBox.Enabled = True Then
            CalExtItemSale("Nothing")
        End If
    End Sub
    ''' <summary>
    ''' Sets the regular unit price from the item's price columns for the sale type. Alt qty starts
    ''' at "1" and the unit of measure at the item's own, and the Units and Square branches may
    ''' replace both.
    ''' </summary>
    Private Sub SetItemPrice()
        DetailC_altqtyTextBox.Text = "1"
        DetailC_uomTextBox.Text = ItemC_uomTextBox.Text
        Select Case Trim(DetailC_typesaleComboBox.Text)
            ' Only frame type "000" takes the stored Chop or Join price. Otherwise the case falls
            ' out without touching the price, so the value set by CalUnitInches stays.
            Case "Chop"
                If Trim(ItemC_frmtypeTextBox.Text) = "000" Then
                    DetailC_runitpriceTextBox.Text = ItemC_price1TextBox.Text
                    Exit Sub
                End If
            Case "Length"
                DetailC_runitpriceTextBox.Text = ItemC_price2TextBox.Text
                Exit Sub
            Case "Join"
                If Trim(ItemC_frmtypeTextBox.Text) = "000" Then
                    DetailC_runitpriceTextBox.Text = ItemC_price3TextBox.Text
                    Exit Sub
                End If
            Case "Box"
                DetailC_runitpriceTextBox.Text = ItemC_price4TextBox.Text
                Exit Sub
            ' Units starts from price4. Alt id "1", "2" or "3" then replaces qty, unit and price
            ' with the matching alternate set.
            Case "Units"
                DetailC_runitpriceTextBox.Text = ItemC_price4TextBox.Text
                If DetailC_altidTextBox.Text = "1" Then
                    DetailC_altqtyTextBox.Text = ItemC_altqty1TextBox.Text
                    DetailC_uomTextBox.Text = ItemC_altuom1TextBox.Text
                    DetailC_runitpriceTextBox.Text = ItemC_altprice1TextBox.Text
                End If
                If DetailC_altidTextBox.Text = "2" Then
                    DetailC_altqtyTextBox.Text = ItemC_altqty2TextBox.Text
                    DetailC_uomTextBox.Text = ItemC_altuom2TextBox.Text
                    DetailC_runitpriceTextBox.Text = ItemC_altprice2TextBox.Text
                End If
                If DetailC_altidTextBox.Text = "3" Then
                    DetailC_altqtyTextBox.Text = ItemC_altqty3TextBox.Text
                    DetailC_uomTextBox.Text = ItemC_altuom3TextBox.Text
                    DetailC_runitpriceTextBox.Text = ItemC_altprice3TextBox.Text
                End If
                Exit Sub

            Case "Split Box"
                DetailC_runitpriceTextBox.Text = ItemC_price5TextBox.Text
                Exit Sub

            Case "Square"
                ' Without alt id "4", Square keeps alt qty "1" and the item's unit, and the unit
                ' price box is not changed.
                If DetailC_altidTextBox.Text = "4" Then
                    DetailC_altqtyTextBox.Text = ItemC_altqty4TextBox.Text
                    DetailC_uomTextBox.Text = "Square"
                    DetailC_runitpriceTextBox.Text = ItemC_altprice4TextBox.Text
                End If
                Exit Sub
        End Select
    End Sub
    ''' <summary>
    ''' Every field is parsed with TryParse, so blank or unreadable text counts as 0.
    ''' v_OrderPrice(0) is reloaded from the regular unit price on each call. The results are
    ''' written back with fixed formats, and that rounds the shown values to two decimals, or five
    ''' for the discount.
    ''' </summary>
    Private Sub CalExtItemSale(ByVal CalWhat As String)
        ' CalWhat param lets the routine know what was just changed
        Dim OrderQty As Decimal = 0
        Decimal.TryParse(DetailC_qtyordTextBox.Text, OrderQty)
        Dim Discount As Decimal = 0
        Decimal.TryParse(DetailC_discTextBox.Text, Discount)
        Dim MasterCost As Decimal = 0
        Decimal.TryParse(DetailC_costTextBox.Text, MasterCost)
        Dim ItemCost As Decimal = 0
        Decimal.TryParse(ItemC_costTextBox.Text, ItemCost)
        Dim DiscAmount As Decimal = 0
        Decimal.TryParse(DetailC_discamtTextBox.Text, DiscAmount)
        Dim UnitPrice As Decimal = 0
        Decimal.TryParse(DetailC_funitpriceTextBox.Text, UnitPrice)
        Dim Footage1 As Decimal = 0
        Decimal.TryParse(DetailC_footageTextBox.Text, Footage1)
        Dim Footage2 As Decimal = 0
        Decimal.TryParse(DetailC_footage2TextBox.Text, Footage2)
        Dim AltOrderQty As Decimal = 0
        Decimal.TryParse(DetailC_altqtyTextBox.Text, AltOrderQty)
        Decimal.TryParse(DetailC_runitpriceTextBox.Text, v_OrderPrice(0))
        Dim DiscountedUnitPrice As Decimal = 0
        Dim ItemTotalPrice As Decimal = 0
        Dim ItemSubTotal As Decimal = 0
        Dim ItemTotalCost As Decimal = 0

        Select Case CalWhat
            ' A new quantity resets the unit price to the regular price and clears the discount.
            ' Because UnitPrice was just set equal to v_OrderPrice(0), DiscAmount comes out 0
            ' here.
            Case "Qty"
                UnitPrice = v_OrderPrice(0)
                ' A zero footage falls back to 1, with a warning only for Chop, Join and Square,
                ' which should have had footage from the dialog.
                If Footage1 = 0.0 Then
                    If Trim(DetailC_typesaleComboBox.Text) = "Chop" _
                        Or Trim(DetailC_typesaleComboBox.Text) = "Join" _
                            Or Trim(DetailC_typesaleComboBox.Text) = "Square" Then
                        v_Msg = "InValid United Inches Calculation - No Chop Footage Set, it will be set to 1.00"
                        v_MsgIcon = 3
                        p_GetOkOnly()
                    End If
                    Footage1 = 1
                End If
                ' The total footage is quantity times alt qty times the footage per piece. For
                ' example, qty 2, alt qty 1 and footage 3.5 give 7.
                Footage2 = OrderQty * AltOrderQty * Footage1
                Discount = 0
                DiscAmount = v_OrderPrice(0) - UnitPrice
            ' A discount at or below 1 is taken as a fraction off. For example, 0.25 on 20.00
            ' gives 5.00 off and a price of 15.00. A discount above 1 makes the product exceed the
            ' price, and that product becomes the new unit price. For example, 1.5 on 20.00 gives
            ' 30.00.
            Case "Disc"
                If Discount = 0.99 Then
                    DiscountedUnitPrice = UnitPrice
                Else
                    DiscountedUnitPrice = Discount * UnitPrice
                End If

                If DiscountedUnitPrice <= UnitPrice Then
                    UnitPrice = UnitPrice - DiscountedUnitPrice
                Else
                    UnitPrice = DiscountedUnitPrice
                End If
        End Select
        ' The totals use the footage per piece and total footage from above. For example, footage
        ' 3.5 at 4.00 gives 14.00, qty 2 makes 28.00, and item cost 1.20 over 7 total footage
        ' gives 8.40. With "Nothing", only these totals change, and they use the unit price as
        ' typed.
        ItemTotalPrice = Footage1 * UnitPrice
        ItemSubTotal = OrderQty * ItemTotalPrice
        ItemTotalCost = ItemCost * Footage2
        DetailC_qtyordTextBox.Text = OrderQty.ToString("N2")
        DetailC_discTextBox.Text = Discount.ToString("N5")
        DetailC_funitpriceTextBox.Text = UnitPrice.ToString("N2")
        DetailC_discamtTextBox.Text = DiscAmount.ToString("N2")
        DetailC_footageTextBox.Text = Footage1.ToString("N2")
        DetailC_footage2TextBox.Text = Footage2.ToString("N2")
        DetailC_totpriceTextBox.Text = ItemTotalPrice.ToString("N2")
        DetailC_subtotalTextBox.Text = ItemSubTotal.ToString("N2")
        DetailC_costTextBox.Text = ItemTotalCost.ToString("N2")
    End Sub
    ''' <summary>
    ''' Entering the first comment box turns on Apply so a comment-only edit can be saved. This
    ''' happens only while input is live.
    ''' </summary>
    Private Sub DetailC_comt1TextBox_Enter(sender As Object, e As EventArgs) Handles DetailC_comt1TextBox.Enter
        If vp_InputHasChg2 = False Then
            Exit Sub
        End If
        ItemApplyCmd.Enabled = True
    End Sub

End Class
