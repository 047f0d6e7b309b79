Imports System.Data.SqlClient
Partial Public Class EditOrders
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' For each deleted code, finds the matching Master row, moves the Master and Billing binding
    ''' sources onto it so the bound text boxes hold its values, adds an Invoice row and copies
    ''' those text box values into it. Because it reads the screen controls instead of the DataRow,
    ''' the order of position changes below matters.
    ''' </summary>
    Private Sub SubUpdateInvoice()

        Dim e_ItemTable As DataTable = OrdersDataSet.Invoice
        Dim e_OrdersTable As DataTable = OrdersDataSet.Master

        Dim l_Invno As String = ""
        Dim l_Address As String = ""
        Dim e_Row As DataRow
        Dim e_irow As Object

        ' Declared outside the loops but overwritten by TryParse for each invoice, so no amount
        ' carries from one code to the next.
        Dim ln_billamt As Decimal = 0
        Dim ln_totsale As Decimal = 0

        For I = 50 To 99

            ' Empty slots mean no deleted code at that position.
            If ValidationUtilities.f_IsStringEmpty(vp_DeletedCodes(I)) Then
                Continue For
            End If

            ' Only the first eight characters are compared with c_invno, so any longer code is
            ' cut; for example "A1234567XY" becomes "A1234567".
            l_Invno = Mid(vp_DeletedCodes(I), 1, 8)

            For Each e_Row In e_OrdersTable.Rows

                ' Reading fields of a deleted DataRow raises an exception, so those rows are
                ' passed over before c_invno is read.
                If e_Row.RowState = DataRowState.Deleted Then
                    Continue For
                End If
                If e_Row("c_invno") <> l_Invno Then
                    Continue For
                End If

                ' Only a row that is not in status "O", has order type "S", is not in-house and
                ' has warehouse option 11 set gets an invoice. A matching row that fails any test
                ' goes to the Else branch, which leaves the row loop with no invoice for this
                ' code. With And, every operand is evaluated, so c_inhouse is read even when an
                ' earlier test fails.
                If e_Row("c_statcode") <> "O" And e_Row("c_typeorder") = "S" And e_Row("c_inhouse") = False And DeclareSystemVar.v_cWareHouseOpt(11) Then
                    ' Moving the position refreshes every Master-bound text box; all values copied
                    ' below are read from those controls.
                    MasterBindingSource.Position = MasterBindingSource.Find("c_invno", l_Invno)
                    If C_invnoTextBox.Text <> l_Invno Then
                        MasterBindingSource.Position = MasterBindingSource.Find("c_invno", l_Invno)
                    End If
                    ' If the bound invoice number still differs after a second Find, the screen is
                    ' not showing this order, so the code is given up rather than copying another
                    ' order's values.
                    If C_invnoTextBox.Text <> l_Invno Then
                        Exit For
                    End If

                    ' Must run after the Master position is set, because the customer number it
                    ' searches for is read from the Master-bound text box.
                    BillingBindingSource.Position = _
                    BillingBindingSource.Find("c_custno", C_custnoTextBox.Text)

                    ' Each empty billing field is replaced with DBNull.Value.ToString text so that
                    ' the Trim and Len tests below work on text.
                    If ValidationUtilities.f_IsEnull(BillingC_companyTextBox.Text) Then
                        BillingC_companyTextBox.Text = DBNull.Value.ToString
                    End If
                    If ValidationUtilities.f_IsEnull(BillingC_addr1TextBox.Text) Then
                        BillingC_addr1TextBox.Text = DBNull.Value.ToString
                    End If
                    If ValidationUtilities.f_IsEnull(BillingC_addr2TextBox.Text) Then
                        BillingC_addr2TextBox.Text = DBNull.Value.ToString
                    End If
                    If ValidationUtilities.f_IsEnull(BillingC_addr3TextBox.Text) Then
                        BillingC_addr3TextBox.Text = DBNull.Value.ToString
                    End If
                    If ValidationUtilities.f_IsEnull(BillingC_addr4TextBox.Text) Then
                        BillingC_addr4TextBox.Text = DBNull.Value.ToString
                    End If
                    If ValidationUtilities.f_IsEnull(BillingC_cityTextBox.Text) Then
                        BillingC_cityTextBox.Text = DBNull.Value.ToString
                    End If
                    If ValidationUtilities.f_IsEnull(BillingC_stateTextBox.Text) Then
                        BillingC_stateTextBox.Text = DBNull.Value.ToString
                    End If
                    If ValidationUtilities.f_IsEnull(BillingC_zipTextBox.Text) Then
                        BillingC_zipTextBox.Text = DBNull.Value.ToString
                    End If

                    ' Example: addr1 "12 Elm St" with blank addr2 to addr4, city "Troy", state
                    ' "NY" and zip "12180" gives "12 Elm St - Troy,NY 12180". Blank street lines
                    ' are left out, but the city, state and zip parts are always appended, even
                    ' when blank.
                    l_Address = Trim(BillingC_addr1TextBox.Text)
                    If Len(Trim(BillingC_addr2TextBox.Text)) <> 0 Then
                        l_Address = l_Address & " - " & Trim(BillingC_addr2TextBox.Text)
                    End If
                    If Len(Trim(BillingC_addr3TextBox.Text)) <> 0 Then
                        l_Address = l_Address & " - " & Trim(BillingC_addr3TextBox.Text)
                    End If
                    If Len(Trim(BillingC_addr4TextBox.Text)) <> 0 Then
                        l_Address = l_Address & " - " & Trim(BillingC_addr4TextBox.Text)
                    End If
                    l_Address = l_Address & " - " & Trim(BillingC_cityTextBox.Text)
                    l_Address = l_Address & "," & Trim(BillingC_stateTextBox.Text)
                    l_Address = l_Address & " " & Trim(BillingC_zipTextBox.Text)

                    ' The new row's invoice number is set through its bound text box, and EndEdit
                    ' commits the row to the Invoice table so the loop below can find it.
                    InvoiceBindingSource.AddNew()
                    InvC_invnoTextBox.Text = l_Invno
                    InvoiceBindingSource.EndEdit()

                    ' e_irow is an Object, so each property access is late-bound to the typed
                    ' Invoice row; text assigned to numeric or date columns is converted at
                    ' assignment, and text that cannot convert raises an exception.
                    For Each e_irow In e_ItemTable.Rows
                        ' The first Invoice row with this invoice number is the one filled, and
                        ' Exit For stops after it.
                        If e_irow.c_invno = l_Invno Then
                            e_irow.c_company = BillingC_companyTextBox.Text
                            e_irow.c_address = l_Address
                            e_irow.c_warehouse = C_warehouseTextBox.Text
                            e_irow.c_custno = C_custnoTextBox.Text
                            e_irow.c_shipno = C_shipnoTextBox.Text
                            e_irow.c_terms = C_termsComboBox.Text
                            e_irow.c_totsale = C_totsaleTextBox.Text
                            e_irow.c_ibal = C_ibalTextBox.Text
                            e_irow.c_colamt = C_colamtTextBox.Text
                            e_irow.c_discbal = C_discbalTextBox.Text
                            e_irow.c_discamt = C_discamtTextBox.Text
                            e_irow.c_sttax = C_sttaxTextBox.Text
                            e_irow.c_cttax = C_cttaxTextBox.Text
                            e_irow.c_cytax = C_cytaxTextBox.Text
                            e_irow.c_subtotal = C_subtotalTextBox.Text
                            e_irow.c_shipamt = C_shipamtTextBox.Text
                            e_irow.c_sltax = C_sltaxTextBox.Text
                            e_irow.c_ups1 = C_ups1TextBox.Text
                            e_irow.c_ups2 = C_ups2TextBox.Text
                            e_irow.c_ups3 = C_ups3TextBox.Text
                            e_irow.c_ups4 = C_ups4TextBox.Text
                            e_irow.c_ups5 = C_ups5TextBox.Text
                            e_irow.c_terrcode = C_terrcodeTextBox.Text
                            e_irow.c_shipvia = C_shipviaComboBox.Text
                            e_irow.c_dteadded = CDate(C_dteaddedTextBox.Text)
                            e_irow.c_dteupdated = CDate(C_dteupdatedTextBox.Text)
                            ' TryParse leaves zero when the text cannot be parsed, so an
                            ' unreadable balance is treated as 0 by the checks below.
                            Decimal.TryParse(C_ibalTextBox.Text, ln_billamt)
                            Decimal.TryParse(C_totsaleTextBox.Text, ln_totsale)
                            ' Example: balance 40.00 against a sale of 150.00 sets the close date
                            ' twenty years from now. A balance of 150.00 against 150.00 leaves
                            ' c_dteclosed unchanged here.
                            If ln_billamt <> ln_totsale Then
                                e_irow.c_dteclosed = Date.Now.AddYears(20)
                            End If
                            ' A closed order's own close date replaces the date set just above.
                            If C_statcodeTextBox.Text = "C" Then
                                e_irow.c_dteclosed = CDate(C_dteclosedTextBox.Text)
                            End If
                            e_irow.c_dteconfirm = C_dteconfirmDateTimePicker.Value
                            e_irow.c_dteship = C_dteshipDateTimePicker.Value
                            e_irow.c_dterequire = C_dterequireDateTimePicker.Value
                            e_irow.c_dtedue = CDate(C_dtedueTextBox.Text)
                            e_irow.c_ponum = C_ponumTextBox.Text
                            ' CheckState values are stored as the enum's numbers: Unchecked is 0,
                            ' Checked is 1 and Indeterminate is 2.
                            e_irow.c_cashdisc = C_cashdiscCheckBox.CheckState
                            e_irow.c_shipping = C_shippingCheckBox.CheckState
                            e_irow.c_salestax = C_salestaxCheckBox.CheckState
                            e_irow.c_typeorder = C_typeorderTextBox.Text
                            ' The status is copied first so that the zero-balance test can
                            ' override it.
                            e_irow.c_statcode = C_statcodeTextBox.Text
                            ' Runs after the two close-date steps and overrides them. Example:
                            ' balance 0.00 against a sale of 150.00 first gets the twenty-year
                            ' date, then status "C" and the Master close date. Whatever the
                            ' status, c_closed is still set to "N" further down.
                            If ln_billamt = 0.0 Then
                                e_irow.c_statcode = "C"
                                e_irow.c_dteclosed = CDate(C_dteclosedTextBox.Text)
                            End If
                            e_irow.c_cardid = C_cardidTextBox.Text
                            e_irow.c_comt1 = C_comt1TextBox.Text
                            e_irow.c_comt2 = C_comt2TextBox.Text
                            e_irow.c_comt3 = C_comt3TextBox.Text
                            e_irow.c_orderfrom = C_orderfromTextBox.Text
                            e_irow.c_route = C_routeTextBox.Text
                            ' c_arcode and c_closed are constants on every invoice this method
                            ' writes, whatever the order's status.
                            e_irow.c_arcode = "I"
                            e_irow.c_discdays = C_discdaysTextBox.Text
                            e_irow.c_closed = "N"
                            e_irow.c_userct = C_userctTextBox.Text
                            e_irow.c_usered = C_useredTextBox.Text
                            e_irow.c_usersp = C_userspTextBox.Text
                            e_irow.c_usercf = C_usercfTextBox.Text
                            e_irow.c_deptcode = C_deptcodeTextBox.Text
                            e_irow.c_mapcode = C_mapcodeTextBox.Text
                            Exit For
                        End If
                    Next e_irow
                    ' Discards any pending edit on the current Billing row, such as one begun when
                    ' the empty billing text boxes were filled above.
                    BillingBindingSource.CancelEdit()
                    ' One Master row per code is enough, so the row scan ends and the next code is
                    ' handled.
                    Exit For
                Else
                    Exit For
                End If
            Next e_Row
        Next I
        Exit Sub
    End Sub

End Class
