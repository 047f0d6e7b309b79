Partial Public Class EditOrders
    Inherits System.Windows.Forms.Form

#Region "Variables"

#End Region

#Region "Form Subs"

    ''' <summary>
    ''' Works through slots 500-599 of vp_DeletedCodes. For each qualifying original order it gets a
    ''' new number from MiscUpdates, adds a Master row with that number, and copies the original's
    ''' header into it. It then copies the original's detail items, recalculates totals and queues
    ''' the order for printing. A failure on one slot is reported, and the loop moves on to the next
    ''' slot.
    ''' </summary>
    Private Sub SubUpdateBackOrder()

        ' This is the Master table itself, not a copy. Rows added through MasterBindingSource
        ' therefore appear in its Rows collection.
        Dim vw_OutTable As DataTable = OrdersDataSet.Master

        Dim vw_OrigInvno As String = ""
        Dim vw_BackInvno As String = ""
        Dim vw_BackComp As String = ""
        Dim vw_BackAddr As String = ""
        Dim vw_BackWhse As String = ""
        Dim vw_BackCust As String = ""
        Dim vw_BackShip As String = ""
        Dim vw_BackTerms As String = ""
        Dim vw_BackTerr As String = ""
        Dim vw_BackTax As String = ""
        Dim vw_BackSVia As String = ""
        Dim vw_BackPO As String = ""
        Dim vw_BackDisc As Boolean = False
        Dim vw_BackStax As Boolean = False
        Dim vw_BackTaxit As Boolean = False
        Dim vw_BackCard As String = ""
        Dim vw_BackFloat1 As String = ""
        Dim vw_BackFloat2 As String = ""
        Dim vw_BackFloat3 As String = ""
        Dim vw_BackBox1 As String = ""
        Dim vw_BackBox2 As String = ""
        Dim vw_BackBox3 As String = ""
        Dim vw_BackBox4 As String = ""
        Dim vw_BackBox5 As String = ""
        ' The same flag is reused in three steps: number obtained, new row located, and new row
        ' populated.
        Dim vw_ItemRecFound As Boolean = False
        ' The scan starts at slot 500. It stops after slot 599, where the loop checks the counter
        ' at the bottom.
        Dim vw_WorkNo As Integer = 500

        Do While True

            ' Empty slots are skipped, and the counter still advances to the next slot.
            If ValidationUtilities.f_IsStringEmpty(vp_DeletedCodes(vw_WorkNo)) Then
            Else
                vw_ItemRecFound = False
                ' Takes the first 8 characters as the invoice number, so "12345678AB" gives
                ' "12345678".
                vw_OrigInvno = Mid(vp_DeletedCodes(vw_WorkNo), 1, 8)
                For Each _Row As DataRow In vw_OutTable.Rows
                    ' Deleted rows are skipped because reading their column values raises
                    ' DeletedRowInaccessibleException.
                    If _Row.RowState = DataRowState.Deleted Then
                    ElseIf (_Row.Item("c_invno") = vw_OrigInvno) Then
                        ' A back order is written only when the status is not "O", the type is "S"
                        ' and the order is not in-house. The And operator does not short-circuit,
                        ' so all three columns are read every time.
                        If (_Row.Item("c_statcode") <> "O" And
                            _Row.Item("c_typeorder") = "S" And
                            _Row.Item("c_inhouse") = False) Then
                            ' we can write out the back order for the original order
                            MasterBindingSource.Position = MasterBindingSource.Find("c_invno", vw_OrigInvno)
                            ' Compares the invoice number shown in the control to confirm the
                            ' binding moved to the matching row. If they differ, nothing is copied
                            ' and the flag stays False.
                            If C_invnoTextBox.Text <> vw_OrigInvno Then
                                ' NO RECORD FOUND
                            Else
                                ' The header values are copied into locals now because AddNew will
                                ' move the binding to a blank row, and the controls will then show
                                ' that row instead.
                                vw_BackComp = C_companyTextBox.Text
                                vw_BackAddr = C_addressTextBox.Text
                                vw_BackWhse = C_warehouseTextBox.Text
                                vw_BackCust = C_custnoTextBox.Text
                                vw_BackShip = C_shipnoTextBox.Text
                                vw_BackTerms = C_termsComboBox.Text
                                vw_BackTerr = C_terrcodeTextBox.Text
                                vw_BackTax = C_taxcodeTextBox.Text
                                vw_BackSVia = C_shipviaComboBox.Text
                                vw_BackPO = C_ponumTextBox.Text
                                ' Only Checked gives True. Unchecked and Indeterminate both give
                                ' False.
                                If C_cashdiscCheckBox.CheckState = System.Windows.Forms.CheckState.Checked Then
                                    vw_BackDisc = True
                                Else
                                    vw_BackDisc = False
                                End If
                                If C_salestaxCheckBox.CheckState = System.Windows.Forms.CheckState.Checked Then
                                    vw_BackStax = True
                                Else
                                    vw_BackStax = False
                                End If
                                If C_taxitemCheckBox.CheckState = System.Windows.Forms.CheckState.Checked Then
                                    vw_BackTaxit = True
                                Else
                                    vw_BackTaxit = False
                                End If
                                vw_BackFloat1 = C_comt1TextBox.Text
                                vw_BackFloat2 = C_comt2TextBox.Text
                                vw_BackFloat3 = C_comt3TextBox.Text
                                vw_BackBox1 = C_orderfromTextBox.Text
                                vw_BackBox2 = C_routeTextBox.Text
                                vw_BackBox3 = C_userspTextBox.Text
                                vw_BackBox4 = C_deptcodeTextBox.Text
                                vw_BackBox5 = C_mapcodeTextBox.Text
                                ' get code
                                Main.p_PassValuesC(9, vw_BackWhse)
                                Dim vw_BackOrd As String
                                ' The warehouse goes in through value slot 9 before the dialog
                                ' opens. The dialog then returns the new order number in the same
                                ' slot.
                                Using f_GetCode As New MiscUpdates
                                    f_GetCode.ReceiveVars("WorkNo")
                                    f_GetCode.TopLevel = True
                                    f_GetCode.ShowDialog()
                                End Using
                                vw_BackOrd = Main.f_ReturnValuesC(9, 1)
                                ' A result that starts with "NOGOOD" means no number could be
                                ' issued. The user is warned, the flag stays False, and this slot
                                ' produces no back order.
                                If Mid(vw_BackOrd, 1, 6) = "NOGOOD" Then
                                    v_Msg = "Counter Error... Unable to create Back Order for " & vw_OrigInvno
                                    v_MsgIcon = 1
                                    Main.p_GetOkOnly()
                                    ' proceed so not to lose more info
                                Else
                                    vw_BackInvno = vw_BackOrd
                                    vw_ItemRecFound = True
                                End If
                            End If
                        End If
                        ' Leaves the row scan at the first non-deleted row with the matching
                        ' invoice number, whether or not that row qualified.
                        Exit For
                    End If
                Next
                If vw_ItemRecFound = True Then
                    ' write item to orderstables
                    MasterBindingSource.AddNew()
                    C_invnoTextBox.Text = vw_BackInvno
                    MasterBindingSource.EndEdit()
                    vw_ItemRecFound = False
                    ' create master rec
                    For Each _Row As Object In vw_OutTable.Rows
                        If _Row.c_invno = vw_BackInvno Then
                            _Row.c_company = vw_BackComp
                            _Row.c_address = vw_BackAddr
                            _Row.c_warehouse = vw_BackWhse
                            _Row.c_custno = vw_BackCust
                            _Row.c_shipno = vw_BackShip
                            _Row.c_terms = vw_BackTerms
                            ' All money fields start at "0.00". The real totals come from
                            ' ReCalTotal once the detail items have been copied.
                            _Row.c_totsale = "0.00"
                            _Row.c_ibal = "0.00"
                            _Row.c_colamt = "0.00"
                            _Row.c_discbal = "0.00"
                            _Row.c_discamt = "0.00"
                            _Row.c_sttax = "0.00"
                            _Row.c_cttax = "0.00"
                            _Row.c_cytax = "0.00"
                            _Row.c_subtotal = "0.00"
                            _Row.c_shipamt = "0.00"
                            _Row.c_sltax = "0.00"
                            _Row.c_ups1 = "0.00"
                            _Row.c_ups2 = "0.00"
                            _Row.c_ups3 = "0.00"
                            _Row.c_ups4 = "0.00"
                            _Row.c_ups5 = "0.00"
                            _Row.c_taxable = "0.00"
                            _Row.c_wholesale = "0.00"
                            _Row.c_taxcode = vw_BackTax
                            _Row.c_terrcode = vw_BackTerr
                            _Row.c_shipvia = vw_BackSVia
                            _Row.c_dteadded = System.DateTime.Now
                            _Row.c_dteupdated = System.DateTime.Now
                            ' The required date is set two days after the creation time. For
                            ' example, a back order created at 10:00 on Monday is required by
                            ' 10:00 on Wednesday.
                            _Row.c_dterequire = System.DateTime.Now.AddDays(2)
                            _Row.c_ponum = vw_BackPO
                            _Row.c_cashdisc = vw_BackDisc
                            _Row.c_shipping = False
                            _Row.c_salestax = vw_BackStax
                            _Row.c_taxitem = vw_BackTaxit
                            ' Type "B" and status "O" mark the row as a back order. Because the
                            ' eligibility test needs type "S" and a status other than "O", a back
                            ' order is never used as a source.
                            _Row.c_typeorder = "B"
                            _Row.c_statcode = "O"
                            _Row.c_cardid = vw_BackCard
                            _Row.c_convquote = False
                            _Row.c_comt1 = vw_BackFloat1
                            _Row.c_comt2 = vw_BackFloat2
                            _Row.c_comt3 = vw_BackFloat3
                            _Row.c_orderfrom = vw_BackBox1
                            _Row.c_route = vw_BackBox2
                            _Row.c_arcode = ""
                            _Row.c_discdays = "0"
                            _Row.c_closed = "N"
                            _Row.c_userct = vw_BackBox3
                            _Row.c_deptcode = vw_BackBox4
                            _Row.c_mapcode = vw_BackBox5
                            _Row.c_cost = "0.00"
                            _Row.c_commbase = "0.00"
                            _Row.c_commamt = "0.00"
                            _Row.c_inhouse = False
                            _Row.c_totbalpluscol = "0.00"

                            vw_ItemRecFound = True
                            Exit For
                        End If
                    Next
                    ' Goes ahead only when the new row was found in the table and populated.
                    If vw_ItemRecFound = True Then

                        ' create items and move totals
                        MasterBindingSource.Position = MasterBindingSource.Find("c_invno", vw_BackInvno)
                        If C_invnoTextBox.Text <> vw_BackInvno Then
                            ' NO RECORD FOUND
                        Else
                            ' copy detail items to the new back order
                            AddBckOrdItems(vw_OrigInvno)
                            ' recal totals back in tracker
                            ReCalTotal(True)
                            ' Commits the totals written by ReCalTotal to the new row before the
                            ' print-queue entry is set up.
                            MasterBindingSource.EndEdit()
                            ' update print que
                            f_SetUpPrintUpd("AddCode", True)
                        End If
                    End If
                End If
            End If
            ' Advances to the next slot. The loop exits once the counter passes 599.
            vw_WorkNo = vw_WorkNo + 1
            If vw_WorkNo > 599 Then
                Exit Do
            End If
        Loop

    End Sub

    ''' <summary>
    ''' Runs in two phases. First OrderUpdates recalculates balances ("CalCustBal"), with up to
    ''' three attempts. Then, for each customer code in v_cCalCustBalance slots 0-49, it loads the
    ''' new totals ("LoadCustBal") and writes them into the matching Billing row.
    ''' </summary>
    Private Sub SubUpdCustBal()

        Dim vw_CustCode As String = ""
        Dim vw_QuoteTot As Decimal
        Dim vw_CDTot As Decimal
        Dim vw_OrdTotal As Decimal
        Dim vw_OutTable As DataTable = CustomerDataSet.Billing
        Dim vw_WorkNo As Integer
        Dim vw_ErrNo As Short

        ' If slot 0 is empty, the whole method does nothing. This means the codes are expected to
        ' be packed from the start of the array.
        If ValidationUtilities.f_IsStringEmpty(v_cCalCustBalance(0)) Then
        Else
            Main.p_PassValuesC(9, vp_GLprogCode)
            Using f_OrderUpdates As New OrderUpdates
                f_OrderUpdates.ReceiveVars("CalCustBal", System.DateTime.Now, NoAry)
                f_OrderUpdates.TopLevel = True
                ' Value slot 8 carries the mode into the dialog ("N" on the first try, "E" on
                ' retries) and carries "NOGOOD" back out when the attempt fails.
                Main.p_PassValuesC(8, "N")
                f_OrderUpdates.ShowDialog()
                ' Each "NOGOOD" result triggers another run in mode "E", up to three runs in
                ' total.
                If Trim(Main.f_ReturnValuesC(8, 1)) = "NOGOOD" Then
                    Main.p_PassValuesC(8, "E")
                    f_OrderUpdates.ShowDialog()
                End If
                If Trim(Main.f_ReturnValuesC(8, 1)) = "NOGOOD" Then
                    Main.p_PassValuesC(8, "E")
                    f_OrderUpdates.ShowDialog()
                End If
                If Trim(Main.f_ReturnValuesC(8, 1)) = "NOGOOD" Then
                    ' After the third failure, every listed code that meets the length test below
                    ' produces its own warning.
                    For vw_ErrNo = 0 To 49
                        If ValidationUtilities.f_IsStringEmpty(v_cCalCustBalance(vw_ErrNo)) Then
                        Else
                            ' Only entries that are 7 characters long after trimming are reported.
                            ' The last character is removed in the shared array itself, so
                            ' "ABC1234" becomes "ABC123", and the second phase then uses the
                            ' shortened code.
                            If Len(Trim(v_cCalCustBalance(vw_ErrNo))) = 7 Then
                                v_cCalCustBalance(vw_ErrNo) = Mid(v_cCalCustBalance(vw_ErrNo), 1, 6)
                                v_Msg = "Unable to update Account Balance - (" & Trim(v_cCalCustBalance(vw_ErrNo)) & ") This can be fixed by accessing this account and selecting ReSet (Aging) or by running Global ReSet Balance (Utility)..."
                                v_MsgIcon = 4
                                Main.p_GetOkOnly()
                            End If
                        End If
                    Next
                End If
            End Using

            vw_QuoteTot = 0
            vw_CDTot = 0
            vw_OrdTotal = 0
            For vw_WorkNo = 0 To 49
                If ValidationUtilities.f_IsStringEmpty(v_cCalCustBalance(vw_WorkNo)) Then
                Else
                    ' The customer code goes in through value slot 20. The dialog returns the code
                    ' in slot 20, the two totals in slots 21 and 22, and the alert flag in slot
                    ' 23.
                    Main.p_PassValuesC(20, v_cCalCustBalance(vw_WorkNo))
                    Using f_OrderUpdates As New OrderUpdates
                        f_OrderUpdates.ReceiveVars("LoadCustBal", System.DateTime.Now, NoAry)
                        f_OrderUpdates.TopLevel = True
                        f_OrderUpdates.ShowDialog()
                    End Using
                    vw_CustCode = Trim(Main.f_ReturnValuesC(20, 1))
                    ' If TryParse fails, it sets the total to zero, so an unreadable value counts
                    ' as 0 in the sum below.
                    Decimal.TryParse(Main.f_ReturnValuesC(21, 1), vw_QuoteTot)
                    Decimal.TryParse(Main.f_ReturnValuesC(22, 1), vw_CDTot)
                    ' For example, 100.50 plus 20.25 gives 120.75. Formatted as N2, these become
                    ' "100.50", "20.25" and "120.75"; larger values get group separators, so
                    ' 1234.5 becomes "1,234.50".
                    vw_OrdTotal = vw_QuoteTot + vw_CDTot

                    For Each _Row As Object In vw_OutTable.Rows
                        ' Only the first Billing row with a matching customer number is updated.
                        If _Row.c_custno = vw_CustCode Then
                            _Row.c_balance = vw_QuoteTot.ToString("N2")
                            _Row.c_pbalance = vw_CDTot.ToString("N2")
                            _Row.c_cbalance = vw_OrdTotal.ToString("N2")
                            ' The alert is cleared first and set again only when slot 23 returns
                            ' "Y".
                            _Row.c_crdalert = False
                            If Trim(Main.f_ReturnValuesC(23, 1)) = "Y" Then
                                _Row.c_crdalert = True
                            End If
                            Exit For
                        End If
                    Next

                End If
            Next

        End If

    End Sub

    ''' <summary>
    ''' Builds the command from "PostJournal" followed by vp_GLprogCode and runs GLUpdates modally.
    ''' The posting is done inside that dialog, and nothing is read back here.
    ''' </summary>
    Private Sub SubUpdJournal()

        Using f_GLUpdates As New GLUpdates
            f_GLUpdates.ReceiveVars("PostJournal" & vp_GLprogCode)
            f_GLUpdates.TopLevel = True
            f_GLUpdates.ShowDialog()
        End Using

    End Sub

    ''' <summary>
    ''' Rebuilds v_cLostSalesUpdAry as a packed list: column 0 holds the 8-character order number
    ''' and column 1 holds "U". It takes vp_DeletedCodes slots 50-99 first, then slots 0-49, and
    ''' then posts the list through OrderUpdates "UpdPrintQue" in up to six attempts.
    ''' </summary>
    Private Sub SubUpdPrtQue()

        Dim vw_work, vw_work2 As Integer
        Dim vw_try As Short

        ' Clears all 500 entries so that stale numbers from an earlier run are not queued again.
        For vw_work = 0 To 499
            v_cLostSalesUpdAry(vw_work, 0) = ""
            v_cLostSalesUpdAry(vw_work, 1) = ""
        Next

        For vw_work = 50 To 99
            If ValidationUtilities.f_IsStringEmpty(vp_DeletedCodes(vw_work)) Then
            Else
                ' Each order goes into the first empty entry, which keeps the list packed from
                ' entry 0.
                For vw_work2 = 0 To 499
                    If ValidationUtilities.f_IsStringEmpty(v_cLostSalesUpdAry(vw_work2, 0)) Then
                        v_cLostSalesUpdAry(vw_work2, 0) = Mid(vp_DeletedCodes(vw_work), 1, 8)
                        v_cLostSalesUpdAry(vw_work2, 1) = "U"
                        Exit For
                    End If
                Next
            End If
        Next

        For vw_work = 0 To 49
            If ValidationUtilities.f_IsStringEmpty(vp_DeletedCodes(vw_work)) Then
            Else
                For vw_work2 = 0 To 499
                    If ValidationUtilities.f_IsStringEmpty(v_cLostSalesUpdAry(vw_work2, 0)) Then
                        v_cLostSalesUpdAry(vw_work2, 0) = Mid(vp_DeletedCodes(vw_work), 1, 8)
                        v_cLostSalesUpdAry(vw_work2, 1) = "U"
                        Exit For
                    End If
                Next
            End If
        Next

        ' Entry 0 is filled whenever any order was added, so an empty entry 0 means there is
        ' nothing to queue.
        If Not ValidationUtilities.f_IsStringEmpty(v_cLostSalesUpdAry(0, 0)) Then

            ' Counting from 0 to 5 gives six attempts at most.
            For vw_try = 0 To 5
                ' update the PrintQue
                Main.p_PassValuesC(8, "GOOD")
                Using f_OrderUpdates As New OrderUpdates
                    f_OrderUpdates.ReceiveVars("UpdPrintQue", System.DateTime.Now, NoAry)
                    f_OrderUpdates.TopLevel = True
                    f_OrderUpdates.ShowDialog()
                End Using
                If Trim(Main.f_ReturnValuesC(8, 1)) <> "NOGOOD" Then
                    Exit For
                Else
                    ' The first five failures only set the retry message and icon, and the loop
                    ' moves on to the next attempt. The sixth failure shows the final warning,
                    ' after which the loop ends.
                    If vw_try < 5 Then
                        v_Msg = "Unable to update PrintQue, most likely another user has updated the table before you did... The system is designed to try at least 5 times before giving up, so you should select YES to try again... Would you like to try to update again?"
                        v_MsgIcon = 3
                    Else
                        v_Msg = "Unable to update one or more Orders into the Print Queue, you should record this transaction... Make sure it gets printed..."
                        v_MsgIcon = 1
                        Main.p_GetOkOnly()
                    End If
                End If
            Next
        End If

    End Sub


#End Region

End Class
