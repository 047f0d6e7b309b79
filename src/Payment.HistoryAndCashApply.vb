Partial Public Class Payment
    Inherits System.Windows.Forms.Form

    '
    Private Sub PostInvHistory(ByRef v_DoWhat As String)
        Dim i As Integer
        Dim vd_empty As Integer = 0
        ' Scans for the first row whose column 0 is blank. If all 50 rows are filled, vd_empty
        ' stays 0 and row 0 is overwritten.
        For i = 0 To 49
            If vp_arHistoryAry(i, 0) = "" Then
                vd_empty = i
                Exit For
            End If
        Next
        '-----------
        Select Case Trim(v_DoWhat)
            Case "Empty"    '00000000000000Empty0000000000000000
                ' Clears only columns 0 and 12, which are the columns the free-row scan and
                ' PostHistoryID check.
                For i = 0 To 49
                    vp_arHistoryAry(i, 0) = ""
                    vp_arHistoryAry(i, 12) = ""
                Next
                Call Main.f_SetJournalEntry("E", vp_GLprogCode, "N", "N", "N", "N", "N", "N", "N")
                Dim ii As Int16
                For ii = 0 To 499
                    vp_arCashDistAry(ii) = ""
                Next
                Exit Sub
            ' Falls through to the posting code below the Select.
            Case "Payment"
            Case Else
                Exit Sub
        End Select
        '-----------
        Dim vd_AmtPaid As Decimal = 0.0
        Dim vd_DiscAmt As Decimal = 0.0
        Dim vd_OpenBal As Decimal = 0.0
        ' vp_TotDiscHist is a Decimal and is converted to a string here for parsing.
        Decimal.TryParse(vp_TotDiscHist, vd_DiscAmt)
        Decimal.TryParse(CashC_amtpaidTextBox.Text, vd_AmtPaid)
        Decimal.TryParse(CashC_openbalTextBox.Text, vd_OpenBal)
        ' History stores payments as negatives. Example: a paid amount of 100.00 is written as
        ' -100.00.
        vd_AmtPaid = vd_AmtPaid * -1
        ' The discount is forced negative too, so 2.00 becomes -2.00 in column 7.
        If CDbl(vd_DiscAmt) > 0 Then
            vd_DiscAmt = vd_DiscAmt * -1
        End If
        '-----------
        Dim v_PayType As String
        Dim v_T3 As String
        '
        Call Main.f_ReturnStrDate(True, CashC_dtepaidDateTimePicker.Value)
        Call Main.p_PassValuesC(45, DeclareSystemVar.v_StrToDayDate)
        '----
        v_PayType = Trim(CashC_typeComboBox.Text)
        '-----------
        Dim v_PayDate As Date = CDate(CashC_dtepaidTextBox.Text)
        Call Main.f_ReturnStrDate(False, v_PayDate)
        '-----------
        vp_arHistoryAry(vd_empty, 0) = CashC_custnoTextBox.Text
        vp_arHistoryAry(vd_empty, 1) = ""
        vp_arHistoryAry(vd_empty, 2) = CashC_refnoTextBox.Text
        vp_arHistoryAry(vd_empty, 3) = "PAYMENT, Type - " & Trim(CashC_typeComboBox.Text)
        '-----
        If Mid(v_PayType, 1, 3) = "008" Then
            vp_arHistoryAry(vd_empty, 3) = "Credit Memo - " & CashC_noteTextBox.Text
            vp_arHistoryAry(vd_empty, 3) = Mid(vp_arHistoryAry(vd_empty, 3), 1, 50)
        End If
        '-----
        vp_arHistoryAry(vd_empty, 4) = DeclareSystemVar.v_StrToDayDate
        vp_arHistoryAry(vd_empty, 5) = "0.00"
        vp_arHistoryAry(vd_empty, 6) = vd_AmtPaid.ToString("N2")
        vp_arHistoryAry(vd_empty, 7) = vd_DiscAmt.ToString("N2")
        ' Column 0 also starts as the customer number. PostHistoryID later replaces it with the
        ' customer number plus a six-digit sequence, using this second copy in column 8 as the
        ' reference.
        vp_arHistoryAry(vd_empty, 8) = CashC_custnoTextBox.Text
        vp_arHistoryAry(vd_empty, 9) = CashC_useridTextBox.Text
        vp_arHistoryAry(vd_empty, 10) = CashC_cashidTextBox.Text
        vp_arHistoryAry(vd_empty, 11) = "0.00"
        '-----------
        Decimal.TryParse(vp_TotDiscHist, vd_DiscAmt)
        Decimal.TryParse(CashC_amtpaidTextBox.Text, vd_AmtPaid)
        '-----------
        Dim v_GLDate As String
        Dim v_GLAmt, v_GLRefNo, v_GLSrce As String

        Call Main.f_ReturnStrDate(True, CashC_dtepaidDateTimePicker.Value)
        v_GLDate = DeclareSystemVar.v_StrToDayDate
        '-----------
        '   DEBIT ALL PAYMENTS , REGULAR OR WRITE-OFF
        '-----------
        v_T3 = "PAYMENT, Type - " & Trim(CashC_typeComboBox.Text) & " - " & C_custnoTextBox.Text & ", " & CashC_useridTextBox.Text & ", " & CashC_cashidTextBox.Text
        v_T3 = C_custnoTextBox.Text & ", PAY: " & Trim(C_companyTextBox.Text) & " - " & Trim(CashC_typeComboBox.Text)
        '
        v_GLAmt = vd_AmtPaid.ToString("N2")
        v_GLRefNo = CashC_refnoTextBox.Text
        ' Source code for the payment debit. Cash gives "1", Check gives "2", card types 003 and 004
        ' take a code from the card name, and every other type keeps "0".
        v_GLSrce = "0"
        '----------
        Select Case v_PayType
            Case "001,Cash" : v_GLSrce = "1"
            Case "002,Check" : v_GLSrce = "2"
        End Select
        If Mid(v_PayType, 1, 3) = "003" Or Mid(v_PayType, 1, 3) = "004" Then
            v_GLSrce = "7"
            '------ all credit cards
            If Mid(CashC_cardnameTextBox.Text, 1, 3) = "001" Then v_GLSrce = "4"
            If Mid(CashC_cardnameTextBox.Text, 1, 3) = "002" Then v_GLSrce = "3"
            If Mid(CashC_cardnameTextBox.Text, 1, 3) = "003" Then v_GLSrce = "6"
            If Mid(CashC_cardnameTextBox.Text, 1, 3) = "004" Then v_GLSrce = "5"
        End If
        '------------

        If Mid(v_PayType, 1, 3) <> "008" Then   'credit memo
            If v_PayType = "007,Write-Off" Then
                Call Main.f_SetJournalEntry("M", vp_GLprogCode, "A", "5", v_GLRefNo, v_GLAmt, v_GLDate, v_T3, "D")
            Else
                Call Main.f_SetJournalEntry("M", vp_GLprogCode, "P", v_GLSrce, v_GLRefNo, v_GLAmt, v_GLDate, v_T3, "D")
                ' vd_DiscAmt was re-parsed above and is positive here, so the discount entry is
                ' posted whenever a discount was taken.
                If CDbl(vd_DiscAmt) > 0 Then
                    v_T3 = C_custnoTextBox.Text & ", " & CashC_useridTextBox.Text & ", " & CashC_cashidTextBox.Text
                    v_GLAmt = vd_DiscAmt.ToString("N2")
                    Call Main.f_SetJournalEntry("S", vp_GLprogCode, "A", "1", v_GLRefNo, v_GLAmt, v_GLDate, v_T3, "D")
                End If
            End If
        Else
            v_T3 = C_custnoTextBox.Text & ", CRD: " & Trim(C_companyTextBox.Text) & " - " & Trim(CashC_typeComboBox.Text) & " - " & v_GLRefNo
            Call Main.f_SetJournalEntry("M", vp_GLprogCode, "A", "0", v_GLRefNo, v_GLAmt, v_GLDate, v_T3, "D")
            Call Main.f_SetJournalEntry("S", vp_GLprogCode, "A", "6", v_GLRefNo, v_GLAmt, v_GLDate, v_T3, "C")
            Exit Sub
        End If
        '   CREDIT AR PARENT ACCOUNT WITH ALL PAYMENTS, REGULAR OR WRITE-OFF
        '-----------------------------------------
        v_T3 = C_custnoTextBox.Text & ", " & CashC_useridTextBox.Text & ", " & CashC_cashidTextBox.Text
        ' Credits only the part actually applied, plus the discount. Example: paid 100.00,
        ' discount 2.00, open balance left 10.00 gives a credit of 92.00 to code "0", and the
        ' 10.00 goes to code "3" below.
        vd_AmtPaid = vd_AmtPaid + vd_DiscAmt - vd_OpenBal
        v_GLAmt = vd_AmtPaid.ToString("N2")
        Call Main.f_SetJournalEntry("S", vp_GLprogCode, "A", "0", v_GLRefNo, v_GLAmt, v_GLDate, v_T3, "C")
        '
        If CDbl(vd_OpenBal) > 0 Then
            v_GLAmt = vd_OpenBal.ToString("N2")
            Call Main.f_SetJournalEntry("S", vp_GLprogCode, "A", "3", v_GLRefNo, v_GLAmt, v_GLDate, v_T3, "C")
        End If
        '   Credit 4250 for any CheckBox Checked
        '-----------------------------------------
        If CDbl(vp_6252Amt) > 0 Then
            v_GLAmt = vp_6252Amt.ToString("N2")
            'debit
            v_T3 = C_custnoTextBox.Text & ", 4250 Over/Under " & CashC_useridTextBox.Text & ", " & CashC_cashidTextBox.Text
            Call Main.f_SetJournalEntry("S", vp_GLprogCode, "A", "0", v_GLRefNo, v_GLAmt, v_GLDate, v_T3, "D")
            'credit
            v_T3 = C_custnoTextBox.Text & ", " & CashC_useridTextBox.Text & ", " & CashC_cashidTextBox.Text
            Call Main.f_SetJournalEntry("S", vp_GLprogCode, "A", "6", v_GLRefNo, v_GLAmt, v_GLDate, v_T3, "C")
        End If
    End Sub     'PostInvHistory
    '-----------------
    Private Sub PostHistoryID(ByRef v_CustNo As String)
        ' Gives each pending history row for the customer a unique key. The key is the trimmed
        ' customer number followed by a six-digit sequence that continues from the highest c_keyid
        ' already stored.
        Dim vt As String
        '------------------------------------------
        vt = Trim(v_CustNo)
        ' Loading the customer's history and sorting by c_keyid lets MoveLast position on the
        ' highest key.
        Me.HistoryTableAdapter.FillByCustNo(Me.CustomerDataSet.History, vt)
        HistoryBindingSource.Sort = "c_keyid"
        HistoryBindingSource.MoveLast()
        '---------------------------
        Dim i As Integer
        Dim v_Keyid5 As Integer = 0
        ' Reads six characters starting at position 7 of that key as the last sequence number. If
        ' nothing parses, as with no prior history, numbering starts at 1.
        Integer.TryParse(Mid(HistoryC_keyidTextBox.Text, 7, 6), v_Keyid5)
        v_Keyid5 = v_Keyid5 + 1
        Dim v_f20 As String = ""
        Dim v_CustNoLn As Int16 = 0
        For i = 0 To 49
            ' Only rows whose column 0 still equals the bare customer number match. Rows already
            ' renamed by an earlier call are skipped, so they are not renumbered.
            If vp_arHistoryAry(i, 0) = vt Then
                v_f20 = v_Keyid5
                v_f20 = "000000" & Trim(v_f20)
                v_CustNoLn = Len(Trim(v_f20))
                ' Keeps the last six digits of the zero-padded counter. Example: 13 becomes
                ' "00000013", which has length 8, and Mid(…, 3, 6) gives "000013".
                vp_arHistoryAry(i, 0) = vt & Mid(v_f20, v_CustNoLn - 5, 6)
                ' Column 12 marks the row as keyed.
                vp_arHistoryAry(i, 12) = "Done"
                v_Keyid5 = v_Keyid5 + 1
            End If
        Next
    End Sub 'PostHistoryID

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
    '-----------------
    Private Sub UnFilterAll(ByVal OnOff As Boolean)
        If OnOff = True Then
            vp_InputHasChg = False
            vp_InputHasChg2 = False
            Dim FilterText As String = ""
            FilterText = "(c_invno NOT LIKE 'XXZXZXZX')"
            InvoiceBindingSource.Filter = FilterText
            FilterText = "(c_custno NOT LIKE 'XXZXZX')"
            BillingBindingSource.Filter = FilterText
            PaymentBindingSource.Filter = FilterText
            DistributionBindingSource.Filter = FilterText
        End If
        '-------------
    End Sub     'UnFilterAll
    '-----------------------
    Private Sub CloneInvoice(ByVal DoWhat As String, ByVal CustNo As String)
        Dim TstrCust As String = Trim(CustNo)
        Dim dTable As DataTable = Me.OrdersDataSet.Invoice
        Dim dTbClone As DataTable = OrdersDataSetClone.Tables("Invoice")
        If DoWhat = "S" Then     'subset of invoice
            vp_HasDetailsChg = False
            OrdersDataSetClone.Tables("Invoice").Clear()
            '----------------------------
            Dim rw As Object      'datarow
            ' Rows are late-bound here, and the match on c_custno is exact against the trimmed
            ' customer number.
            For Each rw In dTable.Rows
                If rw.c_custno = TstrCust Then dTbClone.ImportRow(rw)
            Next
        ElseIf DoWhat = "R" And vp_HasDetailsChg = True Then     'restore invoice
            ' DataTable.Merge matches rows by primary key when the table has one, so edited
            ' invoices update in place.
            dTable.Merge(dTbClone)
            OrdersDataSetClone.Tables("Invoice").Clear()
            vp_HasDetailsChg = False
        Else                    'just clear clone table
            OrdersDataSetClone.Tables("Invoice").Clear()
            vp_HasDetailsChg = False
        End If
        '--------------
    End Sub '    private sub CloneInvoice

    ''' <summary>
    ''' Opens the stored-card lookup for the current customer and copies the chosen card into the
    ''' card fields. The Done button is enabled only if a card name ends up filled in.
    ''' </summary>
    Private Sub CmdSchCrdCard_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdSchCrdCard.Click
        Dim v_CustNo As String
        If vp_InputHasChg2 = True Then
            CashCmdDone.Enabled = False
            ' Clears shared slot 30 first so a blank value afterwards means nothing was picked.
            ' Slots 30–33 return the card name, number, expiry and code.
            Main.p_PassValuesC(30, "")
            '----
            Using F_LookUp As New LookUpCrdCard
                v_CustNo = C_custnoTextBox.Text
                F_LookUp.ReceiveVars(v_CustNo)
                ' Writes back v_CustNo after ReceiveVars has been given it.
                C_custnoTextBox.Text = v_CustNo
                F_LookUp.TopLevel = True
                F_LookUp.ShowDialog()
            End Using
            '----
            If ValidationUtilities.f_IsStringEmpty(Main.f_ReturnValuesC(30, 1)) = False Then
                CashC_cardnameTextBox.Text = Main.f_ReturnValuesC(30, 1)
                CashC_cardnumberTextBox.Text = Main.f_ReturnValuesC(31, 1)
                CashC_cardexpdteTextBox.Text = Main.f_ReturnValuesC(32, 1)
                CashC_cardvcodeTextBox.Text = Main.f_ReturnValuesC(33, 1)
            End If
            '----
            If CashCmdApply.Enabled = True Then CashCmdApply.Enabled = False
            If ValidationUtilities.f_IsStringEmpty(CashC_cardnameTextBox.Text) = False Then
                CashCmdDone.Enabled = True
                CashCmdDone.Focus()
            End If
        End If
    End Sub      'CmdSchCrdCard_Click
    '-----------------
    Private Sub CashC_noteTextBox_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) _
        Handles CashC_noteTextBox.Enter
        ' The search button is enabled only for types 003 and 004 in CashC_typeComboBox_Leave, so
        ' entering the note field offers the default card only for those types.
        If CmdSchCrdCard.Enabled = True Then AddDefCreditCard()
    End Sub
    '-----------------
    Private Sub AddDefCreditCard()
        Dim v_CustNo As String
        If vp_InputHasChg2 = True Then
            Main.p_PassValuesC(30, "")
            v_CustNo = C_custnoTextBox.Text
            Using F_LookUp As New AutoCrdCard
                F_LookUp.ReceiveVars(v_CustNo, "NOINVZZZ", "NORTE", "Y")
                F_LookUp.TopLevel = True
                F_LookUp.ShowDialog()
            End Using
            If ValidationUtilities.f_IsStringEmpty(Main.f_ReturnValuesC(30, 1)) = False Then
                If Trim(Main.f_ReturnValuesC(30, 1)) = "NOCARD" Then Exit Sub
                CashC_cardnameTextBox.Text = Main.f_ReturnValuesC(30, 1)
                CashC_cardnumberTextBox.Text = Main.f_ReturnValuesC(31, 1)
                CashC_cardexpdteTextBox.Text = Main.f_ReturnValuesC(32, 1)
                CashC_cardvcodeTextBox.Text = Main.f_ReturnValuesC(33, 1)
            End If
            If ValidationUtilities.f_IsStringEmpty(CashC_cardnameTextBox.Text) = False Then
                CashCmdDone.Enabled = True
            End If
        End If
    End Sub
    '----------------
    Private Sub CashC_typeComboBox_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles CashC_typeComboBox.Leave
        If vp_InputHasChg2 = True Then
            m_WriteOffNotice.Text = ""
            '
            If Mid(CashC_typeComboBox.Text, 1, 3) = "005" Or Mid(CashC_typeComboBox.Text, 1, 3) = "006" Then
                DeclareSystemVar.v_Msg = "Payment Type is not allowed for this type of transaction..." : DeclareSystemVar.v_MsgIcon = 1 : Main.p_GetOkOnly()
                CashC_typeComboBox.SelectedIndex = 0
                CashC_typeComboBox.Focus()
                Exit Sub
            ElseIf Mid(CashC_typeComboBox.Text, 1, 3) = "001" Or Mid(CashC_typeComboBox.Text, 1, 3) = "002" Or Mid(CashC_typeComboBox.Text, 1, 3) = "007" Or Mid(CashC_typeComboBox.Text, 1, 3) = "008" Or Mid(CashC_typeComboBox.Text, 1, 3) = "009" Then
                CashC_cardnameTextBox.Text = ""
                CashC_cardexpdteTextBox.Text = ""
                CashC_cardnumberTextBox.Text = ""
                CashC_cardvcodeTextBox.Text = ""
            End If
            '
            If Mid(CashC_typeComboBox.Text, 1, 3) = "003" Or Mid(CashC_typeComboBox.Text, 1, 3) = "004" Then
                CmdSchCrdCard.Enabled = True
            Else
                CashCmdDone.Enabled = True
            End If
            '
            If Mid(CashC_typeComboBox.Text, 1, 3) = "007" Then
                m_WriteOffNotice.Text = "Posting Write-Off"
                m_WriteOffNotice2.Text = "*** Write-Off Cannot be Voided ***"
            End If
            '
            CashC_typeComboBox.Enabled = False
            ' GetChar is 1-based, so this tests the 40th character of the user's options string.
            If GetChar(DeclareSystemVar.v_UsersOptions, 40) = "Y" Then CmdNewBatch.Enabled = True
            CashC_noteTextBox.Focus()
        End If
    End Sub
    '------------------
    Private Sub CashCmdApply_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CashCmdApply.Click
        ' Held False while this runs, so the Enter handlers gated on it ignore the focus and text
        ' changes made here. It is set back to True at the end.
        vp_InputHasChg2 = False
        Dim dc As Decimal = 0.0     'decimal variable
        Dim dc1 As Decimal = 0.0
        Dim dc2 As Decimal = 0.0
        Dim dc3 As Decimal = 0.0
        Dim dc4 As Decimal = 0.0
        Dim dc5 As Decimal = 0.0
        '
        Decimal.TryParse(CashC_openbalTextBox.Text, dc)
        Decimal.TryParse(m_PayAmtApply.Text, dc2)
        ' Remaining open balance of the payment. Example: 150.00 open minus 100.00 applied leaves
        ' 50.00.
        dc1 = dc - dc2
        CashC_openbalTextBox.Text = dc1.ToString("N2")
        PaymentBindingSource.EndEdit()
        '
        C_DistamtpaidTextBox.Text = m_PayAmtApply.Text
        C_DistdiscamtTextBox.Text = m_PayAmtDiscount.Text
        C_DistinvnoTextBox.Text = m_PayInvNo.Text
        DistributionBindingSource.EndEdit()
        '
        Decimal.TryParse(C_DistdiscamtTextBox.Text, dc3)
        Decimal.TryParse(C_DistamtpaidTextBox.Text, dc2)
        Decimal.TryParse(m_Payibal.Text, dc5)
        Decimal.TryParse(m_PayDiscBal.Text, dc4)
        '
        vp_TotDiscHist = vp_TotDiscHist + dc3
        ' Example: an invoice balance of 500.00 with 100.00 applied and 2.00 discount becomes
        ' 398.00. A discount balance of 10.00 minus the 100.00 applied is negative, so it is
        ' floored to 0.00.
        dc5 = dc5 - (dc2 + dc3)
        dc4 = dc4 - dc2
        If CDbl(dc4) < 0 Then dc4 = 0
        m_PayDiscBal.Text = dc4.ToString("N2")
        m_Payibal.Text = dc5.ToString("N2")
        '
        InvoiceDataGridView.CurrentRow.Cells(5).Value = dc5
        InvoiceDataGridView.CurrentRow.Cells(8).Value = dc4
        vp_HasDetailsChg = True                             'dgv detail has changed -isChanged
        '
        'Check for a 4250 payment wanted
        '
        vp_6252Amt = 0
        '
        If m_Pay6250CheckBox.CheckState = CheckState.Checked And ValidationUtilities.f_IsGreaterThanZeroDec(CashC_openbalTextBox.Text) Then
            DistributionBindingSource.AddNew()
            C_DistcashidTextBox.Text = CashC_cashidTextBox.Text
            '------------
            vp_DistKeyID = vp_DistKeyID + 1
            Dim v_M20 As String = vp_DistKeyID
            v_M20 = "0000" & Trim(v_M20)
            Dim v_CustNoLn As Int16 = Len(Trim(v_M20))
            ' The key is the cash id plus the last four digits of the padded counter. Example: 7
            ' becomes "00007", and Mid(…, 2, 4) gives "0007".
            C_DistkeyidTextBox.Text = Trim(CashC_cashidTextBox.Text) & Mid(v_M20, (v_CustNoLn - 3), 4)
            '------------
            C_DistcustnoTextBox.Text = C_custnoTextBox.Text
            C_DistdtepaidTextBox.Text = CashC_dtepaidTextBox.Text
            C_DistrefnoTextBox.Text = CashC_refnoTextBox.Text
            C_DistamtpaidTextBox.Text = dc1.ToString("N2")     'negative
            vp_6252Amt = dc1
            C_DistdiscamtTextBox.Text = "0.00"
            C_DistinvnoTextBox.Text = "001-4250"
            DistributionBindingSource.EndEdit()
            CashC_openbalTextBox.Text = "0.00"
            dc1 = 0.0
            PaymentBindingSource.EndEdit()
        End If
        '---------------------------------------------------------------------
        '   reset Billing screen balances
        Dim v_Balance, v_Pbalance, v_Cbalance As Decimal
        Dim v_Bal1 As Decimal

        v_Balance = 0.0
        v_Pbalance = 0.0
        v_Cbalance = 0.0
        '-----------
        v_Bal1 = dc2 + dc3
        v_Bal1 = v_Bal1 * -1
        '
        Decimal.TryParse(C_balanceTextBox.Text, v_Balance)
        Decimal.TryParse(C_pbalanceTextBox.Text, v_Pbalance)
        v_Pbalance = vp_OldOpenCredit

        v_Balance = v_Balance + v_Bal1
        ' The prior balance becomes vp_OldOpenCredit minus the remaining open amount. Example:
        ' balance 500.00, old credit 0.00, applied 100.00, discount 2.00, and 50.00 left open give
        ' 398.00, -50.00 and a combined balance of 348.00.
        v_Pbalance = v_Pbalance + (dc1 * -1)
        v_Cbalance = v_Balance + v_Pbalance
        '
        C_balanceTextBox.Text = v_Balance.ToString("N2")
        C_pbalanceTextBox.Text = v_Pbalance.ToString("N2")
        C_cbalanceTextBox.Text = v_Cbalance.ToString("N2")
        m_BillBalance.Text = v_Balance.ToString("N2")
        m_BillpBalance.Text = v_Pbalance.ToString("N2")
        m_BillcBalance.Text = v_Cbalance.ToString("N2")
        '-----------
        Call ClearDistFields()
        CmdApply.Enabled = True
        '
        If InvoiceDataGridView.RowCount > 0 Then
            InvoiceDataGridView.Enabled = True
            InvoiceDataGridView.Focus()
        End If
        vp_InputHasChg2 = True
    End Sub     'CashCmdApply_Click
    '---------------------
    Private Sub CashAnyText_Enter(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles m_PayAmtApply.Enter, m_PayAmtDiscount.Enter
        If vp_InputHasChg2 = True Then
            If DirectCast(sender, TextBox).Name.StartsWith("m_PayAmtApply") = True Then m_PayOpenBal.Text = CashC_openbalTextBox.Text
            CmdApply.Enabled = False
            If CashCmdApply.Enabled = True Then CashCmdApply.Enabled = False

            If m_Pay6250CheckBox.CheckState = CheckState.Checked Or m_Pay6250CheckBox.Enabled = True Then
                m_Pay6250CheckBox.CheckState = CheckState.Unchecked
                m_Pay6250CheckBox.Enabled = False
            End If
        End If
    End Sub
End Class
