''' <summary>
''' Process Payments: writes one check per vendor for the approved open payables, net of the
''' vendor's approved credits. Each check is an apRegister row (type "C") with one apDistribution
''' row per payable it pays; the payables are closed with the check number as reference.
''' </summary>
Public Class apProChecks

    Private Sub apProChecks_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The box only displays the number fetched in LoadApproved. The numbers actually used are
        ' taken again per check in CmdApply_Click.
        m_NextCheckNo.ReadOnly = True
        LoadApproved()
    End Sub

    Private Sub LoadApproved()
        ' Every row this fill loads is paid by CmdApply_Click, which applies no further filter of
        ' its own.
        Me.ApMasterTableAdapter.FillByOpen(Me.GeneralDataSet.apMaster, "O", True)
        ' The GLUpdates dialog is run with "KeyCKnoGet", and its result is read through
        ' f_ReturnValuesC only after the dialog closes. Using disposes the form.
        Using FrmKeyGen As New GLUpdates
            FrmKeyGen.ReceiveVars("KeyCKnoGet")
            FrmKeyGen.TopLevel = True
            FrmKeyGen.ShowDialog()
        End Using
        m_NextCheckNo.Text = Trim(f_ReturnValuesC(9, 1))
    End Sub

    Private Sub CmdApply_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdApply.Click
        If Me.GeneralDataSet.apMaster.Rows.Count = 0 Then
            v_Msg = "No Approved Payables found to pay..."
            v_MsgIcon = 3
            p_GetOkOnly()
            Exit Sub
        End If
        v_Msg = "This action will write one check per vendor for all approved payables..." & vbCr & "Are you sure? Process Payments"
        v_MsgIcon = 2
        p_GetYesNo()
        If v_ans <> "Yes" Then Exit Sub

        ' Vendors in the order their first payable appears.
        Dim vl_Vendors As New List(Of String)
        For Each vl_Row As DataRow In Me.GeneralDataSet.apMaster.Rows
            ' Contains keeps each vendor once, in the order its first payable appears in apMaster.
            If Not vl_Vendors.Contains(vl_Row("c_vendno")) Then vl_Vendors.Add(vl_Row("c_vendno"))
        Next

        Dim vl_CheckDate As Date = m_CheckDate.Value.Date
        Dim vl_Checks As Integer = 0
        For Each vl_VendNo As String In vl_Vendors
            Dim vl_Total As Decimal = 0
            Dim vl_Company As String = ""
            ' Balances are summed per vendor, so credit rows with negative balances reduce the
            ' check. For example, 400 + 150 - 100 gives a check for 450. If the total is zero or
            ' less, the vendor is skipped and all of its rows stay open.
            For Each vl_Row As DataRow In Me.GeneralDataSet.apMaster.Rows
                If vl_Row("c_vendno") = vl_VendNo Then
                    vl_Total += CDec(vl_Row("c_balance"))
                    vl_Company = vl_Row("c_company").ToString
                End If
            Next
            ' Credits larger than what is owed leave the vendor's items open.
            If vl_Total <= 0 Then Continue For

            ' A number is taken only for vendors that actually get a check, so a skipped vendor
            ' uses no check number.
            Using FrmKeyGen As New GLUpdates
                FrmKeyGen.ReceiveVars("KeyCKno")
                FrmKeyGen.TopLevel = True
                FrmKeyGen.ShowDialog()
            End Using
            Dim vl_CheckNo As String = Trim(f_ReturnValuesC(9, 1))
            ' A value starting with "NOGOOD" stops the loop. Checks already built in memory are
            ' still saved by the UpdateAll below, and vl_Checks counts only those.
            If Mid(vl_CheckNo, 1, 6) = "NOGOOD" Then
                v_Msg = "Check Counter Error... Check with administrator..."
                v_MsgIcon = 1
                p_GetOkOnly()
                Exit For
            End If

            Dim vl_Check As DataRow = Me.GeneralDataSet.apRegister.NewRow()
            vl_Check("c_cashid") = vl_CheckNo
            vl_Check("c_vendno") = vl_VendNo
            vl_Check("c_company") = vl_Company
            vl_Check("c_warehouse") = Mid(v_CompNo, 1, 3)
            vl_Check("c_trandate") = vl_CheckDate
            vl_Check("c_trantype") = "C"
            vl_Check("c_refno") = vl_CheckNo
            vl_Check("c_debit") = "0.00"
            vl_Check("c_credit") = vl_Total
            vl_Check("c_balance") = "0.00"
            vl_Check("c_cleared") = False
            vl_Check("c_addr3") = ""
            vl_Check("c_addr4") = ""
            Me.GeneralDataSet.apRegister.Rows.Add(vl_Check)

            ' The sequence restarts at 1 for each check. For example, the third payable on check
            ' "1042" gets the key "104203".
            Dim vl_Seq As Integer = 0
            For Each vl_Row As DataRow In Me.GeneralDataSet.apMaster.Rows
                If vl_Row("c_vendno") = vl_VendNo Then
                    vl_Seq += 1
                    Dim vl_Dist As DataRow = Me.GeneralDataSet.apDistribution.NewRow()
                    vl_Dist("c_keyid") = vl_CheckNo & vl_Seq.ToString("00")
                    vl_Dist("c_cashid") = vl_CheckNo
                    vl_Dist("c_apnum") = vl_Row("c_apnum")
                    vl_Dist("c_invno") = vl_Row("c_invno")
                    vl_Dist("c_dtepaid") = vl_CheckDate
                    ' Each row is paid its full balance, so a credit row gets a negative
                    ' c_amtpaid, and the distribution rows add up to the check's c_credit.
                    vl_Dist("c_amtpaid") = vl_Row("c_balance")
                    vl_Dist("c_discamt") = "0.00"
                    Me.GeneralDataSet.apDistribution.Rows.Add(vl_Dist)

                    ' The balance is moved into the paid amount before it is zeroed. For example,
                    ' paid 0 and balance 250 become paid 250 and balance 0.
                    vl_Row("c_paidamt") = CDec(vl_Row("c_paidamt")) + CDec(vl_Row("c_balance"))
                    vl_Row("c_balance") = "0.00"
                    vl_Row("c_statcode") = "C"
                    vl_Row("c_dteclosed") = vl_CheckDate
                    vl_Row("c_refno") = vl_CheckNo
                End If
            Next
            vl_Checks += 1
        Next

        Try
            ' All checks, distributions and closed payables are written in one UpdateAll at the
            ' end, so nothing is saved until every vendor has been processed.
            Me.TableAdapterManager.UpdateAll(Me.GeneralDataSet)
            v_Msg = vl_Checks.ToString & " Check(s) written..."
            v_MsgIcon = 3
            p_GetOkOnly()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
            v_Msg = "All Session changes may have been lost - You should make sure no other user is working in this process..."
            v_MsgIcon = 3
            p_GetOkOnly()
        End Try
        ' These steps run after success or failure. LoadApproved reloads the remaining payables
        ' and fetches a fresh number for display.
        Me.GeneralDataSet.apRegister.Clear()
        Me.GeneralDataSet.apDistribution.Clear()
        LoadApproved()
    End Sub

    Private Sub CmdCancelEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdCancelEdit.Click
        Me.Close()
    End Sub

End Class
