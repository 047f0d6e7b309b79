Partial Public Class ShipOrdersUnDo
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Recomputes every live detail line of the current customer and invoice, sums the lines into
    ''' the header text boxes, and then refreshes the cash discount. Lines with status "D" are
    ''' skipped. Because Decimal.TryParse yields zero on failure, a blank or unparsable field counts
    ''' as 0.00.
    ''' </summary>
    Private Sub ReCalTotal(ByVal ReCalTax As Boolean)
        Dim v_SubTot As Decimal
        Dim v_GoodTot As Decimal
        Dim v_ShipAmt As Decimal
        Dim v_SLTax As Decimal
        Dim v_STTax As Decimal
        Dim v_CTTax As Decimal
        Dim v_CYTaxAmt As Decimal
        Dim v_Taxable As Decimal
        Dim v_Wholesale As Decimal
        Dim v_iBal As Decimal
        Dim v_Cost As Decimal
        Dim v_TempBox0 As Decimal
        Dim v_TempBox1 As Decimal
        Dim v_TempBox2 As Decimal
        Dim v_TempBox3 As Decimal
        Dim v_TempBox4 As Decimal
        Dim v_TempBox5 As Decimal
        Dim v_TempBox6 As Decimal
        Dim v_TempBox7 As Decimal
        Dim v_TempBox8 As Decimal
        Dim v_TempBox9 As Decimal

        ' Clears the shared update flag before the totals are rebuilt.
        vp_UpdTotals = False

        v_SubTot = 0.00
        v_GoodTot = 0.00
        v_ShipAmt = 0.00
        v_SLTax = 0.00
        v_STTax = 0.00
        v_CTTax = 0.00
        v_CYTaxAmt = 0.00
        v_Taxable = 0.00
        v_Wholesale = 0.00
        v_iBal = 0.00
        v_Cost = 0.00

        ' The shipping amount is read from the header text box, not from the lines. It is added
        ' once after the loop.
        Decimal.TryParse(C_shipamtTextBox.Text, v_ShipAmt)

        v_TempBox0 = 0.00
        v_TempBox1 = 0.00
        v_TempBox2 = 0.00
        v_TempBox3 = 0.00
        v_TempBox4 = 0.00
        v_TempBox5 = 0.00
        v_TempBox6 = 0.00
        v_TempBox7 = 0.00
        v_TempBox8 = 0.00
        v_TempBox9 = 0.00

        Dim DetailTable As DataTable = OrdersDataSet.Details
        ' Each matching row's stored values are parsed into v_TempBox0 to v_TempBox9: subtotal,
        ' total sale, the three tax parts with their sum, taxable, wholesale, cost and usage.
        For Each DetailRow In DetailTable.Rows

            If DetailRow.c_custno = C_custnoTextBox.Text And
            DetailRow.c_invno = C_invnoTextBox.Text Then
                If DetailRow.c_statcode <> "D" Then

                    Decimal.TryParse(DetailRow.c_subtotal, v_TempBox0)
                    Decimal.TryParse(DetailRow.c_totsale, v_TempBox1)
                    Decimal.TryParse(DetailRow.c_sltax, v_TempBox2)
                    Decimal.TryParse(DetailRow.c_sttax, v_TempBox3)
                    Decimal.TryParse(DetailRow.c_cttax, v_TempBox4)
                    Decimal.TryParse(DetailRow.c_cytax, v_TempBox5)
                    Decimal.TryParse(DetailRow.c_taxable, v_TempBox6)
                    Decimal.TryParse(DetailRow.c_wholesale, v_TempBox7)
                    Decimal.TryParse(DetailRow.c_cost, v_TempBox8)
                    Decimal.TryParse(DetailRow.c_usage, v_TempBox9)
                    ' Line cost is usage times unit cost. For example, usage 80 at cost 0.25 adds
                    ' 20.00 to the cost total.
                    v_TempBox8 = v_TempBox9 * v_TempBox8

                    ' Tax applies only when both the order's sales-tax box is checked and the line
                    ' is flagged taxable. Otherwise the line is forced to non-taxable values in
                    ' the Else branch.
                    If C_salestaxCheckBox.CheckState = CheckState.Checked And
                                DetailRow.c_salestax Then

                        ' An existing tax is kept unless the line has no sales tax yet or the
                        ' caller asks for recalculation. A kept line is summed with its stored
                        ' figures unchanged.
                        If Convert.ToDouble(v_TempBox2) = 0 Or ReCalTax Then

                            v_TempBox7 = 0.00
                            v_TempBox6 = v_TempBox0

                            ' Slots 20 and 21 carry the tax code and line subtotal into the
                            ' dialog. Slots 20 to 22 are read back only after ShowDialog returns,
                            ' so this order must be kept.
                            Call p_PassValuesC(20, C_taxcodeTextBox.Text)
                            Call p_PassValuesC(21, v_TempBox0.ToString("N2"))

                            Using TaxCalcBox As New OrderUpdates
                                TaxCalcBox.ReceiveVars("Tax Codes",
                             C_dteaddedTextBox.Text, NoAry)
                                TaxCalcBox.TopLevel = True
                                TaxCalcBox.ShowDialog()
                            End Using

                            Decimal.TryParse(f_ReturnValuesC(20, 1), v_TempBox3)
                            Decimal.TryParse(f_ReturnValuesC(21, 1), v_TempBox4)
                            Decimal.TryParse(f_ReturnValuesC(22, 1), v_TempBox5)

                            ' The stored sales tax is the sum of the three returned parts. For
                            ' example, a subtotal of 100.00 with parts 4.00, 1.00 and 0.50 gives
                            ' c_sltax 5.50, c_totsale 105.50, c_taxable 100.00 and c_wholesale
                            ' 0.00.
                            v_TempBox2 = v_TempBox3 + v_TempBox4 + v_TempBox5
                            v_TempBox1 = v_TempBox0 + v_TempBox2

                            DetailRow.c_sltax = v_TempBox2.ToString("N2")
                            DetailRow.c_sttax = v_TempBox3.ToString("N2")
                            DetailRow.c_cttax = v_TempBox4.ToString("N2")
                            DetailRow.c_cytax = v_TempBox5.ToString("N2")
                            DetailRow.c_totsale = v_TempBox1.ToString("N2")
                            DetailRow.c_taxable = v_TempBox6.ToString("N2")
                            DetailRow.c_wholesale = v_TempBox7.ToString("N2")

                        End If

                    Else

                        v_TempBox2 = 0.00
                        v_TempBox3 = 0.00
                        v_TempBox4 = 0.00
                        v_TempBox5 = 0.00
                        v_TempBox6 = 0.00

                        ' A non-taxable line moves its whole subtotal into wholesale, and its
                        ' total sale equals its subtotal.
                        v_TempBox7 = v_TempBox0
                        v_TempBox1 = v_TempBox0

                        DetailRow.c_sltax = v_TempBox2.ToString("N2")
                        DetailRow.c_sttax = v_TempBox3.ToString("N2")
                        DetailRow.c_cttax = v_TempBox4.ToString("N2")
                        DetailRow.c_cytax = v_TempBox5.ToString("N2")
                        DetailRow.c_totsale = v_TempBox1.ToString("N2")
                        DetailRow.c_taxable = v_TempBox6.ToString("N2")
                        DetailRow.c_wholesale = v_TempBox7.ToString("N2")

                    End If

                    v_SLTax = v_SLTax + v_TempBox2
                    v_STTax = v_STTax + v_TempBox3
                    v_CTTax = v_CTTax + v_TempBox4
                    v_CYTaxAmt = v_CYTaxAmt + v_TempBox5

                    v_GoodTot = v_GoodTot + v_TempBox0
                    v_SubTot = v_SubTot + v_TempBox1

                    v_Taxable = v_Taxable + v_TempBox6
                    v_Wholesale = v_Wholesale + v_TempBox7
                    v_Cost = v_Cost + v_TempBox8

                End If

            End If

        Next

        ' The invoice total is the sum of line totals plus shipping. For example, lines of 105.50
        ' and 50.00 with 10.00 shipping give 165.50, which also becomes the opening balance.
        v_SubTot = v_SubTot + v_ShipAmt
        v_iBal = v_SubTot

        ' The subtotal box shows goods only, without tax or shipping. The total sale box shows the
        ' full amount.
        C_subtotalTextBox.Text = v_GoodTot.ToString("N2")
        C_totsaleTextBox.Text = v_SubTot.ToString("N2")
        C_shipamtTextBox.Text = v_ShipAmt.ToString("N2")
        C_sltaxTextBox.Text = v_SLTax.ToString("N2")
        C_sttaxTextBox.Text = v_STTax.ToString("N2")
        C_cttaxTextBox.Text = v_CTTax.ToString("N2")
        C_cytaxTextBox.Text = v_CYTaxAmt.ToString("N2")
        C_taxableTextBox.Text = v_Taxable.ToString("N2")
        C_wholesaleTextBox.Text = v_Wholesale.ToString("N2")
        C_ibalTextBox.Text = v_iBal.ToString("N2")
        C_costTextBox.Text = v_Cost.ToString("N2")

        ' Runs last because the discount reads the subtotal and balance boxes just written above.
        Call CalCashDiscount()

    End Sub
    ''' <summary>
    ''' Asks the terms dialog for the discount amount, balance and days, then writes them to the
    ''' discount boxes. It gives zeros when the cash discount does not apply.
    ''' </summary>
    Private Sub CalCashDiscount()
        Dim v_Temp0 As Decimal
        Dim v_Temp2 As Decimal
        Dim v_CashDisc As Decimal
        Dim v_TempBox2 As Decimal
        Dim v_DiscDays As Short

        v_Temp0 = 0.00
        v_Temp2 = 0.00
        v_CashDisc = 0.00
        v_DiscDays = 0
        v_TempBox2 = 0.00

        ' The terms and goods subtotal go out in slots 20 and 21. Slots 20, 21 and 22 come back as
        ' amount, balance and days.
        Call p_PassValuesC(20, C_termsComboBox.Text)
        Call p_PassValuesC(21, C_subtotalTextBox.Text)

        Using TermsBox As New OrderUpdates
            TermsBox.ReceiveVars("Terms", C_dteaddedTextBox.Text, NoAry)
            TermsBox.TopLevel = True
            TermsBox.ShowDialog()
        End Using

        Decimal.TryParse(f_ReturnValuesC(20, 1), v_Temp0)
        Decimal.TryParse(f_ReturnValuesC(21, 1), v_Temp2)
        Decimal.TryParse(f_ReturnValuesC(22, 1), v_TempBox2)
        ' CShort rounds the returned days. A value outside the Short range throws
        ' OverflowException.
        v_DiscDays = CShort(v_TempBox2)

        ' Any non-zero discount amount converts to True. The balance is then recomputed from the
        ' open balance, for example 165.50 minus 2.00 gives 163.50.
        If Convert.ToDouble(v_Temp0) Then
            Decimal.TryParse(C_ibalTextBox.Text, v_TempBox2)
            v_Temp2 = v_TempBox2 - v_Temp0
        End If

        ' Orders of type "R" never keep a cash discount. The box is unchecked here so the next
        ' test zeroes all three values.
        If (C_cashdiscCheckBox.CheckState = CheckState.Checked) And
        C_typeorderTextBox.Text = "R" Then
            C_cashdiscCheckBox.CheckState = CheckState.Unchecked
        End If

        If C_cashdiscCheckBox.CheckState = CheckState.Unchecked Then
            v_Temp0 = 0.00
            v_Temp2 = 0.00
            v_DiscDays = 0
        End If

        C_discamtTextBox.Text = v_Temp0.ToString("N2")
        C_discbalTextBox.Text = v_Temp2.ToString("N2")
        C_discdaysTextBox.Text = v_DiscDays.ToString("N0")

    End Sub
    ''' <summary>
    ''' When OnOff is True, clears both input-changed flags. It then replaces every binding source
    ''' filter with a single NOT LIKE condition on a fixed literal, which discards any earlier
    ''' narrowing filter. When OnOff is False, it does nothing.
    ''' </summary>
    Private Sub UnFilterAll(ByVal OnOff As Boolean)
        If OnOff Then

            vp_InputHasChg = False
            vp_InputHasChgCell = False

            Dim f_unchanged As String = "(c_itemno NOT LIKE 'XXZXZXZXDXZZDFX')"
            InventoryBindingSource.Filter = f_unchanged
            f_unchanged = "(c_invno NOT LIKE 'XXZXZXZX')"
            MasterBindingSource.Filter = f_unchanged
            InvoiceBindingSource.Filter = f_unchanged
            f_unchanged = "(c_invno NOT LIKE 'XXZXZXZX')"
            DetailsBindingSource.Filter = f_unchanged
            f_unchanged = "(c_custno NOT LIKE 'XXZXZX')"
            BillingBindingSource.Filter = f_unchanged

        End If
    End Sub
    ''' <summary>
    ''' Rewrites every non-deleted line of the trimmed invoice number with the given order type and
    ''' status. Matching ignores the customer. It zeroes the shipped and back-ordered quantities,
    ''' clears the ship and done flags, and sets c_discid6 to "Y".
    ''' </summary>
    Private Sub SubUpdOrdType(ByVal vp_ConVertTo As String,
                 ByVal vp_StatCode As String)

        Dim v_InvNo As String = ""

        Dim DetailTable As DataTable = OrdersDataSet.Details

        v_InvNo = Trim(C_invnoTextBox.Text)

        For Each DetailsRow In DetailTable.Rows
            If DetailsRow.c_invno = v_InvNo And
            DetailsRow.c_statcode <> "D" Then
                DetailsRow.c_typeorder = vp_ConVertTo
                DetailsRow.c_statcode = vp_StatCode
                DetailsRow.c_qtyship = "0.00"
                DetailsRow.c_qtyback = "0.00"
                DetailsRow.c_ship = False
                DetailsRow.c_done = False
                DetailsRow.c_done2 = False
                DetailsRow.c_discid6 = "Y"
            End If
        Next

    End Sub
    ''' <summary>
    ''' Works in two passes over vp_DeletedCodes. Slots 0 to 49 name invoices whose lines are marked
    ''' "D". Slots 50 to 99 name invoices whose remaining lines get their usage and allocation
    ''' rebuilt and queued as inventory updates.
    ''' </summary>
    Private Sub SubUpdateInvt()
        Dim v_TempBoxMT As String

        Dim v_TempBoxQty As String
        Dim v_TempBoxSO As String

        Dim v_TempBoxMK As String
        Dim v_TempBoxRK As String
        Dim v_TempBoxBK As Boolean
        Dim v_Temp1 As String

        Dim v_InvtUsage As Decimal
        Dim v_TempBox0 As Decimal
        Dim v_TempBox1 As Decimal
        Dim v_TempBox1D As Decimal
        Dim v_TempBox1DD As Decimal
        Dim v_TempBox4 As Decimal
        Dim v_TempBox8 As Decimal
        Dim v_TempBox9 As Decimal
        Dim v_TempBox9D As Decimal
        Dim v_TempBox10 As Decimal
        Dim v_TempBoxDWF As Decimal
        Dim v_TempBoxWSP As Decimal
        Dim v_TempBoxQtys As Decimal

        Dim v_RawKeyId As String

        Dim v_TempBoxSD As Decimal

        Dim DetailTable As DataTable = OrdersDataSet.Details

        v_TempBoxMT = ""

        ' Every detail row whose invoice number equals a listed code gets status "D". The second
        ' pass and ReCalTotal then skip those rows.
        For j = 0 To 49

            If Not ValidationUtilities.f_IsStringEmpty(vp_DeletedCodes(j)) Then

                v_TempBoxMT = vp_DeletedCodes(j)

                For Each DetailRow In DetailTable.Rows
                    If DetailRow.c_invno = v_TempBoxMT Then
                        DetailRow.c_statcode = "D"
                    End If
                Next

            End If

        Next

        v_TempBox0 = 0.00
        v_TempBox1D = 0.00
        v_TempBoxBK = False

        v_TempBoxMK = ""
        v_TempBoxRK = ""

        v_InvtUsage = 0.00
        v_TempBox10 = 0.00

        v_TempBoxQty = "0"
        v_TempBoxSO = "N"

        v_TempBox1DD = 0.00
        v_TempBoxQtys = 0.00
        v_TempBox1 = 0.00
        v_TempBoxDWF = 0.00
        v_TempBox4 = 0.00
        v_TempBox9D = 0.00
        v_TempBox8 = 0.00
        v_TempBox9 = 0.00
        v_TempBoxSD = 0.00

        v_Temp1 = ""
        v_RawKeyId = ""

        v_TempBoxWSP = 0.00

        For j = 50 To 99

            If Not ValidationUtilities.f_IsStringEmpty(vp_DeletedCodes(j)) Then

                ' Only the first eight characters of a slot are used as the invoice number.
                v_TempBoxMT = Mid(vp_DeletedCodes(j), 1, 8)

                v_TempBoxBK = True

                ' Work goes on only if moving the master binding source leaves the bound invoice
                ' box showing that number. An unknown invoice is skipped.
                MasterBindingSource.Position = MasterBindingSource.Find("c_invno", v_TempBoxMT)

                If C_invnoTextBox.Text <> v_TempBoxMT Then
                    v_TempBoxBK = False
                End If

                If v_TempBoxBK Then

                    For Each DetailRow As DataRow In DetailTable.Rows

                        ' The flag is reset for every row, so a failed inventory lookup skips just
                        ' that row.
                        v_TempBoxBK = True

                        ' Fields of a Deleted DataRow cannot be read, so those rows are passed
                        ' over before any column is touched.
                        If DetailRow.RowState <> DataRowState.Deleted Then
                            If DetailRow("c_statcode") <> "D" And
                   DetailRow("c_invno") = v_TempBoxMT Then

                                ' The old allocation, old second allocation and old usage are
                                ' captured here, before the row is overwritten below. They are
                                ' passed as the previous values in the update call.
                                v_RawKeyId = DetailRow("c_invtkeyid")

                                Decimal.TryParse(DetailRow("c_aloc"), v_TempBox0)
                                Decimal.TryParse(DetailRow("c_aloc2"), v_TempBox1D)
                                Decimal.TryParse(DetailRow("c_usage"), v_TempBox1DD)

                                Decimal.TryParse(DetailRow("c_cost"), v_TempBox10)

                                v_TempBoxMK = DetailRow("c_class")
                                v_TempBoxRK = DetailRow("c_type")

                                If v_TempBoxBK Then
                                    ' Loads the single inventory item for the line's key. The row
                                    ' is used only if the bound key box then shows that same key.
                                    InventoryTableAdapter.FillByKeyID(Me.InventoryDataSet.Inventory, v_RawKeyId)
                                    InventoryBindingSource.Position = InventoryBindingSource.Find("c_keyid", v_RawKeyId)
                                    If ItemC_keyidTextBox.Text <> v_RawKeyId Then
                                        v_TempBoxBK = False
                                    End If
                                End If

                                If v_TempBoxBK Then

                                    Decimal.TryParse(DetailRow("c_qtyord"), v_TempBoxQtys)
                                    Decimal.TryParse(DetailRow("c_usage"), v_InvtUsage)

                                    v_TempBox1 = 0.00
                                    v_TempBoxDWF = 0.00

                                    v_TempBoxWSP = 0.00

                                    Decimal.TryParse(DetailRow("c_altqty"), v_TempBox9D)
                                    Decimal.TryParse(DetailRow("c_footage"), v_TempBox4)
                                    v_Temp1 = Trim(DetailRow("c_typesale"))
                                    Decimal.TryParse(DetailRow("c_subtotal"), v_TempBox8)
                                    Decimal.TryParse(DetailRow("c_totprice"), v_TempBox9)

                                    ' Footage is quantity times alternate quantity times footage,
                                    ' for example 2 × 4 × 10 = 80. For "Square" sales with an
                                    ' alternate quantity above zero, it is footage divided by
                                    ' alternate quantity, times quantity: 10 ÷ 4 × 2 = 5.
                                    v_TempBoxDWF = (v_TempBoxQtys * v_TempBox9D) * v_TempBox4

                                    If v_Temp1 = "Square" And
                       Convert.ToDouble(v_TempBox9D) > 0 Then
                                        v_TempBoxDWF = (v_TempBox4 / v_TempBox9D) * v_TempBoxQtys
                                    End If

                                    v_TempBox1 = v_TempBoxDWF

                                    v_InvtUsage = v_TempBoxDWF

                                    ' For "Chop" and "Join" lines, the item's waste factor is
                                    ' added to usage only when it is above zero. For example,
                                    ' usage 80 with waste 0.1 becomes 88.
                                    If v_Temp1 = "Chop" Or
                         v_Temp1 = "Join" Then
                                        If ItemC_keyidTextBox.Text = v_RawKeyId Then

                                            Decimal.TryParse(ItemC_wasteTextBox.Text, v_TempBoxSD)

                                            If Convert.ToDouble(v_TempBoxSD) > 0 Then
                                                v_TempBoxWSP = (v_InvtUsage * v_TempBoxSD)
                                                v_InvtUsage = v_InvtUsage + v_TempBoxWSP
                                            End If

                                        End If
                                    End If

                                    ' The line subtotal is rebuilt as quantity times total price,
                                    ' for example 2 × 12.50 = 25.00.
                                    v_TempBox8 = v_TempBoxQtys * v_TempBox9

                                    DetailRow("c_usage") = v_InvtUsage.ToString("N2")
                                    DetailRow("c_subtotal") = v_TempBox8.ToString("N2")
                                    DetailRow("c_footage2") = v_TempBoxDWF.ToString("N2")
                                    ' Both allocation columns get the new footage. The waste is
                                    ' recorded only in c_usage.
                                    DetailRow("c_aloc") = v_TempBox1.ToString("N2")
                                    DetailRow("c_aloc2") = v_TempBox1.ToString("N2")

                                    v_TempBoxQty = "A"
                                    v_TempBoxSO = "A"

                                    ' Items of class "Misc" keep their recalculated line values
                                    ' but queue no inventory update.
                                    If Trim(v_TempBoxMK) <> "Misc" Then
                                        Call f_SetInvtItemAryUpd("AddCode", "2",
                           v_RawKeyId, v_TempBox1.ToString("N2"),
                           v_TempBox1D.ToString("N2"),
                           v_TempBox1DD.ToString("N2"), "",
                           v_TempBoxQty, v_TempBoxSO)

                                    End If

                                End If

                            End If

                        End If

                    Next

                End If

            End If
        Next

    End Sub
    ''' <summary>
    ''' Works on the shared 100-row history array. "Empty" clears the array and resets the journal
    ''' entry. "Invoice" adds one reversing entry. Any other value does nothing.
    ''' </summary>
    Private Sub PostInvHistory(ByRef v_DoWhat As String)

        Dim row_selected As Integer

        row_selected = 0

        ' Uses the first row whose customer column is blank. If all 100 rows are used,
        ' row_selected stays 0 and row 0 is overwritten.
        For g = 0 To 99
            If vp_arHistoryAry(g, 0) = "" Then
                row_selected = g
                Exit For
            End If
        Next

        Select Case Trim(v_DoWhat)
            Case "Empty"

                ' Only columns 0 and 12 are cleared. Columns 0 and 12 alone mark a row as free or
                ' finished, so the other columns need no reset.
                For m = 0 To 99
                    vp_arHistoryAry(m, 0) = ""
                    vp_arHistoryAry(m, 12) = ""
                Next

                Call f_SetJournalEntry("E", vp_GLprogCode,
      "N", "N", "N", "N", "N", "N", "N")
                Exit Sub

            Case "Invoice"

            Case Else
                Exit Sub

        End Select

        Dim v_TempBox1 As Decimal = 0.00

        Decimal.TryParse(C_totsaleTextBox.Text, v_TempBox1)
        ' The entry reverses the shipment, so the invoice total is stored negated. For example,
        ' 165.50 is recorded as -165.50.
        v_TempBox1 = v_TempBox1 * -1

        ' Column 0 holds only the customer number here. PostHistoryID later extends it into a
        ' keyed ID, so it must run after this entry is written.
        vp_arHistoryAry(row_selected, 0) = C_custnoTextBox.Text
        vp_arHistoryAry(row_selected, 1) = C_invnoTextBox.Text
        vp_arHistoryAry(row_selected, 2) = ""
        vp_arHistoryAry(row_selected, 3) = "Un-Posted Shipment"
        vp_arHistoryAry(row_selected, 4) = C_dteconfirmDateTimePicker.Value.ToShortDateString
        vp_arHistoryAry(row_selected, 5) = "0.00"
        vp_arHistoryAry(row_selected, 6) = v_TempBox1.ToString("N2")
        vp_arHistoryAry(row_selected, 7) = "0.00"
        vp_arHistoryAry(row_selected, 8) = C_custnoTextBox.Text
        vp_arHistoryAry(row_selected, 9) = C_userspTextBox.Text
        vp_arHistoryAry(row_selected, 10) = "NONE"
        vp_arHistoryAry(row_selected, 11) = "0.00"

    End Sub
    ''' <summary>
    ''' Gives each history array row holding exactly this customer number a new six-digit sequence.
    ''' Numbering continues from the highest stored history key, and each assigned row is marked
    ''' "Done".
    ''' </summary>
    Private Sub PostHistoryID(ByRef v_CustNo As String)
        Dim v_TempBox0 As String
        v_TempBox0 = Trim(v_CustNo)

        HistoryTableAdapter.FillByCustNo(Me.CustomerDataSet.History, v_TempBox0)

        ' Sorting by key and moving last puts the highest existing key in the bound key text box.
        HistoryBindingSource.Sort = "c_keyid"
        HistoryBindingSource.MoveLast()

        Dim v_TempBox9 As Integer = 0
        Dim v_TempBox1 As String = ""
        Dim v_TempBox2 As Short = 0

        ' Characters 7 to 12 of that key are read as the last sequence. An empty history parses
        ' to 0, so numbering starts at 1.
        Integer.TryParse(Mid(HistC_keyidTextBox.Text, 7, 6), v_TempBox9)

        v_TempBox9 = v_TempBox9 + 1

        Dim row_done As Integer

        For row_done = 0 To 99
            If vp_arHistoryAry(row_done, 0) = v_TempBox0 Then

                v_TempBox1 = CStr(v_TempBox9)
                ' Left-pads with zeros and keeps the last six characters. For example, 42 becomes
                ' "00000042", length 8, and Mid from position 3 gives "000042".
                v_TempBox1 = "000000" + Trim(v_TempBox1)
                v_TempBox2 = Len(Trim(v_TempBox1))

                ' After this rewrite, column 0 no longer equals the bare customer number, so the
                ' same row is never numbered twice.
                vp_arHistoryAry(row_done, 0) = v_TempBox0 & Mid(v_TempBox1, v_TempBox2 - 5, 6)
                vp_arHistoryAry(row_done, 12) = "Done"
                v_TempBox9 = v_TempBox9 + 1

            End If
        Next

    End Sub

    ''' <summary>
    ''' Writes the history lines staged in vp_arHistoryAry as new History rows. Lines not yet keyed
    ''' get their key from PostHistoryID first (customer number plus the next 6-digit sequence,
    ''' column 12 "Done"); PostHistoryID refills History for each customer, so the rows are added
    ''' only once every line is keyed, and only the lines keyed here, so none is added twice. The
    ''' rows are saved with the caller's UpdateAll of CustomerDataSet.
    ''' </summary>
    Private Sub SubUpdateHistory()
        'In vp_arHistoryAry: 0-KeyId (CustNo until keyed) , 1-InvNo , 2-RefNo , 3-Description , 4-TranDate , 5-Debit , 6-Credit
        ' 7-DiscAmt , 8-CustNo , 9-TypeCode , 10-CashId , 11-Balance , 12-Done
        Dim vLastRow As Integer = UBound(vp_arHistoryAry, 1)
        Dim vNewKey(vLastRow) As Boolean
        Dim vLoopCtr As Integer
        For vLoopCtr = 0 To vLastRow
            If f_IsStringEmpty(vp_arHistoryAry(vLoopCtr, 0)) Then Exit For
            vNewKey(vLoopCtr) = (vp_arHistoryAry(vLoopCtr, 12) <> "Done")
        Next
        For vLoopCtr = 0 To vLastRow
            If f_IsStringEmpty(vp_arHistoryAry(vLoopCtr, 0)) Then Exit For
            If vp_arHistoryAry(vLoopCtr, 12) <> "Done" Then
                ' Keys every line of this customer at once.
                Dim cCustNo As String = vp_arHistoryAry(vLoopCtr, 0)
                PostHistoryID(cCustNo)
            End If
        Next
        For vLoopCtr = 0 To vLastRow
            If f_IsStringEmpty(vp_arHistoryAry(vLoopCtr, 0)) Then Exit For
            If vNewKey(vLoopCtr) And vp_arHistoryAry(vLoopCtr, 12) = "Done" Then
                Dim v_DR As DataRow = CustomerDataSet.History.NewRow()
                v_DR("c_keyid") = vp_arHistoryAry(vLoopCtr, 0)
                v_DR("c_invno") = vp_arHistoryAry(vLoopCtr, 1)
                v_DR("c_refno") = vp_arHistoryAry(vLoopCtr, 2)
                v_DR("c_descrip") = vp_arHistoryAry(vLoopCtr, 3)
                v_DR("c_trandte") = CDate(vp_arHistoryAry(vLoopCtr, 4))
                v_DR("c_debit") = vp_arHistoryAry(vLoopCtr, 5)
                v_DR("c_credit") = vp_arHistoryAry(vLoopCtr, 6)
                v_DR("c_discamt") = vp_arHistoryAry(vLoopCtr, 7)
                v_DR("c_custno") = vp_arHistoryAry(vLoopCtr, 8)
                v_DR("c_typecode") = vp_arHistoryAry(vLoopCtr, 9)
                v_DR("c_cashid") = vp_arHistoryAry(vLoopCtr, 10)
                v_DR("c_balance") = vp_arHistoryAry(vLoopCtr, 11)
                CustomerDataSet.History.Rows.Add(v_DR)
            End If
        Next
    End Sub
    ''' <summary>
    ''' Reloads the invoice record for the current invoice number and deletes every row with that
    ''' number. The rows are only marked Deleted in the DataTable.
    ''' </summary>
    Private Sub SubUpdateInvoice()

        InvoiceTableAdapter.FillByInvNo(Me.OrdersDataSet.Invoice, C_invnoTextBox.Text)

        Dim InvoiceTable As DataTable = OrdersDataSet.Invoice

        Dim v_DoItBools As Boolean = True
        ' Each deletion restarts the scan with Exit For, because Delete can remove an Added row
        ' from the collection being enumerated. The loop stops only after a full pass finds no
        ' live matching row.
        Do While v_DoItBools
            v_DoItBools = False
            For Each InvoiceRow As DataRow In InvoiceTable.Rows
                If InvoiceRow.RowState <> DataRowState.Deleted Then
                    If InvoiceRow("c_invno") = C_invnoTextBox.Text Then
                        InvoiceRow.Delete()
                        v_DoItBools = True
                        Exit For
                    End If
                End If
            Next
        Loop
    End Sub


End Class
