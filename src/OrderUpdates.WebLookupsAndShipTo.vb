Partial Public Class OrderUpdates
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Sets the status of matching web-order rows for one customer and ship-to. A slot 18 value of
    ''' "Remove" marks them P and any other value marks them O. Slots 19 and 20 supply the invoice
    ''' and store numbers that pick the rows.
    ''' </summary>
    Private Sub pp_UpdWebOrders3()

        'special function to change web orders to open if the customer 
        'deletes lines from their cart

        UpdTitle.Text = "Updating Web Orders"
        ' Refresh repaints the label at once, since the work below runs on the UI thread and the
        ' form would not otherwise redraw until the method returns.
        UpdTitle.Refresh()

        Dim blnTransChanged As Boolean = False

        Dim strChangeType As String = f_ReturnValuesC(18, 1)
        Dim strInvNo As String = f_ReturnValuesC(19, 1)
        Dim strStrNo As String = f_ReturnValuesC(20, 1)

        ' The loop checks the same customer and ship-to values again, so only rows for that pair
        ' are changed, whatever the table holds.
        WebOrdersTableAdapter.FillByCustNoShip(Me.GenLedgerDataSet.WebOrders, "004902", "004370", "C")

        For Each rowWebTrans As DataRow In GenLedgerDataSet.WebOrders.Rows
            ' Deleted rows are skipped because reading their items throws.
            If rowWebTrans.RowState <> DataRowState.Deleted Then
                If "004902" = rowWebTrans.Item("c_custno") And
                    "004370" = rowWebTrans.Item("c_shipno") Then
                    If Not IsDBNull(rowWebTrans.Item("c_comt1")) Then
                        ' Characters 1 to 6 of the comment field are compared with the invoice
                        ' number and characters 8 to 13 with the store number; for "123456-000789"
                        ' the parts compared are "123456" and "000789".
                        If Mid$(rowWebTrans.Item("c_comt1"), 1, 6) = strInvNo And Mid$(rowWebTrans.Item("c_comt1"), 8, 6) = strStrNo Then
                            ' Trim lets a padded value such as "Remove  " still count as a
                            ' removal; any other value, including an empty one, reopens the row.
                            If Trim$(strChangeType) = "Remove" Then
                                rowWebTrans.Item("c_statcode") = "P"
                                blnTransChanged = True
                            Else
                                rowWebTrans.Item("c_statcode") = "O"
                                blnTransChanged = True

                            End If
                        End If
                    End If
                End If

            End If

        Next

        ' The save runs only when at least one row changed. A failed save reports "NOGOOD" in slot
        ' 8 instead of raising.
        If blnTransChanged = True Then
            'save changes to service trans

            Try

                Me.TableAdapterManagerGenLdg.UpdateAll(Me.GenLedgerDataSet)
            Catch ex As Exception
                p_PassValuesC(8, "NOGOOD")
            End Try

        End If

    End Sub


    ''' <summary>
    ''' Nets open invoices (status P) against open payment balances for the key in slot 9 and writes
    ''' the formatted result to slot 10.
    ''' </summary>
    Private Sub pp_ReturnCustBal()

        'supdate customer balance (CMS)

        UpdTitle.Text = "Calculating Account Balance (CMS)"
        UpdTitle.Refresh()

        Dim strCustKey As String = Trim$(f_ReturnValuesC(9, 1))

        ' Slot 10 is preset, so it still holds "0.00" if a fill below throws before the total is
        ' written.
        p_PassValuesC(10, "0.00")

        InvoiceTableAdapter.FillByCustNoStat(Me.OrdersDataSet.Invoice, strCustKey, "P")
        PaymentTableAdapter.FillByCustNoOpen(Me.OrdersDataSet.Payment, strCustKey, "0.00")

        'calculate account balance
        Dim tblPayment As DataTable = OrdersDataSet.Payment
        Dim tblInvoice As DataTable = OrdersDataSet.Invoice
        ' Nothing for a Decimal is zero, so both sums start at 0.
        Dim decCustBal As Decimal = Nothing
        Dim decCustBal1 As Decimal = Nothing

        ' Rows are read late bound as Object, so column names are resolved only at run time and a
        ' wrong name fails only when that line runs.
        For Each rowInv As Object In tblInvoice.Rows

            If rowInv.c_custno = strCustKey Then
                ' When a value will not parse, decCustBal1 is set to zero, so that row adds
                ' nothing rather than repeating the previous row's amount.
                Decimal.TryParse(rowInv.c_ibal, decCustBal1)
                decCustBal = decCustBal + decCustBal1
            End If
        Next

        For Each rowPaym As Object In tblPayment.Rows
            If rowPaym.c_custno = strCustKey Then
                Decimal.TryParse(rowPaym.c_openbal, decCustBal1)
                ' Payments are negated so they reduce the balance. Invoices of 100.00 and 50.25
                ' with a 30.00 open payment give 120.25.
                decCustBal1 = decCustBal1 * -1
                decCustBal = decCustBal + decCustBal1
            End If
        Next
        Dim strDecCustBal As String = ""
        ' N2 gives two decimals with group separators from the current culture, so 1234.5 becomes
        ' "1,234.50" under US settings.
        strDecCustBal = decCustBal.ToString("N2")

        p_PassValuesC(10, strDecCustBal)

        'end update balance

    End Sub

    ''' <summary>
    ''' Looks up the item in slot 20 and writes its trimmed location to slot 21. It writes "None"
    ''' when the item number is empty or no inventory row matches.
    ''' </summary>
    Private Sub pp_GetItemLocation()

        'special update for order dtl to update the transfer location

        UpdTitle.Text = "Loading Transfer Location"
        UpdTitle.Refresh()

        Dim strItemNo As String = f_ReturnValuesC(20, 1)
        Dim strItemLoc As String = "None"

        If f_IsStringEmpty(strItemNo) = False Then

            'this is for the special orders only

            Me.InventoryDataSet.Inventory.Clear()
            ' The table is cleared first so a row from an earlier lookup cannot supply the
            ' location.
            Me.InventoryTableAdapter.FillByKeyID(Me.InventoryDataSet.Inventory, strItemNo)
            Dim tbl As DataTable = InventoryDataSet.Inventory
            For Each rowTran2 As Object In tbl.Rows
                If rowTran2.c_keyid = strItemNo Then
                    strItemLoc = Trim(rowTran2.c_location)
                    ' The first matching row wins, and the jump leaves the loop straight to
                    ' writing the result.
                    GoTo ExitHere
                End If
            Next
        End If
ExitHere:
        p_PassValuesC(21, strItemLoc)

    End Sub

    ''' <summary>
    ''' Slot 8 starts as "GOOD" and becomes "NOGOOD" when a save fails or the ship-to still has
    ''' billing activity. Type "U" edits the account; type "C" only runs the removal check and
    ''' removes nothing here.
    ''' </summary>
    Private Sub pp_ShipToEdit()

        UpdTitle.Text = "Updating On-Demand Service Account"
        UpdTitle.Refresh()

        Dim strShipNo As String = f_ReturnValuesC(10, 1)
        Dim strCompany As String = f_ReturnValuesC(11, 1)
        Dim strLocPhone As String = f_ReturnValuesC(12, 1)
        Dim strCellPhone As String = f_ReturnValuesC(13, 1)
        Dim strEmail As String = f_ReturnValuesC(14, 1)
        Dim strAddr1 As String = f_ReturnValuesC(15, 1)
        Dim strAddr2 As String = f_ReturnValuesC(16, 1)
        Dim strCity As String = f_ReturnValuesC(17, 1)
        Dim strContact As String = f_ReturnValuesC(18, 1)
        Dim strInvno As String = f_ReturnValuesC(19, 1)
        Dim strUpdateType As String = f_ReturnValuesC(20, 1)
        p_PassValuesC(8, "GOOD")

        'update customer service file with new info
        Dim tbl As DataTable
        tbl = CustomerDataSet.ShipTo
        Me.CustomerDataSet.ShipTo.Clear()
        ' tbl refers to this same ShipTo table, so after the clear and fill it holds only rows for
        ' this ship number.
        Me.ShipToTableAdapter.FillByShipNo(Me.CustomerDataSet.ShipTo, strShipNo)

        'update customer (on-demand)
        Dim blnShipToFound As Boolean = False
        Dim blnShipToFound2 As Boolean = False
        Dim datDateTodayMinus60 As Date

        If strUpdateType = "U" Then

            For Each rowCustomer As Object In tbl.Rows
                If rowCustomer.c_shipno = strShipNo Then
                    blnShipToFound = True

                    rowCustomer.c_dteupdated = DateTime.Now
                    rowCustomer.c_company = strCompany
                    rowCustomer.c_addr1 = strAddr1
                    rowCustomer.c_addr2 = strAddr2
                    rowCustomer.c_addr3 = strCity
                    rowCustomer.c_locphone = strLocPhone
                    rowCustomer.c_mobilephone = strCellPhone
                    rowCustomer.c_email = strEmail
                    rowCustomer.c_contact = strContact
                    ' The email-list flag is set on, then turned off when the trimmed email is
                    ' "ZNULL".
                    rowCustomer.c_emaillist = True
                    'set email list
                    If Trim(CStr(rowCustomer.c_email)) = "ZNULL" Then
                        rowCustomer.c_emaillist = False
                    Else
                        ' Both branches end the loop, so only the first matching row is edited.
                        Exit For
                    End If
                    Exit For

                End If

            Next
            ' Nothing is saved when the ship number was not found, and slot 8 then stays "GOOD".
            If blnShipToFound = True Then
                Try

                    Me.TableAdapterManagerCust.UpdateAll(Me.CustomerDataSet)

                Catch ex As Exception
                    p_PassValuesC(8, "NOGOOD")
                End Try
            End If
        End If


        'if service call then update
        If strUpdateType = "C" Then

            For Each rowCustomer As Object In tbl.Rows
                If rowCustomer.c_shipno = strShipNo Then
                    blnShipToFound = True
                    Exit For
                End If
            Next

            'if customer found then check it can be removed
            If blnShipToFound = True Then

                'first check service record or inventory trans not billed out
                Me.InvoiceTableAdapter.FillByShipNoStat(Me.OrdersDataSet.Invoice, strShipNo, "P")
                Me.MasterTableAdapter.FillByShipNoStat(Me.OrdersDataSet.Master, strShipNo, "O")

                Dim tblInv As DataTable = OrdersDataSet.Invoice
                Dim tblMast As DataTable = OrdersDataSet.Master
                For Each rowInv As Object In tblInv.Rows
                    ' Any open invoice (status P) for this ship-to, other than the one in slot 19,
                    ' blocks removal.
                    If rowInv.c_shipno = strShipNo And Not rowInv.c_invno = strInvno Then
                        blnShipToFound2 = True
                        GoTo DoneHere1
                    End If
                Next
