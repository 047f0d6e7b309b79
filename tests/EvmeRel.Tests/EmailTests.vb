Imports System.Data.SqlClient
Imports System.Reflection

''' <summary>
''' E-mail: the program's mail goes by SMTP (System.Net.Mail) to the host and port in
''' the sender's Users row, here a real SMTP server (TestSmtp) that keeps what it receives.
''' </summary>
Public Class EmailTests

    ''' <summary>A fresh database, logged on as Administrator, its mail pointed at a new SMTP server.</summary>
    Private Shared Sub Prepare()
        TestDatabase.Fresh()
        TestSmtp.Start()
        Session.LogOn()
        v_HasLogOn = True
        v_UserSelName = "001 Administrator"
        For i As Integer = 1 To 4 : v_cThreadRunning(i) = False : Next
    End Sub

    Friend Shared Sub Exec(ByVal sql As String, ByVal ParamArray values() As Object)
        Using vl_Con As New SqlConnection(TestDatabase.ConnectionString)
            vl_Con.Open()
            Dim vl_Cmd As New SqlCommand(sql, vl_Con)
            For i As Integer = 0 To values.Length - 1
                vl_Cmd.Parameters.AddWithValue("@p" & i, values(i))
            Next
            vl_Cmd.ExecuteNonQuery()
        End Using
    End Sub

    Friend Shared Function Scalar(ByVal sql As String, ByVal ParamArray values() As Object) As Object
        Using vl_Con As New SqlConnection(TestDatabase.ConnectionString)
            vl_Con.Open()
            Dim vl_Cmd As New SqlCommand(sql, vl_Con)
            For i As Integer = 0 To values.Length - 1
                vl_Cmd.Parameters.AddWithValue("@p" & i, values(i))
            Next
            Return vl_Cmd.ExecuteScalar()
        End Using
    End Function

    ''' <summary>A user's double-click on a grid row's header.</summary>
    Private Shared Sub DoubleClickRowHeader(ByVal grid As DataGridView, ByVal rowIndex As Integer)
        grid.CurrentCell = grid.Rows(rowIndex).Cells(0)
        Dim vl_Args As New DataGridViewCellMouseEventArgs(-1, rowIndex, 0, 0, New MouseEventArgs(MouseButtons.Left, 2, 0, 0, 0))
        GetType(DataGridView).GetMethod("OnRowHeaderMouseDoubleClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(grid, {vl_Args})
    End Sub

    <Fact>
    Public Sub InternalEmailArrivesWithSubjectAndBody()
        Prepare()
        Exec("INSERT INTO Users (c_userid, c_username, c_password, c_fullname, c_selname, c_usergroup, c_active, c_emailadr) VALUES ('002', 'Clerk', 'pw', 'Order Clerk', '002 Clerk', '001 Administrators', 1, @p0)", "clerk@localhost.localdomain")

        Harness.OnForm(Of SendEmail)(Sub(f)
                                         f.vp_Body.Text = "Please call the Smith account today."
                                         f.CmdApply.PerformClick()
                                     End Sub)
        Harness.Answer("OK")
        Harness.Run(Sub()
                        ' Tools > Internal eMail, as MunInternalEmail_Click opens it
                        v_OpenFormsL(12) = True
                        Dim frm As New InSideEmail
                        frm.TopLevel = True
                        frm.Show()
                        Dim vl_Row = frm.UsersDataGridView.Rows.Cast(Of DataGridViewRow)().First(Function(r) Trim(r.Cells(2).Value.ToString()) = "clerk@localhost.localdomain")
                        DoubleClickRowHeader(frm.UsersDataGridView, vl_Row.Index)
                        Assert.Equal("clerk@localhost.localdomain", frm.m_SendTo.Text)
                        frm.CmdEmail.PerformClick()
                        frm.Close()
                    End Sub)
        Assert.Contains("eMail has been sent...", Harness.Messages)
        Dim vl_Mail = TestSmtp.Messages()
        Assert.Single(vl_Mail)
        Assert.Contains("To: clerk@localhost.localdomain", vl_Mail(0))
        Assert.Contains("Subject: Internal eMail", vl_Mail(0))
        Assert.Contains("Please call the Smith account today.", TestSmtp.Decoded(vl_Mail(0)))
    End Sub

    <Fact>
    Public Sub MessageWithoutRecipientOrSubjectCannotBeSent()
        Prepare()
        ' No recipient at all: the composition refuses itself with the code's message.
        Harness.Answer("OK")
        Harness.Run(Sub()
                        p_PassValuesC(5, "") : p_PassValuesC(6, "Internal eMail") : p_PassValuesC(7, "")
                        p_PassValuesC(8, "") : p_PassValuesC(9, "") : p_PassValuesC(10, "")
                        Using vl_Form = New SendEmail()
                            vl_Form.ReceiveVars("Internal eMail", "000", False, False)
                            vl_Form.TopLevel = True
                            vl_Form.ShowDialog()
                        End Using
                    End Sub)
        Assert.StartsWith("NO Send To eMail Address...", Harness.Messages(0))
        Assert.False(f_ReturnValuesL(5, 1))

        ' A recipient but the subject emptied, or the subject but the recipient emptied: Send is off.
        Dim vl_NoSubject, vl_NoRecipient As Boolean
        Harness.OnForm(Of SendEmail)(Sub(f)
                                         f.vp_Subject.Text = ""
                                         vl_NoSubject = f.CmdApply.Enabled
                                         f.vp_Subject.Text = "Internal eMail"
                                         f.vp_SendTo.Text = ""
                                         vl_NoRecipient = f.CmdApply.Enabled
                                         f.CmdCancelEdit.PerformClick()
                                     End Sub)
        Harness.Run(Sub()
                        p_PassValuesC(5, "clerk@localhost.localdomain")
                        Using vl_Form = New SendEmail()
                            vl_Form.ReceiveVars("Internal eMail", "000", False, False)
                            vl_Form.TopLevel = True
                            vl_Form.ShowDialog()
                        End Using
                    End Sub)
        Assert.False(vl_NoSubject)
        Assert.False(vl_NoRecipient)
        Assert.Empty(TestSmtp.Messages())
    End Sub

    ''' <summary>A recipient typed without its "@" is refused with a message when Send is pressed; nothing is sent.</summary>
    <Fact>
    Public Sub MistypedRecipientIsRefusedWhenSent()
        Prepare()
        Harness.OnForm(Of SendEmail)(Sub(f)
                                         f.CmdApply.PerformClick()
                                         f.CmdCancelEdit.PerformClick()
                                     End Sub)
        Harness.Answer("OK")
        Harness.Run(Sub()
                        p_PassValuesC(5, "clerk.localhost.localdomain") : p_PassValuesC(6, "Internal eMail") : p_PassValuesC(7, "Please call.")
                        p_PassValuesC(8, "") : p_PassValuesC(9, "") : p_PassValuesC(10, "")
                        Using vl_Form = New SendEmail()
                            vl_Form.ReceiveVars("Internal eMail", "000", False, False)
                            vl_Form.TopLevel = True
                            vl_Form.ShowDialog()
                        End Using
                    End Sub)
        Assert.Single(Harness.Messages)
        Assert.False(f_ReturnValuesL(5, 1))
        Assert.Empty(TestSmtp.Messages())
    End Sub

    ''' <summary>A user's click on a check box (it toggles and raises Click).</summary>
    Private Shared Sub ClickCheck(ByVal box As CheckBox)
        GetType(Control).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(box, {EventArgs.Empty})
    End Sub

    ''' <summary>Focus leaving a field: its Validated handlers run.</summary>
    Private Shared Sub Validated(ByVal box As Control)
        GetType(Control).GetMethod("OnValidated", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(box, {EventArgs.Empty})
    End Sub

    <Fact>
    Public Sub MassEmailSendsOnePerCustomerAndListsOneWithoutAddress()
        Prepare()
        For Each vl_Cust In {({"100001", "Alder Frames", "alder@shop.example"}), ({"100002", "Birch Framing", ""}), ({"100003", "Cedar Gallery", "cedar@shop.example"})}
            Exec("INSERT INTO Billing (c_custno, c_company, c_email, c_emaillist, c_active) VALUES (@p0, @p1, @p2, 1, 1)", vl_Cust(0), vl_Cust(1), vl_Cust(2))
        Next
        Dim vl_Exceptions As New List(Of String)
        Harness.Ignore(Of GLUpdates)()
        Harness.OnForm(Of MassEmail)(Sub(f)
                                         ClickCheck(f.m_UseBccCheckBox)        ' one message per address
                                         f.CmdLoad.PerformClick()
                                         Harness.WaitUntil(Function() Not v_cThreadRunning(1) AndAlso f.vp_Subject.Enabled)
                                         Assert.Equal("3", f.m_TotBillTextBox.Text)
                                         f.vp_Subject.Text = "Spring sale"
                                         f.vp_Body.Text = "Twenty percent off all frames."
                                         Validated(f.vp_Body)
                                         Harness.Input("na")
                                         Harness.Answer("Yes")
                                         Harness.OnForm(Of MassEmailExcp)(Sub(x)
                                                                              For Each r As DataRowView In x.BillingBindingSource
                                                                                  vl_Exceptions.Add(Trim(r("c_custno")))
                                                                              Next
                                                                              x.Close()
                                                                          End Sub)
                                         Harness.Answer("OK")
                                         f.CmdApply.PerformClick()
                                     End Sub)
        Harness.Run(Sub()
                        Using frm As New MassEmail
                            frm.TopLevel = True
                            frm.ShowDialog()
                        End Using
                    End Sub, 60)
        Assert.Contains(Harness.Messages, Function(m) m.StartsWith("System indicates that some email addresses did NOT go out"))
        Assert.Equal({"100002"}, vl_Exceptions.ToArray())
        Dim vl_Mail = TestSmtp.Messages()
        Assert.Equal(2, vl_Mail.Count)
        Assert.Contains(vl_Mail, Function(m) m.Contains("To: alder@shop.example"))
        Assert.Contains(vl_Mail, Function(m) m.Contains("To: cedar@shop.example"))
        Assert.All(vl_Mail, Sub(m)
                                Assert.Contains("Subject: Spring sale", m)
                                Assert.Contains("Twenty percent off all frames.", TestSmtp.Decoded(m))
                            End Sub)
    End Sub

    <Fact>
    Public Sub InvoiceEmailRunSendsEachQueuedInvoiceWithItsPdf()
        Prepare()
        Exec("UPDATE GLsystem SET c_password9 = '001' WHERE c_keyid = '002'")     ' the run's sender (its Setup link)
        For Each vl_Cust In {({"100001", "Alder Frames", "alder@shop.example", "00001001"}), ({"100003", "Cedar Gallery", "cedar@shop.example", "00001002"})}
            Exec("INSERT INTO Billing (c_custno, c_company, c_email, c_emailinv, c_emaillist, c_active) VALUES (@p0, @p1, @p2, 1, 1, 1)", vl_Cust(0), vl_Cust(1), vl_Cust(2))
            Exec("INSERT INTO Invoice (c_invno, c_custno, c_company, c_statcode, c_typeorder, c_usered, c_dteship) VALUES (@p0, @p1, @p2, 'P', 'I', 'NNN', @p3)", vl_Cust(3), vl_Cust(0), vl_Cust(1), Date.Today)
        Next
        RunInvoiceEmailQueue()
        Assert.Contains("Process has Completed...", Harness.Messages)
        Dim vl_Mail = TestSmtp.Messages()
        Assert.Equal(2, vl_Mail.Count)
        For Each vl_Inv In {({"alder@shop.example", "00001001"}), ({"cedar@shop.example", "00001002"})}
            Dim vl_One = vl_Mail.Single(Function(m) m.Contains("To: " & vl_Inv(0)))
            Assert.Contains("Subject: ", vl_One)
            Assert.Matches("filename=.*Inv_" & vl_Inv(1) & "\.pdf", vl_One)
            Assert.Contains("Order " & vl_Inv(1), TestSmtp.Decoded(vl_One))
            Assert.Equal("YNN", Trim(Scalar("SELECT c_usered FROM Invoice WHERE c_invno = @p0", vl_Inv(1))))
        Next
    End Sub

    ''' <summary>Reports > Accounts Receivable > Invoice eMail, as MunRptArInvEmail_Click opens it: e-Mail sends the queue.</summary>
    Private Shared Sub RunInvoiceEmailQueue()
        Harness.Ignore(Of GLUpdates)()
        Harness.Ignore(Of CustomReports.PrintOrders)()
        Harness.Ignore(Of SendEmail)()
        Harness.Ignore(Of OrderUpdates)()
        Harness.Ignore(Of SysTimeOut)()
        Harness.Input("na")
        Harness.Answer("OK")
        Harness.Run(Sub()
                        v_OpenFormsL(21) = True
                        Dim frm As New eMailInvQue
                        frm.TopLevel = True
                        frm.Show()
                        frm.CmdeMail.PerformClick()
                        frm.Close()
                    End Sub, 90)
    End Sub

    ''' <summary>A queued invoice whose customer's billing address is empty is not sent, not even to the sender, and not marked e-mailed.</summary>
    <Fact>
    Public Sub InvoiceEmailRunSkipsCustomerWithEmptyAddress()
        Prepare()
        Exec("UPDATE GLsystem SET c_password9 = '001' WHERE c_keyid = '002'")
        Exec("INSERT INTO Billing (c_custno, c_company, c_email, c_emailinv, c_emaillist, c_active) VALUES ('100002', 'Birch Framing', '', 1, 1, 1)")
        Exec("INSERT INTO Invoice (c_invno, c_custno, c_company, c_statcode, c_typeorder, c_usered, c_dteship) VALUES ('00001003', '100002', 'Birch Framing', 'P', 'I', 'NNN', @p0)", Date.Today)
        RunInvoiceEmailQueue()
        Assert.Contains("Process has Completed...", Harness.Messages)
        Assert.Empty(TestSmtp.Messages())
        Assert.Equal("NNN", Trim(Scalar("SELECT c_usered FROM Invoice WHERE c_invno = '00001003'")))
    End Sub

End Class
