Partial Public Class OrderEntry2
    Inherits System.Windows.Forms.Form

#Region " Sub Update Customer Balances "

    ''' <summary>
    ''' For each deleted code, finds the matching order in OrdersDataSet.Master, adds its subtotal
    ''' to the customer's c_curtNN column for the ship period, and then calls SubUpdateInvInvty.
    ''' Customer and open-payment balances change only when lv_BalanodiSegno is True.
    ''' </summary>
    Private Sub SubUpdateCust()

        ' DataTable variables
        Dim componentDataTable As DataTable = Me.CustomerDataSet.Billing
        Dim orderDataTable As DataTable = Me.OrdersDataSet.Master
        Dim paymentDataTable As DataTable = Me.OrdersDataSet.Payment

        ' DataRow variables
        Dim componentDataRow As Object
        ' componentDataRow is declared As Object, so the c_ members used below on Billing rows are
        ' resolved by late binding at run time.
        Dim orderDataRow As DataRow
        Dim paymentDataRow As DataRow

        ' Misc. variables
        Dim strInvoiceNumber As String = ""
        ' decOrderBalance holds c_ibal for orders and the negated c_openbal for payments.
        ' decINVBalance holds the order subtotal that is added to the period total.
        Dim decOrderBalance As Decimal = 0.0
        Dim decCBalance As Decimal = 0.0
        Dim decPBalance As Decimal = 0.0
        Dim decINVBalance As Decimal = 0.0
        Dim decPMTBalance As Decimal = 0.0
        Dim data As Decimal = 0.0
        Dim strOrderType As String = ""
        Dim strOrderStatus As String = ""
        Dim strCustomerNumber As String = ""
        Dim strOrderPeriod As String = ""
        Dim lv_BalanodiSegno As Boolean = False
        Dim x As Integer


        ' Run a loop 
        For x = 50 To 99
            ' Empty slots are skipped. Mid keeps the first eight characters, or the whole string
            ' if it is shorter.
            If ValidationUtilities.f_IsStringEmpty(vp_DeletedCodes(x)) = False Then
                strInvoiceNumber = Mid(vp_DeletedCodes(x), 1, 8)

                ' Look for the Order
                For Each orderDataRow In orderDataTable.Rows
                    ' Deleted rows are skipped because reading their Item values throws
                    ' DeletedRowInaccessibleException.
                    If Not (orderDataRow.RowState = DataRowState.Deleted) Then
                        If (orderDataRow.Item("c_invno") = strInvoiceNumber) Then
                            ' Sales ("S") always qualify. Repairs ("R") qualify only when
                            ' c_statcode is not "O" and c_inhouse is False. Any other order type
                            ' is ignored.
                            If (orderDataRow.Item("c_typeorder") = "S" Or (orderDataRow.Item("c_typeorder") = "R" And orderDataRow.Item("c_statcode") <> "O" And orderDataRow.Item("c_inhouse") = False)) Then
                                ' Set the Order variables
                                Decimal.TryParse(orderDataRow.Item("c_ibal"), decOrderBalance)
                                Decimal.TryParse(orderDataRow.Item("c_subtotal"), decINVBalance)
                                strOrderType = orderDataRow.Item("c_typeorder")
                                strOrderStatus = orderDataRow.Item("c_statcode")
                                strCustomerNumber = orderDataRow.Item("c_custno")
                                ' Main.f_ReturnPeriod turns the ship date into the period string
                                ' that picks the c_curtNN column below. Only the values "01"
                                ' through "13" match a column.
                                strOrderPeriod = Main.f_ReturnPeriod(orderDataRow.Item("c_dteship"))
                                ' Search For Customer Code and Update Customerrecord
                                For Each componentDataRow In componentDataTable.Rows
                                    If (componentDataRow.c_custno = strCustomerNumber) Then
                                        ' Set Customer Balances
                                        Decimal.TryParse(componentDataRow.c_balance, decPBalance)
                                        Decimal.TryParse(componentDataRow.c_cbalance, decCBalance)
                                        Decimal.TryParse(componentDataRow.c_pbalance, decPMTBalance)

                                        ' This first Select reads the current total for the
                                        ' order's period. The second Select writes the new total
                                        ' back to the same column.
                                        Select Case strOrderPeriod
                                            Case "01"
                                                Decimal.TryParse(componentDataRow.c_curt01, data)
                                            Case "02"
                                                Decimal.TryParse(componentDataRow.c_curt02, data)
                                            Case "03"
                                                Decimal.TryParse(componentDataRow.c_curt03, data)
                                            Case "04"
                                                Decimal.TryParse(componentDataRow.c_curt04, data)
                                            Case "05"
                                                Decimal.TryParse(componentDataRow.c_curt05, data)
                                            Case "06"
                                                Decimal.TryParse(componentDataRow.c_curt06, data)
                                            Case "07"
                                                Decimal.TryParse(componentDataRow.c_curt07, data)
                                            Case "08"
                                                Decimal.TryParse(componentDataRow.c_curt08, data)
                                            Case "09"
                                                Decimal.TryParse(componentDataRow.c_curt09, data)
                                            Case "10"
                                                Decimal.TryParse(componentDataRow.c_curt10, data)
                                            Case "11"
                                                Decimal.TryParse(componentDataRow.c_curt11, data)
                                            Case "12"
                                                Decimal.TryParse(componentDataRow.c_curt12, data)
                                            Case "13"
                                                Decimal.TryParse(componentDataRow.c_curt13, data)
                                        End Select
                                        ' Worked example: if c_curt03 is "1,200.00" and the
                                        ' subtotal is 150.00, data becomes 1350.00 and is stored
                                        ' as "1,350.00".
                                        data += decINVBalance

                                        Select Case strOrderPeriod
                                            Case "01"
                                                ' The "N2" format uses two decimals and group
                                                ' separators in the current culture.
                                                ' Decimal.TryParse reads that text back in the same
                                                ' culture, because its default style allows
                                                ' thousands separators.
                                                componentDataRow.c_curt01 = data.ToString("N2")
                                            Case "02"
                                                componentDataRow.c_curt02 = data.ToString("N2")
                                            Case "03"
                                                componentDataRow.c_curt03 = data.ToString("N2")
                                            Case "04"
                                                componentDataRow.c_curt04 = data.ToString("N2")
                                            Case "05"
                                                componentDataRow.c_curt05 = data.ToString("N2")
                                            Case "06"
                                                componentDataRow.c_curt06 = data.ToString("N2")
                                            Case "07"
                                                componentDataRow.c_curt07 = data.ToString("N2")
                                            Case "08"
                                                componentDataRow.c_curt08 = data.ToString("N2")
                                            Case "09"
                                                componentDataRow.c_curt09 = data.ToString("N2")
                                            Case "10"
                                                componentDataRow.c_curt10 = data.ToString("N2")
                                            Case "11"
                                                componentDataRow.c_curt11 = data.ToString("N2")
                                            Case "12"
                                                componentDataRow.c_curt12 = data.ToString("N2")
                                            Case "13"
                                                componentDataRow.c_curt13 = data.ToString("N2")
                                        End Select

                                        ' Sales add c_ibal to c_balance, and repairs add it to
                                        ' c_pbalance. c_cbalance is then rebuilt as their sum.
                                        ' Example: a sale with c_ibal 80, c_balance 200 and
                                        ' c_pbalance -50 gives 280, -50 and 230.
                                        If lv_BalanodiSegno = True Then
                                            If strOrderType = "S" Then
                                                decPBalance += decOrderBalance
                                            End If
                                            If strOrderType = "R" Then
                                                decPMTBalance += decOrderBalance
                                            End If
                                            decCBalance = decPBalance + decPMTBalance
                                            ' Load Values in proper fields
                                            componentDataRow.c_balance = decPBalance.ToString("N2")
                                            componentDataRow.c_pbalance = decPMTBalance.ToString("N2")
                                            componentDataRow.c_cbalance = decCBalance.ToString("N2")
                                        End If
                                        ' c_lstsync is stamped on every customer row updated here,
                                        ' whether or not balances changed.
                                        componentDataRow.c_lstsync = DateTime.Now
                                        'c_Update Totale Periodo Fatturas
                                        SubUpdateInvInvty(strInvoiceNumber, strOrderPeriod)
                                        ' Only the first Billing row whose c_custno matches is
                                        ' updated.
                                        Exit For
                                    End If
                                Next componentDataRow
                            End If
                            ' The search stops at the first order whose invoice number matches,
                            ' even if that order's type or status did not qualify.
                            Exit For
                        End If
                    End If
                Next orderDataRow
            End If
        Next
        ' This second pass runs once, after all deleted codes are processed. It goes over every
        ' live payment row, not just rows tied to the deleted codes.
        If lv_BalanodiSegno = True Then
            For Each paymentDataRow In paymentDataTable.Rows
                If Not (paymentDataRow.RowState = DataRowState.Deleted) Then
                    ' Only rows with c_arcode "P" are used. The zero test is a text comparison, so
                    ' an open balance stored in any other form than "0.00" still passes.
                    If paymentDataRow.Item("c_arcode") = "P" And paymentDataRow.Item("c_openbal") <> "0.00" Then
                        Decimal.TryParse(paymentDataRow.Item("c_openbal"), decOrderBalance)
                        ' The open payment is negated before it is added. Example: c_openbal
                        ' "25.00" with c_pbalance 100.00 gives a new c_pbalance of 75.00, and
                        ' c_cbalance becomes c_balance plus 75.00.
                        decOrderBalance *= -1
                        ' Update Customer Information
                        strCustomerNumber = paymentDataRow.Item("c_custno")
                        ' Search For Customer Code and Update Customer record
                        For Each componentDataRow In componentDataTable.Rows
                            If componentDataRow.c_custno = strCustomerNumber Then
                                ' Set Customer Balances
                                Decimal.TryParse(componentDataRow.c_balance, decPBalance)
                                Decimal.TryParse(componentDataRow.c_cbalance, decCBalance)
                                Decimal.TryParse(componentDataRow.c_pbalance, decPMTBalance)
                                decPMTBalance += decOrderBalance
                                decCBalance = decPBalance + decPMTBalance
                                ' Load Values in proper fields
                                componentDataRow.c_lstsync = DateTime.Now
                                ' Only c_pbalance, c_cbalance and c_lstsync are written here.
                                ' c_balance is read for the sum but is left unchanged.
                                componentDataRow.c_pbalance = decPMTBalance.ToString("N2")
                                componentDataRow.c_cbalance = decCBalance.ToString("N2")

                                Exit For
                            End If
                        Next componentDataRow
                    End If
                End If
            Next
        End If
    End Sub

#End Region


End Class
