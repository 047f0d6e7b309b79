Partial Public Class OrderEntry3
    Inherits Form


#Region "DetlCSaleSec"

    ''' <summary>
    ''' SetDiscountPrice sets the regular unit price from the item's price fields according to the
    ''' sale type. It resets the five price-break slots and parses them into the shared arrays
    ''' v_OrderPrice and v_OrderQty. For plain Units lines it builds discount breaks, then opens
    ''' OrderUpdates in Discounts mode. CalExtItemSale("Qty") reads these arrays, so this sub has to
    ''' run first, or that calculation uses breaks left over from an earlier line.
    ''' </summary>
    Private Sub SetDiscountPrice()

        ' v_Ok controls the break reset, the discount work and the dialog. It turns False when
        ' discid4 already holds "Y" or when the line is a Misc item whose type does not begin with
        ' "Custom". An unchecked discount box turns it False after the break reset.
        Dim v_Ok As Boolean = True
        ' Stays empty when no sale-type case sets it, for example Square with an alt id other than
        ' 4. Slot 23 then passes an empty type code, unless a Custom Frame or Custom Kit override
        ' replaces it.
        Dim v_TypeCode As String = ""

        ' Only the alternate-unit branches change altqty from 1. CalExtItemSale multiplies footage
        ' by this value, so a value left from another item would scale the usage.
        DetailC_altqtyTextBox.Text = "1"                                        'default to 1 by deafult will query as needed
        DetailC_uomTextBox.Text = ItemC_uomTextBox.Text     'default to item
        '
        Select Case Trim(DetailC_typesaleComboBox.Text)
            ' Chop and Join set a price only when frmtype is "000". For any other frame type,
            ' runitprice keeps whatever text it already held.
            Case "Chop"
                If Trim(ItemC_frmtypeTextBox.Text) = "000" Then DetailC_runitpriceTextBox.Text = ItemC_price1TextBox.Text
                v_TypeCode = "002"
            Case "Length"
                DetailC_runitpriceTextBox.Text = ItemC_price2TextBox.Text
                v_TypeCode = "004"
            Case "Join"
                If Trim(ItemC_frmtypeTextBox.Text) = "000" Then DetailC_runitpriceTextBox.Text = ItemC_price3TextBox.Text
                v_TypeCode = "003"
            ' Box and Units both start from price4. For Units, alt ids 1 to 3 then replace the
            ' price, uom, alt quantity and type code.
            Case "Box"
                DetailC_runitpriceTextBox.Text = ItemC_price4TextBox.Text
                v_TypeCode = "005"
            Case "Units"
                DetailC_runitpriceTextBox.Text = ItemC_price4TextBox.Text
                v_TypeCode = "001"
                ' Alt id "1", "2" or "3" selects that alternate's quantity, unit and price, with
                ' type codes 007, 008 and 009. Any other id keeps code 001 at price4 with altqty
                ' 1.
                If DetailC_altidTextBox.Text = "1" Then
                    v_TypeCode = "007"
                    DetailC_altqtyTextBox.Text = ItemC_altqty1TextBox.Text
                    DetailC_uomTextBox.Text = ItemC_altuom1TextBox.Text
                    DetailC_runitpriceTextBox.Text = ItemC_altprice1TextBox.Text
                    ' A checked alt discount flag forces the line discount box off. An unchecked
                    ' flag leaves the line's box as it was.
                    If ItemC_altdisc1CheckBox.CheckState = CheckState.Checked Then  'alt cannot have discount
                        DetailC_discountonCheckBox.CheckState = CheckState.Unchecked
                    End If
                End If
                If DetailC_altidTextBox.Text = "2" Then
                    v_TypeCode = "008"
                    DetailC_altqtyTextBox.Text = ItemC_altqty2TextBox.Text
                    DetailC_uomTextBox.Text = ItemC_altuom2TextBox.Text
                    DetailC_runitpriceTextBox.Text = ItemC_altprice2TextBox.Text
                    If ItemC_altdisc2CheckBox.CheckState = CheckState.Checked Then  'alt cannot have discount
                        DetailC_discountonCheckBox.CheckState = CheckState.Unchecked
                    End If
                End If
                If DetailC_altidTextBox.Text = "3" Then
                    v_TypeCode = "009"
                    DetailC_altqtyTextBox.Text = ItemC_altqty3TextBox.Text
                    DetailC_uomTextBox.Text = ItemC_altuom3TextBox.Text
                    DetailC_runitpriceTextBox.Text = ItemC_altprice3TextBox.Text
                    If ItemC_altdisc3CheckBox.CheckState = CheckState.Checked Then  'alt cannot have discount
                        DetailC_discountonCheckBox.CheckState = CheckState.Unchecked
                    End If
                End If
            ' Split Box is the only sale type that uses price5.
            Case "Split Box"
                DetailC_runitpriceTextBox.Text = ItemC_price5TextBox.Text
                v_TypeCode = "006"
            ' Square does something only with alt id "4". Any other id leaves the price untouched,
            ' the uom set to the item's, and the type code empty.
            Case "Square"
                If DetailC_altidTextBox.Text = "4" Then
                    v_TypeCode = "010"
                    DetailC_altqtyTextBox.Text = ItemC_altqty4TextBox.Text
                    DetailC_uomTextBox.Text = "Square"
                    DetailC_runitpriceTextBox.Text = ItemC_altprice4TextBox.Text
                    If ItemC_altdisc4CheckBox.CheckState = CheckState.Checked Then  'alt cannot have discount
                        DetailC_discountonCheckBox.CheckState = CheckState.Unchecked
                    End If
                End If
        End Select

        ' Only discid1 to discid3 are reset here. discid4 is set to "Y" by CalExtItemSale's Disc
        ' branch, and while it holds "Y" the break reset, discount breaks and dialog are all
        ' skipped.
        DetailC_discid1TextBox.Text = "N"                   'default to N set to y if discount applied
        DetailC_discid2TextBox.Text = "N"
        DetailC_discid3TextBox.Text = "N"
        If DetailC_discid4TextBox.Text = "Y" Then v_Ok = False
        'no discount for Alt or Misc items

        If v_Ok Then
            ' Break 1 becomes the regular price at quantity 1 and the others are zeroed. Any
            ' quantity of at least 1 then prices at the regular price until a discount replaces
            ' break 1. Breaks with quantity 0 are ignored in CalExtItemSale.
            DetailC_aprice1TextBox.Text = DetailC_runitpriceTextBox.Text        'set all prices to runit 0 at this stage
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
        '
        Decimal.TryParse(DetailC_runitpriceTextBox.Text, v_OrderPrice(0))     'srunit price for item
        ' TryParse leaves 0 when the text is blank or unreadable. When v_Ok is False the break
        ' boxes were not reset, so their existing values are parsed as they stand.
        Decimal.TryParse(DetailC_aprice1TextBox.Text, v_OrderPrice(1))      '1 price break (-qty limit)
        Decimal.TryParse(DetailC_aprice2TextBox.Text, v_OrderPrice(2))      '2 price break (-qty limit)
        Decimal.TryParse(DetailC_aprice3TextBox.Text, v_OrderPrice(3))      '3 price break (-qty limit)
        Decimal.TryParse(DetailC_aprice4TextBox.Text, v_OrderPrice(4))      '4 price break (-qty limit)
        Decimal.TryParse(DetailC_aprice5TextBox.Text, v_OrderPrice(5))      '5 price break (-qty limit)
        Decimal.TryParse(DetailC_costTextBox.Text, v_OrderPrice(6))         'Item Cost price 
        '
        Int16.TryParse(DetailC_aqty1TextBox.Text, v_OrderQty(1))            'Qtylimit (one)
        ' Int16 parsing fails on text with decimals, such as "12.00", or on values above 32767. It
        ' then yields 0, which switches that break off.
        Int16.TryParse(DetailC_aqty2TextBox.Text, v_OrderQty(2))            'Qtylimit (two)
        Int16.TryParse(DetailC_aqty3TextBox.Text, v_OrderQty(3))            'Qtylimit (three)
        Int16.TryParse(DetailC_aqty4TextBox.Text, v_OrderQty(4))            'Qtylimit (four)
        Int16.TryParse(DetailC_aqty5TextBox.Text, v_OrderQty(5))            'Qtylimit (five)
        '
        If Trim(DetailC_classTextBox.Text) = "Misc" And Mid(DetailC_typeTextBox.Text, 1, 6) <> "Custom" Then
            ' A Misc line that is not Custom gets department None and v_Ok False, so it skips both
            ' the discount breaks and the Discounts dialog.
            DetailC_discdepTextBox.Text = "None"
            v_Ok = False
        End If
        '
        If DetailC_discountonCheckBox.CheckState = CheckState.Unchecked Then DetailC_discdepTextBox.Text = "None" : v_Ok = False
        '
        If v_Ok Then
            DetailC_discdepTextBox.Text = "Item"
            ' Only Units lines with alt id exactly "0" build item discount breaks. Other sale
            ' types, or an empty alt id, keep the reset breaks.
            If Trim(DetailC_typesaleComboBox.Text) = "Units" And DetailC_altidTextBox.Text = "0" Then
                ' Each discount is a fraction taken off the regular price. A tier counts only when
                ' both its fraction and its quantity are above 0, and a failed parse gives 0.
                Single.TryParse(ItemC_disc1TextBox.Text, v_OrderDisc(1))        'item discounts
                Single.TryParse(ItemC_disc2TextBox.Text, v_OrderDisc(2))
                Single.TryParse(ItemC_disc3TextBox.Text, v_OrderDisc(3))
                Single.TryParse(ItemC_disc4TextBox.Text, v_OrderDisc(4))
                Single.TryParse(ItemC_disc5TextBox.Text, v_OrderDisc(5))
                Int16.TryParse(ItemC_qty1TextBox.Text, v_OrderQty(6))           'disc quantites
                Int16.TryParse(ItemC_qty2TextBox.Text, v_OrderQty(7))           'DANGER no check for <0 on input values 
                Int16.TryParse(ItemC_qty3TextBox.Text, v_OrderQty(8))
                Int16.TryParse(ItemC_qty4TextBox.Text, v_OrderQty(9))
                Int16.TryParse(ItemC_qty5TextBox.Text, v_OrderQty(10))
                '
                '========Break out Discounts Standard-take the best break========
                '
                Dim v_CalcDec As Decimal = 0
                Dim v_CalcInt As Int16 = 0
                ' Tiers are nested, so tier 2 is tried only when tier 1 has a discount and
                ' quantity. Example: runit 20.00, disc1 0.10, qty1 12 gives 20 - 2 = 18.00.
                ' Because 18.00 is below the reset 20.00, break 1 becomes 18.00 at 12.
                If v_OrderDisc(1) > 0 And v_OrderQty(6) > 0 Then                       'base disc
                    ' The product is computed in Single before it is converted back to Decimal, so
                    ' it carries Single precision.
                    v_CalcDec = CType((Convert.ToSingle(v_OrderPrice(0)) * v_OrderDisc(1)), Decimal)
                    v_CalcDec = v_OrderPrice(0) - v_CalcDec                         'total price
                    v_CalcInt = v_OrderQty(6)
                    ' Slots 2 to 5 were reset to 0, so the "= 0" test lets a tier fill its slot on
                    ' the first pass.
                    If v_CalcDec < v_OrderPrice(1) Or Convert.ToDouble(v_OrderPrice(1)) = 0 Then         'Move price if its not there or better than it
                        ' The price goes out as N2 text and is parsed back, so the array holds the
                        ' same two-decimal value the box shows.
                        DetailC_aprice1TextBox.Text = v_CalcDec.ToString("N2")
                        DetailC_aqty1TextBox.Text = v_CalcInt.ToString("D0")
                        Decimal.TryParse(DetailC_aprice1TextBox.Text, v_OrderPrice(1))
                        Int16.TryParse(DetailC_aqty1TextBox.Text, v_OrderQty(1))
                    End If
                    '
                    If v_OrderDisc(2) > 0 And v_OrderQty(7) > 0 Then
                        ' Example: disc2 0.20 on 20.00 gives 16.00, stored with the quantity from
                        ' ItemC_qty2.
                        v_CalcDec = CType((Convert.ToSingle(v_OrderPrice(0)) * v_OrderDisc(2)), Decimal)
                        v_CalcDec = v_OrderPrice(0) - v_CalcDec                         'total price
                        v_CalcInt = v_OrderQty(7)
                        If v_CalcDec < v_OrderPrice(2) Or Convert.ToDouble(v_OrderPrice(2)) = 0 Then
                            DetailC_aprice2TextBox.Text = v_CalcDec.ToString("N2")
                            DetailC_aqty2TextBox.Text = v_CalcInt.ToString("D0")
                            Decimal.TryParse(DetailC_aprice2TextBox.Text, v_OrderPrice(2))
                            Int16.TryParse(DetailC_aqty2TextBox.Text, v_OrderQty(2))
                        End If
                        '
                        If v_OrderDisc(3) > 0 And v_OrderQty(8) > 0 Then
                            v_CalcDec = CType((Convert.ToSingle(v_OrderPrice(0)) * v_OrderDisc(3)), Decimal)
                            v_CalcDec = v_OrderPrice(0) - v_CalcDec                         'total price
                            v_CalcInt = v_OrderQty(8)
                            If v_CalcDec < v_OrderPrice(3) Or Convert.ToDouble(v_OrderPrice(3)) = 0 Then
                                DetailC_aprice3TextBox.Text = v_CalcDec.ToString("N2")
                                DetailC_aqty3TextBox.Text = v_CalcInt.ToString("D0")
                                Decimal.TryParse(DetailC_aprice3TextBox.Text, v_OrderPrice(3))
                                Int16.TryParse(DetailC_aqty3TextBox.Text, v_OrderQty(3))
                            End If
                            '
                            If v_OrderDisc(4) > 0 And v_OrderQty(9) > 0 Then
                                v_CalcDec = CType((Convert.ToSingle(v_OrderPrice(0)) * v_OrderDisc(4)), Decimal)
                                v_CalcDec = v_OrderPrice(0) - v_CalcDec                         'total price
                                v_CalcInt = v_OrderQty(9)
                                If v_CalcDec < v_OrderPrice(4) Or Convert.ToDouble(v_OrderPrice(4)) = 0 Then
                                    DetailC_aprice4TextBox.Text = v_CalcDec.ToString("N2")
                                    DetailC_aqty4TextBox.Text = v_CalcInt.ToString("D0")
                                    Decimal.TryParse(DetailC_aprice4TextBox.Text, v_OrderPrice(4))
                                    Int16.TryParse(DetailC_aqty4TextBox.Text, v_OrderQty(4))
                                End If
                                '
                                If v_OrderDisc(5) > 0 And v_OrderQty(10) > 0 Then
                                    ' The last tier is reached only when tiers 1 to 4 all had a
                                    ' positive discount and quantity.
                                    v_CalcDec = CType((Convert.ToSingle(v_OrderPrice(0)) * v_OrderDisc(5)), Decimal)
                                    v_CalcDec = v_OrderPrice(0) - v_CalcDec                         'total price
                                    v_CalcInt = v_OrderQty(10)
                                    If v_CalcDec < v_OrderPrice(5) Or Convert.ToDouble(v_OrderPrice(5)) = 0 Then
                                        DetailC_aprice5TextBox.Text = v_CalcDec.ToString("N2")
                                        DetailC_aqty5TextBox.Text = v_CalcInt.ToString("D0")
                                        Decimal.TryParse(DetailC_aprice5TextBox.Text, v_OrderPrice(5))
                                        Int16.TryParse(DetailC_aqty5TextBox.Text, v_OrderQty(5))
                                    End If
                                End If
                            End If
                        End If
                    End If
                End If
            End If
            '====== Discount Chip========
            p_PassValuesC(20, C_custnoTextBox.Text)         'class code
            ' Slots 20 to 30 pass customer, billing discount class, item, type code, class,
            ' vendor, catalog, department and alternate vendors to the dialog opened below.
            p_PassValuesC(21, BillingC_discclassTextBox.Text)  'dept
            p_PassValuesC(22, DetailC_itemnoTextBox.Text)             'itemtoapply
            p_PassValuesC(23, v_TypeCode)
            ' These lines run after slot 23 is written, so a Custom Frame or Custom Kit type
            ' replaces the sale-type code with 011 or 012.
            If Trim(DetailC_typeTextBox.Text) = "Custom Frame" Then p_PassValuesC(23, "011")
            If Trim(DetailC_typeTextBox.Text) = "Custom Kit" Then p_PassValuesC(23, "012")
            p_PassValuesC(24, DetailC_classTextBox.Text)
            p_PassValuesC(25, ItemC_vendnoTextBox.Text)        'vendorno
            p_PassValuesC(26, ItemC_catalogTextBox.Text)       'catalog
            ' The department is "Item" at this point, because v_Ok is True.
            p_PassValuesC(27, DetailC_discdepTextBox.Text)
            p_PassValuesC(28, ItemC_altvnd1TextBox.Text)        'xvend1
            p_PassValuesC(29, ItemC_altvnd2TextBox.Text)        'xvend2
            p_PassValuesC(30, ItemC_altvnd3TextBox.Text)        'xvend3
            '
            DetailC_discid4TextBox.Text = "N"                   'default
            ' ShowDialog is modal, so the results read afterwards through f_ReturnValuesC exist
            ' once the dialog closes. The Using block disposes the form.
            Using Form As New OrderUpdates
                Form.ReceiveVars("Discounts", C_dteaddedTextBox.Text, NoAry)
                Form.TopLevel = True
                Form.ShowDialog()
            End Using
            '
            DetailC_runitpriceTextBox.Text = v_OrderPrice(0).ToString("N2")      'ItemsDiscount chip, update prices to runit 0 at this stage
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
            '
            DetailC_discdepTextBox.Text = f_ReturnValuesC(20, 1)        ' TypeCode 1-8
            DetailC_discid1TextBox.Text = f_ReturnValuesC(21, 1)        ' TypeCode 9-16
            DetailC_discid2TextBox.Text = f_ReturnValuesC(22, 1)        ' 1 Stack code 1-8
            DetailC_discid3TextBox.Text = f_ReturnValuesC(23, 1)        ' 1 Stack Code 9-16
        End If '=====================================================================
    End Sub

    ''' <summary>
    ''' Four boxes share this handler, and it checks only while vp_InputHasChg2 is True. The
    ''' sender's name picks the check, and the total price box has no check of its own. The message
    ''' goes out through v_Msg, v_MsgIcon and p_GetOkOnly, and focus returns to the bad box without
    ''' clearing it.
    ''' </summary>
    Private Sub AnyDollarValueDetail_TextChanged(sender As Object, e As EventArgs) Handles DetailC_qtyordTextBox.TextChanged, DetailC_funitpriceTextBox.TextChanged, DetailC_discTextBox.TextChanged, DetailC_totpriceTextBox.TextChanged
        If vp_InputHasChg2 Then
            Dim v_Name As String = CType(sender, TextBox).Name
            If v_Name.StartsWith("DetailC_qtyord") Then
                ' Here the whole trimmed type must equal "Custom", unlike the six-character prefix
                ' test in SetDiscountPrice. A Misc "Custom Frame" quantity is therefore still
                ' checked for a negative value.
                If Trim(DetailC_classTextBox.Text) = "Misc" And Trim(DetailC_typeTextBox.Text) <> "Custom" Then
                    Exit Sub
                End If
                If ValidationUtilities.f_IsLessThanZeroDec(DetailC_qtyordTextBox.Text) Then
                    v_Msg = "InValid Value - You must enter a positive Value... Use Misc items to reverse amounts!"
                    v_MsgIcon = 3
                    p_GetOkOnly()
                    DetailC_qtyordTextBox.Focus()
                    Exit Sub
                End If
            End If
            ' The full control name is matched, so the discamt box, which also begins with
            ' "DetailC_disc", is not caught here.
            If v_Name.StartsWith("DetailC_discTextBox") AndAlso ValidationUtilities.f_IsLessThanZeroDec(DetailC_discTextBox.Text) Then
                v_Msg = "InValid Value - You must enter a positive Value..."
                v_MsgIcon = 3
                p_GetOkOnly()
                DetailC_discTextBox.Focus()
                Exit Sub
            End If
            ' This is the last check, so no Exit Sub is needed after it.
            If v_Name.StartsWith("DetailC_funitprice") AndAlso ValidationUtilities.f_IsLessThanZeroDec(DetailC_funitpriceTextBox.Text) Then
                v_Msg = "InValid Value - You must enter a positive Value... Use Misc items to reverse amounts!"
                v_MsgIcon = 3
                p_GetOkOnly()
                DetailC_funitpriceTextBox.Focus()
            End If
        End If
    End Sub

    ''' <summary>
    ''' CalExtItemSale recomputes the line from the boxes. "Qty" picks a break price and footage,
    ''' and "Disc" applies the discount rate to the current unit price. Any other value skips both
    ''' branches and only recalculates totals and tax. Every result is written back formatted, and
    ''' the qtyord, disc and funitprice writes raise AnyDollarValueDetail_TextChanged.
    ''' </summary>
    Private Sub CalExtItemSale(ByVal CalWhat As String)
        Dim v_QtyOrd As Decimal = 0
        Dim v_Disc As Decimal = 0
        Dim v_FUnitPrice As Decimal = 0
        Dim v_Aloc As Decimal = 0
        Dim v_Aloc3 As Decimal = 0
        Dim v_Usage As Decimal = 0
        Dim v_DiscAmt As Decimal = 0
        Dim v_DiscCalc As Decimal = 0
        Dim v_Footage As Decimal = 0
        Dim v_Footage2 As Decimal = 0
        Dim v_TotPrice As Decimal = 0
        Dim v_SubTotal As Decimal = 0
        Dim v_SlTax As Decimal = 0
        Dim v_TotSale As Decimal = 0
        Dim v_StTax As Decimal = 0
        Dim v_CtTax As Decimal = 0
        Dim v_CyTax As Decimal = 0
        Dim v_Taxable As Decimal = 0
        Dim v_Wholesale As Decimal = 0
        Dim v_AltQty As Decimal = 0
        Dim v_Waste As Decimal = 0
        '
        Decimal.TryParse(DetailC_qtyordTextBox.Text, v_QtyOrd)
        ' Blank or unreadable boxes parse to 0.
        Decimal.TryParse(DetailC_discTextBox.Text, v_Disc)
        Decimal.TryParse(DetailC_alocTextBox.Text, v_Aloc)
        Decimal.TryParse(DetailC_aloc3TextBox.Text, v_Aloc3)
        Decimal.TryParse(DetailC_usageTextBox.Text, v_Usage)
        Decimal.TryParse(DetailC_discamtTextBox.Text, v_DiscAmt)
        Decimal.TryParse(DetailC_footageTextBox.Text, v_Footage)
        Decimal.TryParse(DetailC_footage2TextBox.Text, v_Footage2)
        Decimal.TryParse(DetailC_funitpriceTextBox.Text, v_FUnitPrice)
        Decimal.TryParse(DetailC_altqtyTextBox.Text, v_AltQty)
        Decimal.TryParse(ItemC_wasteTextBox.Text, v_Waste)
        ' The typed unit price is kept apart because the Qty branch overwrites v_FUnitPrice with a
        ' break price. It is restored when a discount rate is present.
        Dim v_EnteredPrice As Decimal = 0
        Decimal.TryParse(DetailC_funitpriceTextBox.Text, v_EnteredPrice)
        '
        Select Case CalWhat
            Case "Qty"
                ' The line starts at the regular price and moves up the nested breaks while
                ' quantity reaches each non-zero limit. Example: breaks 18.00 at 12 and 16.00 at
                ' 24. A quantity of 30 gives 16.00, a quantity of 10 gives 20.00, and with the box
                ' unchecked the price is always 20.00.
                v_FUnitPrice = v_OrderPrice(0)
                If DetailC_discountonCheckBox.CheckState = CheckState.Checked AndAlso (v_QtyOrd >= v_OrderQty(1) And v_OrderQty(1) > 0) Then
                    v_FUnitPrice = v_OrderPrice(1)
                    If v_QtyOrd >= v_OrderQty(2) And v_OrderQty(2) > 0 Then
                        v_FUnitPrice = v_OrderPrice(2)
                        If v_QtyOrd >= v_OrderQty(3) And v_OrderQty(3) > 0 Then
                            v_FUnitPrice = v_OrderPrice(3)
                            If v_QtyOrd >= v_OrderQty(4) And v_OrderQty(4) > 0 Then
                                v_FUnitPrice = v_OrderPrice(4)
                                If v_QtyOrd >= v_OrderQty(5) And v_OrderQty(5) > 0 Then
                                    v_FUnitPrice = v_OrderPrice(5)
                                End If
                            End If
                        End If
                    End If
                End If
                '
                If Convert.ToDouble(v_Footage) = 0 Then
                    ' Zero footage becomes 1. Only Chop, Join and Square warn about it, and other
                    ' sale types get 1 silently.
                    If Trim(DetailC_typesaleComboBox.Text) = "Chop" Or Trim(DetailC_typesaleComboBox.Text) = "Join" Or Trim(DetailC_typesaleComboBox.Text) = "Square" Then
                        v_Msg = "InValid United Inches Calculation - No Chop Footage Set, it will be set to 1.00"
                        v_MsgIcon = 3
                        p_GetOkOnly()
                    End If
                    v_Footage = 1
                End If
                ' For order type "R" the footage is negated, so usage, the total price and the
                ' subtotal all come out negative.
                If C_typeorderTextBox.Text = "R" And Convert.ToDouble(v_Footage) > 0 Then
                    v_Footage = v_Footage * -1
                End If
                ' Example: quantity 3, altqty 1 and footage 8.5 give 25.5. For Square, footage 10,
                ' altqty 4 and quantity 2 give 10 / 4 * 2 = 5.
                v_Footage2 = v_QtyOrd * v_AltQty * v_Footage
                If Trim(DetailC_typesaleComboBox.Text) = "Square" And Convert.ToDouble(v_AltQty) > 0 Then
                    v_Footage2 = (v_Footage / v_AltQty) * v_QtyOrd
                End If
                ' Allocation and usage both start from footage2. Only usage is increased for waste
                ' below.
                v_Aloc = v_Footage2
                v_Usage = v_Footage2
                ' A non-zero discount rate keeps the typed price instead of the break price.
                If Convert.ToDouble(v_Disc) <> 0 Then
                    v_FUnitPrice = v_EnteredPrice
                Else
                    v_Disc = 0
                End If
                ' This is the per-unit difference from the regular price, for example 20.00 -
                ' 16.00 = 4.00. With a typed price above the regular price it is negative.
                v_DiscAmt = v_OrderPrice(0) - v_FUnitPrice
                ' Waste is added only to Chop and Join on orders other than "R". Example: usage
                ' 25.5 with waste 0.10 becomes 25.5 + 2.55 = 28.05.
                If (Trim(DetailC_typesaleComboBox.Text) = "Chop" Or Trim(DetailC_typesaleComboBox.Text) = "Join") AndAlso (Convert.ToDouble(v_Waste) > 0 And C_typeorderTextBox.Text <> "R") Then
                    Dim v_WasteAmt As Decimal = v_Usage * v_Waste
                    v_Usage = v_Usage + v_WasteAmt
                End If
            ' The rate applies to the unit price currently in the box. Example: rate 0.25 on 20.00
            ' gives a calc of 5.00, a new price of 15.00 and a discount amount of 5.00.
            Case "Disc"
                If Convert.ToDouble(v_Disc) = 0.99 Then
                    v_DiscCalc = v_FUnitPrice
                Else
                    v_DiscCalc = v_Disc * v_FUnitPrice
                End If
                If v_DiscCalc < v_FUnitPrice Then
                    v_FUnitPrice = v_FUnitPrice - v_DiscCalc
                Else
                    v_FUnitPrice = v_DiscCalc
                End If
                ' A non-zero calc sets discid4 to "Y", which makes the next SetDiscountPrice skip
                ' breaks and the Discounts dialog.
                If Convert.ToDouble(v_DiscCalc) <> 0 Then
                    DetailC_discid4TextBox.Text = "Y"
                Else
                    DetailC_discid4TextBox.Text = "N"
                End If
                v_DiscAmt = v_DiscCalc
        End Select
        '
        v_TotPrice = v_Footage * v_FUnitPrice
        ' The total is footage times unit price, rounded through N2 text, and the subtotal uses
        ' the rounded value. Example: 8.5 × 2.00 = 17.00, and at quantity 3 the subtotal is 51.00.
        DetailC_totpriceTextBox.Text = v_TotPrice.ToString("N2")
        Decimal.TryParse(DetailC_totpriceTextBox.Text, v_TotPrice)
        v_SubTotal = v_QtyOrd * v_TotPrice
        ' Tax is computed only when both the customer's and the line's tax boxes are checked. Tax
        ' code and subtotal go in slots 20 and 21, and three amounts come back in slots 20 to 22
        ' and are summed. Otherwise the subtotal counts as wholesale and all tax fields stay 0.
        If C_salestaxCheckBox.CheckState = CheckState.Checked And DetailC_salestaxCheckBox.CheckState = CheckState.Checked Then
            v_Taxable = v_SubTotal
            p_PassValuesC(20, C_taxcodeTextBox.Text)
            p_PassValuesC(21, v_SubTotal.ToString("N2"))
            Using Form As New OrderUpdates
                Form.ReceiveVars("Tax Codes", C_dteaddedTextBox.Text, NoAry)
                Form.TopLevel = True
                Form.ShowDialog()
            End Using
            Decimal.TryParse(f_ReturnValuesC(20, 1), v_StTax)
            Decimal.TryParse(f_ReturnValuesC(21, 1), v_CtTax)
            Decimal.TryParse(f_ReturnValuesC(22, 1), v_CyTax)
            v_SlTax = v_StTax + v_CtTax + v_CyTax
        Else
            v_Wholesale = v_SubTotal
        End If
        ' The sale total is the subtotal plus the tax sum, which is 0 for untaxed lines.
        v_TotSale = v_SubTotal + v_SlTax
        '
        DetailC_qtyordTextBox.Text = v_QtyOrd.ToString("N2")
        DetailC_discTextBox.Text = v_Disc.ToString("N5")
        DetailC_funitpriceTextBox.Text = v_FUnitPrice.ToString("N2")
        DetailC_alocTextBox.Text = v_Aloc.ToString("N2")
        DetailC_usageTextBox.Text = v_Usage.ToString("N2")
        DetailC_discamtTextBox.Text = v_DiscAmt.ToString("N2")
        DetailC_footageTextBox.Text = v_Footage.ToString("N2")
        DetailC_footage2TextBox.Text = v_Footage2.ToString("N2")
        DetailC_totpriceTextBox.Text = v_TotPrice.ToString("N2")
        DetailC_subtotalTextBox.Text = v_SubTotal.ToString("N2")
        DetailC_sltaxTextBox.Text = v_SlTax.ToString("N2")
        DetailC_totsaleTextBox.Text = v_TotSale.ToString("N2")
        DetailC_sttaxTextBox.Text = v_StTax.ToString("N2")
        DetailC_cttaxTextBox.Text = v_CtTax.ToString("N2")
        DetailC_cytaxTextBox.Text = v_CyTax.ToString("N2")
        DetailC_taxableTextBox.Text = v_Taxable.ToString("N2")
        DetailC_wholesaleTextBox.Text = v_Wholesale.ToString("N2")
    End Sub

#End Region

End Class
