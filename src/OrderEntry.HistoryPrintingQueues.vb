Imports Microsoft.Reporting.WinForms ' USE IN NEW RDLC
Imports CustomReports

Partial Public Class OrderEntry
    Inherits System.Windows.Forms.Form

    ' --------------------------------------------
    ' START OF CODE SECTION - Archive
    ' --------------------------------------------

    ' ##########################################
    Private Sub PostInvHistory(ByRef v_DoWhat As String)

        ' Finds the first row whose column 0 is empty. If all 100 rows are in use, i_Do stays 0
        ' and a new entry overwrites row 0.
        Dim i_Do As Integer = 0
        For i_Ctr As Integer = 0 To 99
            If Me.vp_arHistoryAry(i_Ctr, 0) = "" Then
                i_Do = i_Ctr
                Exit For
            End If
        Next

        ' Matching is on the trimmed text, so padded codes still match. Any other value changes
        ' nothing.
        Select Case Trim(v_DoWhat)

            Case "Empty"
                ' reset array
                For i_Ctr As Integer = 0 To 99
                    ' Only columns 0 and 12 are cleared. The other columns keep old text until an
                    ' add overwrites them, and every add writes columns 0 to 11.
                    Me.vp_arHistoryAry(i_Ctr, 0) = ""
                    Me.vp_arHistoryAry(i_Ctr, 12) = "" ' flag to determine if key field has been added yet, set not to add twice
                Next
                ' The "E" call clears the pending journal entries along with the history rows, so
                ' one Empty call starts both lists fresh.
                Main.f_SetJournalEntry("E", Me.vp_GLprogCode, "N", "N", "N", "N", "N", "N", "N") ' this field could at some point be changed to only reset certain groups of journal, right now reset ALL journal entries

            Case "Invoice"
                ' An invoice row puts the total sale in column 5 and zero in the paid and discount
                ' columns. The reference column is left blank.
                Me.vp_arHistoryAry(i_Do, 0) = Me.C_custnoTextBox.Text
                Me.vp_arHistoryAry(i_Do, 1) = Me.C_invnoTextBox.Text
                Me.vp_arHistoryAry(i_Do, 2) = ""
                Me.vp_arHistoryAry(i_Do, 3) = "SALES, Terms - " & Trim(Me.C_termsComboBox.Text)
                Me.vp_arHistoryAry(i_Do, 4) = Me.C_dteshipDateTimePicker.Value.ToShortDateString
                Me.vp_arHistoryAry(i_Do, 5) = Me.C_totsaleTextBox.Text
                Me.vp_arHistoryAry(i_Do, 6) = "0.00"
                Me.vp_arHistoryAry(i_Do, 7) = "0.00"
                Me.vp_arHistoryAry(i_Do, 8) = Me.C_custnoTextBox.Text
                Me.vp_arHistoryAry(i_Do, 9) = Me.C_userspTextBox.Text
                Me.vp_arHistoryAry(i_Do, 10) = "NONE"
                Me.vp_arHistoryAry(i_Do, 11) = "0.00"
                ' make some changes as necessary to create variations in fields
                Dim B_ShortOnly As Boolean = True
                ' The journal date is read from DeclareSystemVar.v_StrToDayDate right after this
                ' call rather than from a return value, so the call has to come first and use the
                ' ship date.
                Main.f_ReturnStrDate(B_ShortOnly, Me.C_dteshipDateTimePicker.Value)

                Dim c_StrToDayDate As String = DeclareSystemVar.v_StrToDayDate
                Dim c_Descript As String = "SALES, Terms - " & Trim(Me.C_termsComboBox.Text) & _
                                           " - " & Me.C_custnoTextBox.Text & ", " & Me.C_userspTextBox.Text
                ' The description that is posted is customer, "SO:" and invoice number, then the
                ' trimmed company name.
                c_Descript = Me.C_custnoTextBox.Text & ", SO:" & Me.C_invnoTextBox.Text & " - " & Trim(Me.C_companyTextBox.Text)
                Dim c_Amount As String = ""
                Dim c_Refno As String = Me.C_invnoTextBox.Text

                ' AR Debit
                If Me.C_inhouseCheckBox.CheckState = 0 Then
                    ' Only when the in-house box is unchecked (CheckState 0) are the receivable,
                    ' sales, freight and tax lines posted. In-house orders get only the
                    ' cost-of-goods pair below.
                    c_Amount = Me.C_totsaleTextBox.Text
                    ' The first journal line of each case is passed "M" and later lines "S". Here
                    ' the receivable is debited with the total sale text exactly as typed.
                    Main.f_SetJournalEntry("M", Me.vp_GLprogCode, "A", "0", c_Refno, c_Amount, _
                                            c_StrToDayDate, c_Descript, "D")

                    ' Sales
                    c_Descript = Me.C_custnoTextBox.Text & ", " & Me.C_userspTextBox.Text
                    c_Descript = Me.C_custnoTextBox.Text & ", SO:" & Me.C_invnoTextBox.Text & " - " & Trim(Me.C_userspTextBox.Text)
                    ' Sales is credited with the subtotal. For example, subtotal 100, shipping 15
                    ' with UPS 10 and tax 8 make a total of 123. The 123 debit is matched by
                    ' credits of 100, 5, 10 and 8.
                    c_Amount = Me.C_subtotalTextBox.Text
                    Main.f_SetJournalEntry("S", Me.vp_GLprogCode, "W", "0", c_Refno, c_Amount, _
                                            c_StrToDayDate, c_Descript, "C")

                    ' Freight
                    Dim mp_DecVar As Decimal = 0
                    Dim mp_Dec4Var As Decimal = 0
                    ' TryParse leaves 0 for blank or unreadable text, so a missing amount simply
                    ' skips its line.
                    Decimal.TryParse(Me.C_shipamtTextBox.Text, mp_DecVar)
                    Decimal.TryParse(Me.C_ups4TextBox.Text, mp_Dec4Var)
                    ' The UPS share is taken out of shipping so each part posts to its own "W"
                    ' account. Shipping 15 with UPS 10 leaves 5 of plain freight.
                    mp_DecVar = mp_DecVar - mp_Dec4Var
                    If mp_DecVar > 0 Then
                        ' "N2" gives two decimals with culture group separators, for example
                        ' 1234.5 becomes "1,234.50" under en-US.
                        c_Amount = mp_DecVar.ToString("N2")
                        Main.f_SetJournalEntry("S", Me.vp_GLprogCode, "W", "1", c_Refno, c_Amount, _
                                                c_StrToDayDate, c_Descript, "C")
                    End If

                    ' Freight UPS Charges
                    If mp_Dec4Var > 0 Then
                        c_Amount = mp_Dec4Var.ToString("N2")
                        Main.f_SetJournalEntry("S", Me.vp_GLprogCode, "W", "2", c_Refno, c_Amount, _
                                                c_StrToDayDate, c_Descript, "C")
                    End If

                    ' Sales Tax
                    Dim mp_DecVar2 As Decimal = 0
                    ' Tax posts only when it parses to a positive amount. Zero or negative tax
                    ' adds no line.
                    Decimal.TryParse(Me.C_sltaxTextBox.Text, mp_DecVar2)
                    If mp_DecVar2 > 0 Then
                        c_Amount = mp_DecVar2.ToString("N2")
                        Main.f_SetJournalEntry("S", Me.vp_GLprogCode, "T", "0", c_Refno, c_Amount, _
                                                c_StrToDayDate, c_Descript, "C")
                    End If

                End If

                ' Cost of Goods 12/3/10
                c_Amount = Me.C_costTextBox.Text
                ' The cost of goods posts for every invoice as a debit on "W","4" and a credit on
                ' "W","6" of the same unparsed cost text. The two lines balance each other.
                Main.f_SetJournalEntry(If(Me.C_inhouseCheckBox.CheckState = 0, "S", "M"), Me.vp_GLprogCode, "W", "4", c_Refno, c_Amount, _
                                        c_StrToDayDate, c_Descript, "D")
                Main.f_SetJournalEntry("S", Me.vp_GLprogCode, "W", "6", c_Refno, c_Amount, _
                                        c_StrToDayDate, c_Descript, "C")

            ' A payment row records the cash receipt. The sale column is zero and the amounts are
            ' stored as negatives, so the history shows money coming in.
            Case "Payment"  ' set basic payment history information

                ' need to find correct field in database for primary key...
                Dim c_Key As String = Trim(Me.CashC_cashidTextBox.Text) + "0001"
                ' The distribution key is the trimmed cash id plus "0001". Positioning on it makes
                ' C_DistdiscamtTextBox show that row's discount for the reads below.
                Me.DistributionBindingSource.Position = Me.DistributionBindingSource.Find("c_keyid", c_Key)
                Dim mp_DecVar As Decimal = 0
                Dim mp_DisDecVar As Decimal = 0
                Decimal.TryParse(Me.C_DistdiscamtTextBox.Text, mp_DisDecVar)
                Decimal.TryParse(Me.CashC_amtpaidTextBox.Text, mp_DecVar)

                ' Cash amount needs to be reversed since this code cannot be confirmed...
                mp_DecVar = mp_DecVar * -1
                ' Paid is always negated, and the discount only when positive. Paid 50 with
                ' discount 2 is stored as "-50.00" and "-2.00".
                If mp_DisDecVar > 0 Then
                    mp_DisDecVar = mp_DisDecVar * -1
                End If

                ' Payments leave the invoice column blank, keep the payment reference in column 2,
                ' and put the cash id in column 10.
                Me.vp_arHistoryAry(i_Do, 0) = Me.CashC_custnoTextBox.Text
                Me.vp_arHistoryAry(i_Do, 1) = ""
                Me.vp_arHistoryAry(i_Do, 2) = Me.CashC_refnoTextBox.Text
                Me.vp_arHistoryAry(i_Do, 3) = "PAYMENT, Type - " & Trim(Me.CashC_typeComboBox.Text)
                Me.vp_arHistoryAry(i_Do, 4) = Me.CashC_dtepaidDateTimePicker.Value.ToShortDateString
                Me.vp_arHistoryAry(i_Do, 5) = "0.00"
                Me.vp_arHistoryAry(i_Do, 6) = mp_DecVar.ToString("N2")
                Me.vp_arHistoryAry(i_Do, 7) = mp_DisDecVar.ToString("N2")
                Me.vp_arHistoryAry(i_Do, 8) = Me.CashC_custnoTextBox.Text
                Me.vp_arHistoryAry(i_Do, 9) = Me.CashC_useridTextBox.Text
                Me.vp_arHistoryAry(i_Do, 10) = Me.CashC_cashidTextBox.Text
                Me.vp_arHistoryAry(i_Do, 11) = "0.00"
                ' make some changes as necessary to create variations in fields

                ' Do journal entries at this point...
                ' Amt should contain cash amount PLUS pledge amount less discount....
                Decimal.TryParse(Me.C_DistdiscamtTextBox.Text, mp_DisDecVar)
                ' Both amounts are parsed again from the boxes, so the journal gets the positive
                ' values and not the negated history values.
                Decimal.TryParse(Me.CashC_amtpaidTextBox.Text, mp_DecVar)

                ' Need open balance also so it can be moved to account 1100
                Dim mp_OpenbalVar As Decimal = 0
                ' The open balance is written off separately below. Blank text counts as 0.
                Decimal.TryParse(Me.CashC_openbalTextBox.Text, mp_OpenbalVar)

                Dim B_ShortOnly As Boolean = True
                ' Same ordering as the invoice case: this call fills v_StrToDayDate, here from the
                ' paid date, before the next line reads it.
                Main.f_ReturnStrDate(B_ShortOnly, Me.CashC_dtepaidDateTimePicker.Value)
                Dim c_StrToDayDate As String = DeclareSystemVar.v_StrToDayDate
                Dim c_Descript As String = "PAYMENT, Type - " & Trim(Me.CashC_typeComboBox.Text) & _
                                           " - " & Me.C_custnoTextBox.Text & ", " & Me.CashC_useridTextBox.Text & _
                                           ", " & Me.CashC_cashidTextBox.Text
                ' The posted description uses the payment customer, "PAY:" with the order's
                ' invoice number, and the company name.
                c_Descript = Me.CashC_custnoTextBox.Text & ", PAY:" & Me.C_invnoTextBox.Text & " - " & Trim(Me.C_companyTextBox.Text)
                Dim c_Amount As String = mp_DecVar.ToString("N2")
                Dim c_Refno As String = Me.CashC_refnoTextBox.Text

                ' The type is compared with the full combo text. Only exactly "001,Cash" and
                ' "002,Check" get accounts "1" and "2". Any other type is treated as a card and
                ' keyed by the first three characters of the card name, with "7" when none of the
                ' listed prefixes match.
                Dim c_Typeno As String = Trim(Me.CashC_typeComboBox.Text)
                Dim c_Account As String = ""
                If c_Typeno = "001,Cash" Then
                    c_Account = "1"
                Else
                    If c_Typeno = "002,Check" Then
                        c_Account = "2"
                    End If
                End If
                If c_Account = "" Then ' credit or debit
                    c_Account = "7"
                    If Mid(Me.CashC_cardnameTextBox.Text, 1, 3) = "001" Then ' VISA
                        c_Account = "4"
                    End If
                    If Mid(Me.CashC_cardnameTextBox.Text, 1, 3) = "002" Then ' MC
                        c_Account = "3"
                    End If
                    If Mid(Me.CashC_cardnameTextBox.Text, 1, 3) = "003" Then ' AMEX
                        c_Account = "6"
                    End If
                    If Mid(Me.CashC_cardnameTextBox.Text, 1, 3) = "004" Then ' DISCOVER
                        c_Account = "5"
                    End If
                End If
                ' Debits the chosen payment account with the amount paid.
                Main.f_SetJournalEntry("M", Me.vp_GLprogCode, "P", c_Account, c_Refno, c_Amount, _
                                        c_StrToDayDate, c_Descript, "D")

                c_Descript = Me.C_custnoTextBox.Text & ", " & Me.CashC_useridTextBox.Text & _
                                        ", " & Me.CashC_cashidTextBox.Text
                ' The discount is debited only when above zero, so a zero or blank discount adds
                ' no line.
                If mp_DisDecVar > 0 Then
                    c_Amount = mp_DisDecVar.ToString("N2")
                    Main.f_SetJournalEntry("S", Me.vp_GLprogCode, "A", "1", c_Refno, c_Amount, _
                                            c_StrToDayDate, c_Descript, "D")
                End If

                ' AR credit bal 1100
                mp_DecVar = (mp_DecVar + mp_DisDecVar) - mp_OpenbalVar
                c_Amount = mp_DecVar.ToString("N2")
                Main.f_SetJournalEntry("S", Me.vp_GLprogCode, "A", "0", c_Refno, c_Amount, _
                                        c_StrToDayDate, c_Descript, "C")

                ' Bad debt handler
                If mp_OpenbalVar > 0 Then
                    ' The open balance is credited to "A","3" only when positive. This completes
                    ' the balance worked out above.
                    c_Amount = mp_OpenbalVar.ToString("N2")
                    Main.f_SetJournalEntry("S", Me.vp_GLprogCode, "A", "3", c_Refno, c_Amount, _
                                            c_StrToDayDate, c_Descript, "C")
                End If

                '12/13/10 add handler for 4250 Over Under 
                If Me.vp_6252Amt > 0 Then
                    ' The over/under pair posts under its own description and is then followed by
                    ' the usual one, so it can be told apart in the journal.
                    c_Amount = Me.vp_6252Amt.ToString("N2")
                    c_Descript = Me.C_custnoTextBox.Text & ", 4250 Over/Under - " & _
                                            Me.CashC_useridTextBox.Text & ", " & Me.CashC_cashidTextBox.Text
                    Main.f_SetJournalEntry("S", Me.vp_GLprogCode, "A", "0", c_Refno, c_Amount, _
                                            c_StrToDayDate, c_Descript, "D")
                    c_Descript = Me.C_custnoTextBox.Text & ", " & Me.CashC_useridTextBox.Text & _
                                            ", " & Me.CashC_cashidTextBox.Text
                    Main.f_SetJournalEntry("S", Me.vp_GLprogCode, "A", "6", c_Refno, c_Amount, _
                                            c_StrToDayDate, c_Descript, "C")
                End If


            ' A return row carries the invoice number in column 2 rather than column 1 and the
            ' return amount in column 6.
            Case "Return"
                ' for backorders, so send blank if already invoiced...
                Me.vp_arHistoryAry(i_Do, 0) = Me.C_custnoTextBox.Text
                Me.vp_arHistoryAry(i_Do, 1) = ""
                Me.vp_arHistoryAry(i_Do, 2) = Me.C_invnoTextBox.Text
                ' The note is cut to its first 34 characters before the "RETURN Credit - " prefix
                ' is added.
                Dim mp_DivName As String = Mid(Me.CashC_noteTextBox.Text, 1, 34)
                Me.vp_arHistoryAry(i_Do, 3) = "RETURN Credit - " & Trim(mp_DivName)
                Me.vp_arHistoryAry(i_Do, 4) = Me.C_dteshipDateTimePicker.Value.ToShortDateString
                Me.vp_arHistoryAry(i_Do, 5) = "0.00"
                ' Column 6 takes the balance text exactly as shown, with no parsing or sign
                ' change.
                Me.vp_arHistoryAry(i_Do, 6) = Me.C_ibalTextBox.Text
                Me.vp_arHistoryAry(i_Do, 7) = "0.00" ' under/over - discount
                Me.vp_arHistoryAry(i_Do, 8) = Me.C_custnoTextBox.Text
                Me.vp_arHistoryAry(i_Do, 9) = Me.CashC_useridTextBox.Text
                Me.vp_arHistoryAry(i_Do, 10) = Me.CashC_cashidTextBox.Text
                Me.vp_arHistoryAry(i_Do, 11) = "0.00" ' orig open balance matches installment - payment

                Dim mp_RetOpenbal As String = ""

                ' make some changes as necessary to create variations in fields
                Dim B_ShortOnly As Boolean = True
                ' The return is dated by the ship date, which this call places in v_StrToDayDate
                ' for the next line.
                Main.f_ReturnStrDate(B_ShortOnly, Me.C_dteshipDateTimePicker.Value)
                Dim c_StrToDayDate As String = DeclareSystemVar.v_StrToDayDate
                Dim c_Descript As String = "SALES RETURN - " & Trim(Me.CashC_noteTextBox.Text) & _
                                           " - " & Me.C_custnoTextBox.Text & ", " & _
                                           Me.C_userspTextBox.Text
                c_Descript = Me.C_custnoTextBox.Text & ", RT:" & Me.C_invnoTextBox.Text & " - " & Trim(Me.C_companyTextBox.Text)
                Dim c_Refno As String = Me.C_invnoTextBox.Text

                ' Sales
                Dim mp_DecVar As Decimal = 0
                Decimal.TryParse(Me.C_subtotalTextBox.Text, mp_DecVar)
                ' The subtotal is negated, so a return keyed as -100 posts "100.00" on "W","3",
                ' while a positive subtotal would post negative.
                mp_DecVar = mp_DecVar * -1
                mp_RetOpenbal = mp_DecVar.ToString("N2")
                Main.f_SetJournalEntry("M", Me.vp_GLprogCode, "W", "3", c_Refno, mp_RetOpenbal, _
                                        c_StrToDayDate, c_Descript, "D")

                ' Freight
                c_Descript = Me.C_custnoTextBox.Text & ", " & Me.C_userspTextBox.Text
                ' The freight, tax and later lines carry customer, "RT:" with the invoice, and the
                ' trimmed note.
                c_Descript = Me.C_custnoTextBox.Text & ", RT:" & Me.C_invnoTextBox.Text & " - " & Trim(Me.CashC_noteTextBox.Text)
                ' Freight
                Dim mp_Dec4Var As Decimal = 0
                Decimal.TryParse(Me.C_shipamtTextBox.Text, mp_DecVar)
                Decimal.TryParse(Me.C_ups4TextBox.Text, mp_Dec4Var)
                ' Shipping and UPS are made positive before the split, so the sign used on the
                ' return does not matter. Shipping -15 with UPS -10 gives 5 of freight and 10 of
                ' UPS, both debited.
                If mp_DecVar < 0 Then
                    mp_DecVar = mp_DecVar * -1
                End If
                If mp_Dec4Var < 0 Then
                    mp_Dec4Var = mp_Dec4Var * -1
                End If
                mp_DecVar = mp_DecVar - mp_Dec4Var
                If mp_DecVar > 0 Then
                    mp_RetOpenbal = mp_DecVar.ToString("N2")
                    Main.f_SetJournalEntry("S", Me.vp_GLprogCode, "W", "1", c_Refno, mp_RetOpenbal, _
                                            c_StrToDayDate, c_Descript, "D")
                End If
                If mp_Dec4Var > 0 Then ' Freight UPS Charges
                    mp_RetOpenbal = mp_Dec4Var.ToString("N2")
                    Main.f_SetJournalEntry("S", Me.vp_GLprogCode, "W", "2", c_Refno, mp_RetOpenbal, _
                                            c_StrToDayDate, c_Descript, "D")
                End If

                ' Sales Tax
                Dim mp_DecVarTax As Decimal = 0
                Decimal.TryParse(Me.C_sltaxTextBox.Text, mp_DecVarTax)
                ' Tax is made positive and debited only when non-zero.
                If mp_DecVarTax < 0 Then
                    mp_DecVarTax = mp_DecVarTax * -1
                End If
                If mp_DecVarTax > 0 Then
                    mp_RetOpenbal = mp_DecVarTax.ToString("N2")
                    Main.f_SetJournalEntry("S", Me.vp_GLprogCode, "T", "0", c_Refno, mp_RetOpenbal, _
                                            c_StrToDayDate, c_Descript, "D")
                End If


                Dim mp_OpenBalVar As Decimal = 0
                ' The total is made positive and credited to "A","3". A blank or unreadable total
                ' posts "0.00" because TryParse sets zero.
                Decimal.TryParse(Me.C_totsaleTextBox.Text, mp_OpenBalVar)
                If mp_OpenBalVar < 0 Then
                    mp_OpenBalVar = (mp_OpenBalVar * -1)
                End If
                mp_RetOpenbal = mp_OpenBalVar.ToString("N2")
                Main.f_SetJournalEntry("S", Me.vp_GLprogCode, "A", "3", c_Refno, mp_RetOpenbal, _
                                        c_StrToDayDate, c_Descript, "C")
                ' Cost of Goods
                Decimal.TryParse(Me.C_costTextBox.Text, mp_OpenBalVar)
                If mp_OpenBalVar < 0 Then
                    mp_OpenBalVar = (mp_OpenBalVar * -1)
                End If
                mp_RetOpenbal = mp_OpenBalVar.ToString("N2")
                ' The cost pair runs opposite to the invoice: debit "W","6" and credit "W","4" of
                ' the same positive amount.
                Main.f_SetJournalEntry("S", Me.vp_GLprogCode, "W", "6", c_Refno, mp_RetOpenbal, _
                                        c_StrToDayDate, c_Descript, "D")  'inventory debit
                Main.f_SetJournalEntry("S", Me.vp_GLprogCode, "W", "4", c_Refno, mp_RetOpenbal, _
                                        c_StrToDayDate, c_Descript, "C") 'cost of good - credit


        End Select

    End Sub
    ' --------------------------------------------
    ' END OF CODE SECTION - Archive
    ' ############################################

    ' ##########################################
    Private Sub PostHistoryID(ByRef v_CustNo As String)

        ' Numbers the pending history rows of one customer after that customer's saved history. It
        ' loads the saved rows and takes the highest key's sequence. It then gives each matching
        ' row in vp_arHistoryAry the next number in turn.
        Dim c_CustNo As String = Trim(v_CustNo)
        ' hit to get current id
        Me.HistoryTableAdapter.FillByCustNo(Me.CustomerDataSet.History, c_CustNo)
        ' Sorting by key before MoveLast makes the last row the highest key. The sequence digits
        ' are fixed width, so string order matches number order.
        Me.HistoryBindingSource.Sort = "c_keyid"

        ' Find last history id saved for this number
        Me.HistoryBindingSource.MoveLast()
        Dim us_Var As Integer
        us_Var = 0
        ' Characters 7-12 of the last key are the sequence. No rows or an unreadable value leave
        ' 0, so numbering starts at 1.
        Integer.TryParse(Mid(Me.HistoryC_keyidTextBox.Text, 7, 6), us_Var)
        us_Var = us_Var + 1
        Dim c_PriKey As String = ""
        Dim i_Len As Short = 0
        For intCtr As Integer = 0 To 99
            ' Only rows whose column 0 still equals the plain customer number match. Once
            ' numbered, column 0 holds the full key, so a second call does not renumber them.
            If Me.vp_arHistoryAry(intCtr, 0) = c_CustNo Then
                c_PriKey = us_Var
                ' Padding then keeping the last six digits gives a fixed width. Last key
                ' "AB1234000041" gives 42, then "00000042" of length 8, then Mid from 3 gives
                ' "000042" and the key "AB1234000042".
                c_PriKey = "000000" & Trim(c_PriKey)
                i_Len = Len(Trim(c_PriKey))
                Me.vp_arHistoryAry(intCtr, 0) = c_CustNo & Mid(c_PriKey, i_Len - 5, 6)
                Me.vp_arHistoryAry(intCtr, 12) = "Done"
                ' Each matched row gets the next number, so two pending rows after 41 become 42
                ' and 43.
                us_Var = us_Var + 1
            End If
        Next

    End Sub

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
    ' --------------------------------------------
    ' END OF CODE SECTION - Archive
    ' ############################################

    ' ##########################################
    Private Sub SubPrtOrders()

        ' '''''''''''''''''''''''''''''''''''''''
        ' CALL UP AREA FOR PRINTING ORDERS
        ' THIS SECTION SENDS ANY ORDERS NOT PRINTED (DELETED) OUT TO PROFAX FOR FURTHER INSPECTION AND POSSIBILITY THAT THEY NEED TO BE PRINTED
        ' NOTE THAT ANY INVOICED ORDERS THAT WERE CORRECTED WILL BE RECORDED AS AN INVNO + 1 AND A BRANCH ITEM IN ITEMS() ALSO BRANCHED
        ' THESE ARE HANDLED SEPARATE IN THE OTHER DESCENDING PROCESS FOR "Correct" UPDATES

        Me.vp_IsManualPrt = False
        ' Clears all 50 print slots so the queue holds only this pass's deleted orders.
        For i_A As Integer = 0 To 49
            DeclareSystemVar.v_cPrtOrderNumCodes(i_A) = ""
        Next
        Dim c_BranchLit As String = "W"
        ' Each flagged deleted code goes into the first free slot as "order - suffix", for example
        ' "12345678YesW1" becomes "12345678 - W1". If more than 50 are flagged, the extra ones
        ' find no free slot and are not queued.
        For i_Ctr As Integer = 50 To 99
            If ValidationUtilities.f_IsStringEmpty(Me.vp_DeletedCodes(i_Ctr)) = False Then
                If Mid(Me.vp_DeletedCodes(i_Ctr), 9, 3) = "Yes" Then
                    ' code to search array and assign the deleted invoice number
                    For i_A As Integer = 0 To 49
                        If ValidationUtilities.f_IsStringEmpty(DeclareSystemVar.v_cPrtOrderNumCodes(i_A)) = True Then
                            DeclareSystemVar.v_cPrtOrderNumCodes(i_A) = Mid(Me.vp_DeletedCodes(i_Ctr), 1, 8) & " - " & Mid(Me.vp_DeletedCodes(i_Ctr), 12, 2)
                            ' The branch letter is overwritten by each queued entry, so the last
                            ' one decides. It stays "W" unless an entry changes it.
                            c_BranchLit = Mid(Me.vp_DeletedCodes(i_Ctr), 12, 1)
                            Exit For
                        End If
                    Next
                End If
            End If
        Next

        ' The print dialog opens only when at least one slot was filled, since slots fill from
        ' index 0.
        If ValidationUtilities.f_IsStringEmpty(DeclareSystemVar.v_cPrtOrderNumCodes(0)) = False Then
            Dim B_IsService As Boolean = False
            ' B_IsService is set when Main.f_IsThisCharPresent reports the branch letter within
            ' "WBC". It is then handed to PrtOrders before the dialog is shown.
            If Main.f_IsThisCharPresent("WBC", c_BranchLit) = True Then
                B_IsService = True
            End If
            ' The Using block disposes the dialog once the modal ShowDialog returns.
            Using f_ex As New PrtOrders
                Call f_ex.ReceiveVars(B_IsService)
                f_ex.TopLevel = True
                f_ex.ShowDialog()
            End Using
        End If

    End Sub
    ' --------------------------------------------
    ' END OF CODE SECTION - Archive
    ' ############################################

    ' ##########################################
    Private Sub CmdPrtQue_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CmdPrtQue.Click

        ' The print-queue button rebuilds and shows the same queue of deleted orders.
        Call SubPrtOrders()
        Exit Sub

    End Sub
    ' --------------------------------------------
    ' END OF CODE SECTION - Archive
    ' ############################################

    ' ##########################################
    Private Sub AnyDataGridView_DataError(ByVal sender As Object, _
                   ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles ShipMentDataGridView.DataError

        ' Handling DataError stops the grid from showing its own error dialog. The shared grid
        ' message is shown instead with icon code 3 through the OK-only prompt.
        DeclareSystemVar.v_Msg = DeclareSystemVar.v_DataGridMessage
        DeclareSystemVar.v_MsgIcon = 3 ' critical/information
        Main.p_GetOkOnly()

    End Sub
    ' --------------------------------------------
    ' END OF CODE SECTION - Archive
    ' ############################################


    ' ##########################################
    Private Sub LinkShipLabels_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkShipLabels.LinkClicked

        ' The trimmed invoice number, "S", and the first three characters of the user name and
        ' company number are handed to the label dialog. Shorter values pass through whole.
        Dim c_SerialInvnoVar As String = Trim(Me.C_invnoTextBox.Text)
        Using f_ex As New DotPrtLabels
            f_ex.ReceiveVars(c_SerialInvnoVar, "S", Mid(DeclareSystemVar.v_UserSelName, 1, 3), Mid(DeclareSystemVar.v_CompNo, 1, 3))
            f_ex.TopLevel = True
            f_ex.ShowDialog()
        End Using

    End Sub
    ' --------------------------------------------
    ' END OF CODE SECTION - Archive
    ' ############################################

    ' ##########################################
    Private Sub f_SetInvtItemAryUpd(ByVal cDoWhat As String, _
                                ByVal cUpdCode As String, ByVal cItemKey As String, _
                                ByVal cValue1 As String, ByVal cValue2 As String, _
                                ByVal cValue3 As String, ByVal cValue4 As String, _
                                ByVal cUpdCode2 As String, ByVal cUpdCode3 As String)

        ' Finds the first free row of the 500-row inventory array. When every row is used, i_Do
        ' stays 0 and an add overwrites row 0.
        Dim i_Do As Integer = 0
        For i_Ctr As Integer = 0 To 499
            If DeclareSystemVar.v_cInventoryUpdAry(i_Ctr, 0) = "" Then
                i_Do = i_Ctr
                Exit For
            End If
        Next

        Select Case Trim(cDoWhat)
            Case "Empty"
                ' reset array
                For i_Ctr As Integer = 0 To 499
                    DeclareSystemVar.v_cInventoryUpdAry(i_Ctr, 0) = ""      ' update code followed by -1 for positive, which is adds to current stock (restock or correction)
                    DeclareSystemVar.v_cInventoryUpdAry(i_Ctr, 1) = ""      ' stock key (same as item key usually, unless special item and stock fill is clumped so selling one item causes this quantity to decrease along with other stocked items. )
                    DeclareSystemVar.v_cInventoryUpdAry(i_Ctr, 2) = ""
                    DeclareSystemVar.v_cInventoryUpdAry(i_Ctr, 3) = ""
                    DeclareSystemVar.v_cInventoryUpdAry(i_Ctr, 4) = ""      ' NEGATIVE value to subtract from pick quantity
                    DeclareSystemVar.v_cInventoryUpdAry(i_Ctr, 5) = ""
                    DeclareSystemVar.v_cInventoryUpdAry(i_Ctr, 6) = ""
                    DeclareSystemVar.v_cInventoryUpdAry(i_Ctr, 7) = ""
                    DeclareSystemVar.v_cInventoryUpdAry(i_Ctr, 8) = ""
                    DeclareSystemVar.v_cInventoryUpdAry(i_Ctr, 9) = "" ' UPDATE STATUS WITH L,I,A,U  FOR CLOSE, INSERT, APPEND AND UPDATE
                Next

            ' An add fills columns 0 to 7, leaves column 8 untouched, and marks status "U" in
            ' column 9.
            Case "AddCode"   ' Add Item 
                DeclareSystemVar.v_cInventoryUpdAry(i_Do, 0) = cUpdCode
                DeclareSystemVar.v_cInventoryUpdAry(i_Do, 1) = cItemKey
                DeclareSystemVar.v_cInventoryUpdAry(i_Do, 2) = cValue1
                DeclareSystemVar.v_cInventoryUpdAry(i_Do, 3) = cValue2
                DeclareSystemVar.v_cInventoryUpdAry(i_Do, 4) = cValue3
                DeclareSystemVar.v_cInventoryUpdAry(i_Do, 5) = cValue4
                DeclareSystemVar.v_cInventoryUpdAry(i_Do, 6) = cUpdCode2
                DeclareSystemVar.v_cInventoryUpdAry(i_Do, 7) = cUpdCode3
                DeclareSystemVar.v_cInventoryUpdAry(i_Do, 9) = "U"

                ' ''''''''''''''''''''''''''''''''''''''''''''''''''''
            Case "Update"
                'DoWhat string passed that matches the code to be used
                'code follows individual directions detailed in this update code section
                If ValidationUtilities.f_IsStringEmpty(DeclareSystemVar.v_cInventoryUpdAry(0, 0)) = False Then ' some values were entered
                    Dim us_Var As Int16 = 0

                    Do
                        ' Before each attempt, pass-value slot 8 is set to "GOOD". The loop treats
                        ' "NOGOOD" read back from that slot as failure, so an earlier failure is
                        ' not carried into the next try.
                        Call Main.p_PassValuesC(8, "GOOD")
                        Using f_Exec As New OrderUpdates

                            ' The OrderUpdates dialog is run modally with "UpdItems" and the
                            ' current time, and its outcome is read only after it closes.
                            f_Exec.ReceiveVars("UpdItems", Date.Now, NoAry)

                            f_Exec.TopLevel = True
                            f_Exec.ShowDialog()

                        End Using

                        ' us_Var counts failures from 0. Failures at 0 to 4 take the retry branch,
                        ' and the failure at 5 shows the OK-only notice. The loop then stops after
                        ' six attempts in all, or at the first No answer.
                        If Trim(Main.f_ReturnValuesC(8, 1)) = "NOGOOD" Then
                            ' error - unable to update
                            If us_Var < 5 Then
                                DeclareSystemVar.v_Msg = "Unable to update Inventory Items, most likely another user has updated the table before you did... " & _
                                                         "The system is designed to try at least 5 times before giving up, so you should select YES to try again... " & _
                                                         "Would you like to try to update again?"
                                DeclareSystemVar.v_MsgIcon = 3
                                Call Main.p_GetYesNo()
                                If DeclareSystemVar.v_ans = "No" Then
                                    ' end routine after rejection
                                    Exit Do
                                End If
                            Else
                                DeclareSystemVar.v_Msg = "Unable to update one or more Inventory Items, you should record this transaction... Please contact System Administrator..."
                                DeclareSystemVar.v_MsgIcon = 1
                                Call Main.p_GetOkOnly()
                            End If
                        Else
                            ' A successful attempt leaves the loop at once, skipping the counter.
                            Exit Do
                        End If
                        us_Var = us_Var + 1
                    Loop Until us_Var > 5
                    ' Now adjust values in database for item
                End If

        End Select

    End Sub
    ' --------------------------------------------
    ' END OF CODE SECTION - Archive
    ' ############################################

    ' ##########################################
    Private Sub SubLostSales(ByVal cInvNo As String)

        ' The walk starts at the first detail row so every row is visited once by count.
        DetailsBindingSource.MoveFirst()
        ' loop through detail table and add each item to the Lost Sales table
        For i_Ctr As Integer = 0 To (DetailsBindingSource.Count - 1)
            ' Items are added only while their row is current and its invoice box matches, so the
            ' move order is what ties each call to one detail row.
            If Trim(Me.DetailC_invnoTextBox.Text) = Trim(cInvNo) Then
                ' good record, so add item and branch for its status to save in the control and History areas
                f_SetLostSalesAryUpd("AddCode", "3")
            End If
            DetailsBindingSource.MoveNext()
        Next

        ' Moves back to the first detail row afterwards, so the form is not left on the last row
        ' visited.
        DetailsBindingSource.MoveFirst()

    End Sub

    ''' <summary>
    ''' The lost-sales queue for this screen's current line (Main.p_SetLostSalesAryUpd).
    ''' </summary>
    Private Sub f_SetLostSalesAryUpd(ByVal cDoWhat As String, ByVal cUpdCode As String)
        p_SetLostSalesAryUpd(cDoWhat, cUpdCode, DetailsBindingSource, DetailC_discid6TextBox, OrdersDataSet.LostSales)
    End Sub
    ' --------------------------------------------
    ' END OF CODE SECTION - Archive
    ' ############################################

End Class
