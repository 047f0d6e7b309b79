Partial Public Class OrderEntry
    Inherits System.Windows.Forms.Form

#Region "TabStop Routine"
    ''' <summary>
    ''' Keeps the user on permitted tabs using the vp_TabsOnOff table: row 1, column i allows tab i
    ''' to be entered, and row 2, column i marks the tab that is currently active. Entering an
    ''' allowed tab clears every active mark and sets its own. Entering a barred tab sends the
    ''' selection back to the first tab, in the order Header, Details, Payment, ShipTo, Shipment,
    ''' Items, Shipping, that is both allowed and active. For example, with Details active and
    ''' column 6 of row 1 false, clicking Shipping returns to Details.
    ''' </summary>
    Private Sub TabChanged(sender As Object, e As EventArgs) Handles TabControl1.SelectedIndexChanged
        '***Tabs not valid always when user first comes to the tab.***
        If Not vp_IsTabLoading Then
            If vp_IsTabActive Then
                Select Case TabControl1.SelectedIndex
                    Case 0
                        ' Header is the only tab that refreshes totals and re-enables the edit
                        ' buttons on entry, because p_SetApplyMast only ever enables CmdApply
                        ' while index 0 is selected.
                        If vp_TabsOnOff(1, 0) Then
                            SetActiveTabsOff()
                            vp_TabsOnOff(2, 0) = True
                            ' vp_UpdTotals is a pending-recalculation flag; ReCalTotal clears it,
                            ' so the work below runs once per change rather than on every return
                            ' to Header.
                            If vp_UpdTotals Then
                                ' The three SetDiscountQtys passes run in a fixed order: "Empty",
                                ' then "ShipMent" only when vp_PostShipment2 is set, then "Total".
                                ' The totals are recalculated only after all three.
                                SetDiscountQtys("Empty")
                                If vp_PostShipment2 Then SetDiscountQtys("ShipMent")
                                SetDiscountQtys("Total")
                                ' A discount price change forces ReCalTotal to look up the sales
                                ' tax again for every taxable line. Otherwise, lines that already
                                ' carry tax keep their stored amounts.
                                If vp_DiscPriceChg Then
                                    Call ReCalTotal(True)
                                Else
                                    Call ReCalTotal(False)
                                End If
                            End If
                            CmdCancelEdit.Enabled = True
                            ' Apply reflects the last result of p_SetApplyMast, which may have
                            ' been computed while another tab was showing and the button was held
                            ' off.
                            CmdApply.Enabled = vp_IsApplyOn
                        Else
                            ' Assigning SelectedTab raises SelectedIndexChanged again. That nested
                            ' call finds the target tab allowed and re-marks it active. If no tab
                            ' is both allowed and active, the selection stays where the user put
                            ' it.
                            If vp_TabsOnOff(1, 1) And vp_TabsOnOff(2, 1) Then
                                TabControl1.SelectedTab = Details
                            ElseIf vp_TabsOnOff(1, 2) And vp_TabsOnOff(2, 2) Then
                                TabControl1.SelectedTab = Payment
                            ElseIf vp_TabsOnOff(1, 3) And vp_TabsOnOff(2, 3) Then
                                TabControl1.SelectedTab = ShipTo
                            ElseIf vp_TabsOnOff(1, 4) And vp_TabsOnOff(2, 4) Then
                                TabControl1.SelectedTab = Shipment
                            ElseIf vp_TabsOnOff(1, 5) And vp_TabsOnOff(2, 5) Then
                                TabControl1.SelectedTab = Items
                            ElseIf vp_TabsOnOff(1, 6) And vp_TabsOnOff(2, 6) Then
                                TabControl1.SelectedTab = Shipping
                            End If
                        End If
                    ' The remaining cases mirror the Header case for their own index, minus the
                    ' totals refresh. Each one searches the other six tabs in the same fixed
                    ' order.
                    Case 1
                        If vp_TabsOnOff(1, 1) Then
                            SetActiveTabsOff()
                            vp_TabsOnOff(2, 1) = True
                        Else
                            If vp_TabsOnOff(1, 0) And vp_TabsOnOff(2, 0) Then
                                TabControl1.SelectedTab = Header
                            ElseIf vp_TabsOnOff(1, 2) And vp_TabsOnOff(2, 2) Then
                                TabControl1.SelectedTab = Payment
                            ElseIf vp_TabsOnOff(1, 3) And vp_TabsOnOff(2, 3) Then
                                TabControl1.SelectedTab = ShipTo
                            ElseIf vp_TabsOnOff(1, 4) And vp_TabsOnOff(2, 4) Then
                                TabControl1.SelectedTab = Shipment
                            ElseIf vp_TabsOnOff(1, 5) And vp_TabsOnOff(2, 5) Then
                                TabControl1.SelectedTab = Items
                            ElseIf vp_TabsOnOff(1, 6) And vp_TabsOnOff(2, 6) Then
                                TabControl1.SelectedTab = Shipping
                            End If
                        End If
                    Case 2
                        If vp_TabsOnOff(1, 2) Then
                            SetActiveTabsOff()
                            vp_TabsOnOff(2, 2) = True
                        Else
                            If vp_TabsOnOff(1, 0) And vp_TabsOnOff(2, 0) Then
                                TabControl1.SelectedTab = Header
                            ElseIf vp_TabsOnOff(1, 1) And vp_TabsOnOff(2, 1) Then
                                TabControl1.SelectedTab = Details
                            ElseIf vp_TabsOnOff(1, 3) And vp_TabsOnOff(2, 3) Then
                                TabControl1.SelectedTab = ShipTo
                            ElseIf vp_TabsOnOff(1, 4) And vp_TabsOnOff(2, 4) Then
                                TabControl1.SelectedTab = Shipment
                            ElseIf vp_TabsOnOff(1, 5) And vp_TabsOnOff(2, 5) Then
                                TabControl1.SelectedTab = Items
                            ElseIf vp_TabsOnOff(1, 6) And vp_TabsOnOff(2, 6) Then
                                TabControl1.SelectedTab = Shipping
                            End If
                        End If
                    Case 3
                        If vp_TabsOnOff(1, 3) Then
                            SetActiveTabsOff()
                            vp_TabsOnOff(2, 3) = True
                        Else
                            If vp_TabsOnOff(1, 0) And vp_TabsOnOff(2, 0) Then
                                TabControl1.SelectedTab = Header
                            ElseIf vp_TabsOnOff(1, 1) And vp_TabsOnOff(2, 1) Then
                                TabControl1.SelectedTab = Details
                            ElseIf vp_TabsOnOff(1, 2) And vp_TabsOnOff(2, 2) Then
                                TabControl1.SelectedTab = Payment
                            ElseIf vp_TabsOnOff(1, 4) And vp_TabsOnOff(2, 4) Then
                                TabControl1.SelectedTab = Shipment
                            ElseIf vp_TabsOnOff(1, 5) And vp_TabsOnOff(2, 5) Then
                                TabControl1.SelectedTab = Items
                            ElseIf vp_TabsOnOff(1, 6) And vp_TabsOnOff(2, 6) Then
                                TabControl1.SelectedTab = Shipping
                            End If
                        End If
                    Case 4
                        If vp_TabsOnOff(1, 4) Then
                            SetActiveTabsOff()
                            vp_TabsOnOff(2, 4) = True
                        Else
                            If vp_TabsOnOff(1, 0) And vp_TabsOnOff(2, 0) Then
                                TabControl1.SelectedTab = Header
                            ElseIf vp_TabsOnOff(1, 1) And vp_TabsOnOff(2, 1) Then
                                TabControl1.SelectedTab = Details
                            ElseIf vp_TabsOnOff(1, 2) And vp_TabsOnOff(2, 2) Then
                                TabControl1.SelectedTab = Payment
                            ElseIf vp_TabsOnOff(1, 3) And vp_TabsOnOff(2, 3) Then
                                TabControl1.SelectedTab = ShipTo
                            ElseIf vp_TabsOnOff(1, 5) And vp_TabsOnOff(2, 5) Then
                                TabControl1.SelectedTab = Items
                            ElseIf vp_TabsOnOff(1, 6) And vp_TabsOnOff(2, 6) Then
                                TabControl1.SelectedTab = Shipping
                            End If
                        End If
                    Case 5
                        If vp_TabsOnOff(1, 5) Then
                            SetActiveTabsOff()
                            vp_TabsOnOff(2, 5) = True
                        Else
                            If vp_TabsOnOff(1, 0) And vp_TabsOnOff(2, 0) Then
                                TabControl1.SelectedTab = Header
                            ElseIf vp_TabsOnOff(1, 1) And vp_TabsOnOff(2, 1) Then
                                TabControl1.SelectedTab = Details
                            ElseIf vp_TabsOnOff(1, 2) And vp_TabsOnOff(2, 2) Then
                                TabControl1.SelectedTab = Payment
                            ElseIf vp_TabsOnOff(1, 3) And vp_TabsOnOff(2, 3) Then
                                TabControl1.SelectedTab = ShipTo
                            ElseIf vp_TabsOnOff(1, 4) And vp_TabsOnOff(2, 4) Then
                                TabControl1.SelectedTab = Shipment
                            ElseIf vp_TabsOnOff(1, 6) And vp_TabsOnOff(2, 6) Then
                                TabControl1.SelectedTab = Shipping
                            End If
                        End If
                    Case 6
                        If vp_TabsOnOff(1, 6) Then
                            SetActiveTabsOff()
                            vp_TabsOnOff(2, 6) = True
                        Else
                            If vp_TabsOnOff(1, 0) And vp_TabsOnOff(2, 0) Then
                                TabControl1.SelectedTab = Header
                            ElseIf vp_TabsOnOff(1, 1) And vp_TabsOnOff(2, 1) Then
                                TabControl1.SelectedTab = Details
                            ElseIf vp_TabsOnOff(1, 2) And vp_TabsOnOff(2, 2) Then
                                TabControl1.SelectedTab = Payment
                            ElseIf vp_TabsOnOff(1, 3) And vp_TabsOnOff(2, 3) Then
                                TabControl1.SelectedTab = ShipTo
                            ElseIf vp_TabsOnOff(1, 4) And vp_TabsOnOff(2, 4) Then
                                TabControl1.SelectedTab = Shipment
                            ElseIf vp_TabsOnOff(1, 5) And vp_TabsOnOff(2, 5) Then
                                TabControl1.SelectedTab = Items
                            End If
                        End If
                    ' Any index outside 0 to 6, including -1 when no tab is selected, is always
                    ' sent back to the active allowed tab and never marked active itself.
                    Case Else
                        If vp_TabsOnOff(1, 0) And vp_TabsOnOff(2, 0) Then
                            TabControl1.SelectedTab = Header
                        ElseIf vp_TabsOnOff(1, 1) And vp_TabsOnOff(2, 1) Then
                            TabControl1.SelectedTab = Details
                        ElseIf vp_TabsOnOff(1, 2) And vp_TabsOnOff(2, 2) Then
                            TabControl1.SelectedTab = Payment
                        ElseIf vp_TabsOnOff(1, 3) And vp_TabsOnOff(2, 3) Then
                            TabControl1.SelectedTab = ShipTo
                        ElseIf vp_TabsOnOff(1, 4) And vp_TabsOnOff(2, 4) Then
                            TabControl1.SelectedTab = Shipment
                        ElseIf vp_TabsOnOff(1, 5) And vp_TabsOnOff(2, 5) Then
                            TabControl1.SelectedTab = Items
                        ElseIf vp_TabsOnOff(1, 6) And vp_TabsOnOff(2, 6) Then
                            TabControl1.SelectedTab = Shipping
                        End If
                End Select
            End If
        End If
    End Sub
    ''' <summary>
    ''' Clears the active mark for columns 0 through 9 of row 2, so vp_TabsOnOff must have at least
    ''' ten columns even though only 0 to 6 are used here. Callers set the new active column
    ''' immediately afterwards.
    ''' </summary>
    Private Sub SetActiveTabsOff()
        For i As Integer = 0 To 9
            vp_TabsOnOff(2, i) = False
        Next
    End Sub
#End Region
#Region "AnyTextChange and SetApply routine"
    ''' <summary>
    ''' Text boxes report through TextChanged and check boxes through Click. Every change
    ''' re-evaluates Apply, but only while vp_InputHasChg is set, so edits made while that flag is
    ''' clear leave the buttons alone.
    ''' </summary>
    Private Sub AnyTextChanged_Mast(ByVal sender As Object, ByVal e As System.EventArgs) Handles C_ponumTextBox.TextChanged, C_termsComboBox.TextChanged,
                    C_shipviaComboBox.TextChanged, C_inhouseCheckBox.Click, C_taxitemCheckBox.Click, C_comt1TextBox.TextChanged,
                    C_comt2TextBox.TextChanged, C_comt3TextBox.TextChanged, C_mapcodeTextBox.TextChanged, C_convquoteCheckBox.Click
        If vp_InputHasChg Then Call p_SetApplyMast()
    End Sub
    ''' <summary>
    ''' Decides whether the record may be saved. Apply is disabled first and re-enabled only when no
    ''' new-record add is pending (CmdAddNewRec is disabled) and every required field passes.
    ''' vp_IsApplyOn keeps the outcome, so that TabChanged can restore the button when the user
    ''' returns to Header.
    ''' </summary>
    Private Sub p_SetApplyMast()
        If vp_InputHasChg Then
            Dim RequFldsOk As Boolean = True
            ' An Indeterminate check box counts as an unanswered required field, so each of these
            ' six boxes must be explicitly checked or cleared.
            If C_cashdiscCheckBox.CheckState = System.Windows.Forms.CheckState.Indeterminate Then RequFldsOk = False
            If C_salestaxCheckBox.CheckState = System.Windows.Forms.CheckState.Indeterminate Then RequFldsOk = False
            If C_taxitemCheckBox.CheckState = System.Windows.Forms.CheckState.Indeterminate Then RequFldsOk = False
            If C_shippingCheckBox.CheckState = System.Windows.Forms.CheckState.Indeterminate Then RequFldsOk = False
            If C_inhouseCheckBox.CheckState = System.Windows.Forms.CheckState.Indeterminate Then RequFldsOk = False
            If C_convquoteCheckBox.CheckState = System.Windows.Forms.CheckState.Indeterminate Then RequFldsOk = False
            If ValidationUtilities.f_IsStringEmpty(C_termsComboBox.Text) Then RequFldsOk = False
            If ValidationUtilities.f_IsStringEmpty(C_shipviaComboBox.Text) Then RequFldsOk = False
            ' When both posting flags are set, the ship date must fall after vp_LastPeriodDate and
            ' no later than vp_NextPeriodDate. A date equal to the last period date fails, and one
            ' equal to the next period date passes.
            If vp_PostShipment2 AndAlso vp_PostShipment Then
                If C_dteshipDateTimePicker.Value > vp_NextPeriodDate Then RequFldsOk = False
                If C_dteshipDateTimePicker.Value <= vp_LastPeriodDate Then RequFldsOk = False
            End If
            vp_IsApplyOn = False
            CmdApply.Enabled = False
            If CmdAddNewRec.Enabled = False Then
                If RequFldsOk Then
                    ' SelectedIndex converts implicitly to its string form, so Header compares as
                    ' "0".
                    Dim TabNumber As String = TabControl1.SelectedIndex
                    vp_IsApplyOn = True
                    If TabNumber = "0" Then CmdApply.Enabled = True
                    ' On success, the updated-date box is stamped with v_StrToDayDate after
                    ' f_GetStrDate(True) is called.
                    Call f_GetStrDate(True)
                    C_dteupdatedTextBox.Text = v_StrToDayDate
                End If
            End If
        End If
    End Sub
    ''' <summary>
    ''' Routes the three total-affecting check boxes by the sender's name. Sales tax forces a full
    ''' recalculation with fresh tax lookups. Cash discount recomputes only the discount. Shipping
    ''' opens or closes the Shipping tab. Apply is re-evaluated afterwards in every case.
    ''' </summary>
    Private Sub AnyTotalChange(ByVal sender As Object, ByVal e As System.EventArgs) Handles C_salestaxCheckBox.Click, C_shippingCheckBox.Click,
                                                                            C_cashdiscCheckBox.Click

        If vp_InputHasChg Then
            Dim ChgName As String = DirectCast(sender, System.Windows.Forms.CheckBox).Name
            If ChgName.StartsWith("C_salestaxCheckBox") Then
                Call ReCalTotal(True)
            End If
            If ChgName.StartsWith("C_cashdiscCheckBox") Then
                Call CalCashDiscount
            End If
            If ChgName.StartsWith("C_shippingCheckBox") Then
                If C_shippingCheckBox.CheckState = CheckState.Checked Then
                    ' The Shipping tab's allowed flag must be set before the selection moves.
                    ' Otherwise TabChanged would treat Shipping as barred and bounce back to the
                    ' active tab.
                    vp_TabsOnOff(1, 6) = True
                    TabControl1.SelectedTab = Shipping
                Else
                    ' Closing the tab and calling CalShippingAmt with the box unchecked zeroes all
                    ' five shipping charges and removes them from the totals.
                    vp_TabsOnOff(1, 6) = False
                    Call CalShippingAmt()
                End If
            End If
            Call p_SetApplyMast()
        End If
    End Sub
    ''' <summary>
    ''' Rebuilds the invoice totals from the Details rows that belong to the current customer and
    ''' invoice, skipping rows whose status is "D". Each line's tax, taxable and wholesale fields
    ''' are written back before they are summed into the header boxes. ReCalTax forces a fresh tax
    ''' lookup even for lines that already have tax.
    ''' </summary>
    Private Sub ReCalTotal(ReCalTax As Boolean)
        vp_UpdTotals = False
        Dim Db_TotSubtot As Decimal = 0
        Dim Db_TotSaleAmt As Decimal = 0
        Dim Db_SaleAmt As Decimal = 0
        Dim Db_TotSaleTax As Decimal = 0
        Dim Db_SalesTax As Decimal = 0
        Dim Db_CitTax As Decimal = 0
        Dim Db_CntyTax As Decimal = 0
        Dim Db_TotTaxable As Decimal = 0
        Dim Db_TotWholsale As Decimal = 0
        Dim Db_Ibal As Decimal = 0
        Dim Db_TotCost As Decimal = 0

        ' The current shipping amount is kept as entered and added once to the invoice total after
        ' the line loop.
        Decimal.TryParse(C_shipamtTextBox.Text, Db_SaleAmt)

        Dim NewSubTot As Decimal = 0
        Dim NewSaleAmt As Decimal = 0
        Dim NewSalesTax As Decimal = 0
        Dim NewCitTax As Decimal = 0
        Dim NewCntyTax As Decimal = 0
        Dim NewCyTax As Decimal = 0
        Dim NewTaxable As Decimal = 0
        Dim NewWholsale As Decimal = 0
        Dim NewCost As Decimal = 0
        Dim NewUsage As Decimal = 0
        Dim ListTable As DataTable = OrdersDataSet.Details
        ' Rows are accessed late-bound through Object, so the column names below are resolved at
        ' run time. TryParse leaves a field at 0 when its text is blank or not numeric.
        For Each ViewRow As Object In ListTable.Rows
            If ViewRow.c_custno = C_custnoTextBox.Text And ViewRow.c_invno = C_invnoTextBox.Text Then
                If Not ViewRow.c_statcode = "D" Then
                    Decimal.TryParse(ViewRow.c_subtotal, NewSubTot)
                    Decimal.TryParse(ViewRow.c_totsale, NewSaleAmt)
                    Decimal.TryParse(ViewRow.c_sltax, NewSalesTax)
                    Decimal.TryParse(ViewRow.c_sttax, NewCitTax)
                    Decimal.TryParse(ViewRow.c_cttax, NewCntyTax)
                    Decimal.TryParse(ViewRow.c_cytax, NewCyTax)
                    Decimal.TryParse(ViewRow.c_taxable, NewTaxable)
                    Decimal.TryParse(ViewRow.c_wholesale, NewWholsale)
                    Decimal.TryParse(ViewRow.c_cost, NewCost)
                    Decimal.TryParse(ViewRow.c_usage, NewUsage)
                    ' Line cost is the unit cost times usage. For example, usage 3 at 2.50 gives
                    ' 7.50 toward the total cost.
                    NewCost = NewUsage * NewCost
                    ' A line is taxed only when both the header sales-tax box is checked and the
                    ' row's own c_salestax flag is true.
                    If C_salestaxCheckBox.CheckState = CheckState.Checked And ViewRow.c_salestax Then
                        ' A taxed line with no tax yet is always looked up. One that already has
                        ' tax keeps its stored figures unless ReCalTax is set. Each lookup shows
                        ' the OrderUpdates dialog modally, once per qualifying line.
                        If NewSalesTax = 0 Or ReCalTax Then

                            NewWholsale = 0
                            NewTaxable = NewSubTot
                            ' The tax code and the formatted line subtotal go out through slots 20
                            ' and 21. After the dialog closes, the three tax parts are read back
                            ' from slots 20, 21 and 22.
                            Call p_PassValuesC(20, C_taxcodeTextBox.Text)
                            Call p_PassValuesC(21, NewSubTot.ToString("N2"))
                            Using OrderDetail As New OrderUpdates
                                OrderDetail.ReceiveVars("Tax Codes", C_dteaddedTextBox.Text, NoAry)
                                OrderDetail.TopLevel = True
                                OrderDetail.ShowDialog()
                            End Using
                            Decimal.TryParse(f_ReturnValuesC(20, 1), NewCitTax)
                            Decimal.TryParse(f_ReturnValuesC(21, 1), NewCntyTax)
                            Decimal.TryParse(f_ReturnValuesC(22, 1), NewCyTax)
                            ' For example, a subtotal of 100.00 with parts of 4.00, 1.00 and 0.50
                            ' gives a line tax of 5.50 and a line total of 105.50. The whole
                            ' subtotal counts as taxable, and wholesale becomes 0.
                            NewSalesTax = NewCitTax + NewCntyTax + NewCyTax
                            NewSaleAmt = NewSubTot + NewSalesTax
                            ViewRow.c_sltax = NewSalesTax.ToString("N2")
                            ViewRow.c_sttax = NewCitTax.ToString("N2")
                            ViewRow.c_cttax = NewCntyTax.ToString("N2")
                            ViewRow.c_cytax = NewCyTax.ToString("N2")
                            ViewRow.c_totsale = NewSaleAmt.ToString("N2")
                            ViewRow.c_taxable = NewTaxable.ToString("N2")
                            ViewRow.c_wholesale = NewWholsale.ToString("N2")
                        End If
                    Else
                        'There is no sales tax
                        NewSalesTax = 0
                        ' An untaxed line moves its whole subtotal into wholesale, and its total
                        ' equals its subtotal.
                        NewCitTax = 0
                        NewCntyTax = 0
                        NewCyTax = 0
                        NewTaxable = 0
                        NewWholsale = NewSubTot
                        NewSaleAmt = NewSubTot
                        ViewRow.c_sltax = NewSalesTax.ToString("N2")
                        ViewRow.c_sttax = NewCitTax.ToString("N2")
                        ViewRow.c_cttax = NewCntyTax.ToString("N2")
                        ViewRow.c_cytax = NewCyTax.ToString("N2")
                        ViewRow.c_totsale = NewSaleAmt.ToString("N2")
                        ViewRow.c_taxable = NewTaxable.ToString("N2")
                        ViewRow.c_wholesale = NewWholsale.ToString("N2")
                    End If
                    ' The accumulators follow the row columns rather than their own names.
                    ' Db_SalesTax sums c_sttax, Db_CitTax sums c_cttax, and Db_CntyTax sums
                    ' c_cytax. Each sum is shown in the box of the same column name below.
                    Db_TotSaleTax = Db_TotSaleTax + NewSalesTax
                    Db_SalesTax = Db_SalesTax + NewCitTax
                    Db_CitTax = Db_CitTax + NewCntyTax
                    Db_CntyTax = Db_CntyTax + NewCyTax
                    Db_TotSubtot = Db_TotSubtot + NewSubTot
                    Db_TotSaleAmt = Db_TotSaleAmt + NewSaleAmt
                    Db_TotTaxable = Db_TotTaxable + NewTaxable
                    Db_TotWholsale = Db_TotWholsale + NewWholsale
                    Db_TotCost = Db_TotCost + NewCost
                End If
            End If
        Next

        ' The shipping amount is added once to the sum of line totals, and the invoice balance
        ' starts equal to that total.
        Db_TotSaleAmt = Db_TotSaleAmt + Db_SaleAmt
        Db_Ibal = Db_TotSaleAmt
        C_subtotalTextBox.Text = Db_TotSubtot.ToString("N2")
        C_totsaleTextBox.Text = Db_TotSaleAmt.ToString("N2")
        ' The shipping box is rewritten in N2 form. Text that did not parse is replaced by 0.00.
        C_shipamtTextBox.Text = Db_SaleAmt.ToString("N2")
        C_sltaxTextBox.Text = Db_TotSaleTax.ToString("N2")
        C_sttaxTextBox.Text = Db_SalesTax.ToString("N2")
        C_cttaxTextBox.Text = Db_CitTax.ToString("N2")
        C_cytaxTextBox.Text = Db_CntyTax.ToString("N2")
        C_taxableTextBox.Text = Db_TotTaxable.ToString("N2")
        C_wholesaleTextBox.Text = Db_TotWholsale.ToString("N2")
        C_ibalTextBox.Text = Db_Ibal.ToString("N2")
        C_costTextBox.Text = Db_TotCost.ToString("N2")
        ' Collection and discount must run after the boxes above are written, because they read
        ' the total sale, subtotal and balance boxes.
        Call CalCollectionAmt()
        Call CalCashDiscount()
    End Sub
    ''' <summary>
    ''' Fetches the discount terms through the OrderUpdates "Terms" dialog, sending the terms text
    ''' and subtotal in slots 20 and 21. The discount amount, a balance and the due days come back
    ''' from slots 20, 21 and 22. The dialog is always shown, even when the discount box is
    ''' unchecked.
    ''' </summary>
    Private Sub CalCashDiscount()
        Dim Db_TotSaleAmt As Decimal = 0
        Dim Db_CashDisc As Decimal = 0
        Dim Db_DiscBal As Decimal = 0
        Dim In_DueDttm As Short = 0
        Call p_PassValuesC(20, C_termsComboBox.Text)
        Call p_PassValuesC(21, C_subtotalTextBox.Text)
        Using OrderDetail As New OrderUpdates
            OrderDetail.ReceiveVars("Terms", C_dteaddedTextBox.Text, NoAry)
            OrderDetail.TopLevel = True
            OrderDetail.ShowDialog()
        End Using
        Decimal.TryParse(f_ReturnValuesC(20, 1), Db_CashDisc)
        Decimal.TryParse(f_ReturnValuesC(21, 1), Db_TotSaleAmt)
        Dim TmpDays As String = f_ReturnValuesC(22, 1)
        Decimal.TryParse(TmpDays, In_DueDttm)
        ' With a nonzero discount, the discounted balance is the invoice balance minus the
        ' discount; for example, 105.50 − 2.00 = 103.50. With a zero discount, the balance
        ' returned in slot 21 is kept.
        If Not Db_CashDisc = 0 Then
            Decimal.TryParse(C_ibalTextBox.Text, Db_DiscBal)
            Db_TotSaleAmt = Db_DiscBal - Db_CashDisc
        End If
        ' Type "R" orders never keep a cash discount: CheckState 1 (Checked) is forced to 0
        ' (Unchecked), which then zeroes all three results.
        If C_cashdiscCheckBox.CheckState = 1 And C_typeorderTextBox.Text = "R" Then
            C_cashdiscCheckBox.CheckState = 0
        End If
        If C_cashdiscCheckBox.CheckState = 0 Then
            Db_CashDisc = 0
            Db_TotSaleAmt = 0
            In_DueDttm = 0
        End If
        C_discamtTextBox.Text = Db_CashDisc.ToString("N2")
        C_discbalTextBox.Text = Db_TotSaleAmt.ToString("N2")
        C_discdaysTextBox.Text = In_DueDttm.ToString("N0")
    End Sub
    ''' <summary>
    ''' Recomputes the invoice total from the current subtotal and sales-tax boxes plus the five
    ''' shipping charges, without revisiting the detail lines. The balance is reset to the new
    ''' total, and collection and discount are then refreshed from it.
    ''' </summary>
    Private Sub CalShippingAmt()
        If vp_InputHasChg Then
            Dim Db_TotSubtot As Decimal = 0
            Dim Db_TotSaleAmt As Decimal = 0
            Dim Db_SaleAmt As Decimal = 0
            Dim Db_TotTaxCalc As Decimal = 0
            Dim DbUps1 As Decimal = 0
            Dim DbUps2 As Decimal = 0
            Dim DbUps3 As Decimal = 0
            Dim DbUps4 As Decimal = 0
            Dim DbUps5 As Decimal = 0
            Dim DbIbal As Decimal = 0
            ' The charges are read only while the shipping box is Checked (1). In any other state
            ' they stay at 0, so the rewritten boxes clear every charge.
            If C_shippingCheckBox.CheckState = 1 Then
                Decimal.TryParse(C_ups1TextBox.Text, DbUps1)
                Decimal.TryParse(C_ups2TextBox.Text, DbUps2)
                Decimal.TryParse(C_ups3TextBox.Text, DbUps3)
                Decimal.TryParse(C_ups4TextBox.Text, DbUps4)
                Decimal.TryParse(C_ups5TextBox.Text, DbUps5)
                ' On type "R" orders, positive charges are negated, so 12.00 becomes −12.00.
                ' Charges that are already negative are left as they are.
                If C_typeorderTextBox.Text = "R" Then
                    If DbUps1 > 0 Then DbUps1 = DbUps1 * -1
                    If DbUps2 > 0 Then DbUps2 = DbUps2 * -1
                    If DbUps3 > 0 Then DbUps3 = DbUps3 * -1
                    If DbUps4 > 0 Then DbUps4 = DbUps4 * -1
                    If DbUps5 > 0 Then DbUps5 = DbUps5 * -1
                End If
            End If
            Decimal.TryParse(C_subtotalTextBox.Text, Db_TotSubtot)
            Decimal.TryParse(C_sltaxTextBox.Text, Db_TotTaxCalc)
            ' For example, a subtotal of 100.00, tax of 5.50 and charges of 8.00 and 4.00 give
            ' shipping of 12.00 and a total of 117.50.
            Db_SaleAmt = DbUps1 + DbUps2 + DbUps3 + DbUps4 + DbUps5

            Db_TotSaleAmt = Db_TotSubtot + Db_TotTaxCalc + Db_SaleAmt
            DbIbal = Db_TotSaleAmt
            C_totsaleTextBox.Text = Db_TotSaleAmt.ToString("N2")
            C_shipamtTextBox.Text = Db_SaleAmt.ToString("N2")
            C_ups1TextBox.Text = DbUps1.ToString("N2")
            C_ups2TextBox.Text = DbUps2.ToString("N2")
            C_ups3TextBox.Text = DbUps3.ToString("N2")
            C_ups4TextBox.Text = DbUps4.ToString("N2")
            C_ups5TextBox.Text = DbUps5.ToString("N2")
            C_ibalTextBox.Text = DbIbal.ToString("N2")
            Call CalCollectionAmt()
            Call CalCashDiscount()
        End If
    End Sub
    ''' <summary>
    ''' Adds the collection amount to the total sale to produce the total-plus-collection figure;
    ''' for example, 117.50 + 20.00 = 137.50. Type "R" orders have their collection amount forced to
    ''' 0.00 first, so their figure equals the total sale.
    ''' </summary>
    Private Sub CalCollectionAmt()
        If C_typeorderTextBox.Text = "R" Then C_colamtTextBox.Text = "0.00"
        Dim DblCollAmt As Decimal = 0
        Dim DbShipAmt As Decimal = 0
        Dim DbTotCol As Decimal = 0
        Decimal.TryParse(C_totsaleTextBox.Text, DbShipAmt)
        Decimal.TryParse(C_colamtTextBox.Text, DblCollAmt)
        DbTotCol = DbShipAmt + DblCollAmt
        C_totbalpluscolTextBox.Text = DbTotCol.ToString("N2")
    End Sub
#End Region
#Region "Look Up Change"
    ''' <summary>
    ''' Any real edit to one of the four lookup boxes arms vp_ValidateEntry. The matching Validated
    ''' handler then runs its lookup only once focus leaves a box that was actually changed.
    ''' </summary>
    Private Sub AnyLookUpChange(ByVal sender As Object, ByVal e As System.EventArgs) _
                    Handles C_routeTextBox.TextChanged, C_deptcodeTextBox.TextChanged, C_taxcodeTextBox.TextChanged,
                    C_terrcodeTextBox.TextChanged

        If vp_InputHasChg Then
            Dim ChgName As String = DirectCast(sender, System.Windows.Forms.TextBox).Name
            If ChgName.StartsWith("C_terrcodeTextBox") Then
                vp_ValidateEntry = True
            End If
            If ChgName.StartsWith("C_taxcodeTextBox") Then
                vp_ValidateEntry = True
            End If
            If ChgName.StartsWith("C_routeTextBox") Then
                vp_ValidateEntry = True
            End If
            If ChgName.StartsWith("C_deptcodeTextBox") Then
                vp_ValidateEntry = True
            End If
        End If
    End Sub
    ''' <summary>
    ''' A non-blank territory code is sent through slot 5 to the LookUp2Sel "Territory" dialog, and
    ''' the box is overwritten with whatever slot 5 holds afterwards. A blank entry skips the lookup
    ''' but still clears the flag and re-checks Apply.
    ''' </summary>
    Private Sub C_terrcodeTextBox_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles C_terrcodeTextBox.Validated
        If vp_ValidateEntry Then
            If Not ValidationUtilities.f_IsStringEmpty(C_terrcodeTextBox.Text) Then
                Dim strFieldToCheck As String
                strFieldToCheck = C_terrcodeTextBox.Text
                Call p_PassValuesC(5, strFieldToCheck)
                Using LookupIt As New LookUp2Sel
                    LookupIt.ReceiveVars("Territory")
                    LookupIt.TopLevel = True
                    LookupIt.ShowDialog()
                End Using
                C_terrcodeTextBox.Text = f_ReturnValuesC(5, 1)
            End If
            ' Writing the box above raises TextChanged, which re-arms vp_ValidateEntry. Clearing
            ' the flag after that write keeps the next Validated event from looking the same value
            ' up again.
            vp_ValidateEntry = False
            Call p_SetApplyMast()
        End If
    End Sub
    ''' <summary>
    ''' Works like the territory lookup, using the LookUp2Sel "Salesman" dialog for the department
    ''' code box.
    ''' </summary>
    Private Sub C_deptcodeTextBox_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles C_deptcodeTextBox.Validated
        If vp_ValidateEntry Then
            If Not ValidationUtilities.f_IsStringEmpty(C_deptcodeTextBox.Text) Then
                Dim strFieldToCheck As String
                strFieldToCheck = C_deptcodeTextBox.Text
                Call p_PassValuesC(5, strFieldToCheck)
                Using LookupIt As New LookUp2Sel
                    LookupIt.ReceiveVars("Salesman")
                    LookupIt.TopLevel = True
                    LookupIt.ShowDialog()
                End Using
                C_deptcodeTextBox.Text = f_ReturnValuesC(5, 1)
            End If
            vp_ValidateEntry = False
            Call p_SetApplyMast()
        End If
    End Sub
    ''' <summary>
    ''' Looks up the tax code through LookUpTaxCode. Afterwards every taxable line is re-taxed with
    ''' ReCalTotal(True), even when the box was left blank, so the header totals reflect the new
    ''' code.
    ''' </summary>
    Private Sub C_taxcodeTextBox_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles C_taxcodeTextBox.Validated
        If vp_ValidateEntry Then
            If Not ValidationUtilities.f_IsStringEmpty(C_taxcodeTextBox.Text) Then
                Dim strFieldToCheck As String
                strFieldToCheck = C_taxcodeTextBox.Text
                Call p_PassValuesC(5, strFieldToCheck)
                Using LookupIt As New LookUpTaxCode
                    LookupIt.ReceiveVars("Tax Code")
                    LookupIt.TopLevel = True
                    LookupIt.ShowDialog()
                End Using
                C_taxcodeTextBox.Text = f_ReturnValuesC(5, 1)
            End If
            vp_ValidateEntry = False
            Call ReCalTotal(True)
            Call p_SetApplyMast()
        End If
    End Sub
    ''' <summary>
    ''' Works like the territory lookup, using the LookUp2Sel "Route" dialog. It runs whenever the
    ''' route box is validated with vp_ValidateEntry armed.
    ''' </summary>
    Private Sub AnyRouteLookUp(ByVal sender As Object, ByVal e As System.EventArgs) Handles C_routeTextBox.Validated
        If vp_ValidateEntry Then
            Dim strFieldToCheck As String
            strFieldToCheck = C_routeTextBox.Text
            If Not ValidationUtilities.f_IsStringEmpty(strFieldToCheck) Then
                Call p_PassValuesC(5, strFieldToCheck)
                Using LookupIt As New LookUp2Sel
                    LookupIt.ReceiveVars("Route")
                    LookupIt.TopLevel = True
                    LookupIt.ShowDialog()
                End Using
                C_routeTextBox.Text = f_ReturnValuesC(5, 1)
            End If
            vp_ValidateEntry = False
            Call p_SetApplyMast()
        End If
    End Sub
    ''' <summary>
    ''' One handler serves all six comment buttons. Slot 5 is primed with an empty string,
    ''' LookUpComment is shown, and the returned text goes into the box that matches the button's
    ''' name prefix.
    ''' </summary>
    Private Sub AnyCommentCmd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdComt1Detail.Click, CmdComt2Detail.Click, CmdComt3Detail.Click,
                    Comt1ShipToCmd.Click, Comt2ShipToCmd.Click, Comt3ShipToCmd.Click
        Dim ChgName As String = DirectCast(sender, System.Windows.Forms.Button).Name
        Dim InData As String = ""
        Call p_PassValuesC(5, InData)
        Using LookupIt As New LookUpComment
            LookupIt.ReceiveVars("Comment")
            LookupIt.TopLevel = True
            LookupIt.ShowDialog()
        End Using
        ' The ShipTo buttons fill the header comment boxes, which also raises AnyTextChanged_Mast.
        ' The Detail buttons fill the DetailC_comt boxes.
        If ChgName.StartsWith("Comt1ShipTo") Then
            C_comt1TextBox.Text = f_ReturnValuesC(5, 1)
        End If
        If ChgName.StartsWith("Comt2ShipTo") Then
            C_comt2TextBox.Text = f_ReturnValuesC(5, 1)
        End If
        If ChgName.StartsWith("Comt3ShipTo") Then
            C_comt3TextBox.Text = f_ReturnValuesC(5, 1)
        End If
        If ChgName.StartsWith("CmdComt1Detail") Then
            DetailC_comt1TextBox.Text = f_ReturnValuesC(5, 1)
        End If
        If ChgName.StartsWith("CmdComt2Detail") Then
            DetailC_comt2TextBox.Text = f_ReturnValuesC(5, 1)
        End If
        If ChgName.StartsWith("CmdComt3Detail") Then
            DetailC_comt3TextBox.Text = f_ReturnValuesC(5, 1)
        End If
    End Sub
#End Region


    ''' <summary>
    ''' Slot 5 is primed with the sentinel "NoGood" before the RouteMenuBar dialog opens. If the
    ''' trimmed result still equals it, no choice was made and the route is left unchanged.
    ''' Otherwise, the untrimmed result is copied into the route box.
    ''' </summary>
    Private Sub m_DefaultRoutesCmd_Click(sender As Object, e As EventArgs) Handles m_DefaultRoutesCmd.Click
        Dim Selvalue As String
        Call p_PassValuesC(5, "NoGood")
        Using HelpChoice As New RouteMenuBar
            HelpChoice.ReceiveVars(m_DefaultRoutes.Text)
            HelpChoice.TopLevel = True
            HelpChoice.ShowDialog()
        End Using
        Selvalue = Trim(f_ReturnValuesC(5, 1))
        If Not Selvalue = "NoGood" Then
            C_routeTextBox.Text = f_ReturnValuesC(5, 1)
        End If
        ' Focus returns to the route box, so leaving it later raises Validated. If the new text
        ' armed vp_ValidateEntry, the chosen route is then checked by AnyRouteLookUp.
        C_routeTextBox.Focus()
    End Sub

End Class