DoneHere1:

                For Each rowMaster As Object In tblMast.Rows
                    ' Master rows with status O are checked the same way, again skipping the
                    ' invoice in slot 19.
                    If rowMaster.c_shipno = strShipNo And Not rowMaster.c_invno = strInvno Then
                        blnShipToFound2 = True
                        GoTo DoneHere2
                    End If
                Next
DoneHere2:

                'if shipto found still open then exit
                If blnShipToFound2 = True Then
                    p_PassValuesC(8, "NOGOOD")
                    ' Leaving here skips the closed-invoice check, which runs only when nothing is
                    ' open.
                    Exit Sub
                ElseIf blnShipToFound2 = False Then
                    ' tblInv points to the Invoice table this fill loads, so the next loop reads
                    ' the closed (status C) invoices.
                    Me.InvoiceTableAdapter.FillByShipNoStat(Me.OrdersDataSet.Invoice, strShipNo, "C")
                    datDateTodayMinus60 = f_ReturnFilterDateTimes(Nothing, DateTime.Now.AddDays(-60))
                    For Each rowInv As Object In tblInv.Rows
                        If rowInv.c_shipno = strShipNo Then
                            ' The comparison is inclusive, so an invoice closed exactly at the
                            ' cutoff built from 60 days back also blocks removal.
                            If rowInv.c_dteclosed >= datDateTodayMinus60 Then
                                blnShipToFound2 = True
                                GoTo DoneHere3
                            End If
                        End If
                    Next
DoneHere3:

                    'if shipto found still open then exit
                    If blnShipToFound2 = True Then
                        p_PassValuesC(8, "NOGOOD")
                    End If

                End If

            End If
        End If
    End Sub
End Class
