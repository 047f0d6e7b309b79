Imports EvmeRel.Main

Partial Public Class PoOrderEntry
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Creates one apMaster header and one apDetails line for the current order, then writes a
    ''' detail debit and a control credit journal entry for its total. Stops with a message if no
    ''' payable key can be obtained.
    ''' </summary>
    Private Sub SubUpdPayables()

        Dim LvDataTable As DataTable = GeneralDataSet.apMaster
        Dim lv_NewKeyapno As String
        Dim lv_CompAddress As String
        Dim lv_NewDueDte As Date
        Dim lv_NewTermDays As Short
        Dim lv_NewDisc As Date
        Dim lv_StrDisc As String
        Dim lv_TermsDays As String

        Dim LvDataTableApD As DataTable

        Dim lv_PostDate As String
        Dim lv_DisplayMsg As String
        Dim lv_OrderTotal As String
        Dim lv_DrCrAcctNo As String
        Dim lv_STotAmount As String
        Dim lv_NewInvoNum As String

        Using FrmKeyGen As New GLUpdates
            FrmKeyGen.ReceiveVars("KeyAPno")
            FrmKeyGen.TopLevel = True
            FrmKeyGen.ShowDialog()
        End Using
        ' The key is read from f_ReturnValuesC(9, 1) only after the key dialog has closed. A
        ' result starting with "NOGOOD" means no usable key, so the dialog runs once more before
        ' the method gives up without adding anything.
        lv_NewKeyapno = f_ReturnValuesC(9, 1)
        If Mid(lv_NewKeyapno, 1, 6) = "NOGOOD" Then
            Using FrmKeyGen As New GLUpdates
                FrmKeyGen.ReceiveVars("KeyAPno")
                FrmKeyGen.TopLevel = True
                FrmKeyGen.ShowDialog()
            End Using
            lv_NewKeyapno = f_ReturnValuesC(9, 1)
            If Mid(lv_NewKeyapno, 1, 6) = "NOGOOD" Then
                v_Msg = "Payables Counter Error... You should Refresh without Saving Changes... Check with administrator..."
                v_MsgIcon = 1
                p_GetOkOnly()
                Exit Sub
            End If
        End If
        ' Builds one address string, joining the non-blank address lines with " - ". City, state
        ' and zip are added only when a zip is present. For example, "12 Main", "Suite 4",
        ' "Springfield", "IL" and "10001" give "12 Main - Suite 4 - Springfield,IL 10001".
        lv_CompAddress = ""
        lv_CompAddress = Trim(VendorC_addr1TextBox.Text)
        If Len(Trim(VendorC_addr2TextBox.Text)) <> 0 Then lv_CompAddress = lv_CompAddress & " - " & Trim(VendorC_addr2TextBox.Text)
        If Len(Trim(VendorC_addr3TextBox.Text)) <> 0 Then lv_CompAddress = lv_CompAddress & " - " & Trim(VendorC_addr3TextBox.Text)
        If Len(Trim(VendorC_addr4TextBox.Text)) <> 0 Then lv_CompAddress = lv_CompAddress & " - " & Trim(VendorC_addr4TextBox.Text)
        If Len(Trim(VendorC_zipTextBox.Text)) > 0 Then
            lv_CompAddress = lv_CompAddress & " - " & Trim(VendorC_cityTextBox.Text)
            If v_cCountry = "United States" Then
                lv_CompAddress = lv_CompAddress & "," & Trim(VendorC_stateTextBox.Text)
            Else
                lv_CompAddress = lv_CompAddress & "," & Trim(VendorC_stateTextBox.Text)
            End If
            lv_CompAddress = lv_CompAddress & " " & Trim(VendorC_zipTextBox.Text)
        End If
        ' Addresses longer than 100 characters are cut to their first 99.
        If CShort(Len(Trim(lv_CompAddress))) > 100 Then
            lv_CompAddress = Mid(lv_CompAddress, 1, 99)
        End If

        ' Adicionar nouvelle Enregistrement
        lv_NewDueDte = f_ReturnMidNightOrDay(True, C_dtedueDateTimePicker.Value)
        ' Starting at 0 means a blank or non-numeric terms answer leaves the due and discount
        ' dates equal to the invoice date.
        lv_NewTermDays = 0
        lv_NewDisc = Date.Now()
        ' Sets v_StrToDayDate to today so that the value handed to the Terms dialog next is
        ' current.
        f_ReturnStrDate(False, Date.Now())
        ' The vendor's terms are passed in before the dialog opens, and the number of days is read
        ' back from f_ReturnValuesC(23, 1) after it closes. For example, an answer of "30" puts
        ' the due and discount dates 30 days after the invoice date.
        p_PassValuesC(20, VendorC_termsTextBox.Text)
        Using FrmKeyGen As New OrderUpdates
            FrmKeyGen.ReceiveVars("Terms", v_StrToDayDate, NoAry)
            FrmKeyGen.TopLevel = True
            FrmKeyGen.ShowDialog()
        End Using
        lv_TermsDays = f_ReturnValuesC(23, 1)
        Decimal.TryParse(lv_TermsDays, lv_NewTermDays)
        lv_NewDisc = lv_NewDueDte.AddDays(lv_NewTermDays)
        f_ReturnStrDate(False, lv_NewDisc)
        ' Copied out here because v_StrToDayDate is overwritten by later calls such as
        ' f_GetStrDate, which sets the added and closed dates below.
        lv_StrDisc = v_StrToDayDate
        lv_NewKeyapno = Trim(lv_NewKeyapno)
        ' The row is created through the binding source and committed with EndEdit. The key typed
        ' into apC_apnumTextBox is what the loop below matches on to fill the remaining columns.
        ApMasterBindingSource.AddNew()
        apC_apnumTextBox.Text = lv_NewKeyapno
        ApMasterBindingSource.EndEdit()
        ' Only the first row carrying the new key is filled. If no row matches, nothing is set and
        ' no error is raised. The amount and balance both start at the order total, with nothing
        ' paid or discounted.
        For Each LvRow In LvDataTable.Rows
            If LvRow.c_apnum = lv_NewKeyapno Then
                LvRow.c_company = VendorC_companyTextBox.Text
                LvRow.c_address = lv_CompAddress
                LvRow.c_warehouse = "001"
                LvRow.c_vendno = VendorC_vendnoTextBox.Text
                LvRow.c_terms = VendorC_termsTextBox.Text
                LvRow.c_amount = C_totsaleTextBox.Text
                LvRow.c_discamt = "0.00"
                LvRow.c_paidamt = "0.00"
                LvRow.c_balance = C_totsaleTextBox.Text
                ' Replaces the discount date held in v_StrToDayDate with today's date for the
                ' added and closed fields.
                f_GetStrDate(True)
                LvRow.c_dteadded = CDate(v_StrToDayDate)
                LvRow.c_dteclosed = CDate(v_StrToDayDate)
                LvRow.c_dteinvoice = lv_NewDueDte
                LvRow.c_dtedue = CDate(lv_StrDisc)
                LvRow.c_dtedisc = CDate(lv_StrDisc)
                LvRow.c_ponum = C_invnoTextBox.Text
                LvRow.c_invno = apC_InvNoTextBox.Text
                LvRow.c_cashdisc = True
                LvRow.c_typeorder = "M"
                LvRow.c_statcode = "O"
                LvRow.c_refno = "n/a"
                LvRow.c_approved = False
                LvRow.c_comt1 = ""
                LvRow.c_comt2 = ""
                LvRow.c_comt3 = ""
                LvRow.c_arcode = "Y"
                LvRow.c_discdays = "0"
                LvRow.c_closed = "N"
                LvRow.c_userct = C_userspTextBox.Text
                LvRow.c_usersp = "NNY"
                LvRow.c_glacctno1 = ""
                LvRow.c_glacctno2 = ""
                LvRow.c_glacctno3 = ""
                LvRow.c_distamt1 = "0.00"
                LvRow.c_distamt2 = "0.00"
                LvRow.c_distamt3 = "0.00"
                LvRow.c_spare1 = "n/a"
                LvRow.c_spare2 = "n/a"
                LvRow.c_spare3 = "0"
                LvRow.c_spare4 = "0.00"
                LvRow.c_spare5 = "0.00"
                Exit For
            End If
        Next
        LvDataTableApD = GeneralDataSet.apDetails
        lv_NewKeyapno = Trim(lv_NewKeyapno)
        ' The single detail line is keyed by the payable key plus "0001", for example "A123"
        ' becomes "A1230001". It carries the whole order total to the vendor's default GL account.
        ApDetailsBindingSource.AddNew()
        apDetailC_keyidTextBox.Text = lv_NewKeyapno & "0001"
        ApDetailsBindingSource.EndEdit()
        For Each LvRow In LvDataTableApD.Rows
            If LvRow.c_keyid = lv_NewKeyapno & "0001" Then
                LvRow.c_apnum = lv_NewKeyapno
                LvRow.c_glacctno = VendorC_defacctnoTextBox.Text
                LvRow.c_glamount = C_totsaleTextBox.Text
                LvRow.c_statcode = "O"
                LvRow.c_closed = "N"
                Exit For
            End If
        Next
        'Mise a jour Account Payable
        f_ReturnStrDate(True, C_dteshipDateTimePicker.Value)
        ' The ship date string becomes the date of both journal entries.
        lv_PostDate = v_StrToDayDate
        lv_DisplayMsg = "PURCHASE, Terms - " & Trim(C_termsComboBox.Text) & " - " & C_custnoTextBox.Text & ", " & C_userspTextBox.Text
        ' This text is the description passed to both journal entries.
        lv_DisplayMsg = C_custnoTextBox.Text & ", PO:" & C_invnoTextBox.Text & " - " & Trim(C_companyTextBox.Text)

        lv_OrderTotal = ""
        lv_NewInvoNum = apC_InvNoTextBox.Text
        ' The order total becomes the amount of the control credit below.
        lv_OrderTotal = C_totsaleTextBox.Text
        lv_DrCrAcctNo = ""
        lv_STotAmount = ""
        ' Writes one debit entry per detail row of this payable, using the first 8 characters of
        ' its GL account and its amount. Any other rows already carrying the same key would each
        ' add a debit.
        For Each LvRow In LvDataTableApD.Rows
            If LvRow.c_apnum = lv_NewKeyapno Then
                lv_DrCrAcctNo = Mid(LvRow.c_glacctno, 1, 8)
                lv_STotAmount = LvRow.c_glamount
                'Detail Rec. of Inventory
                f_SetJournalEntry("M", vp_GLprogCode, "D", lv_DrCrAcctNo, lv_NewInvoNum, lv_STotAmount, lv_PostDate, lv_DisplayMsg, "D")
            End If
        Next
        'Control Rec. of the Account payable reeord
        f_SetJournalEntry("S", vp_GLprogCode, "T", "1", lv_NewInvoNum, lv_OrderTotal, lv_PostDate, lv_DisplayMsg, "C")
    End Sub
    ''' <summary>
    ''' Runs the GLUpdates posting program named "PostJournal" plus vp_GLprogCode, for example
    ''' "PostJournalPO" when the code is "PO".
    ''' </summary>
    Private Sub SubUpdJournal()
        Dim lv_NewGLProg As String
        Using FrmKeyGen As New GLUpdates
            lv_NewGLProg = "PostJournal" & vp_GLprogCode
            FrmKeyGen.ReceiveVars(lv_NewGLProg)
            FrmKeyGen.TopLevel = True
            FrmKeyGen.ShowDialog()
        End Using
    End Sub

    ''' <summary>
    ''' Recomputes the order's subtotal and total from the Details rows of the current customer and
    ''' order. When ReSetItems is True, it also rewrites each line's unit price and line total.
    ''' </summary>
    Private Sub ReCalTotal(ReSetItems As Boolean)
        Dim LvDataTable As DataTable
        Dim lv_TotSales As Decimal
        Dim LvOrdTot As Decimal
        Dim lv_ShipAmt As Decimal
        Dim lv_TotalSale As Decimal
        Dim lv_NumItems As Decimal
        Dim lv_Runitprice As Decimal
        Dim lv_QtyOrd As Decimal
        Dim lv_QtyShip As Decimal
        Dim lv_cost As Decimal

        Dim lv_usage As Decimal

        vp_UpdTotals = False
        vp_UpdLineTots = False
        LvOrdTot = 0
        lv_TotSales = 0
        lv_ShipAmt = 0
        lv_NumItems = 0
        ' Shipping text that fails to parse counts as 0. Because the field is rewritten at the
        ' end, it then shows 0.00.
        Decimal.TryParse(C_shipamtTextBox.Text, lv_ShipAmt)
        lv_TotalSale = 0
        lv_Runitprice = 0
        lv_QtyOrd = 0
        lv_QtyShip = 0
        lv_cost = 0
        lv_usage = 0
        LvDataTable = InventoryDataSet.Details
        For Each LvRow In LvDataTable.Rows
            ' Only lines matching both the customer number and the order number count, and lines
            ' with status "D" are skipped.
            If LvRow.c_custno = C_custnoTextBox.Text And LvRow.c_invno = C_invnoTextBox.Text Then
                If LvRow.c_statcode <> "D" Then
                    ' TryParse sets the result to 0 when it fails, so a blank field gives 0 rather
                    ' than the previous line's value.
                    Decimal.TryParse(LvRow.c_altqty, lv_NumItems)
                    Decimal.TryParse(LvRow.c_runitprice, lv_Runitprice)
                    Decimal.TryParse(LvRow.c_qtyord, lv_QtyOrd)
                    Decimal.TryParse(LvRow.c_qtyship, lv_QtyShip)
                    Decimal.TryParse(LvRow.c_cost, lv_cost)
                    Decimal.TryParse(LvRow.c_usage, lv_usage)
                    ' Shipped quantity replaces ordered quantity when posting a shipment, and
                    ' always for lines of type "P".
                    If vp_PostShipment = True Or LvRow.c_typeorder = "P" Then
                        lv_QtyOrd = lv_QtyShip
                    End If
                    ' Unit price is cost times the alternate quantity. For example, cost 2.50 with
                    ' altqty 12 gives 30.00, and 4 ordered gives a line total of 120.00.
                    lv_Runitprice = lv_cost * lv_NumItems
                    lv_TotalSale = lv_QtyOrd * lv_Runitprice
                    LvOrdTot = LvOrdTot + lv_TotalSale
                    ' Line values are written with 4 decimals. The header totals below use 2.
                    If ReSetItems = True Then
                        LvRow.c_totsale = lv_TotalSale.ToString("N4")
                        LvRow.c_runitprice = lv_Runitprice.ToString("N4")
                    End If
                End If
            End If
        Next
        lv_TotSales = LvOrdTot
        ' Lines of 120 and 80 with shipping 15.50 give a subtotal of 200.00 and a total of 215.50.
        LvOrdTot = lv_TotSales + lv_ShipAmt
        C_subtotalTextBox.Text = lv_TotSales.ToString("N2")
        C_totsaleTextBox.Text = LvOrdTot.ToString("N2")
        C_shipamtTextBox.Text = lv_ShipAmt.ToString("N2")
    End Sub

    ''' <summary>
    ''' Copies the order codes marked "Yes" in vp_DeletedCodes(50 to 99) into the first 50 slots of
    ''' v_cPrtPONumCodes. It then opens the print dialog only if at least one was queued.
    ''' </summary>
    Private Sub SubPrtOrders()
        Dim vl_UsrSlctOrdrs As Integer
        Dim vl_ValPrtOrdr As Integer

        vp_IsManualPrt = False
        vl_ValPrtOrdr = 0
        ' Clearing must come first, because the loop below places each code in the first empty
        ' slot.
        Do While vl_ValPrtOrdr < 50
            v_cPrtPONumCodes(vl_ValPrtOrdr) = ""
            vl_ValPrtOrdr = vl_ValPrtOrdr + 1
        Loop
        vl_UsrSlctOrdrs = 50
        vl_ValPrtOrdr = 0
        Do While vl_UsrSlctOrdrs < 100
            If f_IsStringEmpty(vp_DeletedCodes(vl_UsrSlctOrdrs)) = False Then
                ' An entry such as "PO000123Yes01" is queued as "PO000123 - 01". Once all 50 slots
                ' are full, further marked entries are not queued.
                If Mid(vp_DeletedCodes(vl_UsrSlctOrdrs), 9, 3) = "Yes" Then
                    vl_ValPrtOrdr = 0
                    Do While vl_ValPrtOrdr < 50
                        If f_IsStringEmpty(v_cPrtPONumCodes(vl_ValPrtOrdr)) Then
                            v_cPrtPONumCodes(vl_ValPrtOrdr) = Mid(vp_DeletedCodes(vl_UsrSlctOrdrs), 1, 8) & " - " & Mid(vp_DeletedCodes(vl_UsrSlctOrdrs), 12, 2)
                            Exit Do
                        End If
                        vl_ValPrtOrdr = vl_ValPrtOrdr + 1
                    Loop
                End If
            End If
            vl_UsrSlctOrdrs = vl_UsrSlctOrdrs + 1
        Loop
        If f_IsStringEmpty(v_cPrtPONumCodes(0)) = False Then
            Using FrmKeyGen As New PrtPurchase
                FrmKeyGen.TopLevel = True
                FrmKeyGen.ShowDialog()
            End Using
        End If
    End Sub

    ''' <summary>
    ''' Queues and prints the marked purchase orders.
    ''' </summary>
    Private Sub CmdPrtQue_Click(sender As Object, e As EventArgs) Handles CmdPrtQue.Click
        Call SubPrtOrders()
    End Sub

End Class
