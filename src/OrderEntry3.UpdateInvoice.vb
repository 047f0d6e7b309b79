Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Imports VB6 = Microsoft.VisualBasic
Imports System.Data.SqlClient

Partial Public Class OrderEntry3
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' For each order number in vp_DeletedCodes, finds the matching Master row and checks it
    ''' qualifies, then moves the form onto that order and its customer's billing record. It adds an
    ''' Invoice row and fills it from the controls. Each slot produces at most one invoice, and a
    ''' slot whose order is not found, does not qualify or cannot be shown is skipped.
    ''' </summary>
    Private Sub SubUpdateInvoice()

        Dim myTable As DataTable = OrdersDataSet.Invoice
        Dim myMaster As DataTable = OrdersDataSet.Master

        Dim hd_invno As String = ""
        Dim hd_billinfo As String = ""
        ' Z1 holds the balance, Z2 the total sale and Z3 the collected amount. Decimal.TryParse
        ' sets its output to 0 when parsing fails, so no value carries over from an earlier order.
        Dim Z1 As Decimal = 0
        Dim Z2 As Decimal = 0
        Dim Z3 As Decimal = 0
        Dim i As Integer

        For i = 50 To 99

            ' An empty slot jumps straight to the next slot.
            If ValidationUtilities.f_IsStringEmpty(vp_DeletedCodes(i)) Then

                GoTo L420

            Else

                ' Mid takes the first eight characters, so "12345678AB" gives "12345678". A
                ' shorter slot is used whole.
                hd_invno = Mid(vp_DeletedCodes(i), 1, 8)

                For Each myRow As DataRow In myMaster.Rows
                    ' A deleted row's current values cannot be read, so the skip must come before
                    ' the c_invno access below.
                    If myRow.RowState = DataRowState.Deleted Then
                        GoTo L400
                    End If
                    If myRow.Item("c_invno") = hd_invno Then
                        ' The order qualifies only when its status is not "O", its type is "S", it
                        ' is not in-house and warehouse option 11 is set. VB's And evaluates every
                        ' operand, so all four columns are always read. A failing order jumps to
                        ' the next slot, not to the next Master row.
                        If Not CBool(myRow.Item("c_statcode") <> "O" And myRow.Item("c_typeorder") = "S" And myRow.Item("c_inhouse") = False And DeclareSystemVar.v_cWareHouseOpt(11)) Then
                            GoTo L420
                        End If
                        ' Find returns the index of the first row with this number, and moving
                        ' there puts the order's values into the C_ controls.
                        MasterBindingSource.Position = MasterBindingSource.Find("c_invno", hd_invno)
                        If C_invnoTextBox.Text <> hd_invno Then
                            MasterBindingSource.Position = MasterBindingSource.Find("c_invno", hd_invno)
                        End If
                        ' If the controls still show a different order after positioning, nothing
                        ' is written for this slot.
                        If C_invnoTextBox.Text <> hd_invno Then
                            GoTo L420
                        End If

                        ' The customer number comes from the order just shown, so this lookup
                        ' depends on the positioning above.
                        BillingBindingSource.Position = BillingBindingSource.Find("c_custno", C_custnoTextBox.Text)
                        ' Each billing field the check flags is blanked, because
                        ' DBNull.Value.ToString returns an empty string. These edits are discarded
                        ' by the CancelEdit after the copy.
                        If ValidationUtilities.f_IsEnull(BillingC_companyTextBox.Text) Then BillingC_companyTextBox.Text = DBNull.Value.ToString
                        If ValidationUtilities.f_IsEnull(BillingC_addr1TextBox.Text) Then BillingC_addr1TextBox.Text = DBNull.Value.ToString
                        If ValidationUtilities.f_IsEnull(BillingC_addr2TextBox.Text) Then BillingC_addr2TextBox.Text = DBNull.Value.ToString
                        If ValidationUtilities.f_IsEnull(BillingC_addr3TextBox.Text) Then BillingC_addr3TextBox.Text = DBNull.Value.ToString
                        If ValidationUtilities.f_IsEnull(BillingC_addr4TextBox.Text) Then BillingC_addr4TextBox.Text = DBNull.Value.ToString
                        If ValidationUtilities.f_IsEnull(BillingC_cityTextBox.Text) Then BillingC_cityTextBox.Text = DBNull.Value.ToString
                        If ValidationUtilities.f_IsEnull(BillingC_stateTextBox.Text) Then BillingC_stateTextBox.Text = DBNull.Value.ToString
                        If ValidationUtilities.f_IsEnull(BillingC_zipTextBox.Text) Then BillingC_zipTextBox.Text = DBNull.Value.ToString
                        hd_billinfo = Trim(BillingC_addr1TextBox.Text)

                        If Len(Trim(BillingC_addr2TextBox.Text)) <> 0 Then
                            hd_billinfo = hd_billinfo & " - " & Trim(BillingC_addr2TextBox.Text)
                        End If
                        If Len(Trim(BillingC_addr3TextBox.Text)) <> 0 Then
                            hd_billinfo = hd_billinfo & " - " & Trim(BillingC_addr3TextBox.Text)
                        End If
                        If Len(Trim(BillingC_addr4TextBox.Text)) <> 0 Then
                            hd_billinfo = hd_billinfo & " - " & Trim(BillingC_addr4TextBox.Text)
                        End If

                        hd_billinfo = hd_billinfo & " - " & Trim(BillingC_cityTextBox.Text)
                        hd_billinfo = hd_billinfo & "," & Trim(BillingC_stateTextBox.Text)
                        hd_billinfo = hd_billinfo & " " & Trim(BillingC_zipTextBox.Text)
                        ' EndEdit commits the new row into the Invoice table, so the scan below
                        ' can find it.
                        Dim newInvRow As DataRow = CType(InvoiceBindingSource.AddNew(), DataRowView).Row
                        InvC_invnoTextBox.Text = hd_invno
                        InvoiceBindingSource.EndEdit()
                        ' Rows are handled as Object, so columns are reached by late binding under
                        ' Option Strict Off. Only the row just added is filled in, even if an
                        ' earlier Invoice row already has this number.
                        For Each myTableRow As Object In myTable.Rows
                            If myTableRow Is newInvRow Then
                                myTableRow.c_company = Me.BillingC_companyTextBox.Text
                                myTableRow.c_address = Me.C_addressTextBox.Text
                                myTableRow.c_warehouse = Me.C_warehouseTextBox.Text
                                myTableRow.c_custno = Me.C_custnoTextBox.Text
                                myTableRow.c_shipno = Me.C_shipnoTextBox.Text
                                myTableRow.c_terms = Me.C_termsComboBox.Text
                                ' Text is converted to the column's type at run time, so text that
                                ' does not fit that type raises a conversion error and stops the
                                ' method partway.
                                myTableRow.c_totsale = Me.C_totsaleTextBox.Text
                                myTableRow.c_ibal = Me.C_ibalTextBox.Text
                                myTableRow.c_colamt = Me.C_colamtTextBox.Text
                                myTableRow.c_discbal = Me.C_discbalTextBox.Text
                                myTableRow.c_discamt = Me.C_discamtTextBox.Text
                                myTableRow.c_sttax = Me.C_sttaxTextBox.Text
                                myTableRow.c_cttax = Me.C_cttaxTextBox.Text
                                myTableRow.c_cytax = Me.C_cytaxTextBox.Text
                                myTableRow.c_subtotal = Me.C_subtotalTextBox.Text
                                myTableRow.c_shipamt = Me.C_shipamtTextBox.Text
                                myTableRow.c_sltax = Me.C_sltaxTextBox.Text
                                myTableRow.c_ups1 = Me.C_ups1TextBox.Text
                                myTableRow.c_ups2 = Me.C_ups2TextBox.Text
                                myTableRow.c_ups3 = Me.C_ups3TextBox.Text
                                myTableRow.c_ups4 = Me.C_ups4TextBox.Text
                                myTableRow.c_ups5 = Me.C_ups5TextBox.Text
                                myTableRow.c_terrcode = Me.C_terrcodeTextBox.Text
                                myTableRow.c_shipvia = Me.C_shipviaComboBox.Text
                                ' CDate throws on empty or unparseable text, so both dates must
                                ' hold valid dates.
                                myTableRow.c_dteadded = CDate(Me.C_dteaddedTextBox.Text)
                                myTableRow.c_dteupdated = CDate(Me.C_dteupdatedTextBox.Text)
                                Decimal.TryParse(Me.C_ibalTextBox.Text, Z1)
                                Decimal.TryParse(Me.C_totsaleTextBox.Text, Z2)

                                ' A balance that differs from the total sale gets a closed date
                                ' twenty years from now. For example, a balance of 40.00 on a sale
                                ' of 150.00 gets this date, unless one of the two checks below
                                ' replaces it.
                                If Z1 <> Z2 Then
                                    myTableRow.c_dteclosed = Now.AddYears(20)
                                End If
                                ' An order already marked "C" takes its own closed date in place
                                ' of the one set above.
                                If Me.C_statcodeTextBox.Text = "C" Then
                                    myTableRow.c_dteclosed = CDate(Me.C_dteclosedTextBox.Text)
                                End If
                                myTableRow.c_dteconfirm = Me.C_dteconfirmDateTimePicker.Value
                                myTableRow.c_dteship = Me.C_dteshipDateTimePicker.Value
                                myTableRow.c_dterequire = Me.C_dterequireDateTimePicker.Value
                                myTableRow.c_dtedue = CDate(Me.C_dtedueTextBox.Text)
                                myTableRow.c_ponum = Me.C_ponumTextBox.Text
                                myTableRow.c_cashdisc = Me.C_cashdiscCheckBox.CheckState
                                myTableRow.c_shipping = Me.C_shippingCheckBox.CheckState
                                myTableRow.c_salestax = Me.C_salestaxCheckBox.CheckState
                                myTableRow.c_typeorder = Me.C_typeorderTextBox.Text
                                ' The status is copied before the zero-balance check, so that
                                ' check can override it.
                                myTableRow.c_statcode = Me.C_statcodeTextBox.Text
                                ' A zero balance closes the invoice, for example a balance of 0.00
                                ' on a sale of 150.00. Unparseable balance text also parses to 0
                                ' and closes it.
                                If Z1 = 0.0 Then
                                    myTableRow.c_statcode = "C"
                                    If IsDate(Me.C_dteclosedTextBox.Text) Then myTableRow.c_dteclosed = CDate(Me.C_dteclosedTextBox.Text) Else myTableRow.c_dteclosed = Date.Now
                                End If
                                myTableRow.c_cardid = Me.C_cardidTextBox.Text
                                myTableRow.c_comt1 = Me.C_comt1TextBox.Text
                                myTableRow.c_comt2 = Me.C_comt2TextBox.Text
                                myTableRow.c_comt3 = Me.C_comt3TextBox.Text
                                myTableRow.c_orderfrom = Me.C_orderfromTextBox.Text
                                myTableRow.c_route = Me.C_routeTextBox.Text
                                ' The AR code and the closed flag are fixed here, whatever the
                                ' order holds.
                                myTableRow.c_arcode = "I"
                                myTableRow.c_discdays = Me.C_discdaysTextBox.Text
                                myTableRow.c_closed = "N"
                                myTableRow.c_userct = Me.C_userctTextBox.Text
                                myTableRow.c_usered = Me.C_useredTextBox.Text
                                ' The final value depends only on the collected amount: "NNY" when
                                ' it is zero or unparseable, and "NNN" otherwise, for example
                                ' "NNN" for 25.00. The copy from C_useredTextBox is always
                                ' replaced.
                                myTableRow.c_usered = "NNY"
                                Decimal.TryParse(Me.C_colamtTextBox.Text, Z3)
                                If Z3 <> 0.0 Then
                                    myTableRow.c_usered = "NNN"
                                End If
                                myTableRow.c_usersp = Me.C_userspTextBox.Text
                                myTableRow.c_usercf = Me.C_usercfTextBox.Text
                                myTableRow.c_deptcode = Me.C_deptcodeTextBox.Text
                                myTableRow.c_mapcode = Me.C_mapcodeTextBox.Text

                                ' Only the newly added Invoice row is filled.
                                Exit For
                            End If
                        Next
                        ' Discards the pending edits on the current billing item, including the
                        ' blanking done above.
                        BillingBindingSource.CancelEdit()

                        ' Once one Master row has produced an invoice, the rest of Master is not
                        ' scanned for this slot.
                        GoTo L420
                    End If
' Reached only for deleted rows; the scan continues with the next Master row.
L400:           Next
            End If
' Every skip and every finished invoice lands here and moves on to the next slot.
L420:   Next

    End Sub

End Class
