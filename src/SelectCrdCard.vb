''' <summary>
''' Lets a user view, pick and save the credit card and billing address attached to one order
''' invoice. ReceiveVars must be called before the form loads, because Load uses the stored customer
''' and invoice numbers to fill the Billing and CardTran tables and populate the text boxes. The
''' select button opens a LookUpCrdCard dialog and copies back the card fields read from slots 30 to
''' 38 of f_ReturnValuesC. The apply button writes the fields into an existing row for the invoice,
''' into a reused row whose c_statcode is "P", or into a new row, then saves the whole
''' OrdersDataSet. Slot 30 of p_PassValuesC is left as "GOOD" or "CANCEL" for the caller.
''' </summary>
Public Class SelectCrdCard
    Dim vp_CustNo As String = ""
    Dim vp_InvNo As String = ""
    ''' <summary>
    ''' Starts True; Load sets it False once a CardTran row for this invoice is found, and the apply
    ''' handler uses it to decide whether to load rows for reuse.
    ''' </summary>
    Dim vp_AddNewCard As Boolean = True
    ''' <summary>
    ''' Set only after a card was picked from the lookup dialog; it lets apply overwrite c_prtcode
    ''' on an existing invoice row.
    ''' </summary>
    Dim vp_CardChanged As Boolean = False
    Dim vp_Company As String = ""
    Dim vp_LocPhone As String = ""
    Dim vp_Route As String = ""
    ''' <summary>
    ''' Only stores its arguments, and cCustNo is only read. Call it before showing the form, since
    ''' Load reads these values.
    ''' </summary>
    Public Sub ReceiveVars(ByRef cCustNo As String, ByVal cInvNo As String, ByVal cRoute As String)
        vp_CustNo = cCustNo
        vp_InvNo = cInvNo
        vp_Route = cRoute
    End Sub
    Private Sub LookUpCrdCard_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' The first Billing row whose c_custno matches supplies company and phone; if none
        ' matches, both stay empty and the header ends in a bare comma, e.g. "Order - 1001 - C42,
        ' ".
        BillingTableAdapter.FillByCustNo(Me.CustomerDataSet.Billing, vp_CustNo)
        For Each f_currentRow As Object In Me.CustomerDataSet.Billing.Rows
            If f_currentRow.c_custno = vp_CustNo Then
                vp_Company = Trim(f_currentRow.c_company)
                vp_LocPhone = Trim(f_currentRow.c_locphone)
                Exit For
            End If
        Next

        CardTranTableAdapter.FillByInvNo(Me.OrdersDataSet.CardTran, vp_InvNo)

        FormHeader.Text = "Order - " & vp_InvNo & " - " & vp_CustNo & ", " & vp_Company

        ' Fields are cleared first so a blank form means no card row exists, and the expiry picker
        ' defaults to today. Every row for the invoice overwrites them with its non-null values,
        ' so with several matches the last one wins.
        With Me.OrdersDataSet.CardTran
            C_nameCardTextBox.Text = ""
            C_addr1CardTextBox.Text = ""
            C_addr2CardTextBox.Text = ""
            C_addr3CardTextBox.Text = ""
            C_addr4CardTextBox.Text = ""
            C_CardNameTextBox.Text = ""
            C_cardnumberTextBox.Text = ""
            C_cardvcodeTextBox.Text = ""
            C_cardexpdteDateTimePicker.Value = Date.Now
            For Each f_currentRow As DataRow In .Rows
                If f_currentRow.Item("c_invno") = vp_InvNo Then
                    vp_AddNewCard = False
                    If Not IsDBNull(f_currentRow.Item("c_name")) Then
                        C_nameCardTextBox.Text = f_currentRow.Item("c_name")
                    End If
                    If Not IsDBNull(f_currentRow.Item("c_addr1")) Then
                        C_addr1CardTextBox.Text = f_currentRow.Item("c_addr1")
                    End If
                    If Not IsDBNull(f_currentRow.Item("c_addr2")) Then
                        C_addr2CardTextBox.Text = f_currentRow.Item("c_addr2")
                    End If
                    If Not IsDBNull(f_currentRow.Item("c_addr3")) Then
                        C_addr3CardTextBox.Text = f_currentRow.Item("c_addr3")
                    End If
                    If Not IsDBNull(f_currentRow.Item("c_addr4")) Then
                        C_addr4CardTextBox.Text = f_currentRow.Item("c_addr4")
                    End If
                    If Not IsDBNull(f_currentRow.Item("c_cardname")) Then
                        C_CardNameTextBox.Text = f_currentRow.Item("c_cardname")
                    End If
                    If Not IsDBNull(f_currentRow.Item("c_cardnumber")) Then
                        C_cardnumberTextBox.Text = f_currentRow.Item("c_cardnumber")
                        ' The expiry date is read only when a card number is present.
                        C_cardexpdteDateTimePicker.Value = f_currentRow.Item("c_cardexpdte")
                    End If
                    If Not IsDBNull(f_currentRow.Item("c_cardvcode")) Then
                        C_cardvcodeTextBox.Text = f_currentRow.Item("c_cardvcode")
                    End If
                End If
            Next
        End With

        ' Defaults the result to CANCEL so that closing the form any way other than a successful
        ' apply reports a cancel.
        p_PassValuesC(30, "CANCEL")
        CardCmdsOnOff(False, False, True, True)
    End Sub
    ''' <summary>
    ''' Enables apply, cancel and select from the flags, then forces apply on and focuses it when
    ''' both card name and number hold text; otherwise focus goes to select.
    ''' </summary>
    Private Sub CardCmdsOnOff(ByVal OnOffAdd As Boolean, ByVal OnOffApply As Boolean, ByVal OnOffCancel As Boolean, ByVal OnOffEdit As Boolean)
        CardApplyCmd.Enabled = OnOffApply
        CardCancelCmd.Enabled = OnOffCancel
        CardSelectCmd.Enabled = OnOffEdit

        If Not f_IsStringEmpty(C_CardNameTextBox.Text) And Not f_IsStringEmpty(C_cardnumberTextBox.Text) Then
            CardApplyCmd.Enabled = True
            CardApplyCmd.Focus()
        Else
            CardSelectCmd.Focus()
        End If

    End Sub
    Private Sub CardApplyCmd_Click(sender As Object, e As EventArgs) Handles CardApplyCmd.Click
        Try
            ' Only when Load found no row for this invoice is the CardTran table refilled by
            ' FillByReUse with status "P" and a date 30 days back, e.g. run on 31 March it passes
            ' 1 March; those rows are the reuse candidates below.
            If vp_AddNewCard = True Then
                Dim f_Now As DateTime = Date.Now
                Dim f_Prior As DateTime = f_Now.AddDays(-30)
                CardTranTableAdapter.FillByReUse(Me.OrdersDataSet.CardTran, "P", f_Prior)
            End If
            ' The new row gathers every field once; the passes below copy from it, and it is added
            ' to the table only if neither pass finds a row to overwrite.
            Dim f_newRow As DataRow = Me.OrdersDataSet.CardTran.NewRow()
            ' The code id is the invoice number with "C" appended, e.g. invoice 1001 gives
            ' "1001C".
            f_newRow("c_codeid") = vp_InvNo & "C"
            f_newRow("c_invno") = vp_InvNo
            f_newRow("c_custno") = vp_CustNo
            f_newRow("c_company") = vp_Company
            f_newRow("c_name") = Trim(C_nameCardTextBox.Text)
            f_newRow("c_addr1") = Trim(C_addr1CardTextBox.Text)
            f_newRow("c_addr2") = Trim(C_addr2CardTextBox.Text)
            f_newRow("c_addr3") = Trim(C_addr3CardTextBox.Text)
            f_newRow("c_addr4") = Trim(C_addr4CardTextBox.Text)
            f_newRow("c_dteadded") = Date.Now
            f_newRow("c_locphone") = vp_LocPhone
            f_newRow("c_ibal") = "0.00"
            f_newRow("c_route") = vp_Route
            f_newRow("c_cardname") = Trim(C_CardNameTextBox.Text)
            f_newRow("c_cardnumber") = Trim(C_cardnumberTextBox.Text)
            f_newRow("c_cardvcode") = Trim(C_cardvcodeTextBox.Text)
            f_newRow("c_cardexpdte") = Trim(C_cardexpdteDateTimePicker.Value)
            f_newRow("c_typeorder") = "W"
            f_newRow("c_statcode") = "O"
            f_newRow("c_printnow") = True
            f_newRow("c_prtcode") = "N"

            ' First pass: the first row already carrying this invoice is updated in place;
            ' customer number, date added, balance, order type and status are left as they were.
            With Me.OrdersDataSet.CardTran
                vp_AddNewCard = True
                For Each f_currentRow As DataRow In .Rows
                    If f_currentRow.Item("c_invno") = vp_InvNo Then
                        vp_AddNewCard = False 'this code no longer needs to be added, updating existing one
                        f_currentRow("c_company") = f_newRow("c_company")
                        f_currentRow("c_name") = f_newRow("c_name")
                        f_currentRow("c_addr1") = f_newRow("c_addr1")
                        f_currentRow("c_addr2") = f_newRow("c_addr2")
                        f_currentRow("c_addr3") = f_newRow("c_addr3")
                        f_currentRow("c_addr4") = f_newRow("c_addr4")
                        f_currentRow("c_locphone") = f_newRow("c_locphone")
                        f_currentRow("c_route") = f_newRow("c_route")
                        f_currentRow("c_cardname") = f_newRow("c_cardname")
                        f_currentRow("c_cardnumber") = f_newRow("c_cardnumber")
                        f_currentRow("c_cardvcode") = f_newRow("c_cardvcode")
                        f_currentRow("c_cardexpdte") = f_newRow("c_cardexpdte")
                        ' c_prtcode is reset to "N" only when a card was chosen through the select
                        ' dialog.
                        If vp_CardChanged = True Then
                            f_currentRow("c_prtcode") = f_newRow("c_prtcode")
                        End If
                        Exit For
                    End If
                Next

                ' Second pass: with no invoice row, the first row with status "P" is taken over
                ' and every field, including status "O", is overwritten, so that row stops being a
                ' "P" candidate.
                If vp_AddNewCard = True Then
                    vp_AddNewCard = True
                    For Each f_currentRow As DataRow In .Rows
                        If f_currentRow.Item("c_statcode") = "P" Then
                            vp_AddNewCard = False
                            f_currentRow("c_invno") = f_newRow("c_invno")
                            f_currentRow("c_custno") = f_newRow("c_custno")
                            f_currentRow("c_company") = f_newRow("c_company")
                            f_currentRow("c_name") = f_newRow("c_name")
                            f_currentRow("c_addr1") = f_newRow("c_addr1")
                            f_currentRow("c_addr2") = f_newRow("c_addr2")
                            f_currentRow("c_addr3") = f_newRow("c_addr3")
                            f_currentRow("c_addr4") = f_newRow("c_addr4")
                            f_currentRow("c_locphone") = f_newRow("c_locphone")
                            f_currentRow("c_route") = f_newRow("c_route")
                            f_currentRow("c_cardname") = f_newRow("c_cardname")
                            f_currentRow("c_cardnumber") = f_newRow("c_cardnumber")
                            f_currentRow("c_cardvcode") = f_newRow("c_cardvcode")
                            f_currentRow("c_cardexpdte") = f_newRow("c_cardexpdte")
                            f_currentRow("c_dteadded") = f_newRow("c_dteadded")
                            f_currentRow("c_ibal") = f_newRow("c_ibal")
                            f_currentRow("c_typeorder") = f_newRow("c_typeorder")
                            f_currentRow("c_statcode") = f_newRow("c_statcode")
                            f_currentRow("c_prtcode") = f_newRow("c_prtcode")
                            Exit For
                        End If
                    Next
                    ' A new row is appended only when both passes find nothing to overwrite.
                    If vp_AddNewCard = True Then
                        .Rows.Add(f_newRow)
                    End If
                End If
            End With

            p_ProGressBar(True, "Updating Credit Card File...", 1)
            ' UpdateAll saves the whole OrdersDataSet, so the edited, reused or added row is
            ' written in one call; any exception skips GOOD and goes to the catch.
            Me.TableAdapterManager.UpdateAll(Me.OrdersDataSet)
            p_ProGressBar(False, "Updating Credit Card File...", 0)
            v_WorkProGressBar.Hide()

            p_PassValuesC(30, "GOOD")
        Catch ex As Exception
            ' On failure the progress bar is closed, the message shown and the result set back to
            ' CANCEL; the form closes either way.
            p_ProGressBar(False, "Updating Credit Card File...", 0)
            v_WorkProGressBar.Hide()
            MessageBox.Show(ex.Message)
            p_PassValuesC(30, "CANCEL")
        End Try
        Me.Close()
    End Sub
    Private Sub CardCancelCmd_Click(sender As Object, e As EventArgs) Handles CardCancelCmd.Click
        p_PassValuesC(30, "CANCEL")
        Me.Close()
    End Sub
    Private Sub LookUpCrdCard_Shown(sender As Object, e As EventArgs) Handles MyBase.Shown

    End Sub
    Private Sub CardSelectCmd_Click(sender As Object, e As EventArgs) Handles CardSelectCmd.Click
        ' Slot 30 is cleared before the dialog so that an empty value afterwards means nothing was
        ' chosen.
        p_PassValuesC(30, "")
        ' The lookup dialog receives only the customer number and runs modally; Using disposes it
        ' after it closes.
        Using CrdCard_Opener As New LookUpCrdCard
            With CrdCard_Opener
                .ReceiveVars(vp_CustNo)
                .TopLevel = True
                .ShowDialog()
            End With
        End Using
        ' Slots 30 to 38 (second index 1) hold card name, number, expiry, code, cardholder name
        ' and four address lines, in that order.
        If Not f_IsStringEmpty(f_ReturnValuesC(30, 1)) Then
            C_CardNameTextBox.Text = f_ReturnValuesC(30, 1)
            C_cardnumberTextBox.Text = f_ReturnValuesC(31, 1)
            C_cardexpdteDateTimePicker.Value = f_ReturnValuesC(32, 1)
            C_cardvcodeTextBox.Text = f_ReturnValuesC(33, 1)

            C_nameCardTextBox.Text = f_ReturnValuesC(34, 1)
            C_addr1CardTextBox.Text = f_ReturnValuesC(35, 1)
            C_addr2CardTextBox.Text = f_ReturnValuesC(36, 1)
            C_addr3CardTextBox.Text = f_ReturnValuesC(37, 1)
            C_addr4CardTextBox.Text = f_ReturnValuesC(38, 1)
            vp_CardChanged = True
        End If
        ' The result goes back to CANCEL, and the buttons are refreshed so apply turns on if a
        ' card name and number are now present.
        p_PassValuesC(30, "CANCEL")
        CardCmdsOnOff(False, False, True, True)
    End Sub
End Class
