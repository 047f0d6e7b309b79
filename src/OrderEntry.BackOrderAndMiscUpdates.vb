Partial Public Class OrderEntry
    Inherits System.Windows.Forms.Form

#Region "Misc Updating Functions"

    ''' <summary>
    ''' For each listed order that qualifies, this copies the header from the bound controls and
    ''' gets a new number from MiscUpdates. It adds a new open "B" order with zeroed totals, copies
    ''' the old order's items into it, recalculates the totals and queues it for printing.
    ''' </summary>
    Private Sub SubUpdateBackOrder()
        Dim tmpMstTable As DataTable = OrdersDataSet.Master
        Dim tmpOldInvno As String = ""
        Dim tmpNewBackorder As String = ""
        Dim tmpFound As Boolean
        Dim tmpComp As String = ""
        Dim tmpAddr As String = ""
        Dim tmpWhse As String = ""
        Dim tmpCnum As String = ""
        Dim tmpSnum As String = ""
        Dim tmpTerm As String = ""
        Dim tmpTerr As String = ""
        Dim tmpTaxc As String = ""
        Dim tmpSvia As String = ""
        Dim tmpPoNo As String = ""
        Dim tmpCsh As Boolean = False
        Dim tmpSla As Boolean = False
        Dim tmpTxi As Boolean = False
        Dim tmpCom1 As String = ""
        Dim tmpCom2 As String = ""
        Dim tmpCom3 As String = ""
        Dim tmpOrdf As String = ""
        Dim tmpRout As String = ""
        Dim tmpUspr As String = ""
        Dim tmpDpcd As String = ""
        Dim tmpMpcd As String = ""
        Dim tmpFound1 As Boolean = False
        Dim tmpCard As String = ""
        Dim tmpj As Integer

        ' Empty slots are skipped, so entries need not be packed together.
        For tmpj = 500 To 599
            If f_IsStringEmpty((vp_DeletedCodes(tmpj))) Then Continue For
            ' tmpFound1 is reset for each entry, so a failed or unmatched entry never reuses the
            ' previous entry's back order number.
            tmpFound1 = False
            tmpOldInvno = Mid(vp_DeletedCodes(tmpj), 1, 8)
            For Each row As DataRow In tmpMstTable.Rows
                ' Reading fields of a deleted DataRow throws DeletedRowInaccessibleException, so
                ' deleted rows are skipped here and in the second search.
                If row.RowState = DataRowState.Deleted Then Continue For
                If row.Item("c_invno") = tmpOldInvno Then
                    ' Only a sales order ("S") whose status is not "O" and that is not in-house
                    ' gets a back order. For example, status "C", type "S" and c_inhouse False
                    ' qualifies, while status "O" does not.
                    If row.Item("c_statcode") <> "O" And row.Item("c_typeorder") = "S" And row.Item("c_inhouse") = False Then
                        ' Moving the binding position is what makes the text boxes show this row.
                        ' The header is then read from the controls, not from the row.
                        MasterBindingSource.Position = MasterBindingSource.Find("c_invno", tmpOldInvno)
                        ' The header is copied only when the form really shows the matching
                        ' invoice.
                        If C_invnoTextBox.Text = tmpOldInvno Then
                            tmpComp = C_companyTextBox.Text
                            tmpAddr = C_addressTextBox.Text
                            tmpWhse = C_warehouseTextBox.Text
                            tmpCnum = C_custnoTextBox.Text
                            tmpSnum = C_shipnoTextBox.Text
                            tmpTerm = C_termsComboBox.Text
                            tmpTerr = C_terrcodeTextBox.Text
                            tmpTaxc = C_taxcodeTextBox.Text
                            tmpSvia = C_shipviaComboBox.Text
                            tmpPoNo = C_ponumTextBox.Text
                            tmpCsh = False
                            tmpSla = False
                            tmpTxi = False
                            If C_cashdiscCheckBox.CheckState = CheckState.Checked Then tmpCsh = True
                            If C_salestaxCheckBox.CheckState = CheckState.Checked Then tmpSla = True
                            If C_taxitemCheckBox.CheckState = CheckState.Checked Then tmpTxi = True
                            tmpCom1 = C_comt1TextBox.Text
                            tmpCom2 = C_comt2TextBox.Text
                            tmpCom3 = C_comt3TextBox.Text
                            tmpOrdf = C_orderfromTextBox.Text
                            tmpRout = C_routeTextBox.Text
                            tmpUspr = C_userspTextBox.Text
                            tmpDpcd = C_deptcodeTextBox.Text
                            tmpMpcd = C_mapcodeTextBox.Text

                            ' Slot 9 carries the warehouse into the "WorkNo" dialog, and the same
                            ' slot is read back afterwards for the new number.
                            p_PassValuesC(9, tmpWhse)

                            Using tmpForm As New MiscUpdates()
                                tmpForm.ReceiveVars("WorkNo")
                                tmpForm.TopLevel = True
                                tmpForm.ShowDialog()
                            End Using

                            tmpNewBackorder = f_ReturnValuesC(9, 1)
                            ' A result beginning with "NOGOOD" means no number was issued.
                            ' tmpFound1 stays False, so no row is added for this entry.
                            If Mid(tmpNewBackorder, 1, 6) = "NOGOOD" Then
                                v_Msg = "Counter Error... Unable to create Back Order for " & tmpOldInvno
                                v_MsgIcon = 1
                                p_GetOkOnly()
                                GoTo DoneSearching
                            End If
                            tmpFound1 = True
                        End If
                    End If
                    ' The search stops at the first row with this invoice number, whether or not
                    ' that row qualified.
                    GoTo DoneSearching
                End If
            Next row
DoneSearching:
            If tmpFound1 Then
                ' The new row is committed with only its invoice number. The search below then
                ' finds it by that number and fills the remaining columns.
                MasterBindingSource.AddNew()
                C_invnoTextBox.Text = tmpNewBackorder
                MasterBindingSource.EndEdit()

                tmpFound = False
                ' The row is declared As Object, so the typed column properties are late-bound.
                For Each row As Object In tmpMstTable.Rows
                    If row.RowState = DataRowState.Deleted Then Continue For
                    If row.c_invno = tmpNewBackorder Then
                        row.c_company = tmpComp
                        row.c_address = tmpAddr
                        row.c_warehouse = tmpWhse
                        row.c_custno = tmpCnum
                        row.c_shipno = tmpSnum
                        row.c_terms = tmpTerm
                        ' Amounts are assigned as "0.00" strings and are converted to the column
                        ' types on assignment.
                        row.c_totsale = "0.00"
                        row.c_ibal = "0.00"
                        row.c_colamt = "0.00"
                        row.c_discbal = "0.00"
                        row.c_discamt = "0.00"
                        row.c_sttax = "0.00"
                        row.c_cttax = "0.00"
                        row.c_cytax = "0.00"
                        row.c_subtotal = "0.00"
                        row.c_shipamt = "0.00"
                        row.c_sltax = "0.00"
                        row.c_ups1 = "0.00"
                        row.c_ups2 = "0.00"
                        row.c_ups3 = "0.00"
                        row.c_ups4 = "0.00"
                        row.c_ups5 = "0.00"
                        row.c_taxable = "0.00"
                        row.c_wholesale = "0.00"
                        row.c_taxcode = tmpTaxc
                        row.c_terrcode = tmpTerr
                        row.c_shipvia = tmpSvia
                        row.c_dteadded = DateTime.Now
                        row.c_dteupdated = DateTime.Now
                        ' The required date is set two days after creation.
                        row.c_dterequire = DateTime.Now.AddDays(2)
                        row.c_ponum = tmpPoNo
                        row.c_cashdisc = tmpCsh
                        row.c_shipping = False
                        row.c_salestax = tmpSla
                        row.c_taxitem = tmpTxi
                        ' Type "B" with status "O" marks the row as an open back order. The filter
                        ' above never selects such a row as a source.
                        row.c_typeorder = "B"
                        row.c_statcode = "O"
                        row.c_cardid = tmpCard
                        row.c_convquote = False
                        row.c_comt1 = tmpCom1
                        row.c_comt2 = tmpCom2
                        row.c_comt3 = tmpCom3
                        row.c_orderfrom = tmpOrdf
                        row.c_route = tmpRout
                        row.c_arcode = ""
                        row.c_discdays = "0"
                        row.c_closed = "N"
                        row.c_userct = tmpUspr
                        row.c_deptcode = tmpDpcd
                        row.c_mapcode = tmpMpcd
                        row.c_cost = "0.00"
                        row.c_commbase = "0.00"
                        row.c_commamt = "0.00"
                        row.c_inhouse = False
                        row.c_totbalpluscol = "0.00"
                        tmpFound = True
                        Exit For
                    End If
                Next row
                If tmpFound Then
                    ' The new row is made current before AddBckOrdItems and ReCalTotal run, and
                    ' they run only if the form really shows it.
                    MasterBindingSource.Position = MasterBindingSource.Find("c_invno", tmpNewBackorder)
                    If C_invnoTextBox.Text = tmpNewBackorder Then
                        AddBckOrdItems(tmpOldInvno)
                        Call ReCalTotal(True)
                        MasterBindingSource.EndEdit()
                        f_SetUpPrintUpd("AddCode", True)
                    End If
                End If
            End If
        Next tmpj
    End Sub

    ''' <summary>
    ''' Recalculates the balances of the accounts listed in v_cCalCustBalance, retrying failures. It
    ''' then reloads each account's balances and credit alert into CustomerDataSet.Billing.
    ''' </summary>
    Private Sub SubUpdCustBal()
        Dim tmpCustNo As String = ""
        Dim tmpBal1 As Decimal, tmpBal2 As Decimal, tmpBal3 As Decimal
        Dim i As Short
        Dim tmpTable As DataTable
        ' Nothing is done when the first slot is empty, so the list is expected to fill from index
        ' 0.
        If f_IsStringEmpty((v_cCalCustBalance(0))) Then Exit Sub
        p_PassValuesC(9, vp_GLprogCode)

        Using tmpForm As New OrderUpdates()
            tmpForm.ReceiveVars("CalCustBal", DateTime.Now, NoAry)
            tmpForm.TopLevel = True
            ' The first "CalCustBal" run uses mode "N". Each of up to two retries reruns the same
            ' dialog with "E", for three attempts in total.
            p_PassValuesC(8, "N")
            tmpForm.ShowDialog()

            If Trim(f_ReturnValuesC(8, 1)) = "NOGOOD" Then
                p_PassValuesC(8, "E")
                tmpForm.ShowDialog()
            End If
            If Trim(f_ReturnValuesC(8, 1)) = "NOGOOD" Then
                p_PassValuesC(8, "E")
                tmpForm.ShowDialog()
            End If

            If Trim(f_ReturnValuesC(8, 1)) = "NOGOOD" Then
                For i = 0 To 49
                    If f_IsStringEmpty((v_cCalCustBalance(i))) Then Continue For
                    ' Only entries that are exactly 7 characters long are reported. They are cut
                    ' to their first 6 characters, so the reload loop below passes the shorter
                    ' value.
                    If Len(Trim(v_cCalCustBalance(i))) <> 7 Then Continue For

                    v_cCalCustBalance(i) = Mid(v_cCalCustBalance(i), 1, 6)
                    v_Msg = "Unable to update Account Balance - (" & Trim(v_cCalCustBalance(i)) & ") This can be fixed by accessing this account and selecting ReSet (Aging) or by running Global ReSet Balance (Utility)..."
                    v_MsgIcon = 4
                    p_GetOkOnly()
                Next i
            End If
        End Using

        tmpBal1 = 0.0
        tmpBal2 = 0.0
        tmpBal3 = 0.0
        tmpTable = CustomerDataSet.Billing
        For i = 0 To 49
            If f_IsStringEmpty((v_cCalCustBalance(i))) Then Continue For
            ' The reload runs for every non-empty entry, even after the recalculation failed.
            p_PassValuesC(20, v_cCalCustBalance(i)) ' Customer number

            Using tmpForm As New OrderUpdates()
                tmpForm.ReceiveVars("LoadCustBal", DateTime.Now, NoAry)
                tmpForm.TopLevel = True
                tmpForm.ShowDialog()
            End Using
            tmpCustNo = Trim(f_ReturnValuesC(20, 1))
            ' A failed parse sets the balance to 0. For example, slot 21 "150.00" and slot 22
            ' "25.50" give a c_cbalance of 175.50.
            Decimal.TryParse(f_ReturnValuesC(21, 1), tmpBal1)
            Decimal.TryParse(f_ReturnValuesC(22, 1), tmpBal2)
            tmpBal3 = tmpBal1 + tmpBal2
            For Each row As Object In tmpTable.Rows
                If row.c_custno = tmpCustNo Then
                    ' N2 uses the culture's group separator, so 1234.5 is stored as "1,234.50".
                    row.c_balance = tmpBal1.ToString("N2")
                    row.c_pbalance = tmpBal2.ToString("N2")
                    row.c_cbalance = tmpBal3.ToString("N2")
                    ' The credit alert is cleared first and set again only when slot 23 returns
                    ' "Y".
                    row.c_crdalert = False
                    If (Trim(f_ReturnValuesC(23, 1))) <> "Y" Then Exit For
                    row.c_crdalert = True
                    Exit For
                End If
            Next row
        Next
    End Sub

    ''' <summary>
    ''' Posts the general-ledger journal by sending the GLUpdates form "PostJournal" with
    ''' vp_GLprogCode appended directly to it.
    ''' </summary>
    Private Sub SubUpdJournal()
        Using tmpForm As New GLUpdates()
            tmpForm.ReceiveVars("PostJournal" & vp_GLprogCode)
            tmpForm.TopLevel = True
            tmpForm.ShowDialog()
        End Using
    End Sub

    ''' <summary>
    ''' Builds the list of changed orders in v_cLostSalesUpdAry, each flagged "U", and sends it to
    ''' the print queue through OrderUpdates. Failed attempts are retried up to six times in all.
    ''' </summary>
    Private Sub SubUpdPrtQue()
        Dim tmpI As Integer
        Dim tmpY As Integer

        vp_IsManualPrt = False
        ' All 500 rows of the shared array are cleared first, so entries from an earlier call are
        ' never sent again.
        For tmpI = 0 To 499
            v_cLostSalesUpdAry(tmpI, 0) = ""
            v_cLostSalesUpdAry(tmpI, 1) = ""
        Next tmpI
        ' Entries 50 to 99 are queued before entries 0 to 49. Each one goes into the first empty
        ' row, found by scanning from 0.
        For tmpI = 50 To 99
            If f_IsStringEmpty((vp_DeletedCodes(tmpI))) Then Continue For
            For tmpY = 0 To 499
                If f_IsStringEmpty((v_cLostSalesUpdAry(tmpY, 0))) Then
                    v_cLostSalesUpdAry(tmpY, 0) = Mid(vp_DeletedCodes(tmpI), 1, 8)
                    v_cLostSalesUpdAry(tmpY, 1) = "U"
                    Exit For
                End If
            Next tmpY
        Next tmpI
        For tmpI = 0 To 49
            If f_IsStringEmpty((vp_DeletedCodes(tmpI))) Then Continue For
            For tmpY = 0 To 499
                If f_IsStringEmpty((v_cLostSalesUpdAry(tmpY, 0))) Then
                    v_cLostSalesUpdAry(tmpY, 0) = Mid(vp_DeletedCodes(tmpI), 1, 8)
                    v_cLostSalesUpdAry(tmpY, 1) = "U"
                    Exit For
                End If
            Next tmpY
        Next tmpI

        ' If nothing was queued, the dialog is never opened.
        If f_IsStringEmpty((v_cLostSalesUpdAry(0, 0))) Then Exit Sub

        For tmpY = 0 To 5
            ' The result slot is preset to "GOOD" before each attempt, so only a dialog that
            ' writes "NOGOOD" counts as a failure.
            p_PassValuesC(8, "GOOD") ' Default good update return data
            Using tmpForm As New OrderUpdates()
                tmpForm.ReceiveVars("UpdPrintQue", DateTime.Now, NoAry)
                tmpForm.TopLevel = True
                tmpForm.ShowDialog()
            End Using

            ' The loop stops on the first attempt that does not report "NOGOOD".
            If Trim(f_ReturnValuesC(8, 1)) <> "NOGOOD" Then Exit For

            ' On the first five failures (tmpY 0 to 4) only the message text is set and the loop
            ' goes on to another attempt. The sixth failure shows the final warning.
            If tmpY < 5 Then
                v_Msg = "Unable to update Print Queue, most likely another user has updated the table before you did... The system is designed to try at least 5 times before giving up, so you should select YES to try again... Would you like to try to update again?"
                v_MsgIcon = 3
            Else
                v_Msg = "Unable to update one or more Orders into the Print Queue, you should record this transaction... Make sure it gets printed..."
                v_MsgIcon = 1
                p_GetOkOnly()
            End If
        Next tmpY

        Return
    End Sub

#End Region

End Class
