Partial Public Class OrderEntry3
    Inherits System.Windows.Forms.Form

#Region " Apply Program Inits to Screen "
    ''' <summary>
    ''' Posts each listed invoice to its customer: it adds the invoice subtotal to the period total,
    ''' then posts the invoice's lines and shipping charges to inventory through SubUpdateInvInvty
    ''' and f_SetInvtItemAryUpd. When ApplyPay is set, it also moves invoice amounts and open
    ''' payments into the customer balances.
    ''' </summary>
    Private Sub SubUpdateCust()
        'Updates Balance Due from Customer File
        '=============================================
        Dim p_CustTbl As DataTable = CustomerDataSet.Billing
        Dim p_MasterTbl As DataTable = OrdersDataSet.Master
        Dim p_PaymentTbl As DataTable = OrdersDataSet.Payment

        Dim ThisInvNo As String = ""
        Dim ThisCustNo As String = ""
        Dim ThisInvoiceAmt As Decimal = 0
        Dim ThisInvoiceChg As Decimal = 0
        Dim ThisNewBal As Decimal = 0
        Dim ThisCurntBal As Decimal = 0
        Dim ThisPastBal As Decimal = 0
        Dim ThisAmt As Decimal = 0

        Dim ThisTypeOrder As String = ""
        Dim ThisStatus As String = ""
        Dim ThisCustNo2 As String = ""
        Dim ThisPeriod As String = ""
        Dim ThisPeriodS As String = ""
        ' Gates every balance change in this method: invoice amounts into c_balance or c_pbalance,
        ' and the payment pass at the end. Period totals, c_lstsync and inventory posting do not
        ' depend on it.
        Dim ApplyPay As Boolean = False

        Dim ThisStr As String = ""
        Dim ThisSign As String = ""
        Dim LoopNo As Integer

        'Update Customer file with Billing
        For LoopNo = 50 To 99

            ' Blank slots are skipped. Mid is 1-based, so the invoice number is taken from the
            ' first 8 characters.
            If f_IsStringEmpty(vp_DeletedCodes(LoopNo)) = False Then

                ThisInvNo = Mid(vp_DeletedCodes(LoopNo), 1, 8)
                For Each pDr As DataRow In p_MasterTbl.Rows
                    ' Reading fields of a deleted DataRow throws, so deleted rows must be skipped
                    ' before any Item access.
                    If pDr.RowState = DataRowState.Deleted Then
                        Continue For
                    End If
                    If pDr.Item("c_invno") = ThisInvNo Then
                        'If not Credit/Return then Exit - Else Save Documents as Credits
                        If pDr.Item("c_typeorder") = "S" Or (pDr.Item("c_typeorder") = "R" And pDr.Item("c_statcode") <> "O" And pDr.Item("c_inhouse") = False) Then
                        Else
                            ' Leaving the loop here skips this invoice completely: no customer
                            ' totals, no inventory lines and no shipping charges are posted. Only
                            ' sales, and returns that are not status "O" and not in-house, get
                            ' past this test.
                            Exit For
                        End If

                        ' If TryParse fails, the result is set to zero, so a blank or malformed
                        ' amount posts as 0 without an error.
                        Decimal.TryParse(pDr.Item("c_ibal"), ThisInvoiceAmt)
                        Decimal.TryParse(pDr.Item("c_subtotal"), ThisInvoiceChg)
                        ThisTypeOrder = pDr.Item("c_typeorder")
                        ThisStatus = pDr.Item("c_statcode")
                        ThisCustNo = pDr.Item("c_custno")
                        ' The period code picks which of c_curt01 through c_curt13 gets the
                        ' charge. Any code outside "01" to "13" matches neither Select, so no
                        ' period total is written for it.
                        ThisPeriod = f_ReturnPeriod(pDr.Item("c_dteship")) 'uses current Ship date

                        For Each p_CustDr In p_CustTbl.Rows
                            ' p_CustDr has no declared type, so c_custno and the other fields are
                            ' resolved at run time by name.
                            If p_CustDr.c_custno = ThisCustNo Then
                                Decimal.TryParse(p_CustDr.c_balance, ThisNewBal)
                                Decimal.TryParse(p_CustDr.c_cbalance, ThisCurntBal)
                                Decimal.TryParse(p_CustDr.c_pbalance, ThisPastBal)
                                Select Case ThisPeriod
                                    Case "01"
                                        Decimal.TryParse(p_CustDr.c_curt01, ThisAmt)
                                    Case "02"
                                        Decimal.TryParse(p_CustDr.c_curt02, ThisAmt)
                                    Case "03"
                                        Decimal.TryParse(p_CustDr.c_curt03, ThisAmt)
                                    Case "04"
                                        Decimal.TryParse(p_CustDr.c_curt04, ThisAmt)
                                    Case "05"
                                        Decimal.TryParse(p_CustDr.c_curt05, ThisAmt)
                                    Case "06"
                                        Decimal.TryParse(p_CustDr.c_curt06, ThisAmt)
                                    Case "07"
                                        Decimal.TryParse(p_CustDr.c_curt07, ThisAmt)
                                    Case "08"
                                        Decimal.TryParse(p_CustDr.c_curt08, ThisAmt)
                                    Case "09"
                                        Decimal.TryParse(p_CustDr.c_curt09, ThisAmt)
                                    Case "10"
                                        Decimal.TryParse(p_CustDr.c_curt10, ThisAmt)
                                    Case "11"
                                        Decimal.TryParse(p_CustDr.c_curt11, ThisAmt)
                                    Case "12"
                                        Decimal.TryParse(p_CustDr.c_curt12, ThisAmt)
                                    Case "13"
                                        Decimal.TryParse(p_CustDr.c_curt13, ThisAmt)
                                End Select
                                ' The subtotal is added as it is, even for returns. Example:
                                ' c_curt03 "1,250.00" plus a subtotal of 100 gives 1350, which is
                                ' written back as "1,350.00". TryParse accepts the group separator
                                ' that N2 adds, so later passes still read the value.
                                ThisAmt += ThisInvoiceChg '11-4-04

                                Select Case ThisPeriod
                                    Case "01"
                                        p_CustDr.c_curt01 = ThisAmt.ToString("N2")
                                    Case "02"
                                        p_CustDr.c_curt02 = ThisAmt.ToString("N2")
                                    Case "03"
                                        p_CustDr.c_curt03 = ThisAmt.ToString("N2")
                                    Case "04"
                                        p_CustDr.c_curt04 = ThisAmt.ToString("N2")
                                    Case "05"
                                        p_CustDr.c_curt05 = ThisAmt.ToString("N2")
                                    Case "06"
                                        p_CustDr.c_curt06 = ThisAmt.ToString("N2")
                                    Case "07"
                                        p_CustDr.c_curt07 = ThisAmt.ToString("N2")
                                    Case "08"
                                        p_CustDr.c_curt08 = ThisAmt.ToString("N2")
                                    Case "09"
                                        p_CustDr.c_curt09 = ThisAmt.ToString("N2")
                                    Case "10"
                                        p_CustDr.c_curt10 = ThisAmt.ToString("N2")
                                    Case "11"
                                        p_CustDr.c_curt11 = ThisAmt.ToString("N2")
                                    Case "12"
                                        p_CustDr.c_curt12 = ThisAmt.ToString("N2")
                                    Case "13"
                                        p_CustDr.c_curt13 = ThisAmt.ToString("N2")
                                End Select

                                ' Sales raise c_balance and returns raise c_pbalance, each by the
                                ' invoice's c_ibal.
                                If ApplyPay = True Then
                                    If ThisTypeOrder = "S" Then
                                        ThisNewBal += ThisInvoiceAmt
                                    End If
                                    If ThisTypeOrder = "R" Then
                                        ThisPastBal += ThisInvoiceAmt
                                    End If
                                    ' c_cbalance is always rebuilt from the other two. Example:
                                    ' balance 300 and past 200 give 500.
                                    ThisCurntBal = ThisNewBal + ThisPastBal

                                    p_CustDr.c_balance = ThisNewBal.ToString("N2")
                                    p_CustDr.c_pbalance = ThisPastBal.ToString("N2")
                                    p_CustDr.c_cbalance = ThisCurntBal.ToString("N2")
                                End If
                                ' The sync stamp is written for every matched customer, even when
                                ' no balance changed.
                                p_CustDr.c_lstsync = Date.Now
                                ' Only the first Billing row with this customer number is updated.
                                Exit For
                            End If
                        Next

                        'Update Inventory
                        SubUpdateInvInvty(ThisInvNo, ThisPeriod)

                        ' For shipping lines, the sign takes the place that a product line fills
                        ' with its unit count, so a return posts its shipping charge as -1 unit.
                        ThisSign = "1.00"
                        If pDr.Item("c_typeorder") = "R" Then
                            ThisSign = "-1.00"
                        End If

                        ' ThisInvoiceChg is reused here. The subtotal has already been posted, so
                        ' overwriting it with each shipping charge in turn is harmless.
                        Decimal.TryParse(pDr.Item("c_ups1"), ThisInvoiceChg)
                        ' The shipping key is 17 zeros, the trimmed warehouse code and a slot
                        ' name. For warehouse "W1" that gives "00000000000000000W1SHIPPING01".
                        ThisStr = "00000000000000000" + Trim(pDr.Item("c_warehouse")) + "SHIPPING01"

                        ' Only zero charges are skipped. A negative charge is still posted, with
                        ' the sign applied on top.
                        If Convert.ToDouble(ThisInvoiceChg) <> 0.0 Then
                            f_SetInvtItemAryUpd("AddCode", "3", ThisStr, ThisPeriod, ThisInvoiceChg.ToString("N2"), ThisSign, "", "na", "na")
                        End If

                        Decimal.TryParse(pDr.Item("c_ups2"), ThisInvoiceChg)
                        ThisStr = "00000000000000000" + Trim(pDr.Item("c_warehouse")) + "SHIPPING02"

                        If Convert.ToDouble(ThisInvoiceChg) <> 0.0 Then
                            f_SetInvtItemAryUpd("AddCode", "3", ThisStr, ThisPeriod, ThisInvoiceChg.ToString("N2"), ThisSign, "", "na", "na")
                        End If

                        Decimal.TryParse(pDr.Item("c_ups3"), ThisInvoiceChg)
                        ThisStr = "00000000000000000" + Trim(pDr.Item("c_warehouse")) + "SHIPPING03"

                        If Convert.ToDouble(ThisInvoiceChg) <> 0.0 Then
                            f_SetInvtItemAryUpd("AddCode", "3", ThisStr, ThisPeriod, ThisInvoiceChg.ToString("N2"), ThisSign, "", "na", "na")
                        End If

                        Decimal.TryParse(pDr.Item("c_ups4"), ThisInvoiceChg)
                        ThisStr = "00000000000000000" + Trim(pDr.Item("c_warehouse")) + "SHIPPING04"

                        If Convert.ToDouble(ThisInvoiceChg) <> 0.0 Then
                            f_SetInvtItemAryUpd("AddCode", "3", ThisStr, ThisPeriod, ThisInvoiceChg.ToString("N2"), ThisSign, "", "na", "na")
                        End If

                        ' Only the first non-deleted Master row with this invoice number is
                        ' posted.
                        Exit For
                    End If
                Next
            End If
        Next

        ' This pass runs over every Payment row, not only rows for the listed invoices.
        If ApplyPay = True Then
            'Update Customer file with Payments
            For Each pDr As DataRow In p_PaymentTbl.Rows
                If pDr.RowState = DataRowState.Deleted Then
                    Continue For
                End If
                ' The open balance is compared as text, so only the exact string "0.00" is
                ' skipped. Other zero forms reach the update but change nothing except c_lstsync.
                If pDr.Item("c_arcode") = "P" And pDr.Item("c_openbal") <> "0.00" Then
                    Decimal.TryParse(pDr.Item("c_openbal"), ThisInvoiceAmt)
                    ' The payment is negated so that it reduces the past balance. Example: an open
                    ' balance of 150.00 with a past balance of 400 leaves 250, and c_cbalance
                    ' becomes c_balance + 250.
                    ThisInvoiceAmt *= -1
                    ThisCustNo = pDr.Item("c_custno")

                    For Each p_CustDr In p_CustTbl.Rows
                        ' As with invoices, only the first matching customer row is changed. A
                        ' payment whose customer number matches no Billing row is ignored.
                        If p_CustDr.c_custno = ThisCustNo Then
                            Decimal.TryParse(p_CustDr.c_balance, ThisNewBal)
                            Decimal.TryParse(p_CustDr.c_cbalance, ThisCurntBal)
                            Decimal.TryParse(p_CustDr.c_pbalance, ThisPastBal)

                            ThisPastBal += ThisInvoiceAmt 'Update previous balance
                            ThisCurntBal = ThisNewBal + ThisPastBal 'Update c_cbalance
                            p_CustDr.c_lstsync = Date.Now
                            p_CustDr.c_pbalance = ThisPastBal.ToString("N2")
                            p_CustDr.c_cbalance = ThisCurntBal.ToString("N2")
                            Exit For
                        End If
                    Next
                End If
            Next
        End If

    End Sub

    ''' <summary>
    ''' Posts every non-deleted Details line of the invoice to f_SetInvtItemAryUpd, using the line's
    ''' inventory key, its subtotal and a unit count, all under the period that the caller derived
    ''' from the ship date. Each matching line is posted once per call, so calling this twice for
    ''' one invoice posts its lines twice.
    ''' </summary>
    Private Sub SubUpdateInvInvty(ThisInvNo As String, ThisPeriod As String)
        'Updates Invlist Invoice File Products sold
        'Updates Invty Item File Products sold
        '=============================================
        Dim p_DetailsTbl As DataTable = OrdersDataSet.Details
        Dim p_InvNo As String = ThisInvNo
        Dim ThisInvLineItem As Decimal = 0
        Dim ThisOverUnits As Decimal = 0
        Dim p_Period As String = ThisPeriod
        Dim ThisInvyKey As String = ""

        For Each pDr As DataRow In p_DetailsTbl.Rows
            If pDr.RowState = DataRowState.Deleted Then
                Continue For
            End If
            If pDr.Item("c_invno") = p_InvNo Then
                ThisInvyKey = pDr.Item("c_invtkeyid")
                Decimal.TryParse(pDr.Item("c_subtotal"), ThisInvLineItem)
                ' For ordinary lines, the unit count comes from c_aloc. An unparseable value posts
                ' as 0 units.
                Decimal.TryParse(pDr.Item("c_aloc"), ThisOverUnits)

                ' Misc lines use the quantity shipped instead. Trim lets padded class values
                ' match.
                If Trim(pDr.Item("c_class")) = "Misc" Then
                    Decimal.TryParse(pDr.Item("c_qtyship"), ThisOverUnits)
                End If

                ' This uses the same argument layout as the shipping postings in SubUpdateCust:
                ' the amount and the units are both passed as N2-formatted strings.
                f_SetInvtItemAryUpd("AddCode", "3", ThisInvyKey, p_Period, ThisInvLineItem.ToString("N2"), ThisOverUnits.ToString("N2"), "", "na", "na")
            End If
        Next

    End Sub


#End Region

End Class
