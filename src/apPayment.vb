''' <summary>
''' Post Manual Payments: records a check written by hand against the open payable selected in the
''' grid: an apRegister row (type "W"), an apDistribution row, and the payable's paid amount and
''' balance; a payable paid in full is closed.
''' </summary>
Public Class apPayment

    Private Sub apPayment_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Only payables with status code "O" are loaded, so a payable that this form closes
        ' (status "C") drops out of the grid when it is refilled after posting.
        Me.ApMasterTableAdapter.FillByStatCode(Me.GeneralDataSet.apMaster, "O")
    End Sub

    Private Sub CmdApply_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdApply.Click
        Dim vl_CheckNo As String = Trim(m_CheckNo.Text)
        Dim vl_Amount As Decimal = 0
        ' TryParse leaves vl_Amount at 0 for blank or non-numeric text, so such input is then
        ' rejected by the greater-than-zero check.
        Decimal.TryParse(m_Amount.Text, vl_Amount)
        v_MsgIcon = 3
        ' Current is Nothing when the grid has no rows, which happens when there are no open
        ' payables.
        If ApMasterBindingSource.Current Is Nothing Then
            v_Msg = "No open Payable selected to pay..."
            p_GetOkOnly() : Exit Sub
        End If
        Dim vl_Row As DataRow = CType(ApMasterBindingSource.Current, DataRowView).Row
        If f_IsStringEmpty(vl_CheckNo) Then
            v_Msg = "Invalid Input - Check Number cannot be blank"
            p_GetOkOnly() : m_CheckNo.Focus() : Exit Sub
        End If
        If vl_Amount <= 0 Then
            v_Msg = "Invalid Input - Amount must be greater than zero"
            p_GetOkOnly() : m_Amount.Focus() : Exit Sub
        End If
        ' The payment is capped at the open balance. For example, with a balance of 500.00, an
        ' amount of 600 is rejected, while 500 is accepted and closes the payable below.
        If vl_Amount > CDec(vl_Row("c_balance")) Then
            v_Msg = "Invalid Input - Amount cannot be greater than the open balance " & CDec(vl_Row("c_balance")).ToString("N2")
            p_GetOkOnly() : m_Amount.Focus() : Exit Sub
        End If
        v_Msg = "Post Check " & vl_CheckNo & " for " & vl_Amount.ToString("N2") & " to Payable " & vl_Row("c_apnum") & "?" & vbCr & "Are you sure? Post Payment"
        v_MsgIcon = 2
        p_GetYesNo()
        If v_ans <> "Yes" Then Exit Sub

        ' Date drops the time of day, so the register row, the distribution row and the close date
        ' all carry the same calendar date.
        Dim vl_PayDate As Date = m_PayDate.Value.Date
        Dim vl_Check As DataRow = Me.GeneralDataSet.apRegister.NewRow()
        vl_Check("c_cashid") = vl_CheckNo
        vl_Check("c_vendno") = vl_Row("c_vendno")
        vl_Check("c_company") = vl_Row("c_company")
        vl_Check("c_warehouse") = Mid(v_CompNo, 1, 3)
        vl_Check("c_trandate") = vl_PayDate
        ' For type "W" the check amount goes in c_credit, and both c_debit and c_balance are zero.
        vl_Check("c_trantype") = "W"
        vl_Check("c_refno") = vl_CheckNo
        vl_Check("c_debit") = "0.00"
        vl_Check("c_credit") = vl_Amount
        vl_Check("c_balance") = "0.00"
        vl_Check("c_cleared") = False
        vl_Check("c_addr3") = ""
        vl_Check("c_addr4") = ""
        Me.GeneralDataSet.apRegister.Rows.Add(vl_Check)

        Dim vl_Dist As DataRow = Me.GeneralDataSet.apDistribution.NewRow()
        ' A manual check pays exactly one payable, so its only distribution key is the check
        ' number followed by "01", the same two-digit sequence form that apProChecks builds.
        vl_Dist("c_keyid") = vl_CheckNo & "01"
        vl_Dist("c_cashid") = vl_CheckNo
        vl_Dist("c_apnum") = vl_Row("c_apnum")
        vl_Dist("c_invno") = vl_Row("c_invno")
        vl_Dist("c_dtepaid") = vl_PayDate
        vl_Dist("c_amtpaid") = vl_Amount
        vl_Dist("c_discamt") = "0.00"
        Me.GeneralDataSet.apDistribution.Rows.Add(vl_Dist)

        ' For example, with paid 200.00 and balance 300.00, a payment of 300 gives paid 500.00 and
        ' balance 0, so the payable is closed on the pay date. A partial payment leaves it at "O".
        vl_Row("c_paidamt") = CDec(vl_Row("c_paidamt")) + vl_Amount
        vl_Row("c_balance") = CDec(vl_Row("c_balance")) - vl_Amount
        vl_Row("c_refno") = vl_CheckNo
        If CDec(vl_Row("c_balance")) = 0 Then
            vl_Row("c_statcode") = "C"
            vl_Row("c_dteclosed") = vl_PayDate
        End If

        Try
            ' One UpdateAll writes the new register row, the new distribution row and the changed
            ' payable together. On failure, only a message is shown and the steps below still run.
            Me.TableAdapterManager.UpdateAll(Me.GeneralDataSet)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
            v_Msg = "All Session changes may have been lost - You should make sure no other user is working in this process..."
            v_MsgIcon = 3
            p_GetOkOnly()
        End Try
        ' These steps run whether or not the save succeeded. The refill reloads the open payables
        ' from the database, so unsaved in-memory changes are discarded.
        Me.GeneralDataSet.apRegister.Clear()
        Me.GeneralDataSet.apDistribution.Clear()
        m_CheckNo.Text = ""
        m_Amount.Text = ""
        Me.ApMasterTableAdapter.FillByStatCode(Me.GeneralDataSet.apMaster, "O")
    End Sub

    Private Sub CmdCancelEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdCancelEdit.Click
        Me.Close()
    End Sub

End Class
