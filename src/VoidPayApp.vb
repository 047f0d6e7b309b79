''' <summary>
''' Receivables > UnDo Payment Application, for the customer chosen: each application of a
''' payment to an invoice (a Distribution row) can be undone; the invoice gets its balance back
''' and reopens, the payment's open credit grows by the amount, the balances are recalculated and
''' the journal lines reversed.
''' </summary>
Public Class VoidPayApp

    ''' <summary>
    ''' Set only through ReceiveVars, which has to run before Load. It titles the form, selects the
    ''' applications and heads the journal text.
    ''' </summary>
    Private vp_CustNo As String = ""
    ''' <summary>
    ''' Passed to the journal and balance routines, and appended to PostJournal to name the posting
    ''' run.
    ''' </summary>
    Private vp_GLprogCode As String = "3"
    ''' <summary>
    ''' Invoice list handed to the balance dialog; this form writes only slots 0 and 1.
    ''' </summary>
    Private vp_arCashDistAry(500) As String

    Public Sub ReceiveVars(ByRef cCustNo As String)
        vp_CustNo = cCustNo
    End Sub

    Private Sub VoidPayApp_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        FormHeader.Text = "UnDo Payment Application - " & vp_CustNo
        Call LoadTables()
    End Sub

    Private Sub LoadTables()
        Me.DistributionTableAdapter.FillByCustNo(Me.OrdersDataSet.Distribution, vp_CustNo)
        ' Applications to invoice 001-4250 are kept out of the list, so they cannot be chosen for
        ' undo here.
        DistributionBindingSource.Filter = "(c_invno <> '001-4250')"
    End Sub

    Private Sub CmdApply_Click(sender As Object, e As EventArgs) Handles CmdApply.Click
        If (DistributionBindingSource.Count = 0 OrElse DistributionBindingSource.Position < 0 OrElse DistributionBindingSource.Position >= DistributionBindingSource.Count) Then Exit Sub
        Dim c_Dist As DataRowView = DistributionBindingSource.Current
        v_Msg = "Are you sure? UnDo the application of payment " & Trim(c_Dist("c_cashid")) & " to invoice " & Trim(c_Dist("c_invno"))
        v_MsgIcon = 2
        p_GetYesNo()
        If v_ans <> "Yes" Then Exit Sub

        ' The "E" and "Empty" calls come only after confirmation, and before the "AddCode" and
        ' "M"/"S" calls below add this undo.
        Call f_SetJournalEntry("E", vp_GLprogCode, "N", "N", "N", "N", "N", "N", "N")
        Call f_SetUpCalBalance("Empty", "CustNo", vp_GLprogCode)

        Dim cCashID As String = Trim(c_Dist("c_cashid"))
        Dim cInvNo As String = Trim(c_Dist("c_invno"))
        Dim cRefNo As String = ""
        If Not IsDBNull(c_Dist("c_refno")) Then cRefNo = c_Dist("c_refno")
        Dim vd_AmtPaid As Decimal = 0
        Dim vd_DiscAmt As Decimal = 0
        ' If TryParse cannot read a value, the amount stays 0.
        Decimal.TryParse(c_Dist("c_amtpaid"), vd_AmtPaid)
        Decimal.TryParse(c_Dist("c_discamt"), vd_DiscAmt)

        Try
            ' The invoice takes back what was applied and discounted, and reopens.
            Me.InvoiceTableAdapter.FillByInvNo(Me.OrdersDataSet.Invoice, cInvNo)
            For Each c_Inv As DataRow In OrdersDataSet.Invoice.Rows
                If Trim(c_Inv("c_invno")) = cInvNo Then
                    Dim vd_Bal As Decimal = 0
                    Dim vd_DiscBal As Decimal = 0
                    Decimal.TryParse(c_Inv("c_ibal"), vd_Bal)
                    Decimal.TryParse(c_Inv("c_discbal"), vd_DiscBal)
                    ' The invoice takes back both the payment and the discount: 100.00 paid and
                    ' 2.00 discount on a balance of 0 give 102.00.
                    c_Inv("c_ibal") = vd_Bal + vd_AmtPaid + vd_DiscAmt
                    c_Inv("c_discbal") = vd_DiscBal + vd_AmtPaid
                    c_Inv("c_statcode") = "P"
                    c_Inv("c_dteclosed") = Date.Now.AddYears(20)
                    vp_arCashDistAry(0) = cInvNo
                    vp_arCashDistAry(1) = ""
                End If
            Next
            ' The payment's open credit grows by the amount applied.
            Me.PaymentTableAdapter.Fill(Me.OrdersDataSet.Payment)
            ' Looks up the payment key in the freshly filled table. When there is no match, the
            ' invoice and application are still changed. Example: an open credit of 50.00 plus
            ' 100.00 applied gives 150.00.
            Dim c_Pay As DataRow = OrdersDataSet.Payment.FindByc_cashid(cCashID)
            If Not c_Pay Is Nothing Then
                Dim vd_Open As Decimal = 0
                Decimal.TryParse(c_Pay("c_openbal"), vd_Open)
                c_Pay("c_openbal") = vd_Open + vd_AmtPaid
            End If
            ' Marks the application Deleted, so UpdateAll removes it from the database.
            c_Dist.Row.Delete()

            Call f_SetUpCalBalance("AddCode", vp_CustNo, vp_GLprogCode)
            ' The journal date is read from v_StrToDayDate only after this call has run.
            Call f_ReturnStrDate(True, Date.Now)
            Dim v_GLDate As String = v_StrToDayDate
            Dim v_T3 As String = vp_CustNo & ", UNDO APPLICATION: " & cCashID & " - " & cInvNo
            ' The debit equals the two credits: 100.00 paid and 2.00 discount give a 102.00 debit
            ' against credits of 100.00 and 2.00. N2 uses group separators, such as 1,234.00.
            Call f_SetJournalEntry("M", vp_GLprogCode, "A", "0", cRefNo, (vd_AmtPaid + vd_DiscAmt).ToString("N2"), v_GLDate, v_T3, "D")
            Call f_SetJournalEntry("S", vp_GLprogCode, "A", "3", cRefNo, vd_AmtPaid.ToString("N2"), v_GLDate, v_T3, "C")
            If vd_DiscAmt > 0 Then
                Call f_SetJournalEntry("S", vp_GLprogCode, "A", "1", cRefNo, vd_DiscAmt.ToString("N2"), v_GLDate, v_T3, "C")
            End If

            ' Saves before the balance and journal dialogs run. An exception at any step skips the
            ' remaining steps, and its message is only shown.
            Me.TableAdapterManagerOrders.UpdateAll(Me.OrdersDataSet)
            Call SubUpdCustBal()
            Call SubUpdJournal()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
        ' Runs whether or not the undo succeeded, then reloads the customer's applications.
        OrdersDataSet.Payment.Clear()
        OrdersDataSet.Invoice.Clear()
        Call LoadTables()
    End Sub

    ''' <summary>
    ''' Runs only when slot 100 of v_cCalCustBalance is not blank. The dialog is shown with N in
    ''' slot 8, and shown once more with E if slot 8 reads NOGOOD afterwards.
    ''' </summary>
    Private Sub SubUpdCustBal()
        If Not f_IsStringEmpty(v_cCalCustBalance(100)) Then
            Call p_PassValuesC(9, vp_GLprogCode)
            Using OrderUpdates = New OrderUpdates
                OrderUpdates.ReceiveVars("CalCustBal", Date.Now(), vp_arCashDistAry)
                OrderUpdates.TopLevel = True
                p_PassValuesC(8, "N")
                OrderUpdates.ShowDialog()
                If Trim(f_ReturnValuesC(8, 1)) = "NOGOOD" Then
                    p_PassValuesC(8, "E")
                    OrderUpdates.ShowDialog()
                End If
            End Using
        End If
    End Sub

    ''' <summary>
    ''' Posts only when journal slot (250, 0) is not blank. Slot 9 is set to GOOD first, so the
    ''' warning appears only if NOGOOD is found there after the dialog closes.
    ''' </summary>
    Private Sub SubUpdJournal()
        If Not f_IsStringEmpty(v_GLjournalAry(250, 0)) Then
            Call p_PassValuesC(9, "GOOD")
            Using GlobalUpdates = New GLUpdates
                GlobalUpdates.ReceiveVars("PostJournal" & vp_GLprogCode)
                GlobalUpdates.TopLevel = True
                GlobalUpdates.ShowDialog()
            End Using
            If Trim(f_ReturnValuesC(9, 1)) = "NOGOOD" Then
                v_Msg = "Unable to update General Journal, you should record this transaction... " & _
                        "This transaction will have to be manually entered in the General Journal... " & _
                        "Please contact System Administrator..."
                v_MsgIcon = 1
                p_GetOkOnly()
            End If
        End If
    End Sub

    Private Sub CmdCancelEdit_Click(sender As Object, e As EventArgs) Handles CmdCancelEdit.Click
        Me.Close()
    End Sub
End Class
