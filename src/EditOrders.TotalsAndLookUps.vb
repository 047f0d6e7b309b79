Partial Public Class EditOrders
    Inherits Form

    ''' <summary>
    ''' Rebuilds the order totals from the detail rows of this customer and invoice, skipping rows
    ''' with status "D". Taxable lines can have their taxes recomputed through the Tax Codes dialog.
    ''' Non-taxable lines are cleared of tax and counted as wholesale. The sums, plus the shipping
    ''' amount, are written to the header boxes. ReCalTax True forces the tax dialog for every
    ''' taxable line, not only those with no tax yet.
    ''' </summary>
    Private Sub ReCalTotal(ByVal ReCalTax As Boolean)
        Dim itemsubtotal As Decimal = 0.0
        Dim ordertotal As Decimal = 0.0
        Dim orderslstotal As Decimal = 0.0
        Dim orderstxtotal As Decimal = 0.0
        Dim orderctytotal As Decimal = 0.0
        Dim orderuptotal As Decimal = 0.0
        Dim ordertaxable As Decimal = 0.0
        Dim orderwholesale As Decimal = 0.0
        Dim ordershipamt As Decimal = 0.0
        Dim balancedue As Decimal = 0.0
        Dim ordercosttotal As Decimal = 0.0
        Dim lvd_SubTotal As Decimal = 0.0
        Dim lvd_TotSale As Decimal = 0.0
        Dim lvd_SlTax As Decimal = 0.0
        Dim lvd_CtTax As Decimal = 0.0
        Dim lvd_CyTax As Decimal = 0.0
        Dim lvd_StTax As Decimal = 0.0
        Dim lvd_Taxable As Decimal = 0.0
        Dim lvd_Wholesale As Decimal = 0.0
        Dim lvd_Cost As Decimal = 0.0
        Dim lvd_Usage As Decimal = 0.0
        ' Cleared at the start of every recalculation, before any totals are rebuilt.
        vp_UpdTotals = False
        ' Shipping is read once, before the loop. Decimal.TryParse leaves zero on unparseable
        ' text, and so do the row reads below, so bad or empty fields count as 0.
        Decimal.TryParse(C_shipamtTextBox.Text, ordershipamt)
        Dim detailtable As DataTable = OrdersDataSet.Details
        For Each row In detailtable.Rows
            ' Only live lines of the invoice on screen take part. Rows marked "D" are left out of
            ' every sum and are not rewritten.
            If row.c_custno = C_custnoTextBox.Text And row.c_invno = C_invnoTextBox.Text AndAlso row.c_statcode <> "D" Then
                Decimal.TryParse(row.c_subtotal, lvd_SubTotal)
                Decimal.TryParse(row.c_totsale, lvd_TotSale)
                Decimal.TryParse(row.c_sltax, lvd_SlTax)
                Decimal.TryParse(row.c_sttax, lvd_StTax)
                Decimal.TryParse(row.c_cttax, lvd_CtTax)
                Decimal.TryParse(row.c_cytax, lvd_CyTax)
                Decimal.TryParse(row.c_taxable, lvd_Taxable)
                Decimal.TryParse(row.c_wholesale, lvd_Wholesale)
                Decimal.TryParse(row.c_cost, lvd_Cost)
                Decimal.TryParse(row.c_usage, lvd_Usage)
                ' Cost becomes the extended cost, e.g. usage 24.00 × unit cost 1.50 = 36.00. This
                ' product, not the unit cost, is what ordercosttotal sums.
                lvd_Cost = (lvd_Usage * lvd_Cost)
                ' A line is taxed only when both the order-level checkbox and the row's own
                ' c_salestax flag are set. Otherwise the Else branch zeroes its tax.
                If C_salestaxCheckBox.CheckState = CheckState.Checked And row.c_salestax Then
                    ' Stored taxes are reused unless the line has none yet or the caller forces
                    ' recalculation. Reused values are simply summed below.
                    If lvd_SlTax = 0 Or ReCalTax = True Then
                        ' On a taxable line the whole subtotal is taxable and none of it is
                        ' wholesale.
                        lvd_Wholesale = 0.0
                        lvd_Taxable = lvd_SubTotal
                        ' Slots 20 and 21 carry the tax code and the formatted subtotal into the
                        ' dialog. After it closes, slots 20, 21 and 22 are read back as the three
                        ' tax parts.
                        Call p_PassValuesC(20, C_taxcodeTextBox.Text)
                        Call p_PassValuesC(21, lvd_SubTotal.ToString("N2"))
                        Using myForm As New OrderUpdates
                            myForm.ReceiveVars("Tax Codes", C_dteaddedTextBox.Text, NoAry)
                            myForm.TopLevel = True
                            ' ShowDialog is modal, so the return slots are read only after the Tax
                            ' Codes dialog has finished.
                            myForm.ShowDialog()
                        End Using
                        Decimal.TryParse(f_ReturnValuesC(20, 1), lvd_StTax)
                        Decimal.TryParse(f_ReturnValuesC(21, 1), lvd_CtTax)
                        Decimal.TryParse(f_ReturnValuesC(22, 1), lvd_CyTax)
                        ' The sales tax is the sum of the three parts, e.g. 5.00 + 1.25 + 0.75 =
                        ' 7.00. On a 100.00 subtotal that gives a line total of 107.00.
                        lvd_SlTax = lvd_StTax + lvd_CtTax + lvd_CyTax
                        lvd_TotSale = lvd_SubTotal + lvd_SlTax
                        ' Results go back into the row as N2 strings. Later passes parse them
                        ' again, so a line with nonzero c_sltax keeps this tax until ReCalTax is
                        ' True.
                        row.c_sltax = lvd_SlTax.ToString("N2")
                        row.c_sttax = lvd_StTax.ToString("N2")
                        row.c_cttax = lvd_CtTax.ToString("N2")
                        row.c_cytax = lvd_CyTax.ToString("N2")
                        row.c_totsale = lvd_TotSale.ToString("N2")
                        row.c_taxable = lvd_Taxable.ToString("N2")
                        row.c_wholesale = lvd_Wholesale.ToString("N2")
                    End If
                Else ', for this order (isn't taxable, no sales tax)
                    ' A non-taxable line overwrites any tax stored earlier: all tax parts become
                    ' zero and the full subtotal counts as both wholesale and total sale.
                    lvd_SlTax = 0.0
                    lvd_StTax = 0.0
                    lvd_CtTax = 0.0
                    lvd_CyTax = 0.0
                    lvd_Taxable = 0.0
                    lvd_Wholesale = lvd_SubTotal
                    lvd_TotSale = lvd_SubTotal
                    row.c_sltax = lvd_SlTax.ToString("N2")
                    row.c_sttax = lvd_StTax.ToString("N2")
                    row.c_cttax = lvd_CtTax.ToString("N2")
                    row.c_cytax = lvd_CyTax.ToString("N2")
                    row.c_totsale = lvd_TotSale.ToString("N2")
                    row.c_taxable = lvd_Taxable.ToString("N2")
                    row.c_wholesale = lvd_Wholesale.ToString("N2")
                End If
                ' The running sums are fed from whichever branch ran. Note that orderslstotal
                ' collects lvd_CyTax and is later shown in C_cytaxTextBox.
                orderstxtotal = orderstxtotal + lvd_SlTax
                orderuptotal = orderuptotal + lvd_StTax
                orderctytotal = orderctytotal + lvd_CtTax
                orderslstotal = orderslstotal + lvd_CyTax
                itemsubtotal = itemsubtotal + lvd_SubTotal
                ordertotal = ordertotal + lvd_TotSale
                ordertaxable = ordertaxable + lvd_Taxable
                orderwholesale = orderwholesale + lvd_Wholesale
                ordercosttotal = ordercosttotal + lvd_Cost
            End If
        Next
        ' Shipping is added once at order level, not per line, and the balance due starts equal to
        ' the total. For example, 107.00 + 10.00 shipping gives 117.00.
        ordertotal = ordertotal + ordershipamt
        balancedue = ordertotal
        C_subtotalTextBox.Text = itemsubtotal.ToString("N2")
        C_totsaleTextBox.Text = ordertotal.ToString("N2")
        C_shipamtTextBox.Text = ordershipamt.ToString("N2")
        C_sltaxTextBox.Text = orderstxtotal.ToString("N2")
        C_sttaxTextBox.Text = orderuptotal.ToString("N2")
        C_cttaxTextBox.Text = orderctytotal.ToString("N2")
        C_cytaxTextBox.Text = orderslstotal.ToString("N2")
        C_taxableTextBox.Text = ordertaxable.ToString("N2")
        C_wholesaleTextBox.Text = orderwholesale.ToString("N2")
        C_ibalTextBox.Text = balancedue.ToString("N2")
        C_costTextBox.Text = ordercosttotal.ToString("N2")
        ' These calls must come after the boxes are filled. CalCollectionAmt reads
        ' C_totsaleTextBox, and CalCashDiscount reads C_subtotalTextBox and C_ibalTextBox.
        Call CalCollectionAmt()
        Call CalCashDiscount()
    End Sub

    ''' <summary>
    ''' Recomputes footage, allocation, usage (with waste) and subtotal for each live line of the
    ''' invoice. Rows are matched on the trimmed invoice number only. ReCalTotal later reads the
    ''' c_subtotal and c_usage written here, so totals reflect them only when it runs afterwards.
    ''' </summary>
    Private Sub ReCalItemQtys()
        Dim lvd_QtyOrd As Decimal = 0.0
        Dim lvd_Usage As Decimal = 0.0
        Dim lvd_AltQty As Decimal = 0.0
        Dim lvd_Footage As Decimal = 0.0
        Dim lvd_TotPrice As Decimal = 0.0
        Dim lvd_Aloc As Decimal = 0.0
        Dim lvd_Footage2 As Decimal = 0.0
        Dim lvd_SubTotal As Decimal = 0.0
        Dim lvd_Waste As Decimal = 0.0
        Dim lvd_SaveUsage As String = ""
        Dim lvd_KeyID As String = ""
        Dim lvd_WasteUsage As Decimal = 0.0
        Dim detailtable As DataTable = OrdersDataSet.Details
        Dim lvd_Invno As String = ""
        lvd_Invno = Trim(C_invnoTextBox.Text)
        For Each row In detailtable.Rows
            If row.c_invno = lvd_Invno And row.c_statcode <> "D" Then
                Decimal.TryParse(row.c_qtyord, lvd_QtyOrd)
                Decimal.TryParse(row.c_usage, lvd_Usage)
                Decimal.TryParse(row.c_altqty, lvd_AltQty)
                Decimal.TryParse(row.c_footage, lvd_Footage)
                Decimal.TryParse(row.c_totprice, lvd_TotPrice)
                lvd_SaveUsage = Trim(row.c_typesale)
                lvd_KeyID = Trim(row.c_invtkeyid)
                ' Footage is quantity × alternate quantity × footage per piece, e.g. 2 × 3 × 4.00
                ' = 24.00.
                lvd_Footage2 = ((lvd_QtyOrd * lvd_AltQty) * lvd_Footage)
                ' Square lines spread the footage over the alternate quantity instead, e.g. 12.00
                ' / 3 × 2 = 8.00. The AltQty > 0 test keeps this away from a division by zero; at
                ' zero the product above stands.
                If lvd_SaveUsage = "Square" And lvd_AltQty > 0 Then
                    lvd_Footage2 = ((lvd_Footage / lvd_AltQty) * lvd_QtyOrd)
                End If
                ' Allocation keeps the footage before waste; only usage grows by the waste factor.
                lvd_Aloc = lvd_Footage2
                lvd_Usage = lvd_Footage2
                ' Waste is added only for Chop or Join lines, and never on orders of type "R".
                If (lvd_SaveUsage = "Chop" Or lvd_SaveUsage = "Join") And C_typeorderTextBox.Text <> "R" Then
                    ' The inventory item is loaded by key and the binding source is moved to it.
                    ' The bound key box is then compared, so an item that is not found adds no
                    ' waste.
                    Call InventoryTableAdapter.FillByKeyID(InventoryDataSet.Inventory, lvd_KeyID)
                    InventoryBindingSource.Position = InventoryBindingSource.Find("c_keyid", lvd_KeyID)
                    If ItemC_keyidTextBox.Text = lvd_KeyID Then
                        Decimal.TryParse(ItemC_wasteTextBox.Text, lvd_Waste)
                        If lvd_Waste > 0 Then
                            ' The waste is a fraction of usage, e.g. 24.00 × 0.10 = 2.40, giving a
                            ' usage of 26.40.
                            lvd_WasteUsage = lvd_Usage * lvd_Waste
                            lvd_Usage = lvd_Usage + lvd_WasteUsage
                        End If
                    End If
                End If
                ' The subtotal depends only on quantity and unit price, e.g. 2 × 45.00 = 90.00,
                ' not on footage or waste.
                lvd_SubTotal = (lvd_QtyOrd * lvd_TotPrice)
                row.c_subtotal = lvd_SubTotal.ToString("N2")
                row.c_usage = lvd_Usage.ToString("N2")
                row.c_aloc = lvd_Aloc.ToString("N2")
                row.c_footage2 = lvd_Footage2.ToString("N2")
            End If
        Next
    End Sub

    ''' <summary>
    ''' Asks the Terms dialog for the discount amount, discounted total and discount days for the
    ''' chosen terms and the order subtotal. It then shows them, or zeros when no cash discount
    ''' applies.
    ''' </summary>
    Private Sub CalCashDiscount()
        Dim lvd_DiscAmt As Decimal = 0.0
        Dim lvd_TotalDue As Decimal = 0.0
        Dim lvd_Balance As Decimal = 0.0
        Dim lvd_PayDays As Short = 0
        Dim lvd_PayDaysEntry As String = ""

        'Get Disc Days for this Terms Code.
        Call p_PassValuesC(20, C_termsComboBox.Text)
        ' Slot 20 carries the terms code and slot 21 the subtotal. Slots 20, 21 and 22 come back
        ' as discount amount, total due and days.
        Call p_PassValuesC(21, C_subtotalTextBox.Text)
        Using myForm As New OrderUpdates
            myForm.ReceiveVars("Terms", C_dteaddedTextBox.Text, NoAry)
            myForm.TopLevel = True
            myForm.ShowDialog()
        End Using
        Decimal.TryParse(f_ReturnValuesC(20, 1), lvd_DiscAmt)
        Decimal.TryParse(f_ReturnValuesC(21, 1), lvd_TotalDue)
        lvd_PayDaysEntry = f_ReturnValuesC(22, 1)
        Decimal.TryParse(lvd_PayDaysEntry, lvd_PayDays)
        ' With a nonzero discount, the discounted total is taken from the current balance, e.g.
        ' 117.00 − 2.34 = 114.66. With zero discount, the dialog's own total due is kept.
        If lvd_DiscAmt <> 0 Then
            Decimal.TryParse(C_ibalTextBox.Text, lvd_Balance)
            lvd_TotalDue = lvd_Balance - lvd_DiscAmt
        End If
        ' Orders of type "R" never keep a cash discount, so the checkbox is cleared before the
        ' test below.
        If C_cashdiscCheckBox.CheckState = CheckState.Checked And C_typeorderTextBox.Text = "R" Then
            Me.C_cashdiscCheckBox.CheckState = CheckState.Unchecked
        End If
        ' Without a cash discount, all three outputs are shown as zero, whatever the dialog
        ' returned.
        If C_cashdiscCheckBox.CheckState = CheckState.Unchecked Then
            lvd_DiscAmt = 0.0
            lvd_TotalDue = 0.0
            lvd_PayDays = 0
        End If
        C_discamtTextBox.Text = lvd_DiscAmt.ToString("N2")
        C_discbalTextBox.Text = lvd_TotalDue.ToString("N2")
        C_discdaysTextBox.Text = lvd_PayDays.ToString("N0")
    End Sub

    ''' <summary>
    ''' Runs only after user input. It sums the five shipping charge boxes when shipping is checked,
    ''' and otherwise uses zero for each. It then rebuilds the total sale and balance from the
    ''' displayed subtotal and tax, and refreshes the collection and cash discount figures.
    ''' </summary>
    Private Sub CalShippingAmt()
        If vp_InputHasChg = False Then
            Exit Sub
        End If
        Dim lvd_SubTotal As Decimal = 0.0
        Dim lvd_TotSale As Decimal = 0.0
        Dim lvd_ShipAmt As Decimal = 0.0
        Dim lvd_SlTax As Decimal = 0.0
        Dim lvd_Ups1 As Decimal = 0.0
        Dim lvd_Ups2 As Decimal = 0.0
        Dim lvd_Ups3 As Decimal = 0.0
        Dim lvd_Ups4 As Decimal = 0.0
        Dim lvd_Ups5 As Decimal = 0.0
        Dim lvd_TotalDue As Decimal = 0.0
        If C_shippingCheckBox.CheckState = CheckState.Checked Then
            Decimal.TryParse(C_ups1TextBox.Text, lvd_Ups1)
            Decimal.TryParse(C_ups2TextBox.Text, lvd_Ups2)
            Decimal.TryParse(C_ups3TextBox.Text, lvd_Ups3)
            Decimal.TryParse(C_ups4TextBox.Text, lvd_Ups4)
            Decimal.TryParse(C_ups5TextBox.Text, lvd_Ups5)
            ' On "R" orders every positive charge is made negative, e.g. 5.00 and 3.00 become
            ' −5.00 and −3.00, giving shipping of −8.00.
            If C_typeorderTextBox.Text = "R" Then
                If lvd_Ups1 > 0 Then
                    lvd_Ups1 = -lvd_Ups1
                End If
                If lvd_Ups2 > 0 Then
                    lvd_Ups2 = -lvd_Ups2
                End If
                If lvd_Ups3 > 0 Then
                    lvd_Ups3 = -lvd_Ups3
                End If
                If lvd_Ups4 > 0 Then
                    lvd_Ups4 = -lvd_Ups4
                End If
                If lvd_Ups5 > 0 Then
                    lvd_Ups5 = -lvd_Ups5
                End If
            End If
        End If
        ' The total comes from the header boxes, not the detail rows, e.g. 100.00 + 7.00 + (−8.00)
        ' = 99.00. That total replaces the balance due outright.
        Decimal.TryParse(C_subtotalTextBox.Text, lvd_SubTotal)
        Decimal.TryParse(C_sltaxTextBox.Text, lvd_SlTax)
        lvd_ShipAmt = lvd_Ups1 + lvd_Ups2 + lvd_Ups3 + lvd_Ups4 + lvd_Ups5
        lvd_TotSale = lvd_SubTotal + lvd_SlTax + lvd_ShipAmt
        lvd_TotalDue = lvd_TotSale
        C_totsaleTextBox.Text = lvd_TotSale.ToString("N2")
        C_shipamtTextBox.Text = lvd_ShipAmt.ToString("N2")
        ' The charge boxes are rewritten in N2 form. With shipping unchecked this shows all five
        ' as 0.00.
        C_ups1TextBox.Text = lvd_Ups1.ToString("N2")
        C_ups2TextBox.Text = lvd_Ups2.ToString("N2")
        C_ups3TextBox.Text = lvd_Ups3.ToString("N2")
        C_ups4TextBox.Text = lvd_Ups4.ToString("N2")
        C_ups5TextBox.Text = lvd_Ups5.ToString("N2")
        C_ibalTextBox.Text = lvd_TotalDue.ToString("N2")
        ' Same order as in ReCalTotal: collection first, then cash discount, both reading the
        ' boxes set just above.
        Call CalCollectionAmt()
        Call CalCashDiscount()
    End Sub

    ''' <summary>
    ''' Shows the total sale plus the collection amount, e.g. 117.00 + 15.00 = 132.00. On "R" orders
    ''' the collection amount is forced to 0.00 first.
    ''' </summary>
    Private Sub CalCollectionAmt()
        Dim lvd_HasInputChg As Boolean = vp_InputHasChg
        If (C_typeorderTextBox.Text = "R") Then
            C_colamtTextBox.Text = "0.00"
        End If
        Dim lvd_ColAmt As Decimal = 0.0
        Dim lvd_TotSale As Decimal = 0.0
        Dim lvd_TotBal As Decimal = 0.0
        Decimal.TryParse(C_totsaleTextBox.Text, lvd_TotSale)
        Decimal.TryParse(C_colamtTextBox.Text, lvd_ColAmt)
        lvd_TotBal = lvd_TotSale + lvd_ColAmt
        C_totbalpluscolTextBox.Text = lvd_TotBal.ToString("N2")
    End Sub

    ''' <summary>
    ''' Arms vp_ValidateEntry when one of the four lookup boxes changes during user input. Each
    ''' box's Validated handler runs its lookup only while the flag is set, then clears it. Text set
    ''' while vp_InputHasChg is False does not arm the flag.
    ''' </summary>
    Private Sub AnyLookUpChange(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C_terrcodeTextBox.TextChanged, C_deptcodeTextBox.TextChanged, C_taxcodeTextBox.TextChanged, C_routeTextBox.TextChanged
        If vp_InputHasChg = False Then
            Exit Sub
        End If
        Dim x As String = CType(sender, TextBox).Name
        If x.StartsWith("C_terrcodeTextBox") = True Then
            vp_ValidateEntry = True
        End If
        If x.StartsWith("C_taxcodeTextBox") = True Then
            vp_ValidateEntry = True
        End If
        If x.StartsWith("C_routeTextBox") = True Then
            vp_ValidateEntry = True
        End If
        If x.StartsWith("C_deptcodeTextBox") = True Then
            vp_ValidateEntry = True
        End If
    End Sub

    ''' <summary>
    ''' Non-empty text goes to the Territory list in slot 5, and slot 5's return value replaces the
    ''' box text. Empty text skips the dialog, but the flag is still cleared and p_SetApplyMast
    ''' still runs.
    ''' </summary>
    Private Sub C_terrcodeTextBox_Validated(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C_terrcodeTextBox.Validated
        If vp_ValidateEntry = False Then
            Exit Sub
        End If
        Dim lvd_VarName As String = ""
        If ValidationUtilities.f_IsStringEmpty(C_terrcodeTextBox.Text) = False Then
            lvd_VarName = C_terrcodeTextBox.Text
            p_PassValuesC(5, lvd_VarName)
            Using myForm As New LookUp2Sel
                myForm.ReceiveVars("Territory")
                myForm.TopLevel = True
                myForm.ShowDialog()
            End Using
            ' Setting the text raises TextChanged, which arms vp_ValidateEntry again. Clearing the
            ' flag after this assignment stops the lookup from repeating.
            C_terrcodeTextBox.Text = f_ReturnValuesC(5, 1)
        End If
        vp_ValidateEntry = False
        Call p_SetApplyMast()
    End Sub

    ''' <summary>
    ''' Same sequence as the territory lookup, but against the Salesman list for the department code
    ''' box.
    ''' </summary>
    Private Sub C_deptcodeTextBox_Validated(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C_deptcodeTextBox.Validated
        If vp_ValidateEntry = False Then
            Exit Sub
        End If
        Dim lvd_VarName As String = ""
        If ValidationUtilities.f_IsStringEmpty(C_deptcodeTextBox.Text) = False Then
            lvd_VarName = C_deptcodeTextBox.Text
            p_PassValuesC(5, lvd_VarName)
            Using myForm As New LookUp2Sel
                myForm.ReceiveVars("Salesman")
                myForm.TopLevel = True
                myForm.ShowDialog()
            End Using
            C_deptcodeTextBox.Text = f_ReturnValuesC(5, 1)
        End If
        vp_ValidateEntry = False
        Call p_SetApplyMast()
    End Sub

    ''' <summary>
    ''' Same lookup pattern with LookUpTaxCode. Afterwards ReCalTotal(True) re-taxes every taxable
    ''' line under the new code, opening the Tax Codes dialog once per such line.
    ''' </summary>
    Private Sub C_taxcodeTextBox_Validated(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C_taxcodeTextBox.Validated
        If vp_ValidateEntry = False Then
            Exit Sub
        End If
        Dim lvd_VarName As String = ""
        If ValidationUtilities.f_IsStringEmpty(C_taxcodeTextBox.Text) = False Then
            lvd_VarName = C_taxcodeTextBox.Text
            p_PassValuesC(5, lvd_VarName)
            Using myForm As New LookUpTaxCode
                myForm.ReceiveVars("Tax Code")
                myForm.TopLevel = True
                myForm.ShowDialog()
            End Using
            C_taxcodeTextBox.Text = f_ReturnValuesC(5, 1)
        End If
        vp_ValidateEntry = False
        Call ReCalTotal(True)
        Call p_SetApplyMast()
    End Sub

    Private Sub m_PrtCopies_Validated(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles m_PrtCopies.Validated
        If vp_InputHasChg = False Then
            Exit Sub
        End If

        ' A count that fails either check is rejected. The user is warned, the box is reset to the
        ' work-order default vp_DefCopiesWO and focus goes back to it. p_SetApplyMast runs in
        ' either case.
        If f_IsThisCharPresent("123456789", m_PrtCopies.Text) = False Or ValidationUtilities.f_IsLessThanOneInt(m_PrtCopies.Text) = True Then
            v_Msg = "The Number of Copies is invalid... Try again..."
            v_MsgIcon = 3
            Call p_GetOkOnly()
            m_PrtCopies.Text = vp_DefCopiesWO.ToString("N0")
            m_PrtCopies.Focus()
        End If

        Call p_SetApplyMast()

    End Sub

    ''' <summary>
    ''' Route lookup with the same flag handling as the other lookups, using the Route list.
    ''' </summary>
    Private Sub AnyRouteLookUp(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C_routeTextBox.Validated
        If vp_ValidateEntry = False Then
            Exit Sub
        End If
        Dim lvd_VarName As String = C_routeTextBox.Text
        If ValidationUtilities.f_IsStringEmpty(lvd_VarName) = False Then
            p_PassValuesC(5, lvd_VarName)
            Using myForm As New LookUp2Sel
                myForm.ReceiveVars("Route")
                myForm.TopLevel = True
                myForm.ShowDialog()
            End Using
            C_routeTextBox.Text = f_ReturnValuesC(5, 1)
        End If
        vp_ValidateEntry = False
        Call p_SetApplyMast()
    End Sub

    ''' <summary>
    ''' Slot 5 is emptied before the Comment dialog opens. The button's name prefix decides which of
    ''' the three comment boxes receives whatever slot 5 holds afterwards.
    ''' </summary>
    Private Sub AnyCommentCmd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Comt1ShipToCmd.Click, Comt2ShipToCmd.Click, Comt3ShipToCmd.Click
        Dim x As String = CType(sender, Button).Name
        Dim lvd_VarName As String = ""
        p_PassValuesC(5, lvd_VarName)
        Using myForm As New LookUpComment
            myForm.ReceiveVars("Comment")
            myForm.TopLevel = True
            myForm.ShowDialog()
        End Using
        If x.StartsWith("Comt1ShipTo") = True Then
            C_comt1TextBox.Text = f_ReturnValuesC(5, 1)
        End If
        If x.StartsWith("Comt2ShipTo") = True Then
            C_comt2TextBox.Text = f_ReturnValuesC(5, 1)
        End If
        If x.StartsWith("Comt3ShipTo") = True Then
            C_comt3TextBox.Text = f_ReturnValuesC(5, 1)
        End If
    End Sub

    Private Sub m_DefaultRoutesCmd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles m_DefaultRoutesCmd.Click
        ' "NoGood" is seeded in slot 5, so the route box changes only if the dialog writes
        ' something else back.
        Call p_PassValuesC(5, "NoGood")
        Using myForm As New RouteMenuBar
            myForm.ReceiveVars(m_DefaultRoutes.Text)
            myForm.TopLevel = True
            myForm.ShowDialog()
        End Using
        If Trim(f_ReturnValuesC(5, 1)) <> "NoGood" Then
            ' Setting the route text raises TextChanged. While vp_InputHasChg is True, the route
            ' lookup therefore runs again when the focused box is validated.
            C_routeTextBox.Text = f_ReturnValuesC(5, 1)
        End If
        C_routeTextBox.Focus()
    End Sub

    ''' <summary>
    ''' Leaving the collection box refreshes the total-plus-collection figure, but only during user
    ''' input.
    ''' </summary>
    Private Sub C_colamtTextBox_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles C_colamtTextBox.Leave
        If vp_InputHasChg = True Then
            Call CalCollectionAmt()
        End If
    End Sub

End Class
