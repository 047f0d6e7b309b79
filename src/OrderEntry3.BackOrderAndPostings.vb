Imports Microsoft.VisualBasic.PowerPacks
Imports Microsoft.Reporting.WinForms
Imports VB = Microsoft.VisualBasic


Imports System.Security

Imports EvmeRel.BLL.BillingPayment
Imports EvmeRel.BLL.DA
Imports EvmeRel.BLL.User

Partial Public Class OrderEntry3
    Inherits System.Windows.Forms.Form

    ':*****************************************************************************************
    ':*
    ':*  This is called when creating new back order (Prevents duplication of code block).
    ':*

    ';*************************************************************
    Private Sub SubUpdateBackOrder()
        ' Walks slots 500 to 599 and makes at most one back order per filled slot. It copies the
        ' matching original's header, as shown in the bound controls, into a new "B" order with
        ' zeroed amounts. It then adds the items, recalculates and stores print codes.
        Dim DomTabl As DataTable
        DomTabl = Me.OrdersDataSet.Master
        Dim p_ReturnArguments, v_InvNo, v_nuInvNo As String
        Dim v_SaveCompany, v_SaveAddress, v_SaveWarehouse, v_SaveCustno, v_SaveShipno, v_SaveTerms, v_SaveTerrcode, v_SaveTaxCode, v_SaveShipvia, v_SavePONum As String
        Dim v_SaveCashDisc, v_SaveSalesTax, v_SaveTaxItem As Boolean
        Dim v_SaveCardId, v_SaveComt1, v_SaveComt2, v_SaveComt3, v_SaveFrom, v_SaveRoute, v_SaveSp, v_SaveDept, v_SaveMap As String
        v_InvNo = "" : v_nuInvNo = "" : v_SaveCompany = "" : v_SaveAddress = "" : v_SaveWarehouse = "" : v_SaveCustno = "" : v_SaveShipno = "" : v_SaveTerms = "" : v_SaveTerrcode = ""
        v_SaveTaxCode = "" : v_SaveShipvia = "" : v_SavePONum = "" : v_SaveCashDisc = False : v_SaveSalesTax = False : v_SaveTaxItem = False : v_SaveCardId = "" : v_SaveComt1 = "" : v_SaveComt2 = "" : v_SaveComt3 = ""
        v_SaveFrom = "" : v_SaveRoute = "" : v_SaveSp = "" : v_SaveDept = "" : v_SaveMap = ""
        Dim v_SearchDone As Boolean = False
        Dim v_Ctr As Integer
        ' Back-order candidates sit in slots 500 to 599. The loop below ends after 599, so it
        ' makes 100 passes.
        v_Ctr = 500
        Do
            ' Empty slots are skipped without any work.
            If Not ValidationUtilities.f_IsStringEmpty(vp_DeletedCodes(v_Ctr)) Then
                v_SearchDone = False
                ' The first 8 characters become the invoice number. For example, "12345678X" gives
                ' "12345678".
                v_InvNo = Mid(vp_DeletedCodes(v_Ctr), 1, 8)
                For Each Row As DataRow In DomTabl.Rows
                    ' Deleted rows are passed over because their current values cannot be read.
                    If Row.RowState <> DataRowState.Deleted Then
                        If Row("c_invno") = v_InvNo Then
                            ' Goes on only for a standard order ("S") that is not in-house and
                            ' whose status is anything but "O". Any other match ends the search
                            ' for this slot, so no back order is made.
                            If Not (Row("c_statcode") <> "O" And Row("c_typeorder") = "S" And Row("c_inhouse") = False) Then
                                Exit For
                            End If
                            ' Moving the binding position makes the text boxes show this invoice,
                            ' because the header values are then read from the controls.
                            Me.MasterBindingSource.Position = Me.MasterBindingSource.Find("c_invno", v_InvNo)
                            ' If the controls did not land on this invoice, the slot is dropped,
                            ' so a header is never copied from the wrong order.
                            If C_invnoTextBox.Text <> v_InvNo Then
                                Exit For
                            End If
                            v_SaveCompany = C_companyTextBox.Text : v_SaveAddress = C_addressTextBox.Text : v_SaveWarehouse = C_warehouseTextBox.Text : v_SaveCustno = C_custnoTextBox.Text
                            v_SaveShipno = C_shipnoTextBox.Text : v_SaveTerms = C_termsComboBox.Text : v_SaveTerrcode = C_terrcodeTextBox.Text : v_SaveTaxCode = C_taxcodeTextBox.Text
                            v_SaveShipvia = C_shipviaComboBox.Text : v_SavePONum = C_ponumTextBox.Text
                            ' The flags are reset on every match and then set only from checked
                            ' boxes. Indeterminate or unchecked boxes both save False.
                            v_SaveCashDisc = False : v_SaveSalesTax = False : v_SaveTaxItem = False
                            If C_cashdiscCheckBox.CheckState = CheckState.Checked Then
                                v_SaveCashDisc = True
                            End If
                            If C_salestaxCheckBox.CheckState = CheckState.Checked Then
                                v_SaveSalesTax = True
                            End If
                            If C_taxitemCheckBox.CheckState = CheckState.Checked Then
                                v_SaveTaxItem = True
                            End If
                            v_SaveComt1 = C_comt1TextBox.Text : v_SaveComt2 = C_comt2TextBox.Text : v_SaveComt3 = C_comt3TextBox.Text : v_SaveFrom = C_orderfromTextBox.Text
                            v_SaveRoute = C_routeTextBox.Text : v_SaveSp = C_userspTextBox.Text : v_SaveDept = C_deptcodeTextBox.Text : v_SaveMap = C_mapcodeTextBox.Text

                            ' The warehouse goes out in slot 9 for the "WorkNo" dialog. The new
                            ' number comes back in the same slot, read just after the dialog
                            ' closes.
                            Main.p_PassValuesC(9, v_SaveWarehouse)
                            Using MiscUpdates As New MiscUpdates
                                MiscUpdates.ReceiveVars("WorkNo")
                                MiscUpdates.TopLevel = True
                                MiscUpdates.ShowDialog()
                            End Using
                            p_ReturnArguments = Main.f_ReturnValuesC(9, 1)     ' Get one back.
                            v_nuInvNo = p_ReturnArguments
                            ' A reply starting with "NOGOOD" means no number was issued. The user
                            ' is warned and v_SearchDone stays False, so the bad reply is never
                            ' used as an invoice number.
                            If Mid(p_ReturnArguments, 1, 6) = "NOGOOD" Then
                                DeclareSystemVar.v_Msg = "Counter Error... Unable to create Back Order for " & v_InvNo
                                DeclareSystemVar.v_MsgIcon = 1
                                Main.p_GetOkOnly()
                                Exit For
                            Else
                                v_SearchDone = True
                                Exit For
                            End If
                        End If
                    End If
                Next
                ' Runs only when a new number was issued for this slot.
                If v_SearchDone = True Then
                    ' The number is set through the bound text box, and EndEdit commits it. The
                    ' new row then exists in the table with that number, so the next loop can find
                    ' it.
                    MasterBindingSource.AddNew()
                    C_invnoTextBox.Text = v_nuInvNo
                    MasterBindingSource.EndEdit()
                    v_SearchDone = False
                    ' Rows are typed Object, so the column properties below are bound late, at run
                    ' time. The "0.00" strings are converted to the column types on assignment.
                    For Each Row As Object In DomTabl.Rows
                        If Row.RowState <> DataRowState.Deleted AndAlso Row.c_invno = v_nuInvNo Then
                            Row.c_company = v_SaveCompany : Row.c_address = v_SaveAddress : Row.c_warehouse = v_SaveWarehouse
                            ' Every money field starts at zero. Real totals come from ReCalTotal
                            ' after the items are added.
                            Row.c_custno = v_SaveCustno : Row.c_shipno = v_SaveShipno : Row.c_terms = v_SaveTerms : Row.c_totsale = "0.00" : Row.c_ibal = "0.00" : Row.c_colamt = "0.00"
                            Row.c_discbal = "0.00" : Row.c_discamt = "0.00" : Row.c_sttax = "0.00" : Row.c_cttax = "0.00" : Row.c_cytax = "0.00" : Row.c_subtotal = "0.00" : Row.c_shipamt = "0.00"
                            Row.c_sltax = "0.00" : Row.c_ups1 = "0.00" : Row.c_ups2 = "0.00" : Row.c_ups3 = "0.00" : Row.c_ups4 = "0.00" : Row.c_ups5 = "0.00" : Row.c_taxable = "0.00"
                            Row.c_wholesale = "0.00" : Row.c_taxcode = v_SaveTaxCode : Row.c_terrcode = v_SaveTerrcode : Row.c_shipvia = v_SaveShipvia
                            ' The required date is set two days out. An order added on a Monday is
                            ' due on Wednesday.
                            Row.c_dteadded = Date.Now : Row.c_dteupdated = Date.Now : Row.c_dterequire = Date.Now.AddDays(2)
                            Row.c_ponum = v_SavePONum : Row.c_cashdisc = v_SaveCashDisc : Row.c_shipping = False : Row.c_salestax = v_SaveSalesTax
                            Row.c_taxitem = v_SaveTaxItem
                            Row.c_typeorder = "B" : Row.c_statcode = "O" : Row.c_cardid = v_SaveCardId : Row.c_convquote = False : Row.c_comt1 = v_SaveComt1 : Row.c_comt2 = v_SaveComt2 : Row.c_comt3 = v_SaveComt3
                            Row.c_orderfrom = v_SaveFrom : Row.c_route = v_SaveRoute : Row.c_arcode = "" : Row.c_discdays = "0" : Row.c_closed = "N" : Row.c_userct = v_SaveSp : Row.c_deptcode = v_SaveDept
                            Row.c_mapcode = v_SaveMap : Row.c_cost = "0.00" : Row.c_commbase = "0.00" : Row.c_commamt = "0.00" : Row.c_inhouse = False : Row.c_totbalpluscol = "0.00"
                            v_SearchDone = True
                            Exit For
                        End If
                    Next
                    If v_SearchDone = True Then
                        ' Repositions to the new row and checks the controls show it before items
                        ' are added. If they don't, the row stays with its header only.
                        Me.MasterBindingSource.Position = Me.MasterBindingSource.Find("c_invno", v_nuInvNo)
                        If C_invnoTextBox.Text = v_nuInvNo Then
                            ' AddBckOrdItems receives the original invoice number, not the new
                            ' one. ReCalTotal runs after it, and EndEdit commits the recalculated
                            ' totals.
                            AddBckOrdItems(v_InvNo)
                            ReCalTotal(True)
                            MasterBindingSource.EndEdit()
                            f_SetUpPrintUpd("AddCode", True)     ' Load any print codes back to Header/GeneralSort.
                        End If
                    End If
                End If
            End If
            ' Moves on to the next slot whether or not this one produced a back order.
            v_Ctr = v_Ctr + 1
        Loop While v_Ctr <= 599
    End Sub
    ':**************************************************
    Private Sub SubUpdCustBal()
        ' Recalculates balances for up to 50 listed accounts through OrderUpdates, retrying on
        ' failure. It then reloads each account's figures into the matching
        ' CustomerDataSet.Billing row.
        Dim AcctNo As String = ""
        ' The whole update depends on slot 0. If slot 0 is empty, any later entries are ignored.
        If Not ValidationUtilities.f_IsStringEmpty(DeclareSystemVar.v_cCalCustBalance(0)) Then
            Main.p_PassValuesC(9, vp_GLprogCode)
            Using OrderUpdates As New OrderUpdates
                OrderUpdates.ReceiveVars("CalCustBal", Date.Now, NoAry)
                OrderUpdates.TopLevel = True
                ' Slot 8 starts as "N" for the first run. After a "NOGOOD" reply it is set to "E"
                ' and the same dialog is shown again, which makes three attempts in all.
                Main.p_PassValuesC(8, "N")
                OrderUpdates.ShowDialog()
                If Trim(Main.f_ReturnValuesC(8, 1)) = "NOGOOD" Then
                    Main.p_PassValuesC(8, "E")
                    OrderUpdates.ShowDialog()
                End If
                If Trim(Main.f_ReturnValuesC(8, 1)) = "NOGOOD" Then
                    Main.p_PassValuesC(8, "E")
                    OrderUpdates.ShowDialog()
                End If
                ' After the third failure, each entry whose trimmed text is 7 characters is cut to
                ' its first 6 and reported. For example, "ABC123X" becomes "ABC123". The cut is
                ' written back to the shared array, so the reload below uses the shorter value.
                If Trim(Main.f_ReturnValuesC(8, 1)) = "NOGOOD" Then
                    For idx As Short = 0 To 49
                        If Not ValidationUtilities.f_IsStringEmpty(DeclareSystemVar.v_cCalCustBalance(idx)) Then
                            If Len(Trim(DeclareSystemVar.v_cCalCustBalance(idx))) = 7 Then
                                DeclareSystemVar.v_cCalCustBalance(idx) = Mid(DeclareSystemVar.v_cCalCustBalance(idx), 1, 6)
                                DeclareSystemVar.v_Msg = "Unable to update Account Balance - (" & Trim(DeclareSystemVar.v_cCalCustBalance(idx)) & ") This can be fixed by accessing this account and selecting ReSet (Aging) or by running Global ReSet Balance (Utility)..."
                                DeclareSystemVar.v_MsgIcon = 4
                                Main.p_GetOkOnly()
                            End If
                        End If
                    Next
                End If
            End Using 'OrderUpdates
            Dim all_balance As Decimal = 0
            Dim partial_balance As Decimal = 0
            Dim col_balance As Decimal = 0
            Dim DomTable As DataTable = Me.CustomerDataSet.Billing
            ' Each filled entry goes out in slot 20 to a "LoadCustBal" run. The reply comes back
            ' in slots 20 to 23: the account, the balance, the partial balance and a "Y"
            ' credit-alert flag.
            For idx As Integer = 0 To 49
                If Not ValidationUtilities.f_IsStringEmpty(DeclareSystemVar.v_cCalCustBalance(idx)) Then
                    Main.p_PassValuesC(20, DeclareSystemVar.v_cCalCustBalance(idx))
                    Using OrderUpdates As New OrderUpdates
                        OrderUpdates.ReceiveVars("LoadCustBal", Date.Now, NoAry)
                        OrderUpdates.TopLevel = True
                        OrderUpdates.ShowDialog()
                    End Using
                    AcctNo = Trim(Main.f_ReturnValuesC(20, 1))
                    ' TryParse sets its result to zero when parsing fails, so an unreadable reply
                    ' gives 0.00 rather than the previous account's figure.
                    Decimal.TryParse(Main.f_ReturnValuesC(21, 1), all_balance)
                    Decimal.TryParse(Main.f_ReturnValuesC(22, 1), partial_balance)
                    ' The collected balance is the sum of the two. For example, 120.50 plus 30.00
                    ' gives 150.50, stored as "150.50". Values of 1,000 and over get group
                    ' separators from "N2".
                    col_balance = all_balance + partial_balance
                    For Each Row As Object In DomTable.Rows
                        ' Only the first row with this account number is updated. An account with
                        ' no row in Billing is skipped without notice.
                        If Row.c_custno = AcctNo Then
                            Row.c_balance = all_balance.ToString("N2")
                            Row.c_pbalance = partial_balance.ToString("N2")
                            Row.c_cbalance = col_balance.ToString("N2")
                            ' The alert is cleared first, so it ends True only when this reply's
                            ' flag is exactly "Y" after trimming.
                            Row.c_crdalert = False
                            If Trim(Main.f_ReturnValuesC(23, 1)) = "Y" Then
                                Row.c_crdalert = True
                            End If
                            Exit For
                        End If
                    Next
                End If
            Next
        End If
    End Sub
    ':**************************************************
    Private Sub SubUpdJournal()
        ' Posts the journal under the command built from vp_GLprogCode. No result slot is read
        ' afterwards.
        Using GLUpdates As New GLUpdates
            GLUpdates.ReceiveVars("PostJournal" & vp_GLprogCode)
            GLUpdates.TopLevel = True
            GLUpdates.ShowDialog()
        End Using
    End Sub
    ':****************************************************************
    ':*
    ':*  Update Order into Print Queue.
    ':*
    Private Sub SubUpdPrtQue()
        ' Clears the shared 500-row queue array, then fills it from code slots 50 to 99 first and
        ' 0 to 49 second. Each order code (its first 8 characters) lands in the first empty row,
        ' marked "U".
        vp_IsManualPrt = False
        Dim v_Ctr As Integer
        ' Both columns are cleared in every row. Stale entries from an earlier run would otherwise
        ' be sent again.
        For v_Ctr = 0 To 499
            DeclareSystemVar.v_cLostSalesUpdAry(v_Ctr, 0) = ""
            DeclareSystemVar.v_cLostSalesUpdAry(v_Ctr, 1) = ""
        Next
        ' Slots 50 to 99 are queued ahead of slots 0 to 49, so their orders take the lower rows.
        For v_Ctr = 50 To 99
            If Not ValidationUtilities.f_IsStringEmpty(vp_DeletedCodes(v_Ctr)) Then
                Dim TmpCodeCtr As Integer = 0
                Do
                    ' A linear scan for the first empty row. At most 100 codes are placed among
                    ' 500 rows, so a free row is always found.
                    If ValidationUtilities.f_IsStringEmpty(DeclareSystemVar.v_cLostSalesUpdAry(TmpCodeCtr, 0)) Then
                        DeclareSystemVar.v_cLostSalesUpdAry(TmpCodeCtr, 0) = Mid(vp_DeletedCodes(v_Ctr), 1, 8)
                        DeclareSystemVar.v_cLostSalesUpdAry(TmpCodeCtr, 1) = "U"
                        Exit Do
                    Else
                        TmpCodeCtr = TmpCodeCtr + 1
                    End If
                Loop Until TmpCodeCtr = 500
            End If
        Next
        For v_Ctr = 0 To 49
            If Not ValidationUtilities.f_IsStringEmpty(vp_DeletedCodes(v_Ctr)) Then
                Dim TmpCodeCtr As Integer = 0
                Do
                    If ValidationUtilities.f_IsStringEmpty(DeclareSystemVar.v_cLostSalesUpdAry(TmpCodeCtr, 0)) Then
                        DeclareSystemVar.v_cLostSalesUpdAry(TmpCodeCtr, 0) = Mid(vp_DeletedCodes(v_Ctr), 1, 8)
                        DeclareSystemVar.v_cLostSalesUpdAry(TmpCodeCtr, 1) = "U"
                        Exit Do
                    Else
                        TmpCodeCtr = TmpCodeCtr + 1
                    End If
                Loop Until TmpCodeCtr = 500
            End If
        Next

        ' Row 0 is filled first, so an empty row 0 means nothing was queued and the update is
        ' skipped.
        If Not ValidationUtilities.f_IsStringEmpty(DeclareSystemVar.v_cLostSalesUpdAry(0, 0)) Then
            ' Up to six attempts, numbered 0 to 5.
            For TryCtr As Short = 0 To 5
                ' Slot 8 is preset to "GOOD" so that a "NOGOOD" left over from an earlier call
                ' cannot count as this attempt's failure.
                Main.p_PassValuesC(8, "GOOD")
                Using OrderUpdates As New OrderUpdates
                    OrderUpdates.ReceiveVars("UpdPrintQue", Date.Now, NoAry)
                    OrderUpdates.TopLevel = True
                    OrderUpdates.ShowDialog()
                End Using
                ' After a "NOGOOD" reply, attempts 0 to 4 go on to the next try. The sixth failure
                ' shows a warning that the orders may not print.
                If Trim(Main.f_ReturnValuesC(8, 1)) = "NOGOOD" Then
                    If TryCtr < 5 Then
                        DeclareSystemVar.v_Msg = "Unable to update General Journal, most likely another user has updated the table before you did... The system is designed to try at least 5 times before giving up, so you should select YES to try again... Would you like to try to update again?"
                        DeclareSystemVar.v_MsgIcon = 3
                        If DeclareSystemVar.v_ans = "No" Then
                        End If
                    Else
                        DeclareSystemVar.v_Msg = "Unable to update one or more Orders into the Print Queue, you should record this transaction... Make sure it gets printed..."
                        DeclareSystemVar.v_MsgIcon = 1
                        Main.p_GetOkOnly()
                    End If
                Else
                    ' The first success ends the retries.
                    Exit For
                End If
            Next
        End If
    End Sub
End Class
