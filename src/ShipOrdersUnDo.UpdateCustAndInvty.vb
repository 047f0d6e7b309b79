Partial Public Class ShipOrdersUnDo
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' For each order code in vp_DeletedCodes, reverses that order's subtotal in the customer's
    ''' Billing total for its period, then returns the order's lines and nonzero shipping charges
    ''' through SubUpdateInvInvty and f_SetInvtItemAryUpd. It only changes rows in the DataSets, and
    ''' saving them is left to the caller.
    ''' </summary>
    Private Sub SubUpdateCust()
        Dim ThisCustomer As String
        Dim HoldBalanceDec As Decimal
        Dim HoldCurrBalDec As Decimal
        Dim HoldPerBalDec As Decimal

        ' Billing holds only what FillByCustNo loads for the text box value. An order whose
        ' c_custno has no row here gets no Billing change, but its inventory and shipping updates
        ' still run.
        Me.BillingTableAdapter.FillByCustNo(Me.CustomerDataSet.Billing, Me.C_custnoTextBox.Text)
        Dim WorkTable2 As DataTable = CustomerDataSet.Billing
        Dim WorkTable As DataTable = OrdersDataSet.Master
        Dim PaymentTable As DataTable = OrdersDataSet.Payment

        Dim ThisInvno As String = ""
        Dim ThisIBal As Decimal = 0.0
        Dim ThisSubtotal As Decimal = 0.0
        HoldBalanceDec = 0.0
        HoldCurrBalDec = 0.0
        HoldPerBalDec = 0.0
        Dim ThisTypeOrder As String = ""
        Dim ThisStat As String = ""
        Dim ThisAgedPeriod As String = ""
        Dim ThisCustNo As String = ""
        Dim ThisSub As Decimal = 0.0
        Dim ThisStatus As String = ""
        Dim ThisInHouse As Boolean

        'start by finding Order to Update
        Dim iv As Integer = 50
        Dim ThisJournal As String = ""
        Dim ThisType As String = ""
        Dim ThisWarehouse As String = ""

        ' Nothing below sets this to True, so the balance block and the payment pass are both
        ' skipped.
        ThisInHouse = False
        Do While iv <= 99
            ' Empty slots are skipped, so the array can hold gaps anywhere between slots 50 and
            ' 99.
            If f_IsStringEmpty(vp_DeletedCodes(iv)) = False Then
                ThisInvno = Mid(vp_DeletedCodes(iv), 1, 8)
                For Each Row As DataRow In WorkTable.Rows
                    ' Rows already marked Deleted would throw on Item access, so they are passed
                    ' over.
                    If Row.RowState = DataRowState.Deleted Then Continue For

                    If Row.Item("c_invno") = ThisInvno Then
                        ' Only an order with c_typeorder "W", c_statcode "O" and c_inhouse False
                        ' is reversed. If the first live row with this invoice number fails the
                        ' test, the scan for that code stops with no updates at all.
                        If Row.Item("c_typeorder") = "W" _
                            And Row.Item("c_statcode") = "O" _
                            And Row.Item("c_inhouse") = False Then

                            ' Decimal.TryParse sets the result to 0 when a value won't parse, so
                            ' an unreadable amount reverses as zero.
                            Decimal.TryParse(Row.Item("c_ibal"), ThisIBal)
                            Decimal.TryParse(Row.Item("c_subtotal"), ThisSubtotal)
                            ThisTypeOrder = Row.Item("c_typeorder")
                            ThisStat = Row.Item("c_statcode")
                            ThisCustNo = Row.Item("c_custno")
                            ' The returned period must be "01" to "13" to match a c_curtNN column
                            ' below. Any other value matches neither Select, so no period total is
                            ' written.
                            ThisAgedPeriod = Main.f_ReturnPeriod(Row.Item("c_dteship"))

                        Else
                            Exit For
                        End If
                        'Now that we found the record we now find the Aged Period to process
                        'and we find the Customer record to update
                        For Each ROWMAS As Object In WorkTable2.Rows
                            ' ROWMAS is typed Object, so these column accesses are late-bound and
                            ' resolved at run time against the Billing row. Only the first row
                            ' with the same c_custno is updated, because of the Exit For below.
                            If ROWMAS.c_custno = ThisCustNo Then
                                Decimal.TryParse(ROWMAS.c_balance, HoldBalanceDec)
                                Decimal.TryParse(ROWMAS.c_cbalance, HoldCurrBalDec)
                                Decimal.TryParse(ROWMAS.c_pbalance, HoldPerBalDec)

                                Select Case ThisAgedPeriod
                                    Case "01"
                                        Decimal.TryParse(ROWMAS.c_curt01, ThisSub)
                                    Case "02"
                                        Decimal.TryParse(ROWMAS.c_curt02, ThisSub)
                                    Case "03"
                                        Decimal.TryParse(ROWMAS.c_curt03, ThisSub)
                                    Case "04"
                                        Decimal.TryParse(ROWMAS.c_curt04, ThisSub)
                                    Case "05"
                                        Decimal.TryParse(ROWMAS.c_curt05, ThisSub)
                                    Case "06"
                                        Decimal.TryParse(ROWMAS.c_curt06, ThisSub)
                                    Case "07"
                                        Decimal.TryParse(ROWMAS.c_curt07, ThisSub)
                                    Case "08"
                                        Decimal.TryParse(ROWMAS.c_curt08, ThisSub)
                                    Case "09"
                                        Decimal.TryParse(ROWMAS.c_curt09, ThisSub)
                                    Case "10"
                                        Decimal.TryParse(ROWMAS.c_curt10, ThisSub)
                                    Case "11"
                                        Decimal.TryParse(ROWMAS.c_curt11, ThisSub)
                                    Case "12"
                                        Decimal.TryParse(ROWMAS.c_curt12, ThisSub)
                                    Case "13"
                                        Decimal.TryParse(ROWMAS.c_curt13, ThisSub)
                                End Select
                                ' Reverses the sale in that period. For example, with period "03",
                                ' a c_curt03 of 1,250.00 and a c_subtotal of 200.00, the new
                                ' c_curt03 is written as "1,050.00".
                                ThisSub = Decimal.Subtract(ThisSub, ThisSubtotal)
                                Select Case ThisAgedPeriod
                                    Case "01"
                                        ROWMAS.c_curt01 = ThisSub.ToString("N2")
                                    Case "02"
                                        ROWMAS.c_curt02 = ThisSub.ToString("N2")
                                    Case "03"
                                        ROWMAS.c_curt03 = ThisSub.ToString("N2")
                                    Case "04"
                                        ROWMAS.c_curt04 = ThisSub.ToString("N2")
                                    Case "05"
                                        ROWMAS.c_curt05 = ThisSub.ToString("N2")
                                    Case "06"
                                        ROWMAS.c_curt06 = ThisSub.ToString("N2")
                                    Case "07"
                                        ROWMAS.c_curt07 = ThisSub.ToString("N2")
                                    Case "08"
                                        ROWMAS.c_curt08 = ThisSub.ToString("N2")
                                    Case "09"
                                        ROWMAS.c_curt09 = ThisSub.ToString("N2")
                                    Case "10"
                                        ROWMAS.c_curt10 = ThisSub.ToString("N2")
                                    Case "11"
                                        ROWMAS.c_curt11 = ThisSub.ToString("N2")
                                    Case "12"
                                        ROWMAS.c_curt12 = ThisSub.ToString("N2")
                                    Case "13"
                                        ROWMAS.c_curt13 = ThisSub.ToString("N2")
                                End Select

                                ' c_balance drops by the order's c_ibal, and c_cbalance becomes
                                ' the new balance plus c_pbalance. For example, 500.00 − 120.00 =
                                ' 380.00, and with a c_pbalance of 50.00, c_cbalance becomes
                                ' 430.00.
                                If ThisInHouse = True Then
                                    HoldBalanceDec = Decimal.Subtract(HoldBalanceDec, ThisIBal)
                                    HoldCurrBalDec = Decimal.Add(HoldBalanceDec, HoldPerBalDec)
                                    ROWMAS.c_balance = HoldBalanceDec.ToString("N2")
                                    ROWMAS.c_pbalance = HoldPerBalDec.ToString("N2")
                                    ROWMAS.c_cbalance = HoldCurrBalDec.ToString("N2")
                                End If

                                ' c_lstsync is stamped whenever a customer row is touched, even if
                                ' only a period total changed.
                                ROWMAS.c_lstsync = System.DateTime.Now
                                Exit For
                            End If
                        Next

                        ' Line items go back for the same invoice and period that were just
                        ' reversed.
                        Call SubUpdateInvInvty(ThisInvno, ThisAgedPeriod)
                        'Now Do the P records for Shipping
                        Decimal.TryParse(Row.Item("c_ups1"), ThisSubtotal)
                        '--Do Just the warehouse.  We don't return to inventory.
                        ThisWarehouse = "00000000000000000" & Trim(Row.Item("c_warehouse")) & "SHIPPING01"

                        ' Each of c_ups1 to c_ups4 goes to its own SHIPPING01 to SHIPPING04 key
                        ' for the order's trimmed warehouse, with quantity "1.00". Zero amounts,
                        ' including ones that failed to parse, make no call.
                        If Convert.ToDouble(ThisSubtotal) <> 0 Then
                            Call f_SetInvtItemAryUpd("AddCode", "3", ThisWarehouse, ThisAgedPeriod, ThisSubtotal.ToString("N2"), "1.00", "", "D", "na")
                        End If

                        Decimal.TryParse(Row.Item("c_ups2"), ThisSubtotal)
                        ThisWarehouse = "00000000000000000" & Trim(Row.Item("c_warehouse")) & "SHIPPING02"

                        If Convert.ToDouble(ThisSubtotal) <> 0 Then
                            Call f_SetInvtItemAryUpd("AddCode", "3", ThisWarehouse, ThisAgedPeriod, ThisSubtotal.ToString("N2"), "1.00", "", "D", "na")
                        End If

                        Decimal.TryParse(Row.Item("c_ups3"), ThisSubtotal)
                        ThisWarehouse = "00000000000000000" & Trim(Row.Item("c_warehouse")) & "SHIPPING03"

                        If Convert.ToDouble(ThisSubtotal) <> 0 Then
                            Call f_SetInvtItemAryUpd("AddCode", "3", ThisWarehouse, ThisAgedPeriod, ThisSubtotal.ToString("N2"), "1.00", "", "D", "na")
                        End If

                        Decimal.TryParse(Row.Item("c_ups4"), ThisSubtotal)
                        ThisWarehouse = "00000000000000000" & Trim(Row.Item("c_warehouse")) & "SHIPPING04"

                        If Convert.ToDouble(ThisSubtotal) <> 0 Then
                            Call f_SetInvtItemAryUpd("AddCode", "3", ThisWarehouse, ThisAgedPeriod, ThisSubtotal.ToString("N2"), "1.00", "", "D", "na")
                        End If

                        ' Only the first live matching master row is processed for each code.
                        Exit For
                    End If
                Next
            End If
            iv = iv + 1
        Loop

        'Now let's see if any Payments are slotted for deletion
        'Don't update Inventory though
        If ThisInHouse = True Then
            ' Each "P" row with an open balance other than "0.00" is negated and added to the
            ' customer's c_pbalance, and c_cbalance is recomputed. For example, an open balance of
            ' 75.00 takes a c_pbalance of 300.00 down to 225.00. Any other formatting of zero,
            ' such as "0", still takes this path.
            For Each ROW As DataRow In PaymentTable.Rows
                If ROW.RowState = DataRowState.Deleted Then Continue For

                ' c_openbal is compared as text, so only the exact string "0.00" counts as
                ' settled.
                If ROW.Item("c_arcode") = "P" And _
                ROW.Item("c_openbal") <> "0.00" Then
                    Decimal.TryParse(ROW.Item("c_openbal"), ThisIBal)
                    ThisIBal = Decimal.Multiply(ThisIBal, Decimal.MinusOne)
                    ThisCustNo = ROW.Item("c_custno")
                    For Each rowmas As Object In WorkTable2.Rows
                        If rowmas.c_custno = ThisCustNo Then
                            Decimal.TryParse(rowmas.c_balance, HoldBalanceDec)
                            Decimal.TryParse(rowmas.c_cbalance, HoldCurrBalDec)
                            Decimal.TryParse(rowmas.c_pbalance, HoldPerBalDec)
                            HoldPerBalDec = Decimal.Add(HoldPerBalDec, ThisIBal)
                            HoldCurrBalDec = Decimal.Add(HoldBalanceDec, HoldPerBalDec)
                            rowmas.c_lstsync = System.DateTime.Now
                            rowmas.c_pbalance = HoldPerBalDec.ToString("N2")
                            rowmas.c_cbalance = HoldCurrBalDec.ToString("N2")
                            Exit For
                        End If
                    Next
                End If
            Next
        End If
    End Sub
    ''' <summary>
    ''' Sends every live Details row of one invoice to f_SetInvtItemAryUpd under that row's
    ''' c_invtkeyid and the given period. Each row is passed with its subtotal and quantity as N2
    ''' strings. Duplicate item keys on one invoice produce one call each.
    ''' </summary>
    Private Sub SubUpdateInvInvty(ByVal ThisInvNo As String, ByVal ThisPeriod As String)
        Dim WorkTable As DataTable
        Dim InventoryTable As DataTable
        Dim ThisInvKey As String
        Dim ThisPrice As Decimal
        Dim ThisQty As Decimal
        Dim ThisAge As String

        Dim ThisInvKeyHold As String = ""
        'fill Key variables
        InventoryTable = Me.InventoryDataSet.Inventory
        WorkTable = OrdersDataSet.Details
        ThisInvKey = ThisInvNo
        ThisPrice = 0.0
        ThisQty = 0.0
        ThisAge = ThisPeriod
        'start by finding details to Update
        For Each ROW As DataRow In WorkTable.Rows
            If ROW.RowState = DataRowState.Deleted Then Continue For

            If ROW.Item("c_invno") = ThisInvKey Then
                ThisInvKeyHold = ROW.Item("c_invtkeyid")
                Decimal.TryParse(ROW.Item("c_subtotal"), ThisPrice)
                ' Normally the allocated quantity is what gets returned.
                Decimal.TryParse(ROW.Item("c_aloc"), ThisQty)
                ' A "Misc" line uses the ordered quantity instead, and the Trim lets padded class
                ' values match.
                If Trim(ROW.Item("c_class")) = "Misc" Then
                    Decimal.TryParse(ROW.Item("c_qtyord"), ThisQty)
                End If
                ' ThisPrice and ThisQty are set by TryParse on every row, so a value that fails to
                ' parse goes through as "0.00" and is not carried over from the previous line.
                Call f_SetInvtItemAryUpd("AddCode", "3", ThisInvKeyHold, ThisAge, ThisPrice.ToString("N2"), ThisQty.ToString("N2"), "", "D", "na")
            End If
        Next
    End Sub
End Class
