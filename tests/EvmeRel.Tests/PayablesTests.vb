' Drives the payables screens end to end and then checks what they wrote to the database. Each
' test first queues work with the Harness: actions to run when a given form opens (OnForm) and
' canned answers for message boxes (Answer). It then calls Harness.Run to open the screens and
' checks the recorded messages and table rows through Scalar. Every test starts from NewBooks, so
' each one sees a fresh database with the same two vendors. Report tests read the rows handed to
' the report viewer rather than the rendered page.
Imports System.Data.SqlClient

''' <summary>
''' Payables jobs: enter payables and credits (ApOrderEntry, ApOrderCredit), approve them
''' (ApproveToPay), pay them by a check run (apProChecks) or by hand (apPayment), the check register
''' (apRegister) and the A/P reports (RptApMast "C"/"A"/"H", RptApPayment "A").
''' </summary>
Public Class PayablesTests

    Private Shared Function Scalar(ByVal sql As String, ByVal ParamArray values() As Object) As Object
        Using vl_Conn As New SqlConnection(TestDatabase.ConnectionString)
            vl_Conn.Open()
            Using vl_Cmd As New SqlCommand(sql, vl_Conn)
                For i As Integer = 0 To values.Length - 1
                    vl_Cmd.Parameters.AddWithValue("@p" & i, values(i))
                Next
                Return vl_Cmd.ExecuteScalar()
            End Using
        End Using
    End Function

    Private Shared Sub NewBooks()
        ' The reset runs before any inserts, so earlier tests leave no rows behind. Only V00001
        ' and V00002 exist afterwards, which is what makes V99999 an unknown vendor in
        ' PayableEntryRules.
        TestDatabase.Fresh()
        Scalar("INSERT INTO Vendor (c_vendno, c_company, c_addr1, c_terms, c_active) VALUES ('V00001', 'Acme Supply', '1 Main St', 'NET 30', 1)")
        Scalar("INSERT INTO Vendor (c_vendno, c_company, c_addr1, c_terms, c_active) VALUES ('V00002', 'Best Parts', '2 Side St', 'NET 30', 1)")
        ' Logging on comes after the vendor rows are written.
        Session.LogOn()
    End Sub

    ''' <summary>An apMaster row as the payables screens write it.</summary>
    Private Shared Sub AddPayable(ByVal apNum As String, ByVal vendNo As String, ByVal invNo As String, ByVal typeOrder As String,
                                  ByVal amount As Decimal, ByVal balance As Decimal, ByVal statCode As String, ByVal approved As Boolean)
        ' c_paidamt is derived as amount minus balance, so 300 with a balance of 0 stores 300
        ' paid, and 500 with 500 stores 0. c_company becomes "Vendor " followed by the vendor
        ' number. @p5 (today) fills all five date columns, including c_dteclosed, even on open
        ' rows.
        Scalar("INSERT INTO apMaster (c_apnum, c_vendno, c_company, c_warehouse, c_amount, c_paidamt, c_balance, c_discamt, c_dteadded, c_dteinvoice, " &
               "c_dtedue, c_dtedisc, c_dteclosed, c_invno, c_approved, c_typeorder, c_statcode, c_terms, c_closed) " &
               "VALUES (@p0, @p1, 'Vendor ' + @p1, '001', @p2, @p3, @p4, 0, @p5, @p5, @p5, @p5, @p5, @p6, @p7, @p8, @p9, 'NET 30', 'N')",
               apNum, vendNo, amount, amount - balance, balance, Date.Today, invNo, approved, typeOrder, statCode)
    End Sub

    ''' <summary>
    ''' Opens a screen the way the menu's slot-16 handlers do (Show), then runs a message loop, as
    ''' the main menu's does, until it is closed.
    ''' </summary>
    Private Shared Sub ShowUntilClosed(ByVal frm As Form)
        ' Setting TopLevel makes the form open as its own window before it is shown.
        frm.TopLevel = True
        frm.Show()
        ' The ApplicationContext ends this message loop when frm closes, so this call returns only
        ' after the queued OnForm action has closed the screen.
        Application.Run(New ApplicationContext(frm))
    End Sub

    ''' <summary>
    ''' Fills the four entry fields and clicks Save. The GL account is fixed at 001-5000, which the
    ''' first test later looks for in apDetails.
    ''' </summary>
    Private Shared Sub EnterPayable(ByVal f As ApOrderEntry, ByVal vendNo As String, ByVal invNo As String, ByVal amount As String)
        f.m_VendNo.Text = vendNo
        f.m_InvNo.Text = invNo
        f.m_Amount.Text = amount
        f.m_GLAcctNo.Text = "001-5000"
        Harness.ClickButton(f, "Save")
    End Sub

    ''' <summary>
    ''' Same steps as EnterPayable, but on the credit screen, where the invoice field holds the
    ''' credit memo number.
    ''' </summary>
    Private Shared Sub EnterCredit(ByVal f As ApOrderCredit, ByVal vendNo As String, ByVal invNo As String, ByVal amount As String)
        f.m_VendNo.Text = vendNo
        f.m_InvNo.Text = invNo
        f.m_Amount.Text = amount
        f.m_GLAcctNo.Text = "001-5000"
        Harness.ClickButton(f, "Save")
    End Sub

    <Fact>
    Public Sub PayableIsEnteredApprovedPaidByCheckRunAndShownInRegister()
        ' Full cycle: enter a 500.00 payable, approve it, pay it by a check run, then read the
        ' check register.
        NewBooks()
        Dim vl_Register As New List(Of String)
        Harness.Ignore(Of GLUpdates)()
        Harness.OnForm(Of ApOrderEntry)(Sub(f)
                                            EnterPayable(f, "V00001", "INV-100", "500.00")
                                            Assert.Equal(1, f.ApMasterBindingSource.Count)
                                            f.Close()
                                        End Sub)
        ' Queued ahead of the approval screen, which asks for a Yes before its changes are kept.
        Harness.Answer("Yes")
        Harness.OnForm(Of ApproveToPay)(Sub(f)
                                            ' Moving the current cell to row 0 makes that row the
                                            ' binding source's Current, so the next line edits the
                                            ' entered payable.
                                            f.ApMasterDataGridView.CurrentCell = f.ApMasterDataGridView.Rows(0).Cells("DataGridViewColumn10")
                                            CType(f.ApMasterBindingSource.Current, DataRowView)("c_approved") = True
                                            ' Save All writes the edited row.
                                            Harness.ClickButton(f, "Save All")
                                            f.Close()
                                        End Sub)
        Harness.Answer("Yes")
        Harness.OnForm(Of apProChecks)(Sub(f)
                                           Assert.Equal(1, f.ApMasterBindingSource.Count)
                                           Harness.ClickButton(f, "Process")
                                           ' After Process the approved payable is no longer
                                           ' listed, so the grid drops from one row to zero.
                                           Assert.Equal(0, f.ApMasterBindingSource.Count)
                                           f.Close()
                                       End Sub)
        Harness.Answer("Yes")
        Harness.Answer("OK")
        Harness.OnForm(Of apRegister)(Sub(f)
                                          For Each vl_Row As DataRowView In f.ApRegisterBindingSource
                                              ' Each register row is reduced to "vendor credit
                                              ' type", for example "V00001 500.00 C".
                                              vl_Register.Add(vl_Row("c_vendno") & " " & CDec(vl_Row("c_credit")).ToString("0.00") & " " & vl_Row("c_trantype"))
                                          Next
                                          f.Close()
                                      End Sub)
        Harness.Run(Sub()
                        ' Entry and approval are shown modelessly, each with its own loop. The
                        ' check run and register below are shown as dialogs.
                        ShowUntilClosed(New ApOrderEntry)
                        ShowUntilClosed(New ApproveToPay)
                        Using frm As New apProChecks
                            frm.TopLevel = True
                            frm.ShowDialog()
                        End Using
                        Using frm As New apRegister
                            frm.TopLevel = True
                            frm.ShowDialog()
                        End Using
                    End Sub, 60)
        ' Exactly one register row is expected: a type C check of 500.00 to V00001.
        Assert.Equal({"V00001 500.00 C"}, vl_Register.ToArray())
        Assert.Equal("1 Check(s) written...", Harness.Messages.Last())
        ' After payment the payable is closed, its balance is 0, 500 is recorded in
        ' apDistribution, and the 500 expense line is kept under 001-5000.
        Assert.Equal("C", CStr(Scalar("SELECT c_statcode FROM apMaster WHERE c_invno = 'INV-100'")))
        Assert.Equal(0D, CDec(Scalar("SELECT c_balance FROM apMaster WHERE c_invno = 'INV-100'")))
        Assert.Equal(500D, CDec(Scalar("SELECT c_amtpaid FROM apDistribution")))
        Assert.Equal(1, CInt(Scalar("SELECT COUNT(*) FROM apDetails WHERE c_glacctno = '001-5000' AND c_glamount = 500")))
    End Sub

    <Fact>
    Public Sub CreditReducesWhatIsOwedAndTheCheck()
        NewBooks()
        AddPayable("P0000001", "V00001", "INV-200", "M", 500D, 500D, "O", True)
        Harness.Ignore(Of GLUpdates)()
        Harness.OnForm(Of ApOrderCredit)(Sub(f)
                                             ' A blank memo number is rejected with a message
                                             ' answered by the first queued OK. The second call
                                             ' saves CM-7.
                                             EnterCredit(f, "V00001", "", "120.00")
                                             EnterCredit(f, "V00001", "CM-7", "120.00")
                                             f.Close()
                                         End Sub)
        Harness.Answer("OK")
        Harness.Answer("Yes")
        Harness.Run(Sub() ShowUntilClosed(New ApOrderCredit))
        Assert.Equal("Invalid Input - Credit Memo Number cannot be blank", Harness.Messages(0))
        ' The credit is stored in apMaster as its own row, with order type C.
        Assert.Equal("C", CStr(Scalar("SELECT c_typeorder FROM apMaster WHERE c_invno = 'CM-7'")))
        ' The open balances for V00001 net to 500 − 120 = 380.
        Assert.Equal(380D, CDec(Scalar("SELECT SUM(c_balance) FROM apMaster WHERE c_vendno = 'V00001' AND c_statcode = 'O'")))

        ' Approves every row, including the credit, directly in the database, so the check run
        ' picks up both.
        Scalar("UPDATE apMaster SET c_approved = 1")
        Harness.Ignore(Of GLUpdates)()
        Harness.OnForm(Of apProChecks)(Sub(f)
                                           Harness.ClickButton(f, "Process")
                                           f.Close()
                                       End Sub)
        Harness.Answer("Yes")
        Harness.Answer("OK")
        Harness.Run(Sub()
                        Using frm As New apProChecks
                            frm.ShowDialog()
                        End Using
                    End Sub)
        ' One check is written for the net 380 rather than for 500.
        Assert.Equal(380D, CDec(Scalar("SELECT c_credit FROM apRegister WHERE c_vendno = 'V00001'")))
        ' The check run leaves no row in status O, neither the payable nor the credit.
        Assert.Equal(0, CInt(Scalar("SELECT COUNT(*) FROM apMaster WHERE c_statcode = 'O'")))
    End Sub

    <Fact>
    Public Sub ManualPaymentReducesTheBalanceAndIsInTheRegister()
        NewBooks()
        AddPayable("P0000001", "V00002", "INV-300", "M", 500D, 500D, "O", False)
        Harness.OnForm(Of apPayment)(Sub(f)
                                         f.m_CheckNo.Text = "5001"
                                         f.m_Amount.Text = "600"
                                         Harness.ClickButton(f, "Post")
                                         ' 200 is accepted. The Yes answers the question this post
                                         ' raises.
                                         f.m_Amount.Text = "200"
                                         Harness.ClickButton(f, "Post")
                                         f.Close()
                                     End Sub)
        Harness.Answer("OK")
        Harness.Answer("Yes")
        Harness.Run(Sub()
                        Using frm As New apPayment
                            frm.ShowDialog()
                        End Using
                    End Sub)
        Assert.Equal("Invalid Input - Amount cannot be greater than the open balance 500.00", Harness.Messages(0))
        ' 500 − 200 leaves 300 owed. Because a balance remains, the status stays O.
        Assert.Equal(300D, CDec(Scalar("SELECT c_balance FROM apMaster WHERE c_apnum = 'P0000001'")))
        Assert.Equal("O", CStr(Scalar("SELECT c_statcode FROM apMaster WHERE c_apnum = 'P0000001'")))
        ' A manual payment is registered as type W, keyed by the check number typed in.
        Assert.Equal("W", CStr(Scalar("SELECT c_trantype FROM apRegister WHERE c_cashid = '5001'")))
        Assert.Equal(200D, CDec(Scalar("SELECT c_amtpaid FROM apDistribution WHERE c_cashid = '5001'")))
    End Sub

    <Fact>
    Public Sub PayableEntryRules()
        NewBooks()
        AddPayable("P0000001", "V00001", "INV-1", "M", 10D, 10D, "O", False)
        Harness.Ignore(Of GLUpdates)()
        Harness.OnForm(Of ApOrderEntry)(Sub(f)
                                            EnterPayable(f, "", "INV-2", "5")
                                            EnterPayable(f, "V99999", "INV-2", "5")
                                            EnterPayable(f, "V00001", "", "5")
                                            EnterPayable(f, "V00001", "INV-2", "0")
                                            ' INV-1 already exists for V00001 through AddPayable,
                                            ' so it is reported as a duplicate invoice.
                                            EnterPayable(f, "V00001", "INV-1", "5")
                                            f.Close()
                                        End Sub)
        For i As Integer = 1 To 5
            Harness.Answer("OK")
        Next
        Harness.Run(Sub() ShowUntilClosed(New ApOrderEntry))
        Assert.Equal({"Invalid Input - Vendor Number cannot be blank",
                      "Invalid Input - Vendor Number V99999 not found in the Vendor File",
                      "Invalid Input - Invoice Number cannot be blank",
                      "Invalid Input - Amount must be greater than zero",
                      "System indicates - that this Invoice Number Already Exist for this Vendor, please verify before continuing..."}, Harness.Messages.ToArray())
        ' Only the row seeded by AddPayable remains.
        Assert.Equal(1, CInt(Scalar("SELECT COUNT(*) FROM apMaster")))
    End Sub

    <Fact>
    Public Sub CheckRegisterMarksACheckCleared()
        NewBooks()
        ' A single uncleared check of 500 is seeded directly, without running a check run.
        Scalar("INSERT INTO apRegister (c_cashid, c_vendno, c_company, c_warehouse, c_trandate, c_trantype, c_refno, c_debit, c_credit, c_balance, c_cleared) " &
               "VALUES ('0000001001', 'V00001', 'Acme Supply', '001', @p0, 'C', '0000001001', 0, 500, 0, 0)", Date.Today)
        Harness.OnForm(Of apRegister)(Sub(f)
                                          ' Selecting a cell in row 0 makes that register row the
                                          ' Current row before c_cleared is set.
                                          f.ApRegisterDataGridView.CurrentCell = f.ApRegisterDataGridView.Rows(0).Cells("DataGridViewColumn7")
                                          CType(f.ApRegisterBindingSource.Current, DataRowView)("c_cleared") = True
                                          Harness.ClickButton(f, "Save All")
                                          f.Close()
                                      End Sub)
        Harness.Answer("Yes")
        Harness.Run(Sub()
                        Using frm As New apRegister
                            frm.TopLevel = True
                            frm.ShowDialog()
                        End Using
                    End Sub)
        ' The cleared flag must survive Save All and reach the table.
        Assert.True(CBool(Scalar("SELECT c_cleared FROM apRegister WHERE c_cashid = '0000001001'")))
    End Sub

    <Fact>
    Public Sub PaymentRules()
        NewBooks()
        ' First pass, on empty books: neither the check run nor the manual payment has anything to
        ' work on, and each one reports that.
        Harness.Ignore(Of GLUpdates)()
        ' Nothing approved to pay, nothing open to pay by hand.
        Harness.OnForm(Of apProChecks)(Sub(f)
                                           Harness.ClickButton(f, "Process")
                                           f.Close()
                                       End Sub)
        Harness.Answer("OK")
        Harness.OnForm(Of apPayment)(Sub(f)
                                         f.m_CheckNo.Text = "5001"
                                         f.m_Amount.Text = "10"
                                         Harness.ClickButton(f, "Post")
                                         f.Close()
                                     End Sub)
        Harness.Answer("OK")
        Harness.Run(Sub()
                        Using frm As New apProChecks
                            frm.ShowDialog()
                        End Using
                        Using frm As New apPayment
                            frm.ShowDialog()
                        End Using
                    End Sub)
        ' Both messages are expected in this order, one from each screen.
        Assert.Equal({"No Approved Payables found to pay...", "No open Payable selected to pay..."}, Harness.Messages.ToArray())

        ' A manual payment needs a check number and an amount.
        AddPayable("P0000001", "V00002", "INV-300", "M", 500D, 500D, "O", False)
        ' With an open payable present, a blank check number and then a zero amount are each
        ' rejected with one OK.
        Harness.OnForm(Of apPayment)(Sub(f)
                                         f.m_CheckNo.Text = ""
                                         f.m_Amount.Text = "10"
                                         Harness.ClickButton(f, "Post")
                                         f.m_CheckNo.Text = "5001"
                                         f.m_Amount.Text = "0"
                                         Harness.ClickButton(f, "Post")
                                         f.Close()
                                     End Sub)
        Harness.Answer("OK")
        Harness.Answer("OK")
        Harness.Run(Sub()
                        Using frm As New apPayment
                            frm.ShowDialog()
                        End Using
                    End Sub)
        ' Only this run's two messages are expected, not the two from the earlier run.
        Assert.Equal({"Invalid Input - Check Number cannot be blank", "Invalid Input - Amount must be greater than zero"}, Harness.Messages.ToArray())
        ' Neither rejected post writes a register row or touches the 500 balance.
        Assert.Equal(0, CInt(Scalar("SELECT COUNT(*) FROM apRegister")))
        Assert.Equal(500D, CDec(Scalar("SELECT c_balance FROM apMaster WHERE c_apnum = 'P0000001'")))
    End Sub

    ''' <summary>Builds a payables report from RptApMast and returns the invoice numbers its report shows.</summary>
    Private Shared Function PayablesReport(ByVal reportType As String) As String()
        ' Build on RptApMast leads to PrintPayables. The rows are read from the report viewer's
        ' data set once it is filled.
        Dim vl_Shown As New List(Of String)
        Harness.OnForm(Of RptApMast)(Sub(f)
                                         Harness.ClickButton(f, "Build")
                                         f.Close()
                                     End Sub)
        Harness.OnForm(Of PrintPayables)(Sub(f)
                                             ' Waits for the viewer to receive its data, up to the
                                             ' limit given, before reading it.
                                             Harness.WaitUntil(Function() f.ReportViewer1.ReportData IsNot Nothing, 20)
                                             ' Reads the table named GeneralDataSet_apMaster; only
                                             ' its invoice numbers are kept.
                                             For Each vl_Row As DataRow In f.ReportViewer1.ReportData.Tables("GeneralDataSet_apMaster").Rows
                                                 vl_Shown.Add(vl_Row("c_invno"))
                                             Next
                                             f.Close()
                                         End Sub)
        Harness.Run(Sub()
                        Using m_Rpt As New RptApMast
                            ' reportType selects which rows the report takes, as the next test
                            ' shows.
                            m_Rpt.ReceiveVars(reportType)
                            m_Rpt.TopLevel = True
                            m_Rpt.ShowDialog()
                        End Using
                    End Sub)
        ' Sorting makes the comparison independent of the report's row order.
        vl_Shown.Sort()
        Return vl_Shown.ToArray()
    End Function

    <Fact>
    Public Sub PayablesReportsShowTheRowsTheyName()
        NewBooks()
        ' Three cases: INV-A is open and approved, INV-B is open and unapproved, and INV-C is
        ' closed and approved with a zero balance.
        AddPayable("P0000001", "V00001", "INV-A", "M", 100D, 100D, "O", True)
        AddPayable("P0000002", "V00001", "INV-B", "M", 200D, 200D, "O", False)
        AddPayable("P0000003", "V00002", "INV-C", "M", 300D, 0D, "C", True)
        ' Type C lists the open rows A and B. Type A lists only the open approved row, so the
        ' closed INV-C is left out even though it is approved. Type H lists all three.
        Assert.Equal({"INV-A", "INV-B"}, PayablesReport("C"))
        Assert.Equal({"INV-A"}, PayablesReport("A"))
        Assert.Equal({"INV-A", "INV-B", "INV-C"}, PayablesReport("H"))
    End Sub

    <Fact>
    Public Sub ReportDatesMustBeInOrder()
        NewBooks()
        Harness.OnForm(Of RptApMast)(Sub(f)
                                         ' The date range is switched on for RptApMast before the
                                         ' dates are set. RptApPayment below only has its dates
                                         ' set.
                                         f.m_DateCheckBox.Checked = True
                                         ' The To date is one day before the From date, which each
                                         ' screen rejects with the same message, each answered by
                                         ' one OK.
                                         f.m_ToDate.Value = f.m_FromDate.Value.AddDays(-1)
                                         Harness.ClickButton(f, "Build")
                                         f.Close()
                                     End Sub)
        Harness.Answer("OK")
        Harness.OnForm(Of RptApPayment)(Sub(f)
                                            f.m_ToDate.Value = f.m_FromDate.Value.AddDays(-1)
                                            Harness.ClickButton(f, "Build")
                                            f.Close()
                                        End Sub)
        Harness.Answer("OK")
        Harness.Run(Sub()
                        Using m_Rpt As New RptApMast
                            m_Rpt.ReceiveVars("H")
                            m_Rpt.TopLevel = True
                            m_Rpt.ShowDialog()
                        End Using
                        Using m_Rpt As New RptApPayment
                            m_Rpt.ReceiveVars("A")
                            m_Rpt.TopLevel = True
                            m_Rpt.ShowDialog()
                        End Using
                    End Sub)
        Assert.Equal({"Invalid Input - To Date cannot be before From Date", "Invalid Input - To Date cannot be before From Date"}, Harness.Messages.ToArray())
    End Sub

    <Fact>
    Public Sub PaymentsReportShowsTheChecksWritten()
        NewBooks()
        ' The cash id doubles as the reference number, and the balance is inserted as 0.
        Dim vl_Insert As String = "INSERT INTO apRegister (c_cashid, c_vendno, c_company, c_warehouse, c_trandate, c_trantype, c_refno, c_debit, c_credit, c_balance, c_cleared) " &
                                  "VALUES (@p0, @p1, 'Vendor', '001', @p2, @p3, @p0, 0, @p4, 0, 0)"
        Scalar(vl_Insert, "0000001001", "V00001", Date.Today, "C", 500D)
        Scalar(vl_Insert, "5001", "V00002", Date.Today, "W", 200D)
        ' Dated a year back, so the report's default date range leaves it out.
        Scalar(vl_Insert, "OLD1", "V00002", Date.Today.AddYears(-1), "C", 50D)
        Dim vl_Shown As New List(Of String)
        Harness.OnForm(Of RptApPayment)(Sub(f)
                                            Harness.ClickButton(f, "Build")
                                            f.Close()
                                        End Sub)
        Harness.OnForm(Of PrintApPayments)(Sub(f)
                                               Harness.WaitUntil(Function() f.ReportViewer1.ReportData IsNot Nothing, 20)
                                               For Each vl_Row As DataRow In f.ReportViewer1.ReportData.Tables("GeneralDataSet_apRegister").Rows
                                                   ' Trim keeps any padding in c_cashid out of the
                                                   ' comparison. The balance is formatted to two
                                                   ' places.
                                                   vl_Shown.Add(Trim(vl_Row("c_cashid")) & " " & CDec(vl_Row("c_balance")).ToString("0.00"))
                                               Next
                                               f.Close()
                                           End Sub)
        Harness.Run(Sub()
                        Using m_Rpt As New RptApPayment
                            m_Rpt.ReceiveVars("A")
                            m_Rpt.TopLevel = True
                            m_Rpt.ShowDialog()
                        End Using
                    End Sub)
        vl_Shown.Sort()
        ' The report shows each check's balance as the negative of its credit (500 becomes
        ' -500.00), although 0 was stored, and OLD1 does not appear.
        Assert.Equal({"0000001001 -500.00", "5001 -200.00"}, vl_Shown.ToArray())
    End Sub

End Class
