Imports VB = Microsoft.VisualBasic

Partial Public Class OrderEntry
    Inherits System.Windows.Forms.Form


#Region "Declare global variables"

#End Region


#Region "Controls"

#End Region


#Region "Sub Routine - Update Invoice table in database before Posting"

    ''' <summary>
    ''' For each listed code this moves the form onto the matching master order and its billing
    ''' customer, adds an invoice row with the same number, and copies the order's bound field
    ''' values into it. Nothing is saved to the database here; the rows stay in OrdersDataSet.
    ''' </summary>
    Private Sub SubUpdateInvoice()

        Dim v_InvTable As DataTable = OrdersDataSet.Invoice
        Dim v_MstTable As DataTable = OrdersDataSet.Master

        Dim v_Inv As String = ""
        Dim v_Addr As String = ""
        Dim v_Balance As Decimal = 0
        Dim v_EditAllowed As Decimal = 0
        Dim v_ZeroBalance As Decimal = 0

        ' Each code is handled on its own, so a code whose order is missing or filtered out is
        ' skipped without affecting the others.
        For v_Record = 50 To 99
            If ValidationUtilities.f_IsStringEmpty(vp_DeletedCodes(v_Record)) = False Then

                ' Mid returns fewer than eight characters when the entry is shorter, and that
                ' shorter text is then matched as the invoice number.
                v_Inv = VB.Mid(vp_DeletedCodes(v_Record), 1, 8)

                ' Deleted rows are skipped because reading a field of a Deleted DataRow throws.
                For Each v_Row As DataRow In v_MstTable.Rows
                    If v_Row.RowState <> DataRowState.Deleted Then
                        If v_Row("c_invno") = v_Inv Then
                            ' Processing continues only when the status is not "O", the type is
                            ' "S", the order is not in-house and warehouse option 11 is set.
                            ' Otherwise the master scan ends for this code. Plain And evaluates
                            ' every operand, so each of these columns is read even when an earlier
                            ' test already fails.
                            If Not (v_Row("c_statcode") <> "O" And v_Row("c_typeorder") = "S" And v_Row("c_inhouse") = False And DeclareSystemVar.v_cWareHouseOpt(11)) Then
                                Exit For
                            End If
                            '============================================================= Position the Master at Invoice ====================================

                            MasterBindingSource.Position = MasterBindingSource.Find("c_invno", v_Inv)
                            ' The Find and position step is run a second time when the bound
                            ' invoice box does not yet show the wanted number.
                            If C_invnoTextBox.Text <> v_Inv Then
                                MasterBindingSource.Position = MasterBindingSource.Find("c_invno", v_Inv)
                            End If

                            ' If the form still does not show this invoice, no invoice row is
                            ' added for this code, because every value below is read from the
                            ' bound boxes.
                            If C_invnoTextBox.Text <> v_Inv Then
                                Exit For
                            End If
                            '============================================================= Position the Billing at Invoice customer ====================================

                            BillingBindingSource.Position = BillingBindingSource.Find("c_custno", C_custnoTextBox.Text)

                            ' Billing boxes that f_IsEnull flags get DBNull's string form, which
                            ' is empty, so the Trim and length calls below work on text.
                            If ValidationUtilities.f_IsEnull(BillingC_companyTextBox.Text) Then
                                BillingC_companyTextBox.Text = System.DBNull.Value.ToString
                            End If
                            If ValidationUtilities.f_IsEnull(BillingC_addr1TextBox.Text) Then
                                BillingC_addr1TextBox.Text = System.DBNull.Value.ToString
                            End If

                            If ValidationUtilities.f_IsEnull(BillingC_addr2TextBox.Text) Then
                                BillingC_addr2TextBox.Text = System.DBNull.Value.ToString
                            End If
                            If ValidationUtilities.f_IsEnull(BillingC_addr3TextBox.Text) Then
                                BillingC_addr3TextBox.Text = System.DBNull.Value.ToString
                            End If
                            If ValidationUtilities.f_IsEnull(BillingC_addr4TextBox.Text) Then
                                BillingC_addr4TextBox.Text = System.DBNull.Value.ToString
                            End If
                            If ValidationUtilities.f_IsEnull(BillingC_cityTextBox.Text) Then
                                BillingC_cityTextBox.Text = System.DBNull.Value.ToString
                            End If

                            If ValidationUtilities.f_IsEnull(BillingC_stateTextBox.Text) Then
                                BillingC_stateTextBox.Text = System.DBNull.Value.ToString
                            End If

                            If ValidationUtilities.f_IsEnull(BillingC_zipTextBox.Text) Then
                                BillingC_zipTextBox.Text = System.DBNull.Value.ToString
                            End If

                            v_Addr = VB.Trim(BillingC_addr1TextBox.Text)
                            If VB.Len(VB.Trim(BillingC_addr2TextBox.Text)) <> 0 Then
                                v_Addr = v_Addr & " - " & VB.Trim(BillingC_addr2TextBox.Text)
                            End If
                            If VB.Len(VB.Trim(BillingC_addr3TextBox.Text)) <> 0 Then
                                v_Addr = v_Addr & " - " & VB.Trim(BillingC_addr3TextBox.Text)
                            End If
                            If VB.Len(VB.Trim(BillingC_addr4TextBox.Text)) <> 0 Then
                                v_Addr = v_Addr & " - " & VB.Trim(BillingC_addr4TextBox.Text)
                            End If
                            v_Addr = v_Addr & " - " & VB.Trim(BillingC_cityTextBox.Text)
                            v_Addr = v_Addr & "," & VB.Trim(BillingC_stateTextBox.Text)
                            v_Addr = v_Addr & " " & VB.Trim(BillingC_zipTextBox.Text)

                            ' AddNew on a bound list gives a pending row whose invoice box
                            ' receives the number. EndEdit commits it into the Invoice table;
                            ' until then the loop below could not find it in Rows.
                            InvoiceBindingSource.AddNew()
                            InvC_invnoTextBox.Text = v_Inv

                            InvoiceBindingSource.EndEdit()

                            ' The first row in table order whose number matches is filled. If an
                            ' older Invoice row already has this number, it is filled instead of
                            ' the one just added.
                            For Each v_Row2 In v_InvTable.Rows
                                If v_Row2.c_invno = v_Inv Then
                                    v_Row2.c_company = BillingC_companyTextBox.Text
                                    v_Row2.c_address = C_addressTextBox.Text
                                    v_Row2.c_warehouse = C_warehouseTextBox.Text
                                    v_Row2.c_custno = C_custnoTextBox.Text
                                    v_Row2.c_shipno = C_shipnoTextBox.Text
                                    v_Row2.c_terms = C_termsComboBox.Text
                                    ' Text is converted to the column type on assignment, so text
                                    ' that cannot be converted to that type throws and ends the
                                    ' routine with this row partly filled.
                                    v_Row2.c_totsale = C_totsaleTextBox.Text
                                    v_Row2.c_ibal = C_ibalTextBox.Text
                                    v_Row2.c_colamt = C_colamtTextBox.Text
                                    v_Row2.c_discbal = C_discbalTextBox.Text
                                    v_Row2.c_discamt = C_discamtTextBox.Text
                                    v_Row2.c_sttax = C_sttaxTextBox.Text
                                    v_Row2.c_cttax = C_cttaxTextBox.Text
                                    v_Row2.c_cytax = C_cytaxTextBox.Text
                                    v_Row2.c_subtotal = C_subtotalTextBox.Text
                                    v_Row2.c_shipamt = C_shipamtTextBox.Text
                                    v_Row2.c_sltax = C_sltaxTextBox.Text
                                    v_Row2.c_ups1 = C_ups1TextBox.Text
                                    v_Row2.c_ups2 = C_ups2TextBox.Text
                                    v_Row2.c_ups3 = C_ups3TextBox.Text
                                    v_Row2.c_ups4 = C_ups4TextBox.Text
                                    v_Row2.c_ups5 = C_ups5TextBox.Text
                                    v_Row2.c_terrcode = C_terrcodeTextBox.Text
                                    v_Row2.c_shipvia = C_shipviaComboBox.Text
                                    ' CDate throws on empty or non-date text, which stops the
                                    ' whole routine, including any codes not yet processed.
                                    v_Row2.c_dteadded = CDate(C_dteaddedTextBox.Text)
                                    v_Row2.c_dteupdated = CDate(C_dteupdatedTextBox.Text)
                                    ' TryParse sets its result to 0 when the text does not parse,
                                    ' so an empty balance counts as zero below.
                                    Decimal.TryParse(C_ibalTextBox.Text, v_Balance)
                                    Decimal.TryParse(C_totsaleTextBox.Text, v_EditAllowed)
                                    ' A balance that differs from the total sale gives a closed
                                    ' date 20 years ahead. For example, a balance of 40 against a
                                    ' sale of 100 gets the current time plus 20 years.
                                    If v_Balance <> v_EditAllowed Then
                                        v_Row2.c_dteclosed = DateTime.Now.AddYears(20)
                                    End If
                                    ' The later assignments win over the one above. An order with
                                    ' status "C" takes its closed date from the form instead of
                                    ' the date 20 years ahead.
                                    If C_statcodeTextBox.Text = "C" Then
                                        v_Row2.c_dteclosed = CDate(C_dteclosedTextBox.Text)
                                    End If
                                    ' The date pickers always hold a date, so these three fields
                                    ' cannot fail the way the CDate fields can.
                                    v_Row2.c_dteconfirm = C_dteconfirmDateTimePicker.Value
                                    v_Row2.c_dteship = C_dteshipDateTimePicker.Value
                                    v_Row2.c_dterequire = C_dterequireDateTimePicker.Value
                                    v_Row2.c_dtedue = CDate(C_dtedueTextBox.Text)
                                    v_Row2.c_ponum = C_ponumTextBox.Text
                                    ' The CheckState value is stored as a number: 0 for unchecked,
                                    ' 1 for checked and 2 for indeterminate.
                                    v_Row2.c_cashdisc = C_cashdiscCheckBox.CheckState
                                    v_Row2.c_shipping = C_shippingCheckBox.CheckState
                                    v_Row2.c_salestax = C_salestaxCheckBox.CheckState
                                    v_Row2.c_typeorder = C_typeorderTextBox.Text
                                    v_Row2.c_statcode = C_statcodeTextBox.Text
                                    ' A zero balance marks the invoice closed no matter what
                                    ' status the order showed. With a balance of 0 and a sale of
                                    ' 100, the date 20 years ahead is replaced by the form's
                                    ' closed date, and that text must parse as a date.
                                    If v_Balance = 0.0 Then
                                        v_Row2.c_statcode = "C"
                                        v_Row2.c_dteclosed = CDate(C_dteclosedTextBox.Text)
                                    End If
                                    v_Row2.c_cardid = C_cardidTextBox.Text
                                    v_Row2.c_comt1 = C_comt1TextBox.Text
                                    v_Row2.c_comt2 = C_comt2TextBox.Text
                                    v_Row2.c_comt3 = C_comt3TextBox.Text
                                    v_Row2.c_orderfrom = C_orderfromTextBox.Text
                                    v_Row2.c_route = C_routeTextBox.Text
                                    ' c_arcode and c_closed are always written with these fixed
                                    ' values, whatever the order holds.
                                    v_Row2.c_arcode = "I"
                                    v_Row2.c_discdays = C_discdaysTextBox.Text
                                    v_Row2.c_closed = "N"
                                    v_Row2.c_userct = C_userctTextBox.Text
                                    v_Row2.c_usered = C_useredTextBox.Text
                                    ' c_usered always ends as "NNY" or "NNN", depending only on
                                    ' the collected amount. The user text written just above does
                                    ' not remain.
                                    v_Row2.c_usered = "NNY"
                                    ' For example, a collected amount of 25.00 gives "NNN", while
                                    ' 0 or text that does not parse leaves "NNY".
                                    Decimal.TryParse(C_colamtTextBox.Text, v_ZeroBalance)
                                    If v_ZeroBalance <> 0.0 Then
                                        v_Row2.c_usered = "NNN"
                                    End If

                                    v_Row2.c_usersp = C_userspTextBox.Text
                                    v_Row2.c_usercf = C_usercfTextBox.Text
                                    v_Row2.c_deptcode = C_deptcodeTextBox.Text
                                    v_Row2.c_mapcode = C_mapcodeTextBox.Text
                                    ' Only one invoice row is filled per code.
                                    Exit For
                                End If
                            Next
                            ' Discards whatever uncommitted edit the billing binding source holds,
                            ' such as one from the blanking of empty address fields above.
                            BillingBindingSource.CancelEdit()
                            ' Ends the master scan once a matching order has been processed, so
                            ' each code produces at most one invoice row.
                            Exit For
                        End If
                    End If
                Next
            End If
        Next
    End Sub

#End Region


End Class
