Partial Public Class OrderEntry2
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' For each candidate invoice in vp_DeletedCodes 500 to 599, finds the live Master row. If that
    ''' order qualifies, it gets a new number from the MiscUpdates counter, adds a back-order row
    ''' with the same header details and zeroed amounts, copies the items, recalculates totals and
    ''' queues the order for printing.
    ''' </summary>
    Private Sub SubUpdateBackOrder()
        Dim b_Table As DataTable = OrdersDataSet.Master
        Dim b_CardId As String = ""
        Dim b_Name As String = ""
        Dim b_Invno As String = ""

        Dim b_Company As String = ""
        Dim b_Address As String = ""
        Dim b_Warehouse As String = ""
        Dim b_Custno As String = ""
        Dim b_Shipno As String = ""
        Dim b_Terms As String = ""
        Dim b_Terrcode As String = ""
        Dim b_Taxcode As String = ""
        Dim b_Shipvia As String = ""
        Dim b_Ponum As String = ""
        Dim b_Cashdisc As Boolean = False
        Dim b_Salestax As Boolean = False
        Dim b_Taxitem As Boolean = False
        Dim b_Comment1 As String = ""
        Dim b_Comment2 As String = ""
        Dim b_Comment3 As String = ""
        Dim b_OrderFrom As String = ""
        Dim b_Route As String = ""
        Dim b_UserCT As String = ""
        Dim b_Deptcode As String = ""
        Dim b_Mapcode As String = ""

        Dim b_HasFound As Boolean = False

        ' Empty slots are skipped. b_HasFound is reset for each candidate, so one invoice's
        ' success cannot trigger a row for the next.
        For b_Ctr As Integer = 500 To 599
            If Not ValidationUtilities.f_IsStringEmpty(vp_DeletedCodes(b_Ctr)) Then
                b_HasFound = False

                b_Name = Mid(vp_DeletedCodes(b_Ctr), 1, 8)

                For Each b_Row As DataRow In b_Table.Rows
                    With b_Row
                        ' Deleted rows are skipped because their values cannot be read through
                        ' Item.
                        If .RowState <> DataRowState.Deleted AndAlso
                            .Item("c_invno") = b_Name Then

                            ' Only an order whose status is not "O", whose type is "S" and whose
                            ' c_inhouse is False qualifies. The row created below is typed "B"
                            ' with status "O", so it can never qualify as a source itself.
                            If (.Item("c_statcode") <> "O" And .Item("c_typeorder") = "S") And
                                .Item("c_inhouse") = False Then
                                ' Header values are read from the bound controls, not from the
                                ' row, so the binding source must first be positioned on this
                                ' invoice.
                                MasterBindingSource.Position = MasterBindingSource.Find("c_invno", b_Name)

                                ' If the text box does not show the invoice, the lookup did not
                                ' land on it. The row is abandoned with b_HasFound still False, so
                                ' no back order is made.
                                If C_invnoTextBox.Text <> b_Name Then
                                    Exit For
                                End If

                                b_Company = C_companyTextBox.Text
                                b_Address = C_addressTextBox.Text
                                b_Warehouse = C_warehouseTextBox.Text
                                b_Custno = C_custnoTextBox.Text
                                b_Shipno = C_shipnoTextBox.Text
                                b_Terms = C_termsComboBox.Text
                                b_Terrcode = C_terrcodeTextBox.Text
                                b_Taxcode = C_taxcodeTextBox.Text
                                b_Shipvia = C_shipviaComboBox.Text
                                b_Ponum = C_ponumTextBox.Text
                                ' The three flags are cleared before the check boxes are read, so
                                ' a value from an earlier candidate cannot carry over.
                                b_Cashdisc = False
                                b_Salestax = False
                                b_Taxitem = False
                                If C_cashdiscCheckBox.CheckState = CheckState.Checked Then
                                    b_Cashdisc = True
                                End If
                                If C_salestaxCheckBox.CheckState = CheckState.Checked Then
                                    b_Salestax = True
                                End If
                                If C_taxitemCheckBox.CheckState = CheckState.Checked Then
                                    b_Taxitem = True
                                End If
                                b_Comment1 = C_comt1TextBox.Text
                                b_Comment2 = C_comt2TextBox.Text
                                b_Comment3 = C_comt3TextBox.Text
                                b_OrderFrom = C_orderfromTextBox.Text
                                b_Route = C_routeTextBox.Text
                                b_UserCT = C_userspTextBox.Text
                                b_Deptcode = C_deptcodeTextBox.Text
                                b_Mapcode = C_mapcodeTextBox.Text

                                ' The warehouse is passed in slot 9 ahead of the counter dialog.
                                ' The dialog's answer is then read back from slot 9.
                                p_PassValuesC(9, b_Warehouse)

                                Using currentForm = New MiscUpdates
                                    currentForm.ReceiveVars("WorkNo")
                                    currentForm.TopLevel = True
                                    currentForm.ShowDialog()
                                End Using

                                Dim b_WONumb = f_ReturnValuesC(9, 1)

                                ' A result starting with "NOGOOD" means no number was issued. The
                                ' user is warned and this candidate is dropped.
                                If Mid(b_WONumb, 1, 6) = "NOGOOD" Then
                                    v_Msg = "Counter Error... Unable to create Back Order for " & b_Name
                                    v_MsgIcon = 1
                                    p_GetOkOnly()
                                    Exit For
                                Else
                                    b_Invno = b_WONumb
                                    b_HasFound = True
                                End If

                            End If

                            ' The search stops at the first live row with this invoice, whether or
                            ' not that row qualified.
                            Exit For

                        End If

                    End With
                Next

                If b_HasFound Then
                    ' AddNew followed by EndEdit commits a new Master row carrying only the new
                    ' invoice number. The loop below finds that row by number and fills in the
                    ' rest.
                    MasterBindingSource.AddNew()
                    C_invnoTextBox.Text = b_Invno
                    MasterBindingSource.EndEdit()
                    b_HasFound = False

                    ' b_Row has no declared type here, so the typed column properties are reached
                    ' by late binding.
                    For Each b_Row In b_Table.Rows
                        If b_Row.c_invno = b_Invno Then
                            b_Row.c_company = b_Company
                            b_Row.c_address = b_Address
                            b_Row.c_warehouse = b_Warehouse
                            b_Row.c_custno = b_Custno
                            b_Row.c_shipno = b_Shipno
                            b_Row.c_terms = b_Terms
                            ' All money fields start as "0.00". ReCalTotal later rebuilds the
                            ' totals from the copied items.
                            b_Row.c_totsale = "0.00"
                            b_Row.c_ibal = "0.00"
                            b_Row.c_colamt = "0.00"
                            b_Row.c_discbal = "0.00"
                            b_Row.c_discamt = "0.00"
                            b_Row.c_sttax = "0.00"
                            b_Row.c_cttax = "0.00"
                            b_Row.c_cytax = "0.00"
                            b_Row.c_subtotal = "0.00"
                            b_Row.c_shipamt = "0.00"
                            b_Row.c_sltax = "0.00"
                            b_Row.c_ups1 = "0.00"
                            b_Row.c_ups2 = "0.00"
                            b_Row.c_ups3 = "0.00"
                            b_Row.c_ups4 = "0.00"
                            b_Row.c_ups5 = "0.00"
                            b_Row.c_taxable = "0.00"
                            b_Row.c_wholesale = "0.00"
                            b_Row.c_taxcode = b_Taxcode
                            b_Row.c_terrcode = b_Terrcode
                            b_Row.c_shipvia = b_Shipvia
                            ' Added and updated are stamped now, and the required date is two days
                            ' later. For example, an order added at 10:00 on a Monday is required
                            ' at 10:00 on the Wednesday.
                            b_Row.c_dteadded = Date.Now
                            b_Row.c_dteupdated = Date.Now
                            b_Row.c_dterequire = Date.Now.AddDays(2)
                            b_Row.c_ponum = b_Ponum
                            b_Row.c_cashdisc = b_Cashdisc
                            b_Row.c_shipping = False
                            b_Row.c_salestax = b_Salestax
                            b_Row.c_taxitem = b_Taxitem
                            b_Row.c_typeorder = "B"
                            b_Row.c_statcode = "O"
                            ' b_CardId is never changed from its empty start value, so the back
                            ' order carries an empty card id.
                            b_Row.c_cardid = b_CardId
                            b_Row.c_convquote = False
                            b_Row.c_comt1 = b_Comment1
                            b_Row.c_comt2 = b_Comment2
                            b_Row.c_comt3 = b_Comment3
                            b_Row.c_orderfrom = b_OrderFrom
                            b_Row.c_route = b_Route
                            b_Row.c_arcode = ""
                            b_Row.c_discdays = "0"
                            b_Row.c_closed = "N"
                            b_Row.c_userct = b_UserCT
                            b_Row.c_deptcode = b_Deptcode
                            b_Row.c_mapcode = b_Mapcode
                            b_Row.c_cost = "0.00"
                            b_Row.c_commbase = "0.00"
                            b_Row.c_commamt = "0.00"
                            b_Row.c_inhouse = False
                            b_Row.c_totbalpluscol = "0.00"
                            b_HasFound = True
                            Exit For
                        End If
                    Next

                    ' The next steps run only if the new row was found and filled in.
                    If b_HasFound Then
                        ' The binding source is repositioned and checked again, so that the item
                        ' copy, the totals and the print setup act on the new back order rather
                        ' than on the source order.
                        MasterBindingSource.Position = MasterBindingSource.Find("c_invno", b_Invno)

                        If C_invnoTextBox.Text = b_Invno Then

                            ' The original invoice number is passed so its items can be copied
                            ' under the current, new order.
                            AddBckOrdItems(b_Name)

                            ReCalTotal(True)

                            MasterBindingSource.EndEdit()

                            ' Registers the new order for printing through f_SetUpPrintUpd.
                            f_SetUpPrintUpd("AddCode", True)

                        End If

                    End If

                End If

            End If
        Next

    End Sub

    ''' <summary>
    ''' Runs only when v_cCalCustBalance slot 0 holds a code. It first asks OrderUpdates to
    ''' recalculate balances, retrying on failure. It then reloads each listed customer's balances
    ''' into CustomerDataSet.Billing.
    ''' </summary>
    Private Sub SubUpdCustBal()

        If Not ValidationUtilities.f_IsStringEmpty(v_cCalCustBalance(0)) Then
            p_PassValuesC(9, vp_GLprogCode)

            Using currentForm = New OrderUpdates
                currentForm.ReceiveVars("CalCustBal", Date.Now, NoAry)
                currentForm.TopLevel = True
                ' The first attempt runs with "N" in slot 8. After each "NOGOOD" result the dialog
                ' is shown again with "E", giving at most three attempts in all.
                p_PassValuesC(8, "N")
                currentForm.ShowDialog()

                If Trim(f_ReturnValuesC(8, 1)) = "NOGOOD" Then
                    p_PassValuesC(8, "E")
                    currentForm.ShowDialog()
                End If

                If Trim(f_ReturnValuesC(8, 1)) = "NOGOOD" Then
                    p_PassValuesC(8, "E")
                    currentForm.ShowDialog()
                End If

                ' After the third failure, each entry whose trimmed length is seven is cut to its
                ' first six characters and reported separately. For example, "ABC1234" becomes
                ' "ABC123".
                If Trim(f_ReturnValuesC(8, 1)) = "NOGOOD" Then
                    For Ctr As Short = 0 To 49
                        If Not ValidationUtilities.f_IsStringEmpty(v_cCalCustBalance(Ctr)) AndAlso
                            Len(Trim(v_cCalCustBalance(Ctr))) = 7 Then
                            v_cCalCustBalance(Ctr) = Mid(v_cCalCustBalance(Ctr), 1, 6)

                            v_Msg = "Unable to update Account Balance - (" & Trim(v_cCalCustBalance(Ctr)) &
                                ") This can be fixed by accessing this account and selecting ReSet (Aging) or by running Global ReSet Balance (Utility)..."
                            v_MsgIcon = 4
                            p_GetOkOnly()
                        End If
                    Next
                End If
            End Using

            Dim b_CustBal As Decimal
            Dim b_CustPBal As Decimal
            Dim b_CustTBal As Decimal
            Dim b_Table As DataTable = CustomerDataSet.Billing
            Dim b_CustNo As String = ""

            ' This pass runs whether or not the recalculation succeeded, and it also uses the
            ' entries shortened above.
            For Ctr = 0 To 49
                If Not ValidationUtilities.f_IsStringEmpty(v_cCalCustBalance(Ctr)) Then
                    p_PassValuesC(20, v_cCalCustBalance(Ctr))

                    Using currentForm = New OrderUpdates
                        currentForm.ReceiveVars("LoadCustBal", Date.Now, NoAry)
                        currentForm.TopLevel = True
                        currentForm.ShowDialog()
                    End Using

                    b_CustNo = Trim(f_ReturnValuesC(20, 1))
                    ' TryParse sets the value to zero on unparsable text. For example, "120.50"
                    ' and "30.00" give a combined balance of 150.50. If the first value is bad,
                    ' only the second is counted.
                    Decimal.TryParse(f_ReturnValuesC(21, 1), b_CustBal)
                    Decimal.TryParse(f_ReturnValuesC(22, 1), b_CustPBal)
                    b_CustTBal = b_CustBal + b_CustPBal

                    For Each b_Row In b_Table.Rows
                        If b_Row.c_custno = b_CustNo Then
                            ' N2 formatting follows the current culture and adds group separators.
                            ' For example, 1234.5 becomes "1,234.50" under en-US.
                            b_Row.c_balance = b_CustBal.ToString("N2")
                            b_Row.c_pbalance = b_CustPBal.ToString("N2")
                            b_Row.c_cbalance = b_CustTBal.ToString("N2")
                            ' The credit alert is cleared first, then set only when slot 23
                            ' returns "Y", so a stale alert does not survive a reload.
                            b_Row.c_crdalert = False

                            If Trim(f_ReturnValuesC(23, 1)) = "Y" Then
                                b_Row.c_crdalert = True
                            End If

                            ' Only the first Billing row with this customer number is updated. The
                            ' jump goes straight to the next entry in the list.
                            GoTo FindNext

                        End If
                    Next

                End If
FindNext:
            Next

        End If
    End Sub

    ''' <summary>
    ''' Shows GLUpdates with a command built from "PostJournal" and vp_GLprogCode. For example, a
    ''' code of "XY" sends "PostJournalXY".
    ''' </summary>
    Private Sub SubUpdJournal()

        Using currentForm = New GLUpdates
            currentForm.ReceiveVars("PostJournal" & vp_GLprogCode)
            currentForm.TopLevel = True
            currentForm.ShowDialog()
        End Using

    End Sub

    Private Sub SubUpdPrtQue()

        vp_IsManualPrt = False

        ' All 500 slots are cleared so the slot 0 test below reflects only this run.
        For Ctr1 = 0 To 499
            v_cLostSalesUpdAry(Ctr1, 0) = ""
            v_cLostSalesUpdAry(Ctr1, 1) = ""
        Next

        ' Entries 50 to 99 are queued before entries 0 to 49. Each one goes into the first empty
        ' slot, marked "U", using its first eight characters. If all 500 slots are full, the entry
        ' is not added.
        For x = 50 To 99
            If Not ValidationUtilities.f_IsStringEmpty(vp_DeletedCodes(x)) Then
                For Ctr3 = 0 To 499
                    If ValidationUtilities.f_IsStringEmpty(v_cLostSalesUpdAry(Ctr3, 0)) Then
                        v_cLostSalesUpdAry(Ctr3, 0) = Mid(vp_DeletedCodes(x), 1, 8)
                        v_cLostSalesUpdAry(Ctr3, 1) = "U"
                        Exit For
                    End If
                Next
            End If
        Next

        For Ctr4 = 0 To 49
            If Not ValidationUtilities.f_IsStringEmpty(vp_DeletedCodes(Ctr4)) Then
                For Ctr5 = 0 To 499
                    If ValidationUtilities.f_IsStringEmpty(v_cLostSalesUpdAry(Ctr5, 0)) Then
                        v_cLostSalesUpdAry(Ctr5, 0) = Mid(vp_DeletedCodes(Ctr4), 1, 8)
                        v_cLostSalesUpdAry(Ctr5, 1) = "U"
                        Exit For
                    End If
                Next
            End If
        Next

        ' Slots are filled in order from 0, so a filled slot 0 means at least one order was
        ' queued.
        If Not ValidationUtilities.f_IsStringEmpty(v_cLostSalesUpdAry(0, 0)) Then

            ' Allows up to six attempts. Slot 8 is set to "GOOD" before each one, so only a
            ' "NOGOOD" from the current attempt counts as failure.
            For Ctr As Short = 0 To 5
                p_PassValuesC(8, "GOOD")

                Using q As New OrderUpdates
                    q.ReceiveVars("UpdPrintQue", Date.Now, NoAry)
                    q.TopLevel = True
                    q.ShowDialog()
                End Using

                ' Any result other than "NOGOOD" counts as success and ends the retries.
                If Trim(f_ReturnValuesC(8, 1)) <> "NOGOOD" Then

                    Exit For

                End If

                ' Only the sixth failure, Ctr = 5, reaches the Else branch. That branch shows the
                ' OK-only warning that one or more orders may not print.
                If Ctr < 5 Then
                    v_Msg = "Unable to update General Journal, most likely another user has updated the table before you did..." &
                        " The system is designed to try at least 5 times before giving up, so you should select YES to try again..." &
                        " Would you like to try to update again?"
                    v_MsgIcon = 3
                    If v_ans = "No" Then

                    End If

                Else
                    v_Msg = "Unable to update one or more Orders into the Print Queue, you should record this transaction... Make sure it gets printed..."
                    v_MsgIcon = 1
                    p_GetOkOnly()

                End If

            Next

        End If

    End Sub


End Class
