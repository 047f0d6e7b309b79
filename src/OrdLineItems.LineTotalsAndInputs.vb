Option Explicit On
Option Infer Off

Partial Public Class OrdLineItems
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Recalculates one detail line. Every field is parsed up front, and a field that is empty or
    ''' not numeric becomes 0. CalWhat picks the entry label: Qty recomputes the tier price, footage
    ''' and usage; Disc applies a percentage off the run unit price; fUnitPrice treats a typed price
    ''' as a manual discount. Any other value, such as "Nothing", jumps straight to the shared
    ''' totals. Every path ends at CommonLineItemAction, which computes totals and taxes and writes
    ''' all fields back formatted.
    ''' </summary>
    Private Sub CalExtItemSale(CalWhat As String)

        'CalWhat - Qty, Disc, fUnitPrice
        'Calculate Detail Line Item
        Dim vl_OrdQty As Decimal = 0
        Dim vl_Discount As Decimal = 0
        Dim vl_RUnitPrc As Decimal = 0

        Dim vl_RwAlocYard As Decimal = 0
        Dim vl_RwAloc3UnYard As Decimal = 0
        Dim vl_RwUsageYard As Decimal = 0
        Dim vl_RwDiscDollars As Decimal = 0
        Dim vl_DiscDollars As Decimal = 0

        Dim vl_ChopFtg As Decimal = 0
        Dim vl_RwUsFtg As Decimal = 0
        Dim vl_FUnitPrc As Decimal = 0
        Dim vl_TotDetailPrice As Decimal = 0
        Dim vl_totsalesdec As Decimal = 0

        Dim vl_Taxable As Decimal = 0
        Dim vl_Subtotal As Decimal = 0
        Dim vl_SalesTax As Decimal = 0
        Dim vl_STtax As Decimal = 0
        Dim vl_CTtax As Decimal = 0
        Dim vl_CYtax As Decimal = 0
        Dim vl_WholeSale As Decimal = 0

        Dim vl_AltQty As Decimal = 0
        Dim vl_Waste As Decimal = 0
        Decimal.TryParse(DetailC_qtyordTextBox.Text, vl_OrdQty)
        Decimal.TryParse(DetailC_discTextBox.Text, vl_Discount)
        Decimal.TryParse(DetailC_runitpriceTextBox.Text, vl_RUnitPrc)

        Decimal.TryParse(DetailC_alocTextBox.Text, vl_RwAlocYard)
        Decimal.TryParse(DetailC_aloc3TextBox.Text, vl_RwAloc3UnYard)
        Decimal.TryParse(DetailC_usageTextBox.Text, vl_RwUsageYard)
        Decimal.TryParse(DetailC_discamtTextBox.Text, vl_RwDiscDollars)

        Decimal.TryParse(DetailC_footageTextBox.Text, vl_ChopFtg)
        Decimal.TryParse(DetailC_footage2TextBox.Text, vl_RwUsFtg)
        Decimal.TryParse(DetailC_funitpriceTextBox.Text, vl_FUnitPrc)

        Decimal.TryParse(DetailC_altqtyTextBox.Text, vl_AltQty)
        Decimal.TryParse(ItemC_wasteTextBox.Text, vl_Waste)


        ' A second copy of the price as it stood on entry, needed because the Qty path overwrites
        ' vl_FUnitPrc with a tier price before checking for a manual discount.
        Dim vl_CurrentFunitPrc As Decimal = 0
        Decimal.TryParse(DetailC_funitpriceTextBox.Text, vl_CurrentFunitPrc)

        Select Case CalWhat

            Case "Qty"
                ' Slot 0 of v_OrderPrice is the base price, used whenever no tier applies or
                ' quantity discounts are off.
                vl_FUnitPrc = v_OrderPrice(0)

                If DetailC_discountonCheckBox.CheckState = CheckState.Checked Then
                    ' Tiers are tested in order, and each deeper tier only applies once the
                    ' previous one matched and its own break is positive. For example, with breaks
                    ' 10, 25 and 0 and a quantity of 30, the price stops at v_OrderPrice(2),
                    ' because break 3 is 0.
                    If vl_OrdQty >= v_OrderQty(1) And v_OrderQty(1) > 0 Then
                        vl_FUnitPrc = v_OrderPrice(1)
                        If vl_OrdQty >= v_OrderQty(2) And v_OrderQty(2) > 0 Then
                            vl_FUnitPrc = v_OrderPrice(2)
                            If vl_OrdQty >= v_OrderQty(3) And v_OrderQty(3) > 0 Then
                                vl_FUnitPrc = v_OrderPrice(3)
                                If vl_OrdQty >= v_OrderQty(4) And v_OrderQty(4) > 0 Then
                                    vl_FUnitPrc = v_OrderPrice(4)
                                    If vl_OrdQty >= v_OrderQty(5) And v_OrderQty(5) > 0 Then
                                        vl_FUnitPrc = v_OrderPrice(5)
                                    End If
                                End If
                            End If
                        End If
                    End If

                End If
                GoTo CalDTLAmts

            Case "Disc"
                'Called from the TextBox Lost focus Event
                GoTo CalExtUnitDiscount

            Case "fUnitPrice"
                'Called from the TextBox Lost focus Event
                GoTo CalExtUnitPrice

        End Select

        GoTo CommonLineItemAction

