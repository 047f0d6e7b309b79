Partial Public Class Payment
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' When the gate is open and a zip has been typed, the handler passes the zip in slot 11 and
    ''' shows the LookUpZipCode dialog modally, then reads the chosen zip back from the same slot.
    ''' </summary>
    Private Sub C_zipTextBox_Validated(sender As Object, e As EventArgs) Handles C_zipTextBox.Validated
        If vp_ValidateEntry = True Then
            If ValidationUtilities.f_IsStringEmpty(C_zipTextBox.Text) = False Then
                Dim v_ZipCode As String = C_zipTextBox.Text
                Main.p_PassValuesC(11, v_ZipCode)
                Dim v_ZipCalled As String = "Zip Code"
                Using PopZip = New LookUpZipCode
                    PopZip.ReceiveVars(v_ZipCalled)
                    PopZip.TopLevel = True
                    PopZip.ShowDialog()
                End Using
                ' Keeps at most the first 10 characters of the returned zip, then blanks city,
                ' state and the fourth address line so that no values from an earlier zip survive
                ' an empty lookup result.
                C_zipTextBox.Text = Mid(Main.f_ReturnValuesC(11, 1), 1, 10)
                C_cityTextBox.Text = ""
                C_stateTextBox.Text = ""
                C_addr4TextBox.Text = ""
                ' City, state and the fourth address line are filled from slots 12, 13 and 16 only
                ' when a zip came back.
                If ValidationUtilities.f_IsStringEmpty(C_zipTextBox.Text) = False Then
                    C_cityTextBox.Text = Main.f_ReturnValuesC(12, 1)
                    C_stateTextBox.Text = Main.f_ReturnValuesC(13, 1)
                    C_addr4TextBox.Text = Main.f_ReturnValuesC(16, 1)
                End If
            End If
            ' The reset happens even when the box was empty, so the dialog opens again only after
            ' vp_ValidateEntry is set True again.
            vp_ValidateEntry = False
        End If
    End Sub
    ''' <summary>
    ''' Mode R tags every Payment and Distribution row of vp_OldCashID with the REMOVEzxzd marker
    ''' that SubDelPayments and SubUpdInv look for, and mode K moves those rows to vp_NewCashID. Any
    ''' other DoWhat value changes nothing, and rows are only marked here, never deleted.
    ''' </summary>
    Private Sub SubUpdPayTables(ByRef DoWhat As String)
        If Not ValidationUtilities.f_IsStringEmpty(vp_OldCashID) Then
            Dim vx_PayTable As DataTable = OrdersDataSet.Payment
            Dim vx_DistTable As DataTable = OrdersDataSet.Distribution
            If DoWhat = "R" Then
                For Each c_Row In vx_PayTable.Rows
                    If c_Row.c_cashid = vp_OldCashID Then
                        c_Row.c_refno = "REMOVEzxzd"
                    End If
                Next
                For Each c_Row In vx_DistTable.Rows
                    If c_Row.c_cashid = vp_OldCashID Then
                        c_Row.c_refno = "REMOVEzxzd"
                    End If
                Next
            End If
            If DoWhat = "K" Then
                Dim vl_OldKeyID As String = ""
                For Each c_Row In vx_PayTable.Rows
                    If c_Row.c_cashid = vp_OldCashID Then
                        c_Row.c_cashid = vp_NewCashID
                    End If
                Next
                For Each c_Row In vx_DistTable.Rows
                    If c_Row.c_cashid = vp_OldCashID Then
                        c_Row.c_cashid = vp_NewCashID
                        ' Keeps characters 9 to 12 of the old key as the suffix, so old key
                        ' CASH00010003 with new ID CASH0002 becomes CASH00020003.
                        vl_OldKeyID = Mid(c_Row.c_keyid, 9, 4)
                        c_Row.c_keyid = Trim(vp_NewCashID) & vl_OldKeyID
                    End If
                Next
            End If
        End If
    End Sub
    ''' <summary>
    ''' For each customer in the clone's Billing table, the method loads that customer's Billing row
    ''' into CustomerDataSet and moves the binding source onto it. Only a row matching the number in
    ''' C_custnoTextBox is copied to the form, and every other row raises a not-found message.
    ''' </summary>
    Private Sub SubUpdateCust()
        Dim v_CustNo As String = ""
        Dim vp_DistTable As DataTable = OrdersDataSet.Distribution
        'Used to verify valid Cust#
        Dim vp_CustTable As DataTable = CustomerDataSetClone.Tables("Billing")
        For Each c_Row In vp_CustTable.Rows
            v_CustNo = c_Row.c_custno
            Me.BillingTableAdapter.FillByCustNo(Me.CustomerDataSet.Billing, v_CustNo)
            Me.BillingBindingSource.Position = Me.BillingBindingSource.Find("c_custno", v_CustNo)
            If c_Row.c_custno = C_custnoTextBox.Text Then
                ' Built before C_companyTextBox is overwritten, so it carries the company text
                ' that was already on the form, not the company from the row.
                C_selnameTextBox.Text = C_custnoTextBox.Text & "," & Trim(C_companyTextBox.Text)
                C_companyTextBox.Text = c_Row.c_company
                C_addr1TextBox.Text = c_Row.c_addr1
                C_addr2TextBox.Text = c_Row.c_addr2
                C_addr3TextBox.Text = c_Row.c_addr3
                C_addr4TextBox.Text = c_Row.c_addr4
                C_cityTextBox.Text = c_Row.c_city
                C_stateTextBox.Text = c_Row.c_state
                C_zipTextBox.Text = c_Row.c_zip
                C_contactTextBox.Text = c_Row.c_contact
                C_locphoneTextBox.Text = c_Row.c_locphone
                C_locfaxphoneTextBox.Text = c_Row.c_locfaxphone
                C_tolphoneTextBox.Text = c_Row.c_tolphone
                C_mobilephoneTextBox.Text = c_Row.c_mobilephone
                C_classTextBox.Text = c_Row.c_class
                C_crdlimitTextBox.Text = c_Row.c_crdlimit
                C_termsComboBox.Text = c_Row.c_terms
                C_holddaysTextBox.Text = c_Row.c_holddays
                C_noteTextBox.Text = c_Row.c_note
                ' All six boxes are cleared first, so only flags that are True in the row end up
                ' checked.
                C_salestaxCheckBox.CheckState = CheckState.Unchecked
                C_taxitemCheckBox.CheckState = CheckState.Unchecked
                C_prtstateCheckBox.CheckState = CheckState.Unchecked
                C_crdalertCheckBox.CheckState = CheckState.Unchecked
                C_autoalertCheckBox.CheckState = CheckState.Unchecked
                C_lockalertCheckBox.CheckState = CheckState.Unchecked
                If c_Row.c_salestax = True Then
                    C_salestaxCheckBox.CheckState = CheckState.Checked
                End If
                If c_Row.c_taxitem = True Then
                    C_taxitemCheckBox.CheckState = CheckState.Checked
                End If
                If c_Row.c_prtstate = True Then
                    C_prtstateCheckBox.CheckState = CheckState.Checked
                End If
                If c_Row.c_crdalert = True Then
                    C_crdalertCheckBox.CheckState = CheckState.Checked
                End If
                If c_Row.c_autoalert = True Then
                    C_autoalertCheckBox.CheckState = CheckState.Checked
                End If
                If c_Row.c_lockalert = True Then
                    C_lockalertCheckBox.CheckState = CheckState.Checked
                End If
                ' f_GetStrDate is called for its effect on v_StrToDayDate, which is read right
                ' after as the last sync stamp.
                Call Main.f_GetStrDate(True)
                C_lstsyncTextBox.Text = v_StrToDayDate
                ' Invoice balances for this customer are reduced before the bound edit is
                ' committed.
                Call SubUpdInv(v_CustNo)
                Me.BillingBindingSource.EndEdit()
                ' Changes reach the database through UpdateAll only for customers whose c_faxinv
                ' flag is True; otherwise the edits stay in the dataset until the Billing table is
                ' cleared below.
                If c_Row.c_faxinv = True Then
                    Me.TableAdapterManagerCust.UpdateAll(Me.CustomerDataSet)
                End If
            Else
                MsgBox(v_CustNo & " - Not Found in Billing")
            End If
        Next
        ' Emptied so that the per-customer fills leave no Billing rows behind.
        Me.CustomerDataSet.Billing.Clear()
    End Sub
    ''' <summary>
    ''' Applies each of the customer's distribution rows to its invoice, skipping rows tagged
    ''' REMOVEzxzd and rows for invoice 001-4250. Only the first invoice with a matching number is
    ''' reduced before the search stops, and invoices that reach zero are closed and recorded in
    ''' vp_arCashDistAry.
    ''' </summary>
    Private Sub SubUpdInv(ByVal v_CustNo As String)
        Dim vp_CustNo As String = v_CustNo
        Dim v_invamtremun As Decimal = 0
        Dim v_discamtremun As Decimal = 0
        Dim v_totpaid As Decimal = 0
        Dim v_discamt As Decimal = 0
        Dim v_invno As String = ""
        Dim v_refno As String = ""
        Dim v_Today As DateTime = Date.Now
        Dim vp_InvTable As DataTable = OrdersDataSet.Invoice
        Dim vp_DistTable As DataTable = OrdersDataSet.Distribution
        For Each c_Row In vp_DistTable.Rows
            If (c_Row.c_custno = vp_CustNo) And Not c_Row.c_refno = "REMOVEzxzd" And Not c_Row.c_invno = "001-4250" Then
                ' A value that fails to parse counts as 0, because TryParse sets its output to
                ' zero on failure.
                Decimal.TryParse(c_Row.c_amtpaid, v_totpaid)
                Decimal.TryParse(c_Row.c_discamt, v_discamt)
                ' The payment date becomes the close date if the invoice is paid off.
                v_Today = c_Row.c_dtepaid
                v_invno = c_Row.c_invno
                v_refno = c_Row.c_refno
                For Each c_Row2 In vp_InvTable.Rows
                    If c_Row2.c_invno = v_invno Then
                        Decimal.TryParse(c_Row2.c_ibal, v_invamtremun)
                        Decimal.TryParse(c_Row2.c_discbal, v_discamtremun)
                        ' Worked example: c_ibal 100.00 and c_discbal 98.00, with 95 paid and a
                        ' discount of 5, give a balance of 0 and a discount balance of 3. Paying
                        ' 40 with no discount instead leaves 60 and 58.
                        v_invamtremun = v_invamtremun - (v_totpaid + v_discamt)
                        v_discamtremun = v_discamtremun - v_totpaid
                        ' An overpayment floors both balances at zero; the discount balance is
                        ' floored on its own when only it goes negative.
                        If v_invamtremun < 0 Then
                            v_invamtremun = 0
                            v_discamtremun = 0
                        End If
                        If v_discamtremun < 0 Then
                            v_discamtremun = 0
                        End If
                        ' Balances are written back as N2 text in the current culture, which can
                        ' include group separators such as 1,234.50.
                        c_Row2.c_ibal = v_invamtremun.ToString("N2")
                        c_Row2.c_discbal = v_discamtremun.ToString("N2")
                        ' Open invoices get a close date 20 years from now, which is replaced by
                        ' the payment date only when the balance reaches zero.
                        c_Row2.c_dteclosed = Date.Now.AddYears(20)
                        If v_invamtremun = 0 Then
                            c_Row2.c_statcode = "C"
                            c_Row2.c_dteclosed = v_Today
                            ' Scans at most 500 slots for the first empty one to store the closed
                            ' invoice number; if all slots are filled, the number is not recorded.
                            Dim intLoopIndex As Int16 = 0
                            Do
                                If ValidationUtilities.f_IsStringEmpty(vp_arCashDistAry(intLoopIndex)) Then
                                    vp_arCashDistAry(intLoopIndex) = v_invno
                                    Exit Do
                                Else
                                    intLoopIndex = intLoopIndex + 1
                                End If
                            Loop While intLoopIndex < 500
                        End If
                        Exit For
                    End If
                Next
            End If
        Next
    End Sub
    ''' <summary>
    ''' Runs only when entry 50 of v_cCalCustBalance holds a value. OrderUpdates is shown up to
    ''' three times: first with mode N in slot 8, then with mode E each time slot 8 reads NOGOOD
    ''' after a run.
    ''' </summary>
    Private Sub SubUpdCustBal()
        If Not ValidationUtilities.f_IsStringEmpty(v_cCalCustBalance(50)) Then
            Call Main.p_PassValuesC(9, vp_GLprogCode)
            Using OrderUpdates = New OrderUpdates
                OrderUpdates.ReceiveVars("CalCustBal", Date.Now(), vp_arCashDistAry)
                OrderUpdates.TopLevel = True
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
                ' After a third NOGOOD, every entry from 50 to 99 whose trimmed text is 7
                ' characters long is cut in place to its first 6 characters and reported in its
                ' own OK-only message. Entries of other lengths are passed over silently.
                If Trim(Main.f_ReturnValuesC(8, 1)) = "NOGOOD" Then
                    For intLoopIndex As Int16 = 50 To 99
                        If Not ValidationUtilities.f_IsStringEmpty(v_cCalCustBalance(intLoopIndex)) Then
                            If Len(Trim(v_cCalCustBalance(intLoopIndex))) = 7 Then
                                v_cCalCustBalance(intLoopIndex) = Mid(v_cCalCustBalance(intLoopIndex), 1, 6)
                                v_Msg = "Unable to update Account Balance - " &
                                "(" & Trim(v_cCalCustBalance(intLoopIndex)) & ")" & " This can be fixed by accessing this account and selecting ReSet (Aging) or by running Global ReSet Balance (Utility)..."
                                v_MsgIcon = 4
                                Call Main.p_GetOkOnly()
                            End If
                        End If
                    Next intLoopIndex
                End If
            End Using
        End If
    End Sub
    ''' <summary>
    ''' Deletes every row carrying the REMOVEzxzd marker, first from OrdersDataSet.Payment, held in
    ''' vp_DistTable, then from OrdersDataSet.Distribution, held in vp_PayTable.
    ''' </summary>
    Private Sub SubDelPayments()
        Dim vp_PayTable As DataTable = OrdersDataSet.Distribution
        Dim vp_DistTable As DataTable = OrdersDataSet.Payment
        Dim blnNotEmpty As Boolean = True
        ' Each deletion ends the For Each and restarts the scan, because deleting an Added row
        ' removes it from the collection and would break the running enumeration. The loop stops
        ' after a pass that deletes nothing.
        Do While blnNotEmpty
            blnNotEmpty = False
            For Each DistRow As DataRow In vp_DistTable.Rows
                ' Rows already marked Deleted are skipped because reading their fields throws.
                If DistRow.RowState <> DataRowState.Deleted Then
                    If DistRow("c_refno") = "REMOVEzxzd" Then
                        DistRow.Delete()
                        blnNotEmpty = True
                        Exit For
                    End If
                End If
            Next
        Loop
        blnNotEmpty = True
        Do While blnNotEmpty
            blnNotEmpty = False
            For Each BilRow As DataRow In vp_PayTable.Rows
                If BilRow.RowState <> DataRowState.Deleted Then
                    If BilRow("c_refno") = "REMOVEzxzd" Then
                        BilRow.Delete()
                        blnNotEmpty = True
                        Exit For
                    End If
                End If
            Next
        Loop
    End Sub
    ''' <summary>
    ''' Posts the journal by passing PostJournal joined with vp_GLprogCode to GLUpdates and waiting
    ''' on its modal dialog. vp_GLprogCode must be set first, or only the bare name PostJournal is
    ''' sent.
    ''' </summary>
    Private Sub SubUpdJournal()
        Using GlobalUpdates = New GLUpdates
            GlobalUpdates.ReceiveVars("PostJournal" & vp_GLprogCode)
            GlobalUpdates.TopLevel = True
            GlobalUpdates.ShowDialog()
        End Using
    End Sub
End Class
