Partial Public Class ShipOrders
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Creates one back order per usable code in slots 500–599. It finds the original Master row
    ''' and copies its header from the bound controls. It then gets a new number from the
    ''' MiscUpdates WorkNo run, adds a zeroed open row, and calls AddBckOrdItems and ReCalTotal with
    ''' that row current.
    ''' </summary>
    Private Sub SubUpdateBackOrder()
        '********************************************************************
        '*   Update Back-Order
        '********************************************************************
        Dim dtTable As DataTable
        Dim cGetKey, cBackOrder, cCompany, cAddress, cWarehouse, cCustno As String
        Dim cShipno, cTerms, cTerrCode, cTaxCode, cShipVia, cPonum As String
        Dim lCashdisc, lTaxDoc, lTaxItem As Boolean
        Dim cComt1, cComt2, cComt3, cOrderFrom, cRoute, cUserSp, cDeptCode, cMapCode As String
        Dim cCustPin As String
        Dim lNewRec As Boolean
        Dim i As Integer

        ' Master is both searched for the original order and extended with the new back-order row.
        dtTable = OrdersDataSet.Master

        cGetKey = ""
        cBackOrder = ""

        cCompany = ""
        cAddress = ""
        cWarehouse = ""
        cCustno = ""
        cShipno = ""
        cTerms = ""
        cTerrCode = ""
        cTaxCode = ""
        cShipVia = ""
        cPonum = ""

        lCashdisc = False
        lTaxDoc = False
        lTaxItem = False

        cCustPin = ""
        cComt1 = ""
        cComt2 = ""
        cComt3 = ""
        cOrderFrom = ""
        cRoute = ""
        cUserSp = ""
        cDeptCode = ""
        cMapCode = ""
        lNewRec = False

        ' Only the back-order band is read, and empty slots are skipped, so gaps in the array do
        ' no harm.
        For i = 500 To 599   'backorders
            If Not ValidationUtilities.f_IsStringEmpty(vp_DeletedCodes(i)) Then
                lNewRec = False
                ' The key is the first 8 characters; a shorter code is used whole, since Mid$
                ' stops at the end of the string.
                cGetKey = Mid$(vp_DeletedCodes(i), 1, 8)
                For Each drMain As DataRow In dtTable.Rows
                    ' Deleted rows are skipped before c_invno is read, because reading a field of
                    ' a deleted row throws in ADO.NET.
                    If drMain.RowState <> DataRowState.Deleted AndAlso drMain("c_invno") = cGetKey Then
                        ' Only sale orders ("S") that are not open ("O") and not in-house qualify;
                        ' a matching invoice that fails this test still ends the row scan, so no
                        ' back order is made for it.
                        If drMain("c_statcode") <> "O" And drMain("c_typeorder") = "S" And drMain("c_inhouse") = False Then
                            ' The text box check that follows confirms the binding source really
                            ' moved to this invoice before any control is read.
                            MasterBindingSource.Position = MasterBindingSource.Find("c_invno", cGetKey)
                            If C_invnoTextBox.Text = cGetKey Then
                                cCompany = C_companyTextBox.Text
                                cAddress = C_addressTextBox.Text
                                cWarehouse = C_warehouseTextBox.Text
                                cCustno = C_custnoTextBox.Text
                                cShipno = C_shipnoTextBox.Text
                                cTerms = C_termsComboBox.Text
                                cTerrCode = C_terrcodeTextBox.Text
                                cTaxCode = C_taxcodeTextBox.Text
                                cShipVia = C_shipviaComboBox.Text
                                cPonum = C_ponumTextBox.Text
                                If C_cashdiscCheckBox.CheckState = CheckState.Checked Then lCashdisc = True
                                If C_salestaxCheckBox.CheckState = CheckState.Checked Then lTaxDoc = True
                                If C_taxitemCheckBox.CheckState = CheckState.Checked Then lTaxItem = True
                                cComt1 = C_comt1TextBox.Text
                                cComt2 = C_comt2TextBox.Text
                                cComt3 = C_comt3TextBox.Text
                                cOrderFrom = C_orderfromTextBox.Text
                                cRoute = C_routeTextBox.Text
                                cUserSp = C_userspTextBox.Text
                                cDeptCode = C_deptcodeTextBox.Text
                                cMapCode = C_mapcodeTextBox.Text

                                ' Shared slot 9 carries the warehouse into the WorkNo counter run
                                ' and carries the new back-order number, or a NOGOOD result, back
                                ' out.
                                Main.p_PassValuesC(9, cWarehouse)
                                Using Fm_MiscUpdates As New MiscUpdates()
                                    Dim SetVar2 As String
                                    SetVar2 = "WorkNo"
                                    Fm_MiscUpdates.ReceiveVars(SetVar2)
                                    Fm_MiscUpdates.TopLevel = True
                                    Fm_MiscUpdates.ShowDialog()
                                End Using
                                cBackOrder = Main.f_ReturnValuesC(9, 1)
                                ' A result starting with NOGOOD means the counter failed; lNewRec
                                ' stays False, so no row is added for this code.
                                If Mid$(cBackOrder, 1, 6) = "NOGOOD" Then
                                    v_Msg = "Counter Error... Unable to create Back Order for " & cGetKey
                                    v_MsgIcon = 1
                                    Main.p_GetOkOnly()
                                Else
                                    lNewRec = True
                                End If
                                Exit For
                            End If
                        End If
                        ' Either Exit For ends the scan at the first row with this invoice number,
                        ' so later rows with the same number are never looked at.
                        Exit For
                    End If
                Next

                If lNewRec Then
                    ' AddNew makes a blank row current; writing the number into the bound text box
                    ' and calling EndEdit commits it to Master, so the loop below can find it by
                    ' c_invno.
                    MasterBindingSource.AddNew()
                    C_invnoTextBox.Text = cBackOrder
                    MasterBindingSource.EndEdit()
                    lNewRec = False

                    ' Rows are taken As Object, so the typed columns are set by late binding and
                    ' string amounts such as "0.00" are converted on assignment.
                    For Each drMain As Object In dtTable.Rows
                        If drMain.RowState <> DataRowState.Deleted AndAlso drMain.c_invno = cBackOrder Then
                            drMain.c_company = cCompany
                            drMain.c_address = cAddress
                            drMain.c_warehouse = cWarehouse
                            drMain.c_custno = cCustno
                            drMain.c_shipno = cShipno
                            drMain.c_terms = cTerms
                            ' Every money field starts at zero; the totals are left for ReCalTotal
                            ' to set once items are added.
                            drMain.c_totsale = "0.00"
                            drMain.c_ibal = "0.00"
                            drMain.c_colamt = "0.00"
                            drMain.c_discbal = "0.00"
                            drMain.c_discamt = "0.00"
                            drMain.c_sttax = "0.00"
                            drMain.c_cttax = "0.00"
                            drMain.c_cytax = "0.00"
                            drMain.c_subtotal = "0.00"
                            drMain.c_shipamt = "0.00"
                            drMain.c_sltax = "0.00"
                            drMain.c_ups1 = "0.00"
                            drMain.c_ups2 = "0.00"
                            drMain.c_ups3 = "0.00"
                            drMain.c_ups4 = "0.00"
                            drMain.c_ups5 = "0.00"
                            drMain.c_taxable = "0.00"
                            drMain.c_wholesale = "0.00"
                            drMain.c_taxcode = cTaxCode
                            drMain.c_terrcode = cTerrCode
                            drMain.c_shipvia = cShipVia
                            drMain.c_dteadded = Date.Now
                            drMain.c_dteupdated = Date.Now
                            ' The required date is set two days after the time the row is added.
                            drMain.c_dterequire = Date.Now.AddDays(2)
                            drMain.c_ponum = cPonum
                            drMain.c_cashdisc = lCashdisc
                            drMain.c_shipping = False
                            drMain.c_salestax = lTaxDoc
                            drMain.c_taxitem = lTaxItem
                            ' Type B with status O marks the row as an open back order; it can
                            ' never pass the "S" test above, so it is never chosen as a source.
                            drMain.c_typeorder = "B"
                            drMain.c_statcode = "O"
                            drMain.c_cardid = cCustPin
                            drMain.c_convquote = False
                            drMain.c_comt1 = cComt1
                            drMain.c_comt2 = cComt2
                            drMain.c_comt3 = cComt3
                            drMain.c_orderfrom = cOrderFrom
                            drMain.c_route = cRoute
                            drMain.c_arcode = ""
                            drMain.c_discdays = "0"
                            drMain.c_closed = "N"
                            drMain.c_userct = cUserSp
                            drMain.c_deptcode = cDeptCode
                            drMain.c_mapcode = cMapCode
                            drMain.c_cost = "0.00"
                            drMain.c_commbase = "0.00"
                            drMain.c_commamt = "0.00"
                            drMain.c_inhouse = False
                            drMain.c_totbalpluscol = "0.00"
                            ' lNewRec is reused here to show that the committed row was found and
                            ' filled.
                            lNewRec = True
                            Exit For
                        End If
                    Next

                    If lNewRec Then
                        ' Repositioning makes the back order the current row, so the calls below
                        ' run with it current; AddBckOrdItems is given the original invoice key as
                        ' its argument.
                        MasterBindingSource.Position = MasterBindingSource.Find("c_invno", cBackOrder)
                        If C_invnoTextBox.Text = cBackOrder Then
                            'add back order items
                            AddBckOrdItems(cGetKey)
                            'recalc total
                            ReCalTotal(True)
                            MasterBindingSource.EndEdit()

                            ' The order is queued with "AddCode" only after the row, its items and
                            ' its totals are in place.
                            f_SetUpPrintUpd("AddCode", True)
                        End If
                    End If

                End If

            End If
        Next i

    End Sub

    ''' <summary>
    ''' Recalculates balances in one OrderUpdates run, retrying up to twice. Then, for each listed
    ''' customer, it loads the fresh figures and writes them into the Billing table.
    ''' </summary>
    Private Sub SubUpdCustBal()
        '********************************************************************
        '*   Update Customer Account Balance
        '********************************************************************
        Dim cCustNo As String = ""

        ' The list counts as empty when slot 0 is empty, so codes must be packed from the start of
        ' v_cCalCustBalance.
        If ValidationUtilities.f_IsStringEmpty(v_cCalCustBalance(0)) Then
            Exit Sub
        End If

        Main.p_PassValuesC(9, vp_GLprogCode)
        Using Fm_OrderUpdates As New OrderUpdates
            Dim SetVar2 As String
            Dim SetVar3 As Date

            SetVar2 = "CalCustBal"
            SetVar3 = Date.Now
            Fm_OrderUpdates.ReceiveVars(SetVar2, SetVar3, NoAry)
            Fm_OrderUpdates.TopLevel = True
            ' Slot 8 holds N before the first run and E before each retry; a run reports failure
            ' by leaving NOGOOD there, so there are at most three attempts.
            Main.p_PassValuesC(8, "N")
            Fm_OrderUpdates.ShowDialog()
            If Trim$(Main.f_ReturnValuesC(8, 1)) = "NOGOOD" Then
                Main.p_PassValuesC(8, "E")
                Fm_OrderUpdates.ShowDialog()
            End If
            If Trim$(Main.f_ReturnValuesC(8, 1)) = "NOGOOD" Then
                Main.p_PassValuesC(8, "E")
                Fm_OrderUpdates.ShowDialog()
            End If
            ' After the third failure, slots 0–49 are checked. Only entries of exactly 7 trimmed
            ' characters are reported, cut to their first 6 characters, and the shortened value
            ' stays in the array.
            If Trim$(Main.f_ReturnValuesC(8, 1)) = "NOGOOD" Then
                Dim j As Int16 = 0
                Do
                    If Not ValidationUtilities.f_IsStringEmpty(v_cCalCustBalance(j)) Then
                        If Len(Trim$((v_cCalCustBalance(j)))) = 7 Then
                            v_cCalCustBalance(j) = Mid$((v_cCalCustBalance(j)), 1, 6)
                            v_Msg = "Unable to update Account Balance - (" & Trim$((v_cCalCustBalance(j))) & ") This can be fixed by accessing this account and selecting ReSet (Aging) or by running Global ReSet Balance (Utility)..."
                            v_MsgIcon = 4
                            Main.p_GetOkOnly()
                        End If
                    End If
                    j += 1
                Loop Until j > 49
            End If
        End Using

        Dim dcHldBal, dcHldPbal, dcTotBal As Decimal
        dcHldBal = 0
        dcHldPbal = 0
        dcTotBal = 0
        Dim dtCustomerTable As DataTable

        dtCustomerTable = CustomerDataSet.Billing
        ' This pass runs even after a failed recalculation, reloading whatever balances
        ' LoadCustBal returns for each listed customer.
        Dim i As Int32 = 0
        Do
            If Not ValidationUtilities.f_IsStringEmpty(v_cCalCustBalance(i)) Then
                ' Slot 20 carries the customer code in; LoadCustBal returns the customer number in
                ' slot 20, balance in 21, past balance in 22 and the credit alert flag in 23.
                Main.p_PassValuesC(20, v_cCalCustBalance(i))
                Using Fm_customerUpds As New EvmeRel.OrderUpdates()
                    Dim SetVar2 As String
                    Dim SetVar3 As Date
                    SetVar2 = "LoadCustBal"
                    SetVar3 = Date.Now
                    Fm_customerUpds.ReceiveVars(SetVar2, SetVar3, NoAry)
                    Fm_customerUpds.TopLevel = True
                    Fm_customerUpds.ShowDialog()
                End Using
                cCustNo = Trim((Main.f_ReturnValuesC(20, 1)))
                'Update Customer balance
                Decimal.TryParse(Main.f_ReturnValuesC(21, 1), dcHldBal)
                ' TryParse sets the value to 0 when the text does not parse, so an empty or bad
                ' balance becomes zero instead of an error.
                Decimal.TryParse(Main.f_ReturnValuesC(22, 1), dcHldPbal)
                ' The current balance is the sum: a balance of 120.50 and a past balance of 30.00
                ' give 150.50, stored as "150.50" by the N2 format, with group separators above
                ' 999 per the current culture.
                dcTotBal = dcHldBal + dcHldPbal
                For Each drCustomer As Object In dtCustomerTable.Rows
                    ' Only the first row with the returned customer number is updated; if none
                    ' matches, that customer is left unchanged.
                    If drCustomer.c_custno = cCustNo Then
                        drCustomer.c_balance = dcHldBal.ToString("N2")
                        drCustomer.c_pbalance = dcHldPbal.ToString("N2")
                        drCustomer.c_cbalance = dcTotBal.ToString("N2")
                        ' The alert is cleared first and set again only when slot 23 holds Y after
                        ' trimming.
                        drCustomer.c_crdalert = False   'default for now
                        If Trim$(Main.f_ReturnValuesC(23, 1)) = "Y" Then
                            drCustomer.c_crdalert = True
                        End If
                        Exit For
                    End If
                Next
            End If
            i += 1
        Loop Until i > 49
    End Sub
    ''' <summary>
    ''' Posts the general ledger journal through GLUpdates with one command string: PostJournal
    ''' followed directly by vp_GLprogCode, with no separator.
    ''' </summary>
    Private Sub SubUpdJournal()
        '********************************************************************
        '*   Update Journal Table
        '********************************************************************
        Using Fm_glTrans As New GLUpdates
            Dim SetVar1 As String = "PostJournal" + vp_GLprogCode
            Fm_glTrans.ReceiveVars(SetVar1)
            Fm_glTrans.TopLevel = True
            Fm_glTrans.ShowDialog()
        End Using
    End Sub
    ''' <summary>
    ''' Collects invoice numbers from vp_DeletedCodes into v_cLostSalesUpdAry, each flagged U. It
    ''' then runs UpdPrintQue, retrying while the run reports NOGOOD.
    ''' </summary>
    Private Sub SubUpdPrtQue()
        '********************************************************************
        '*   Update PrintQue Table
        '********************************************************************
        Dim i As Integer = 0

        '   load array with records updated
        Do
            ' All 500 rows are cleared first, so the first-empty-row search below starts from a
            ' clean array.
            v_cLostSalesUpdAry(i, 0) = ""
            v_cLostSalesUpdAry(i, 1) = ""
            i += 1
        Loop Until i > 499
        '   get disk orders
        Dim l As Integer = 50
        ' Slots 50–99 are gathered before slots 0–49, so those orders come first; each code goes
        ' into the first empty row, and a code is dropped if all 500 rows are full.
        Do
            If Not ValidationUtilities.f_IsStringEmpty(vp_DeletedCodes(l)) Then
                Dim ll As Integer = 0
                Do
                    If ValidationUtilities.f_IsStringEmpty(v_cLostSalesUpdAry(ll, 0)) Then
                        v_cLostSalesUpdAry(ll, 0) = Mid$(vp_DeletedCodes(l), 1, 8)
                        v_cLostSalesUpdAry(ll, 1) = "U"
                        Exit Do
                    End If
                    ll += 1
                Loop Until ll > 499

            End If
            l += 1
        Loop Until l > 99

        Dim ii As Integer = 0
        Do
            If Not ValidationUtilities.f_IsStringEmpty(vp_DeletedCodes(ii)) Then
                Dim iii As Integer = 0
                Do
                    If ValidationUtilities.f_IsStringEmpty(v_cLostSalesUpdAry(iii, 0)) Then
                        v_cLostSalesUpdAry(iii, 0) = Mid$(vp_DeletedCodes(ii), 1, 8)
                        v_cLostSalesUpdAry(iii, 1) = "U"
                        Exit Do
                    End If
                    iii += 1
                Loop Until iii > 499

            End If
            ii += 1
        Loop Until ii > 49

        ' Entries are packed from row 0, so an empty first row means nothing was collected.
        If ValidationUtilities.f_IsStringEmpty(v_cLostSalesUpdAry(0, 0)) Then   'no records to update...
            Exit Sub
        End If

        Dim iv As Int16 = 0
        Do
            ' GOOD is preset so that only a NOGOOD written during the run counts as a failure.
            Main.p_PassValuesC(8, "GOOD")
            Using Fm_orderUpdates As New OrderUpdates()
                Dim SetVar1 As String
                Dim SetVar2 As Date
                SetVar1 = "UpdPrintQue"
                SetVar2 = Date.Now
                Fm_orderUpdates.ReceiveVars(SetVar1, SetVar2, NoAry)
                Fm_orderUpdates.TopLevel = True
                Fm_orderUpdates.ShowDialog()
            End Using

            If Trim$(Main.f_ReturnValuesC(8, 1)) <> "NOGOOD" Then
                Exit Do
            End If
            If iv < 5 Then
                v_Msg = "Unable to update PrintQue, most likely another user has updated the table before you did... The system is designed to try at least 5 times before giving up, so you should select YES to try again... Would you like to try to update again?"
                v_MsgIcon = 3
                If v_ans = "No" Then
                End If
            Else
                ' Reached only when the attempt with iv = 5 fails, which is the sixth try; the
                ' loop ends right after.
                v_Msg = "Unable to update one or more Orders into the Print Queue, you should record this transaction... Make sure it gets printed..."
                v_MsgIcon = 1
                Main.p_GetOkOnly()
            End If
            iv += 1
        Loop Until iv > 5

    End Sub

End Class