CalDTLAmts:

        ' Only the Qty path forces a zero footage to 1, with a warning only for Chop, Join and
        ' Square sales. The other paths keep a zero footage, which makes the line total 0.
        If vl_ChopFtg = 0 Then

            If Trim(DetailC_typesaleComboBox.Text) = "Chop" Or
               Trim(DetailC_typesaleComboBox.Text) = "Join" Or
               Trim(DetailC_typesaleComboBox.Text) = "Square" Then
                v_Msg = "InValid United Inches Calculation - No Chop Footage Set, it will be set to 1.00"
                v_MsgIcon = 3
                p_GetOkOnly()
            End If
            vl_ChopFtg = 1  'No Chop Footage Set, set to 1.00
        End If


        ' Lines whose order type is "R" carry negative footage, so usage, total price and sale all
        ' come out negative.
        If DetailC_typeorderTextBox.Text = "R" And vl_ChopFtg > 0 Then vl_ChopFtg = vl_ChopFtg * -1

        ' Used footage is quantity times alternate quantity times chop footage. For example, 2 × 4
        ' × 3.50 gives 28.00.
        vl_RwUsFtg = vl_OrdQty * vl_AltQty * vl_ChopFtg

        If Trim(DetailC_typesaleComboBox.Text) = "Square" And vl_AltQty > 0 Then
            ' For Square sales the footage is spread over the alternate quantity instead. For
            ' example, (12 / 4) × 2 gives 6.00. A zero alternate quantity keeps the product from
            ' the line above.
            vl_RwUsFtg = (vl_ChopFtg / vl_AltQty) * vl_OrdQty
        End If

        ' Allocation and usage both start as the used footage; only usage gets waste added further
        ' down.
        vl_RwAlocYard = vl_RwUsFtg
        vl_RwUsageYard = vl_RwUsFtg


        ' A nonzero discount keeps the price already on the form, not the tier price just chosen.
        ' The Y/N flag records whether the line is discounted.
        If vl_Discount <> 0 Then
            vl_FUnitPrc = vl_CurrentFunitPrc
            DetailC_discid4TextBox.Text = "Y"
        Else
            DetailC_discid4TextBox.Text = "N"
            vl_Discount = 0
        End If

        ' Discount dollars are the base price minus the effective price. For example, 5.00 − 4.25
        ' gives 0.75.
        vl_RwDiscDollars = v_OrderPrice(0) - vl_FUnitPrc
        If (Trim(DetailC_typesaleComboBox.Text) = "Chop" Or
            Trim(DetailC_typesaleComboBox.Text) = "Join") Then
            ' Waste is a fraction added to usage only for Chop and Join lines that are not "R"
            ' orders. For example, usage 28.00 with waste 0.10 becomes 30.80.
            If vl_Waste > 0 And
                DetailC_typeorderTextBox.Text <> "R" Then
                Dim vl_Waste2 As Decimal = vl_RwUsageYard * vl_Waste
                vl_RwUsageYard = vl_RwUsageYard + vl_Waste2
            End If
        End If

        GoTo CommonLineItemAction

' The Disc path recomputes only the fixed unit price. Footage, usage and allocation keep the
' values parsed from the form.
CalExtUnitDiscount:

        Dim vl_DiscUnitPrc As Decimal = 0
        vl_DiscUnitPrc = vl_RUnitPrc

        ' For example, a discount of 0.25 on a run unit price of 4.00 takes 1.00 off, giving a
        ' fixed unit price of 3.00.
        If vl_Discount <> 0 Then
            'Discount = 0.99 TO 0.98 , Calculate discount in terms of Runit Price
            If vl_Discount = 0.99 Or vl_Discount = 0.98 Then
                ' Exactly 0.99 takes the whole run unit price as the discount. Exactly 0.98 clears
                ' both the discount and the discount dollars, so the run price is left unchanged.
                vl_DiscDollars = vl_DiscUnitPrc
                If vl_Discount = 0.98 Then
                    vl_Discount = 0
                    vl_DiscDollars = 0
                End If
            Else
                'Discount = 0.01 TO 0.97 (1% through 97% of Run Unit Price)
                vl_DiscDollars = vl_Discount * vl_DiscUnitPrc
            End If

            'Calculate discont Function Unit Price
            If vl_DiscDollars <= vl_DiscUnitPrc Then
                vl_FUnitPrc = vl_DiscUnitPrc - vl_DiscDollars
                ' Formatting to N2 and parsing back rounds the stored price to cents, so later
                ' totals use the same figure the user sees.
                DetailC_funitpriceTextBox.Text = vl_FUnitPrc.ToString("N2")

                'Reset the function price to make sure its correct conversion
                Decimal.TryParse(DetailC_funitpriceTextBox.Text, vl_FUnitPrc)

            Else
                vl_FUnitPrc = vl_DiscDollars
            End If

        End If

        ' On this path the flag follows the dollar amount, so a zero discount always marks the
        ' line "N".
        If vl_DiscDollars <> 0 Then DetailC_discid4TextBox.Text = "Y" Else DetailC_discid4TextBox.Text = "N"

        'put Disc Amt On Form
        vl_RwDiscDollars = vl_DiscDollars

        GoTo CommonLineItemAction

CalExtUnitPrice:

        ' The price counts as a manual override only if it differs from the value captured on
        ' Enter. An override clears the percentage and records the difference from the base price
        ' as the discount.
        If vl_FUnitPrc <> vp_CurrentFunitPrc Then
            vl_RwDiscDollars = v_OrderPrice(0) - vl_FUnitPrc
            DetailC_discid4TextBox.Text = "Y"
            vl_Discount = 0
        End If

CommonLineItemAction:
        ' Unit total is footage times fixed unit price, rounded to cents through the text box. For
        ' example, 3.40 × 4.33 gives 14.722, which becomes 14.72. Two units then make a sale of
        ' 29.44.
        vl_TotDetailPrice = vl_ChopFtg * vl_FUnitPrc
        DetailC_totpriceTextBox.Text = vl_TotDetailPrice.ToString("N2")
        Decimal.TryParse(DetailC_totpriceTextBox.Text, vl_TotDetailPrice)

        vl_totsalesdec = vl_OrdQty * vl_TotDetailPrice

        ' The tax dialog gets the tax code and the pre-tax sale through pass slots 20 and 21. Its
        ' three tax parts are read back from return slots 20 to 22, and any unreadable part counts
        ' as 0.
        If vp_SalesTaxOn And DetailC_salestaxCheckBox.CheckState = CheckState.Checked Then
            vl_Taxable = vl_totsalesdec
            p_PassValuesC(20, vp_TaxCode)
            p_PassValuesC(21, vl_totsalesdec.ToString("N2"))
            Using frmUpdates As New OrderUpdates
                With frmUpdates
                    .ReceiveVars("Tax Codes", vp_DteAdded, NoAry)
                    .TopLevel = True
                    .ShowDialog()
                End With
            End Using
            Decimal.TryParse(f_ReturnValuesC(20, 1), vl_STtax)
            Decimal.TryParse(f_ReturnValuesC(21, 1), vl_CTtax)
            Decimal.TryParse(f_ReturnValuesC(22, 1), vl_CYtax)

            vl_SalesTax = vl_STtax + vl_CTtax + vl_CYtax
        Else
            ' An untaxed line records the full sale as wholesale and leaves the taxable amount and
            ' all taxes at 0.
            vl_WholeSale = vl_totsalesdec
        End If

        ' The subtotal box receives the pre-tax sale, and the total-sale box receives the sale
        ' plus tax.
        vl_Subtotal = vl_totsalesdec + vl_SalesTax

        ' Every path rewrites all fields, so values parsed as 0 from unreadable text are written
        ' back as 0.00. The discount is kept to five decimals.
        DetailC_qtyordTextBox.Text = vl_OrdQty.ToString("N2")
        DetailC_discTextBox.Text = vl_Discount.ToString("N5")
        DetailC_funitpriceTextBox.Text = vl_FUnitPrc.ToString("N2")

        DetailC_alocTextBox.Text = vl_RwAlocYard.ToString("N2")
        DetailC_usageTextBox.Text = vl_RwUsageYard.ToString("N2")
        DetailC_discamtTextBox.Text = vl_RwDiscDollars.ToString("N2")

        DetailC_footageTextBox.Text = vl_ChopFtg.ToString("N2")
        DetailC_footage2TextBox.Text = vl_RwUsFtg.ToString("N2")
        DetailC_totpriceTextBox.Text = vl_TotDetailPrice.ToString("N2")

        DetailC_subtotalTextBox.Text = vl_totsalesdec.ToString("N2")
        DetailC_sltaxTextBox.Text = vl_SalesTax.ToString("N2")
        DetailC_totsaleTextBox.Text = vl_Subtotal.ToString("N2")
        DetailC_sttaxTextBox.Text = vl_STtax.ToString("N2")
        DetailC_cttaxTextBox.Text = vl_CTtax.ToString("N2")
        DetailC_cytaxTextBox.Text = vl_CYtax.ToString("N2")

        DetailC_taxableTextBox.Text = vl_Taxable.ToString("N2")
        DetailC_wholesaleTextBox.Text = vl_WholeSale.ToString("N2")

    End Sub


    ''' <summary>
    ''' Dispatches on the name of the control being left. Leaving the total-price box matches no
    ''' case, so nothing is recalculated.
    ''' </summary>
    Private Sub AnyDollarValueDetail_Leave(sender As Object, e As System.EventArgs) _
                      Handles DetailC_totpriceTextBox.Leave, DetailC_funitpriceTextBox.Leave,
                      DetailC_discTextBox.Leave, DetailC_qtyordTextBox.Leave
        'Calculate Detail Line Item

        If Not vp_InputHasChg2 Then Return
        Dim instance As System.Windows.Forms.TextBox
        Dim lblnameinst As String
        instance = DirectCast(sender, System.Windows.Forms.TextBox)
        lblnameinst = instance.Name
        Select Case True

            Case lblnameinst.StartsWith("DetailC_qtyord")
                'Qty was Changed, recalc line items
                CalExtItemSale("Qty")

            Case lblnameinst.StartsWith("DetailC_discText")
                'Discount was Changed, recalc line items
                CalExtItemSale("Disc")

            ' A disabled fixed-price box is never recalculated from, even if its text changed.
            Case lblnameinst.StartsWith("DetailC_funitprice") And DetailC_funitpriceTextBox.Enabled
                'FUnitPrice was Changed, recalc line items
                CalExtItemSale("fUnitPrice")

        End Select

    End Sub

    Private Sub DetailC_funitpriceTextBox_Enter(sender As Object, e As System.EventArgs) Handles DetailC_funitpriceTextBox.Enter

        ' Captures the price on entry so the fUnitPrice path can tell a real edit from simply
        ' tabbing through.
        Decimal.TryParse(DetailC_funitpriceTextBox.Text, vp_CurrentFunitPrc)
    End Sub


    Private Sub DetailC_salestaxCheckBox_Click(sender As Object, e As System.EventArgs) Handles DetailC_salestaxCheckBox.Click
        If Not vp_InputHasChg2 Then Return
        ' "Nothing" matches no case in CalExtItemSale, so only totals and taxes are redone, using
        ' the current checkbox state.
        CalExtItemSale("Nothing")
    End Sub

    Private Sub DetailC_comt1TextBox_Enter(sender As Object, e As System.EventArgs) Handles DetailC_comt1TextBox.Enter
        If Not vp_InputHasChg2 Then Return
        ' Reaching the first comment enables Apply and the back-to-top link. The surcharge link is
        ' enabled only for Chop and Join sales.
        CmdApply.Enabled = True
        If Trim(DetailC_typesaleComboBox.Text) = "Chop" Or
            Trim(DetailC_typesaleComboBox.Text) = "Join" Then m_SubChargeLink.Enabled = True

        m_BackToTopLink.Enabled = True
    End Sub

    Private Sub DetailC_outsidecutCheckBox_Click(sender As Object, e As System.EventArgs) Handles DetailC_outsidecutCheckBox.Click

        ' Held False from here on, so the recalculating handlers return early until something sets
        ' it again.
        vp_InputHasChg2 = False

        ' The six left and right fields are zeroed both when checking and when unchecking the box.
        DetailC_left1TextBox.Text = "0"
        DetailC_left2TextBox.Text = "0"
        DetailC_left3TextBox.Text = "0"

        DetailC_right1TextBox.Text = "0"
        DetailC_right2TextBox.Text = "0"
        DetailC_right3TextBox.Text = "0"

        If DetailC_outsidecutCheckBox.CheckState = System.Windows.Forms.CheckState.Checked Then
            DetailC_chopsizeTextBox.Text = "** OutSide Cut **"

            ' Pass slots 22, 23 and 26 to 28 carry the inch values, frame type, width and sale
            ' type into the outside-cut dialog.
            p_PassValuesC(22, vp_LastUSuInches)
            p_PassValuesC(23, vp_LastMTuInches)
            p_PassValuesC(26, ItemC_frmtypeTextBox.Text)
            p_PassValuesC(27, ItemC_iwidthTextBox.Text)
            p_PassValuesC(28, DetailC_typesaleComboBox.Text)

            Using frmUpdates As New OrderUpdates
                With frmUpdates
                    .ReceiveVars("OutSideCut", vp_DteAdded, NoAry)
                    .TopLevel = True
                    .ShowDialog()
                End With
            End Using

            ' Return slot 20 becomes the new footage, and slots 22 and 23 go into the "2" inch
            ' fields.
            DetailC_footageTextBox.Text = f_ReturnValuesC(20, 1)
            vp_LastUSuInches2 = f_ReturnValuesC(22, 1)
            vp_LastMTuInches2 = f_ReturnValuesC(23, 1)

            ' The returned run unit price in slot 21 is used only for non-Square sales whose frame
            ' type is not "000".
            If Trim(DetailC_typesaleComboBox.Text) <> "Square" And
                Trim(ItemC_frmtypeTextBox.Text) <> "000" Then
                DetailC_runitpriceTextBox.Text = f_ReturnValuesC(21, 1)
                SetDiscountPrice()
            End If

            ItemInputOnOff(False, False, True, False)


        Else
            ' Unchecking clears the chop size and resets footage to 0.0, so the next Qty
            ' recalculation treats the footage as unset.
            DetailC_chopsizeTextBox.Text = ""
            DetailC_footageTextBox.Text = "0.0"

            ItemInputOnOff(False, True, False, False)
        End If

    End Sub

    Private Sub AnyCommentCmd_Click(sender As Object, e As System.EventArgs) _
        Handles CmdComt1Detail.Click, CmdComt2Detail.Click, CmdComt3Detail.Click

        Dim instance As Button
        Dim lblnameinst As String
        instance = DirectCast(sender, System.Windows.Forms.Button)
        lblnameinst = instance.Name


        ' Pass slot 5 is blanked before the comment lookup opens.
        p_PassValuesC(5, "")
        Using frmComment As New LookUpComment
            With frmComment
                .ReceiveVars("Comment")
                .TopLevel = True
                .ShowDialog()
            End With
        End Using

        ' The result in return slot 5 goes only to the field matching the clicked button.
        If lblnameinst.StartsWith("CmdComt1Detail") Then DetailC_comt1TextBox.Text = f_ReturnValuesC(5, 1)
        If lblnameinst.StartsWith("CmdComt2Detail") Then DetailC_comt2TextBox.Text = f_ReturnValuesC(5, 1)
        If lblnameinst.StartsWith("CmdComt3Detail") Then DetailC_comt3TextBox.Text = f_ReturnValuesC(5, 1)

    End Sub

    Private Sub AnyCmdItemUnit_Click(sender As Object, e As System.EventArgs) _
        Handles CmdItemUnit1.Click, CmdItemUnit2.Click, CmdItemUnit3.Click, CmdItemUnit4.Click, CmdItemUnit5.Click
        Dim instance As CheckBox
        Dim lblnameinst As String
        instance = DirectCast(sender, System.Windows.Forms.CheckBox)
        lblnameinst = instance.Name

        ' All five boxes are cleared first, so at most one unit box is checked when the handler
        ' ends.
        CmdItemUnit1.CheckState = CheckState.Unchecked
        CmdItemUnit2.CheckState = CheckState.Unchecked
        CmdItemUnit3.CheckState = CheckState.Unchecked
        CmdItemUnit4.CheckState = CheckState.Unchecked
        CmdItemUnit5.CheckState = CheckState.Unchecked

        ' Only "Standard Unit" items may choose an alternate unit; any other class always ends on
        ' unit 1.
        If Trim(DetailC_classTextBox.Text) = "Standard Unit" Then

            If lblnameinst.StartsWith("CmdItemUnit1") Then CmdItemUnit1.CheckState = CheckState.Checked
            If lblnameinst.StartsWith("CmdItemUnit2") Then
                CmdItemUnit2.CheckState = CheckState.Checked
                ' Units 2 to 5 depend on alternate prices 1 to 4. If that price is not greater
                ' than zero, the choice falls back to unit 1.
                If Not f_IsGreaterThanZeroDec(ItemC_altprice1TextBox.Text) Then
                    CmdItemUnit2.CheckState = CheckState.Unchecked
                    CmdItemUnit1.CheckState = CheckState.Checked
                End If
            End If
            If lblnameinst.StartsWith("CmdItemUnit3") Then
                CmdItemUnit3.CheckState = CheckState.Checked
                If Not f_IsGreaterThanZeroDec(ItemC_altprice2TextBox.Text) Then
                    CmdItemUnit3.CheckState = CheckState.Unchecked
                    CmdItemUnit1.CheckState = CheckState.Checked
                End If
            End If
            If lblnameinst.StartsWith("CmdItemUnit4") Then
                CmdItemUnit4.CheckState = CheckState.Checked
                If Not f_IsGreaterThanZeroDec(ItemC_altprice3TextBox.Text) Then
                    CmdItemUnit4.CheckState = CheckState.Unchecked
                    CmdItemUnit1.CheckState = CheckState.Checked
                End If
            End If
            If lblnameinst.StartsWith("CmdItemUnit5") Then
                CmdItemUnit5.CheckState = CheckState.Checked
                If Not f_IsGreaterThanZeroDec(ItemC_altprice4TextBox.Text) Then
                    CmdItemUnit5.CheckState = CheckState.Unchecked
                    CmdItemUnit1.CheckState = CheckState.Checked
                End If
            End If
        Else
            CmdItemUnit1.CheckState = CheckState.Checked
        End If

    End Sub

    Private Sub m_SubChargeLink_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles m_SubChargeLink.LinkClicked
        ' Snapshot taken before the dialog so a changed price can be detected afterwards.
        Decimal.TryParse(DetailC_funitpriceTextBox.Text, vp_CurrentFunitPrc)

        Using frmSubCharge As New OrdItemSubCharge
            With frmSubCharge
                ' CDec needs each of these fields to hold a number; an empty or non-numeric field
                ' raises an exception here.
                .ReceiveVars(DetailC_itemnoTextBox.Text, DetailC_descripTextBox.Text,
                    CDec(DetailC_qtyordTextBox.Text), DetailC_uomTextBox.Text,
                    CDec(DetailC_runitpriceTextBox.Text), CDec(DetailC_funitpriceTextBox.Text),
                    CDec(DetailC_footageTextBox.Text), CDec(DetailC_totpriceTextBox.Text))
                .TopLevel = True
                .ShowDialog()
            End With
        End Using


        ' Changes are applied only when return slot 10 is "GOOD".
        If Trim(f_ReturnValuesC(10, 1)) = "GOOD" Then
            vp_InputHasChg2 = False

            Dim TempFunitPrc As Decimal = 0
            Decimal.TryParse(f_ReturnValuesC(11, 1), TempFunitPrc)

            ' Both run and fixed prices take the new value. Because it differs from the snapshot,
            ' the fUnitPrice path records a manual discount. For example, a base of 5.00 and a new
            ' price of 5.75 gives a discount of −0.75.
            If TempFunitPrc <> vp_CurrentFunitPrc Then
                DetailC_funitpriceTextBox.Text = TempFunitPrc.ToString("N2")
                DetailC_runitpriceTextBox.Text = TempFunitPrc.ToString("N2")

                CalExtItemSale("fUnitPrice")
            End If
            ' Set back to True only after the recalculation, so the handlers above stay inactive
            ' while prices are rewritten.
            vp_InputHasChg2 = True
        End If
    End Sub

End Class
