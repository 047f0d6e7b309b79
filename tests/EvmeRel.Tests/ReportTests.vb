' Tests for the report, label, letter, export and print or e-mail queue screens, each checking
' what a screen hands its report viewer, puts on the clipboard, shows in message boxes or writes
' back to the database. Each test resets the database and session with Prepare, then seeds rows
' with Save, AddItem, AddCustomer, AddOpenInvoice or plain SQL. It registers form handlers with
' Harness.OnForm, OnReport or CopiedFrom, and only then opens the criteria form inside
' Harness.Run, so every handler is in place before the form that triggers it appears. The values
' captured inside the handlers are asserted after Run returns. PressKey, LeaveField, ClickCell and
' the OnLeave calls reach protected Control methods through reflection to stand in for user input.
Imports System.Reflection

''' <summary>
''' Reports, labels, letters, exports and the print / e-mail queues. A report works when
''' its criteria form hands the viewer exactly the rows for its criteria and its parameters; the
''' viewer stand-in keeps what it was shown (ReportViewer.ReportData, LocalReport.Parameters).
''' </summary>
Public Class ReportTests

    ''' <summary>
    ''' Gives every test the same starting point: a fresh database, a logged-on session and the
    ''' globals a logged-on user would have. The four background-thread flags are cleared, because
    ''' CopiedFrom and the sales-call test wait on v_cThreadRunning(1). A flag left set by an
    ''' earlier test would make those waits run to their limit. Index 0 of the array is not touched.
    ''' </summary>
    Private Shared Sub Prepare()
        TestDatabase.Fresh()
        Session.LogOn()
        v_HasLogOn = True
        v_UserSelName = "001 Administrator"
        For i As Integer = 1 To 4 : v_cThreadRunning(i) = False : Next
    End Sub

    Private Shared Sub Exec(ByVal sql As String, ByVal ParamArray values() As Object)
        EmailTests.Exec(sql, values)
    End Sub

    ''' <summary>
    ''' Returns the first column of the first row through the shared helper. Callers Trim the result
    ''' because the key and code columns come back padded.
    ''' </summary>
    Private Shared Function Scalar(ByVal sql As String, ByVal ParamArray values() As Object) As Object
        Return EmailTests.Scalar(sql, values)
    End Function

    ''' <summary>What a report form showed: its data source rows and its parameters.</summary>
    Private Class Shown
        ''' <summary>
        ''' The DataSet the viewer exposed as ReportData. Its tables are named after the typed data
        ''' set and the table, such as "OrdersDataSet_Invoice", and tests look them up by those
        ''' names.
        ''' </summary>
        Public Data As DataSet
        ''' <summary>
        ''' One entry per report parameter name. A parameter with several values is stored joined by
        ''' commas, so it can be compared as a single string.
        ''' </summary>
        Public Parameters As New Dictionary(Of String, String)
        ''' <summary>
        ''' The embedded resource name of the report layout, which tells which layout a report
        ''' chose, such as the statement style.
        ''' </summary>
        Public Layout As String
    End Class

    ''' <summary>The next window is a report form of type T: waits for its viewer to show the report, keeps it, closes.</summary>
    Private Shared Function OnReport(Of T As Form)(ByVal viewer As Func(Of T, Microsoft.Reporting.WinForms.ReportViewer)) As Shown
        ' Returns the Shown object at once, before it holds anything. Its fields are filled by the
        ' handler only while Harness.Run is showing the report form, so callers may read them only
        ' after Run returns. The handler waits, with the 20 given to WaitUntil as its limit, for
        ' the viewer's ReportData to be set, because the form gets its data after it opens. It
        ' then copies the data set, the layout name and the parameters, and closes the form so the
        ' dialog chain that opened it can go on.
        Dim vl_Shown As New Shown
        Harness.OnForm(Of T)(Sub(f)
                                 Harness.WaitUntil(Function() viewer(f).ReportData IsNot Nothing, 20)
                                 vl_Shown.Data = viewer(f).ReportData
                                 vl_Shown.Layout = viewer(f).LocalReport.ReportEmbeddedResource
                                 For Each p In viewer(f).LocalReport.Parameters
                                     ' The values are cast to String and joined: values "A" and
                                     ' "B" give "A,B", and a parameter with no values gives "".
                                     vl_Shown.Parameters(p.Name) = String.Join(",", p.Values.Cast(Of String)())
                                 Next
                                 ' Without this close the report form would stay modal and the
                                 ' criteria form's build click would never return.
                                 f.Close()
                             End Sub)
        Return vl_Shown
    End Function

    Private Shared Function Column(ByVal table As DataTable, ByVal name As String) As String()
        ' Turns a column into trimmed strings sorted with the default string ordering, so the
        ' assertions do not depend on the order the report received the rows in. Duplicates are
        ' kept, which is how the item-label test can expect "FRAME-100" twice.
        Return table.Rows.Cast(Of DataRow)().Select(Function(r) Trim(r(name).ToString())).OrderBy(Function(x) x).ToArray()
    End Function

    Private Shared Sub AddItem(ByVal itemNo As String, ByVal vendNo As String, ByVal active As Boolean, ByVal onHand As Decimal)
        ' Saves one active or inactive stock item of warehouse 001 in catalog FRAMES at price 10,
        ' with the other columns filled by Defaults. Worked key for "FRAME-100": "001" &
        ' "FRAME-100" is 12 characters, so Right keeps 18 leading zeros followed by
        ' "001FRAME-100", 30 characters in all. An item number longer than 27 characters would
        ' lose its leading characters.
        Dim ids As New InventoryDataSet
        Dim vl_Adapter As New InventoryDataSetTableAdapters.InventoryTableAdapter
        ' the item file's key: the warehouse and item number, zero-filled to 30 characters
        Save(ids.Inventory, Sub(t) vl_Adapter.Update(CType(t, InventoryDataSet.InventoryDataTable)),
             "c_keyid", Right(New String("0"c, 30) & "001" & itemNo, 30), "c_warehouse", "001", "c_itemno", itemNo, "c_descrip", itemNo & " item",
             "c_vendno", vendNo, "c_catalog", "FRAMES", "c_type", "Stock", "c_active", active, "c_onhand", onHand, "c_price1", 10D)
    End Sub

    ''' <summary>
    ''' Seeds four items so that each filter can be seen to act: FRAME-100 matches, FRAME-200
    ''' belongs to another vendor, MAT-100 is inactive, and MAT-200 is active with nothing on hand.
    ''' The expected result, FRAME-100 and MAT-200, shows that the price list filters on vendor and
    ''' active and keeps items with zero on hand.
    ''' </summary>
    <Fact>
    Public Sub InventoryPriceListShowsTheActiveItemsOfTheVendor()
        Prepare()
        AddItem("FRAME-100", "V00001", True, 5)
        AddItem("FRAME-200", "V00002", True, 5)
        AddItem("MAT-100", "V00001", False, 5)
        AddItem("MAT-200", "V00001", True, 0)
        ' Registered before Run opens the form: it fills the vendor box and builds. The build
        ' opens a PrintInventory form, which the OnReport handler registered next captures and
        ' closes before this handler goes on to close the criteria form.
        Harness.OnForm(Of RptInventory)(Sub(f)
                                            f.m_VendNo.Text = "V00001"
                                            f.CmdBuild.PerformClick()
                                            f.Close()
                                        End Sub)
        Dim vl_Shown = OnReport(Of PrintInventory)(Function(f) f.ReportViewer1)
        ' Reports > Inventory > Price List, as its menu handler opens it
        Harness.Run(Sub()
                        Using frm As New RptInventory
                            ' The letter given to ReceiveVars picks the report variant. With "P"
                            ' the build produces the price-list titles asserted below, and "U"
                            ' further down gives the usage report from the same form.
                            frm.ReceiveVars("P")
                            frm.TopLevel = True
                            frm.ShowDialog()
                        End Using
                    End Sub, 60)
        ' Only rows that reached the viewer count, so the item numbers prove the filter as the
        ' report saw it. The three parameter checks pin the exact title strings, including "OFF"
        ' for OrderNum.
        Assert.Equal({"FRAME-100", "MAT-200"}, Column(vl_Shown.Data.Tables("InventoryDataSet_Inventory"), "c_itemno"))
        Assert.Equal("Inventory Price List Report", vl_Shown.Parameters("MainTitle"))
        Assert.Equal("By Catalog", vl_Shown.Parameters("SubTitle"))
        Assert.Equal("OFF", vl_Shown.Parameters("OrderNum"))

        ' A vendor with no items: the report form says so and closes.
        Harness.OnForm(Of RptInventory)(Sub(f)
                                            f.m_VendNo.Text = "V00009"
                                            Harness.Ignore(Of PrintInventory)()
                                            Harness.Answer("OK")
                                            f.CmdBuild.PerformClick()
                                            f.Close()
                                        End Sub)
        Harness.Run(Sub()
                        Using frm As New RptInventory
                            frm.ReceiveVars("P")
                            frm.TopLevel = True
                            frm.ShowDialog()
                        End Using
                    End Sub, 60)
        ' This run must raise exactly one message with this text. The first run, which found rows,
        ' raised none, so the array holds only this run's message.
        Assert.Equal({"No Inventory Items found to report for Criteria given..."}, Harness.Messages.ToArray())
    End Sub

    <Fact>
    Public Sub InventoryUsageShowsTheItemsOfTheLocationAndTypeIIAndHandsOnMonthsAndYear()
        ' Three items, of which only FRAME-100 has both location B2 and Type II OAK. FRAME-200
        ' fails on location and MAT-100 fails on Type II, so a wrong result shows which filter
        ' slipped.
        Prepare()
        AddItem("FRAME-100", "V00001", True, 5)
        AddItem("FRAME-200", "V00001", True, 5)
        AddItem("MAT-100", "V00001", True, 5)
        Exec("UPDATE Inventory SET c_location = 'B2', c_type2 = 'OAK' WHERE c_itemno = 'FRAME-100'")
        Exec("UPDATE Inventory SET c_location = 'A1', c_type2 = 'OAK' WHERE c_itemno = 'FRAME-200'")
        Exec("UPDATE Inventory SET c_location = 'B2', c_type2 = 'PINE' WHERE c_itemno = 'MAT-100'")
        ' Fills every usage criterion: location, Type II, a month count of 9 and the second year
        ' option. Each one shows up in the subtitle asserted below.
        Harness.OnForm(Of RptInventory)(Sub(f)
                                            f.m_Location.Text = "B2"
                                            f.m_Type2.Text = "OAK"
                                            f.m_LastXmonths.Text = "9"
                                            f.m_RadioYear2.Checked = True
                                            f.CmdBuild.PerformClick()
                                            f.Close()
                                        End Sub)
        Dim vl_Shown = OnReport(Of PrintInventory)(Function(f) f.ReportViewer1)
        ' Reports > Inventory > Usage, as its menu handler opens it
        Harness.Run(Sub()
                        Using frm As New RptInventory
                            frm.ReceiveVars("U")
                            frm.TopLevel = True
                            frm.ShowDialog()
                        End Using
                    End Sub, 60)
        Assert.Equal({"FRAME-100"}, Column(vl_Shown.Data.Tables("InventoryDataSet_Inventory"), "c_itemno"))
        Assert.Equal("Inventory Usage Report", vl_Shown.Parameters("MainTitle"))
        ' The subtitle is assembled from the criteria in order. "By Catalog", then "Location =
        ' B2", "Type II = OAK", "Last 9 Months" from the months box, and "Last Year" from
        ' m_RadioYear2, with two spaces between the parts.
        Assert.Equal("By Catalog  Location = B2  Type II = OAK  Last 9 Months  Last Year", vl_Shown.Parameters("SubTitle"))
    End Sub

    <Fact>
    Public Sub InvoicePrintQueuePrintsTheUnprintedInvoicesAndMarksThem()
        Prepare()
        ' The third character of the order shows the rule under test. The middle character of
        ' c_usered marks an invoice as printed: "NNN" for 00002001 puts it in the queue, and "NYN"
        ' for 00002002 keeps it out. Both rows are posted ('P') invoices ('I') shipped today.
        Exec("INSERT INTO Invoice (c_invno, c_custno, c_company, c_statcode, c_typeorder, c_usered, c_dteship) VALUES ('00002001', '100001', 'Alder Frames', 'P', 'I', 'NNN', @p0)", Date.Today)
        Exec("INSERT INTO Invoice (c_invno, c_custno, c_company, c_statcode, c_typeorder, c_usered, c_dteship) VALUES ('00002002', '100003', 'Cedar Gallery', 'P', 'I', 'NYN', @p0)", Date.Today)
        Dim vl_Queued As New List(Of String)
        ' The order print form and the order update form that printing opens are ignored, so only
        ' the queue form itself is driven.
        Harness.Ignore(Of CustomReports.PrintOrders)()
        Harness.Ignore(Of OrderUpdates)()
        Harness.OnForm(Of PrtInvQue)(Sub(f)
                                         ' Records what the queue offered before printing. The
                                         ' assertion below expects only the invoice whose c_usered
                                         ' is "NNN".
                                         For Each r As DataRowView In f.InvoiceBindingSource
                                             vl_Queued.Add(Trim(r("c_invno")))
                                         Next
                                         Harness.Answer("OK")
                                         f.CmdPrint.PerformClick()
                                         ' After printing, the queue's binding source is checked
                                         ' while the form is still open: it must be empty, so the
                                         ' printed invoice has left the queue.
                                         Assert.Equal(0, f.InvoiceBindingSource.Count)
                                         ' and with nothing left to print, the code's message
                                         Harness.Answer("OK")
                                         ' A second print with nothing queued must not print
                                         ' again. It raises the "No Invoices found" message,
                                         ' answered by the reply queued just before.
                                         f.CmdPrint.PerformClick()
                                         f.Close()
                                     End Sub)
        ' Reports > Accounts Receivable > Invoice Print Queue, as MunRptArInvPrtQue_Click opens it
        Harness.Run(Sub()
                        Using Frm As New PrtInvQue
                            Frm.TopLevel = True
                            Frm.ShowDialog()
                        End Using
                    End Sub, 60)
        Assert.Equal({"00002001"}, vl_Queued.ToArray())
        Assert.Equal({"Process has Completed...", "No Invoices found that have not already been Printed..."}, Harness.Messages.ToArray())
        ' The printed invoice now reads "NYN": printing set the middle character to Y, which is
        ' what keeps it out of the next queue.
        Assert.Equal("NYN", Trim(Scalar("SELECT c_usered FROM Invoice WHERE c_invno = '00002001'")))
    End Sub

    <Fact>
    Public Sub FormLettersSetupSavesANewMergeField()
        Prepare()
        Harness.OnForm(Of RptSetUp)(Sub(f)
                                        ' The fresh database gives the setup screen five
                                        ' merge-field rows. The count is checked first so that the
                                        ' new row can be recognised after saving.
                                        Assert.Equal(5, f.SelOptionsBindingSource.Count)
                                        f.CmdAddNewRec.PerformClick()
                                        ' The new row is the binding source's current row right
                                        ' after CmdAddNewRec, and it is filled through the
                                        ' DataRowView as a user's typing would fill the grid.
                                        Dim vl_New = CType(f.SelOptionsBindingSource.Current, DataRowView)
                                        vl_New("c_selname") = "Phone"
                                        vl_New("c_option") = "c_locphone"
                                        ' The save asks for confirmation, and "Yes" is queued
                                        ' before the click that raises it.
                                        Harness.Answer("Yes")
                                        f.CmdSaveAll.PerformClick()
                                        f.Close()
                                    End Sub)
        ' System > Form Letters Setup, as MunSysFormLettersSetup_Click opens it
        Harness.Run(Sub()
                        ' This Run passes no limit and relies on the harness default, unlike the
                        ' report runs that pass 60.
                        Using xForm As New RptSetUp
                            xForm.TopLevel = True
                            xForm.ShowDialog()
                        End Using
                    End Sub)
        ' The saved field must land under key 12006 with type 12, level 2 and the active flag set.
        ' These are the columns the form letters read their merge fields by.
        Assert.Equal("c_locphone", Trim(Scalar("SELECT c_option FROM SelOptions WHERE c_keyid = '12006' AND c_typeid = '12' AND c_level = '2' AND c_active = 1")))
    End Sub

    ''' <summary>A customer's billing row with the period sales columns the screens add up.</summary>
    Private Shared Sub AddCustomer(ByVal custNo As String, ByVal company As String, ByVal state As String, ByVal active As Boolean)
        ' Builds the 36 period column names: "curt", "last" and "prev", each with months 01 to 12,
        ' giving c_curt01 … c_curt12, c_last01 … c_prev12. The names and the 36 zeros on the next
        ' line must stay the same length, or the INSERT would have fewer values than columns.
        Dim vl_Periods = String.Join(", ", {"curt", "last", "prev"}.SelectMany(Function(p) Enumerable.Range(1, 12).Select(Function(n) "c_" & p & n.ToString("00"))))
        Dim vl_Zeros = String.Join(", ", Enumerable.Repeat("0", 36))
        ' Inserts a Billing row with a fixed street, city and zip and the given state and active
        ' flag. c_addr2 to c_addr4 are empty strings and c_emaillist is 0. The four values are
        ' bound as @p0 to @p3.
        Exec("INSERT INTO Billing (c_custno, c_company, c_addr1, c_addr2, c_addr3, c_addr4, c_city, c_state, c_zip, c_active, c_emaillist, " & vl_Periods & ") " &
             "VALUES (@p0, @p1, '1 Main St', '', '', '', 'Albany', @p2, '12201', @p3, 0, " & vl_Zeros & ")", custNo, company, state, active)
    End Sub

    <Fact>
    Public Sub CustomerExportCopiesTheFilteredRowsWithHeaders()
        Prepare()
        ' Two NY accounts, one of them inactive, and one NJ account. With the state filter NY,
        ' only 100001 should be exported.
        AddCustomer("100001", "Alder Frames", "NY", True)
        AddCustomer("100002", "Birch Framing", "NJ", True)
        AddCustomer("100003", "Cedar Gallery", "NY", False)
        ' Utility > Export Customers, as MunUtilityExportCustomers_Click opens it
        Dim vl_Lines = CopiedFrom(Of ExportCust)(Function(f) f.BillingDataGridView, Sub(f) f.m_FilterState.Text = "NY")
        ' A header line and one data line: the NJ account is filtered out by state and 100003 by
        ' the active flag. The tab-separated prefixes check the column order the clipboard copy
        ' keeps.
        Assert.Equal(2, vl_Lines.Length)
        Assert.StartsWith("AcctNo" & vbTab & "Customer Name" & vbTab & "Address", vl_Lines(0))
        Assert.StartsWith("100001" & vbTab & "Alder Frames" & vbTab & "1 Main St", vl_Lines(1))
    End Sub

    ''' <summary>Focus leaving a field: its Validated handlers run.</summary>
    Private Shared Sub LeaveField(ByVal box As Control)
        ' Calls the protected OnValidated directly, so Validated handlers run without any change
        ' of focus. If the method is not found, GetMethod returns Nothing and the Invoke call
        ' fails with a NullReferenceException rather than silently doing nothing.
        GetType(Control).GetMethod("OnValidated", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(box, {EventArgs.Empty})
    End Sub

    <Fact>
    Public Sub MailingLabelsListTheChosenCustomers()
        Prepare()
        AddCustomer("100001", "Alder Frames", "NY", True)
        AddCustomer("100002", "Birch Framing", "NJ", True)
        AddCustomer("100003", "Cedar Gallery", "NY", True)
        Dim vl_Total As String = Nothing
        Dim vl_Shown As Shown = Nothing
        ' Adds 100001 and 100003 one at a time: each number is typed, validated and searched, as
        ' the screen's add-one-account panel expects. 100002 is never added, so the report must
        ' leave it out even though it is active.
        Harness.OnForm(Of RptCustAddrLabels)(Sub(f)
                                                 For Each vl_No In {"100001", "100003"}
                                                     f.m_GetNextPanelOrdNo.Text = vl_No
                                                     LeaveField(f.m_GetNextPanelOrdNo)
                                                     f.m_GetNextSearch.PerformClick()
                                                 Next
                                                 vl_Total = f.m_RunningTotText.Text
                                                 ' Registered inside the handler, before the build
                                                 ' click, so the label report form opened by CmdBuild
                                                 ' is captured. The running total is read before the
                                                 ' build, while it still reflects the two additions.
                                                 vl_Shown = OnReport(Of PrintAddrLabels)(Function(r) r.ReportViewer1)
                                                 f.CmdBuild.PerformClick()
                                                 f.Close()
                                             End Sub)
        ' Reports > Customers > Address Labels, as its menu handler opens it
        Harness.Run(Sub()
                        Using m_Rpt As New RptCustAddrLabels
                            m_Rpt.ReceiveVars("C")
                            m_Rpt.TopLevel = True
                            m_Rpt.ShowDialog()
                        End Using
                    End Sub, 60)
        ' Two accounts added give "Total Labels: 2". The report rows must be exactly those two
        ' accounts.
        Assert.Equal("Total Labels: 2", vl_Total)
        Assert.Equal({"100001", "100003"}, Column(vl_Shown.Data.Tables("CustomerDataSet_Billing"), "c_custno"))
    End Sub

    ''' <summary>Empty columns get the value an entry screen leaves in them ("", 0, False, today).</summary>
    Private Shared Sub Defaults(ByVal row As DataRow)
        ' Only columns still DBNull are filled, so values a caller set beforehand are kept.
        ' Strings get "", Booleans False, Dates today, and every other type gets the Integer 0
        ' converted with Convert.ChangeType, such as 0D for Decimal. A column type that ChangeType
        ' cannot produce from an Integer would throw InvalidCastException here.
        For Each c As DataColumn In row.Table.Columns
            If Not IsDBNull(row(c)) Then Continue For
            If c.DataType Is GetType(String) Then
                row(c) = ""
            ElseIf c.DataType Is GetType(Boolean) Then
                row(c) = False
            ElseIf c.DataType Is GetType(Date) Then
                row(c) = Date.Today
            Else
                row(c) = Convert.ChangeType(0, c.DataType)
            End If
        Next
    End Sub

    ''' <summary>A customer who gets printed statements, with one open (posted) invoice of amount, shipped daysOld days ago.</summary>
    Private Shared Sub AddOpenInvoice(ByVal custNo As String, ByVal company As String, ByVal invNo As String, ByVal amount As Decimal, ByVal daysOld As Integer)
        ' Writes a Billing row first and then the Invoice row that refers to it, each through its
        ' typed table adapter. The billing balance equals the invoice amount, and c_prtstate marks
        ' the customer for printed statements.
        Dim cds As New CustomerDataSet
        Dim b = cds.Billing.NewRow()
        b("c_custno") = custNo : b("c_company") = company : b("c_addr1") = "1 Main St"
        b("c_active") = True : b("c_prtstate") = True : b("c_balance") = amount
        ' Runs after the explicit values, so only the columns left unset get defaults. The row is
        ' added to the table only after that.
        Defaults(b)
        cds.Billing.Rows.Add(b)
        Call New CustomerDataSetTableAdapters.BillingTableAdapter().Update(cds.Billing)
        Dim ods As New OrdersDataSet
        Dim i = ods.Invoice.NewRow()
        i("c_invno") = invNo : i("c_custno") = custNo : i("c_company") = company : i("c_statcode") = "P" : i("c_typeorder") = "I"
        ' The ship date is counted back from today: daysOld 75 gives today minus 75 days, which is
        ' the age the aging report buckets by. c_usered "NNN" leaves the invoice unprinted.
        i("c_warehouse") = "001" : i("c_usered") = "NNN" : i("c_dteship") = Date.Today.AddDays(-daysOld)
        ' The sale total, the invoice balance and the discount balance all start at the full
        ' amount, as on an invoice with nothing paid.
        i("c_totsale") = amount : i("c_ibal") = amount : i("c_discbal") = amount
        Defaults(i)
        ods.Invoice.Rows.Add(i)
        Call New OrdersDataSetTableAdapters.InvoiceTableAdapter().Update(ods.Invoice)
    End Sub

    <Fact>
    Public Sub AgingShowsAnOpenInvoiceInItsAgeBucket()
        Prepare()
        AddOpenInvoice("100001", "Alder Frames", "00003001", 200D, 75)
        Dim vl_Shown As Shown = Nothing
        Harness.OnForm(Of RptArMast)(Sub(f)
                                         ' Registered inside the RptArMast handler before the
                                         ' build, so the aging report form that CmdBuild opens is
                                         ' captured. The same pattern serves statements and the
                                         ' invoice ledger, which use the same criteria form and
                                         ' report form with other ReceiveVars letters.
                                         vl_Shown = OnReport(Of PrintAging)(Function(r) r.ReportViewer1)
                                         f.CmdBuild.PerformClick()
                                         f.Close()
                                     End Sub)
        ' Reports > Accounts Receivable > Aging, as MunRptArAging_Click opens it
        Harness.Run(Sub()
                        Using Frm As New RptArMast
                            Frm.ReceiveVars("A")
                            Frm.TopLevel = True
                            Frm.ShowDialog()
                        End Using
                    End Sub, 60)
        ' Picks the seeded invoice by number, because the report table may also carry other rows.
        ' Assert.Single then requires exactly one match.
        Dim vl_Rows = vl_Shown.Data.Tables("OrdersDataSet_Invoice").Rows.Cast(Of DataRow)().Where(Function(r) Trim(r("c_invno").ToString()) = "00003001").ToList()
        Assert.Single(vl_Rows)
        ' 75 days old: the 61-90 bucket
        Assert.Equal({"0.00", "0.00", "200.00", "0.00"}, {"c_ups1", "c_ups2", "c_ups3", "c_ups4"}.Select(Function(c) Trim(vl_Rows(0)(c).ToString())).ToArray())
    End Sub

    <Fact>
    Public Sub StatementEmailQueueSendsEachQueuedCustomerHisStatement()
        Prepare()
        TestSmtp.Start()
        ' Sets c_password9 of GLsystem row 002 to 001, the setting the statement queue's sender is
        ' read from.
        Exec("UPDATE GLsystem SET c_password9 = '001' WHERE c_keyid = '002'")     ' the queue's sender
        AddOpenInvoice("100001", "Alder Frames", "00004001", 120D, 10)
        AddOpenInvoice("100002", "Birch Framing", "00004002", 80D, 10)
        ' Only 100001 is flagged for e-mailed statements and given an address. 100002 has an open
        ' invoice too but must not be queued.
        Exec("UPDATE Billing SET c_emailstm = 1, c_email = 'alder@shop.example' WHERE c_custno = '100001'")
        Dim vl_Queued As New List(Of String)
        ' The aging report form and the e-mail form that sending opens for each statement are
        ' ignored, and "OK" is queued for the completion message before Run starts.
        Harness.Ignore(Of PrintAging)()
        Harness.Ignore(Of SendEmail)()
        Harness.Answer("OK")
        Harness.Run(Sub()
                        ' Reports > Accounts Receivable > Global Statement eMail, as MunRptArStmEmail_Click opens it
                        v_OpenFormsL(21) = True
                        Dim frm As New StateMentQue
                        frm.TopLevel = True
                        ' Show is used here, not ShowDialog, so the test can read the binding
                        ' source and click e-Mail inside the same Run callback while the form is
                        ' open.
                        frm.Show()
                        For Each r As DataRowView In frm.BillingBindingSource
                            vl_Queued.Add(Trim(r("c_custno")))
                        Next
                        frm.CmdeMail.PerformClick()
                        frm.Close()
                    End Sub, 90)
        Assert.Equal({"100001"}, vl_Queued.ToArray())
        Assert.False(v_OpenFormsL(21))
        ' One statement sent and none failed, as the queue counts them.
        Assert.Equal({"Process has Completed... Statements eMailed: 1   Not Sent: 0"}, Harness.Messages.ToArray())
        Dim vl_Mail = TestSmtp.Messages()
        Assert.Single(vl_Mail)
        Assert.Contains("To: alder@shop.example", vl_Mail(0))
        ' The single captured message must be addressed to the queued customer and carry a PDF
        ' attachment whose file name ends in Statement_100001.pdf.
        Assert.Matches("filename=.*Statement_100001\.pdf", vl_Mail(0))
    End Sub

    ''' <summary>
    ''' The program's letter templates (LetterSys, shipped beside EvmeRel.exe) put where the running
    ''' executable is, since the letters read them from Application.StartupPath.
    ''' </summary>
    Private Shared Sub InstallLetters()
        ' The source folder sits beside the assembly that holds PrtFormLetter, and the target is
        ' the startup folder the letters read from. CreateDirectory does nothing when the folder
        ' already exists.
        Dim vl_From = IO.Path.Combine(IO.Path.GetDirectoryName(GetType(PrtFormLetter).Assembly.Location), "LetterSys")
        Dim vl_To = IO.Path.Combine(Application.StartupPath, "LetterSys")
        IO.Directory.CreateDirectory(vl_To)
        For Each vl_File In IO.Directory.GetFiles(vl_From, "FrmLetter_*.rtf")
            ' Overwrite is True, so a second test that installs the letters does not fail on files
            ' copied earlier. Only FrmLetter_*.rtf files are copied.
            IO.File.Copy(vl_File, IO.Path.Combine(vl_To, IO.Path.GetFileName(vl_File)), True)
        Next
    End Sub

    <Fact>
    Public Sub FormLetterMergesTheCustomersNameAndAddress()
        Prepare()
        InstallLetters()
        AddCustomer("100001", "Alder Frames", "NY", True)
        AddCustomer("100002", "Birch Framing", "NJ", True)
        Exec("UPDATE Billing SET c_addr2 = 'ZNULL', c_addr3 = 'ZNULL', c_addr4 = 'ZNULL', c_contact = 'Ann Alder', c_email = 'ann@alder.example'")
        Dim vl_Letters As New List(Of String)
        Dim vl_Shown As Shown = Nothing
        Harness.OnForm(Of RptCustAddrLabels)(Sub(f)
                                                 For Each vl_Acct In {"100001", "100002"}
                                                     f.m_GetNextPanelOrdNo.Text = vl_Acct
                                                     LeaveField(f.m_GetNextPanelOrdNo)
                                                     f.m_GetNextSearch.PerformClick()
                                                 Next
                                                 ' A nested handler for the letter form, registered
                                                 ' before CmdBuild opens it. It reads each merged
                                                 ' letter from the WDOmaster rows before printing,
                                                 ' and registers OnReport before CmdPrt so the
                                                 ' single-letter report is captured.
                                                 Harness.OnForm(Of PrtFormLetter)(Sub(l)
                                                                                      For Each r As OrdersDataSet.WDOmasterRow In l.OrdersDataSet.WDOmaster
                                                                                          vl_Letters.Add(r.c_note)
                                                                                      Next
                                                                                      vl_Shown = OnReport(Of PrtSingleLetter)(Function(r) r.ReportViewer1)
                                                                                      l.CmdPrt.PerformClick()
                                                                                      l.Close()
                                                                                  End Sub)
                                                 f.CmdBuild.PerformClick()
                                                 f.Close()
                                             End Sub)
        ' Reports > Customers > Form Letters (Batch), as MunRptCustBatchLetters_Click opens it
        Harness.Run(Sub()
                        Using m_Rpt As New RptCustAddrLabels
                            m_Rpt.ReceiveVars("L")
                            m_Rpt.TopLevel = True
                            m_Rpt.ShowDialog()
                        End Using
                    End Sub, 60)
        ' each account its own letter, not the second written over the first
        Assert.Equal(2, vl_Letters.Count)
        ' The letter text is split on either CRLF or LF, so the line check holds whichever break
        ' the template used. Two empty lines come between the address block and the salutation.
        Dim vl_Lines = vl_Letters(0).Split({vbCrLf, vbLf}, StringSplitOptions.None)
        Assert.Equal({"Alder Frames", "1 Main St", "Albany, NY 12201", "", "", "Dear Ann Alder,"}, vl_Lines.Take(6).ToArray())
        Assert.StartsWith("Birch Framing" & vbLf, vl_Letters(1).Replace(vbCrLf, vbLf))
        Assert.Equal({"100001", "100002"}, Column(vl_Shown.Data.Tables("OrdersDataSet_WDOmaster"), "c_keyid"))
        ' The report must receive the same letters, in the same order, as the letter form held in
        ' WDOmaster.
        Assert.Equal(vl_Letters, vl_Shown.Data.Tables("OrdersDataSet_WDOmaster").Rows.Cast(Of DataRow)().Select(Function(r) r("c_note").ToString()))
    End Sub

    ''' <summary>A new row of table with its values, the other columns as an entry screen leaves them, saved through update.</summary>
    Private Shared Sub Save(ByVal table As DataTable, ByVal update As Action(Of DataTable), ByVal ParamArray values() As Object)
        ' The values come as name, value pairs: Save(t, u, "c_invno", "00005001", "c_custno",
        ' "100001") sets two columns. An odd count fails on values(i + 1) with
        ' IndexOutOfRangeException. update gets the whole table, and since a data adapter accepts
        ' the rows it saves, repeated Saves on the same table each insert only their new row.
        Dim vl_Row = table.NewRow()
        For i As Integer = 0 To values.Length - 1 Step 2
            vl_Row(CStr(values(i))) = values(i + 1)
        Next
        ' Defaults comes after the pairs, so only the columns the pairs left unset are filled, and
        ' before Rows.Add, so the row is complete when added.
        Defaults(vl_Row)
        table.Rows.Add(vl_Row)
        update(table)
    End Sub

    ''' <summary>f_ReturnStrDate's text of a date, as the reports print it.</summary>
    Private Shared Function StrDate(ByVal d As Date) As String
        ' f_ReturnStrDate leaves its text in the global v_StrToDayDate, which is read straight
        ' after the call. Another call in between would overwrite it.
        Call f_ReturnStrDate(False, d)
        Return v_StrToDayDate
    End Function

    <Fact>
    Public Sub OpenOrdersReportShowsTheOpenOrdersOfTheChosenTypesAddedInTheTimeFrame()
        Prepare()
        Dim ods As New OrdersDataSet
        Dim vl_Adapter As New OrdersDataSetTableAdapters.MasterTableAdapter
        Dim vl_Update As Action(Of DataTable) = Sub(t) vl_Adapter.Update(CType(t, OrdersDataSet.MasterDataTable))
        ' Four master orders, one per filter. 00005001 is open, type W and added today, so it
        ' matches. 00005002 is of type Q, which the unticked quote box removes. 00005003 was added
        ' 400 days ago, outside the 365-day range. 00005004 has status C rather than O.
        Save(ods.Master, vl_Update, "c_invno", "00005001", "c_custno", "100001", "c_company", "Alder Frames", "c_statcode", "O", "c_typeorder", "W", "c_warehouse", "001", "c_dteadded", Date.Today)
        Save(ods.Master, vl_Update, "c_invno", "00005002", "c_custno", "100002", "c_company", "Birch Framing", "c_statcode", "O", "c_typeorder", "Q", "c_warehouse", "001", "c_dteadded", Date.Today)
        Save(ods.Master, vl_Update, "c_invno", "00005003", "c_custno", "100001", "c_company", "Alder Frames", "c_statcode", "O", "c_typeorder", "W", "c_warehouse", "001", "c_dteadded", Date.Today.AddDays(-400))
        Save(ods.Master, vl_Update, "c_invno", "00005004", "c_custno", "100001", "c_company", "Alder Frames", "c_statcode", "C", "c_typeorder", "W", "c_warehouse", "001", "c_dteadded", Date.Today)
        Dim vl_Shown As Shown = Nothing
        Harness.OnForm(Of RptWork)(Sub(f)
                                       ' Unticking the quote filter is the one criterion changed.
                                       ' The subtitle below lists the types the report then
                                       ' includes as "WBRC".
                                       f.m_FilterQuote.CheckState = CheckState.Unchecked
                                       vl_Shown = OnReport(Of PrintWork)(Function(r) r.ReportViewer1)
                                       f.CmdBuild.PerformClick()
                                       f.Close()
                                   End Sub)
        ' Reports > Work Orders > Open Orders (Master), as MunRptWorkOpenWork_Click opens it
        Harness.Run(Sub()
                        Using Frm As New RptWork
                            Frm.ReceiveVars("M")
                            Frm.TopLevel = True
                            Frm.ShowDialog()
                        End Using
                    End Sub, 60)
        Assert.Equal({"00005001"}, Column(vl_Shown.Data.Tables("OrdersDataSet_Master"), "c_invno"))
        Assert.Equal("Open Orders (Master)", vl_Shown.Parameters("MainTitle"))
        ' The default time frame runs from a year back to now, 365 days, shown as two
        ' f_ReturnStrDate dates joined by " To ". Date.Now is used on both sides, as the form
        ' does.
        Assert.Equal(StrDate(Date.Now.AddDays(-365)) & " To " & StrDate(Date.Now), vl_Shown.Parameters("OrderNum"))
        Assert.Equal("WH = 001 Terr = 000 Type = WBRC Route = 00000 TaxCode = 000 SlsMan = 000", vl_Shown.Parameters("SubTitle"))
    End Sub

    <Fact>
    Public Sub SalesLedgersShowTheOrdersPostedInTheTimeFrame()
        Prepare()
        Dim ods As New OrdersDataSet
        Dim vl_Adapter As New OrdersDataSetTableAdapters.MasterTableAdapter
        Dim vl_Update As Action(Of DataTable) = Sub(t) vl_Adapter.Update(CType(t, OrdersDataSet.MasterDataTable))
        ' two sales posted today, two orders still open
        Save(ods.Master, vl_Update, "c_invno", "00009001", "c_custno", "100001", "c_company", "Alder Frames", "c_statcode", "P", "c_typeorder", "S", "c_warehouse", "001", "c_dteship", Date.Today)
        Save(ods.Master, vl_Update, "c_invno", "00009002", "c_custno", "100002", "c_company", "Birch Framing", "c_statcode", "P", "c_typeorder", "S", "c_warehouse", "001", "c_dteship", Date.Today)
        Save(ods.Master, vl_Update, "c_invno", "00009003", "c_custno", "100001", "c_company", "Alder Frames", "c_statcode", "O", "c_typeorder", "W", "c_warehouse", "001", "c_dteship", Date.Today)
        Save(ods.Master, vl_Update, "c_invno", "00009004", "c_custno", "100002", "c_company", "Birch Framing", "c_statcode", "O", "c_typeorder", "S", "c_warehouse", "001", "c_dteship", Date.Today)
        ' Reports > Sales Orders > Sales Ledger (Master) and Calendar Sales, as their menu handlers open them
        For Each vl_Report In {New With {.Type = "S", .Title = "Sales Ledger (Master)"}, New With {.Type = "C", .Title = "Calendar Sales"}}
            Dim vl_Shown As Shown = Nothing
            Harness.OnForm(Of RptWork)(Sub(f)
                                           vl_Shown = OnReport(Of PrintWork)(Function(r) r.ReportViewer1)
                                           f.CmdBuild.PerformClick()
                                           f.Close()
                                       End Sub)
            Harness.Run(Sub()
                            Using Frm As New RptWork
                                Frm.ReceiveVars(vl_Report.Type)
                                Frm.TopLevel = True
                                Frm.ShowDialog()
                            End Using
                        End Sub, 60)
            Assert.Equal({"00009001", "00009002"}, Column(vl_Shown.Data.Tables("OrdersDataSet_Master"), "c_invno"))
            Assert.Equal(vl_Report.Title, vl_Shown.Parameters("MainTitle"))
        Next
    End Sub

    <Fact>
    Public Sub PeriodSalesReportShowsTheActiveSalesmenWithTheChosenYear()
        Prepare()
        Dim sds As New SystemDataSet
        Dim vl_Adapter As New SystemDataSetTableAdapters.LookUp2TableAdapter
        Dim vl_Update As Action(Of DataTable) = Sub(t) vl_Adapter.Update(CType(t, SystemDataSet.LookUp2DataTable))
        ' Three lookup rows: 02001 is an active salesman, 02002 is an inactive salesman, and 03001
        ' is active but of type 03. Only 02001 should reach the salesman report. The current and
        ' last-year figures differ so the chosen year can be told apart.
        Save(sds.LookUp2, vl_Update, "c_keyid", "02001", "c_typeid", "02", "c_codeid", "001", "c_selname", "001 Sam", "c_level", "2", "c_active", True, "c_curt01", "100", "c_last01", "250")
        Save(sds.LookUp2, vl_Update, "c_keyid", "02002", "c_typeid", "02", "c_codeid", "002", "c_selname", "002 Sue", "c_level", "2", "c_active", False, "c_curt01", "100", "c_last01", "300")
        Save(sds.LookUp2, vl_Update, "c_keyid", "03001", "c_typeid", "03", "c_codeid", "001", "c_selname", "001 North", "c_level", "2", "c_active", True, "c_curt01", "100", "c_last01", "400")
        Dim vl_Shown As Shown = Nothing
        Harness.OnForm(Of RptPeriods)(Sub(f)
                                          f.mRadioLastYear.Checked = True
                                          vl_Shown = OnReport(Of PrintPeriods)(Function(r) r.ReportViewer1)
                                          f.CmdBuild.PerformClick()
                                          f.Close()
                                      End Sub)
        ' Reports > Sales > Period Sales, as MunRptSalesPrdSales_Click opens it
        Harness.Run(Sub()
                        Using frm As New RptPeriods
                            frm.TopLevel = True
                            frm.ShowDialog()
                        End Using
                    End Sub, 60)
        Dim vl_Rows = vl_Shown.Data.Tables("SystemDataSet_LookUp2")
        Assert.Equal({"02001"}, Column(vl_Rows, "c_keyid"))
        ' With Last Year chosen, the report's c_curt01 holds 250, the row's c_last01 value, not
        ' its stored c_curt01 of 100. The year choice is applied by moving the last-year figures
        ' into the current columns.
        Assert.Equal(250D, CDec(vl_Rows.Rows(0)("c_curt01")))
        Assert.Equal("Salesman", vl_Shown.Parameters("MainTitle"))
        Assert.Equal("Last Year - Period Sales", vl_Shown.Parameters("SubTitle"))
    End Sub

    <Fact>
    Public Sub PaymentsLedgerShowsTheCustomersPaymentsOfTheBatch()
        Prepare()
        Dim ods As New OrdersDataSet
        Dim vl_Adapter As New OrdersDataSetTableAdapters.PaymentTableAdapter
        Dim vl_Update As Action(Of DataTable) = Sub(t) vl_Adapter.Update(CType(t, OrdersDataSet.PaymentDataTable))
        ' Two payments in batch 0007 from different customers and one in batch 0008 from the first
        ' customer. Filtering on batch 0007 and customer 100001 must leave only payment 00000101.
        Save(ods.Payment, vl_Update, "c_cashid", "00000101", "c_custno", "100001", "c_company", "Alder Frames", "c_warehouse", "001", "c_batch", "0007", "c_type", "002,Check", "c_arcode", "P", "c_amtpaid", 50D, "c_dtepaid", Date.Today)
        Save(ods.Payment, vl_Update, "c_cashid", "00000102", "c_custno", "100002", "c_company", "Birch Framing", "c_warehouse", "001", "c_batch", "0007", "c_type", "002,Check", "c_arcode", "P", "c_amtpaid", 60D, "c_dtepaid", Date.Today)
        Save(ods.Payment, vl_Update, "c_cashid", "00000103", "c_custno", "100001", "c_company", "Alder Frames", "c_warehouse", "001", "c_batch", "0008", "c_type", "002,Check", "c_arcode", "P", "c_amtpaid", 70D, "c_dtepaid", Date.Today)
        Dim vl_Shown As Shown = Nothing
        Harness.OnForm(Of RptArPayment)(Sub(f)
                                            f.m_BatchNo.Text = "0007"
                                            f.m_CustNo.Text = "100001"
                                            vl_Shown = OnReport(Of PrintPayments)(Function(r) r.ReportViewer1)
                                            f.CmdBuild.PerformClick()
                                            f.Close()
                                        End Sub)
        ' Reports > Accounts Receivable > Payments, as MunRptArPayments_Click opens it
        Harness.Run(Sub()
                        Using Frm As New RptArPayment
                            Frm.ReceiveVars("A")
                            Frm.TopLevel = True
                            Frm.ShowDialog()
                        End Using
                    End Sub, 60)
        Assert.Equal({"00000101"}, Column(vl_Shown.Data.Tables("OrdersDataSet_Payment"), "c_cashid"))
        Assert.Equal("Payment(s) Ledger", vl_Shown.Parameters("MainTitle"))
        ' The subtitle lists warehouse, batch and customer, separated by two spaces, and OrderNum
        ' is "OFF" as on the price list.
        Assert.Equal("WH = 001  Batch = 0007  CustNo = 100001", vl_Shown.Parameters("SubTitle"))
        Assert.Equal("OFF", vl_Shown.Parameters("OrderNum"))
    End Sub

    <Fact>
    Public Sub CustomerAccountsListingShowsTheActiveAccounts()
        Prepare()
        AddCustomer("100001", "Alder Frames", "NY", True)
        ' The inactive account 100002 must be left out. The default subtitle "WH = 000  Class =
        ' ZZ" is built with no criteria set.
        AddCustomer("100002", "Birch Framing", "NJ", False)
        AddCustomer("100003", "Cedar Gallery", "NY", True)
        Dim vl_Shown As Shown = Nothing
        Harness.OnForm(Of RptCustomer)(Sub(f)
                                           vl_Shown = OnReport(Of PrintCustomer)(Function(r) r.ReportViewer1)
                                           f.CmdBuild.PerformClick()
                                           f.Close()
                                       End Sub)
        ' Reports > Customers > Accounts List, as MunRptCustomerAcct_Click opens it
        Harness.Run(Sub()
                        Using m_Rpt As New RptCustomer
                            m_Rpt.ReceiveVars("A")
                            m_Rpt.TopLevel = True
                            m_Rpt.ShowDialog()
                        End Using
                    End Sub, 60)
        Assert.Equal({"100001", "100003"}, Column(vl_Shown.Data.Tables("CustomerDataSet_Billing"), "c_custno"))
        Assert.Equal("Billing Accounts Listing", vl_Shown.Parameters("MainTitle"))
        Assert.Equal("WH = 000  Class = ZZ", vl_Shown.Parameters("SubTitle"))
    End Sub

    <Fact>
    Public Sub ItemNumberLabelsListEachChosenItemAsManyTimesAsItsCopies()
        Prepare()
        AddItem("FRAME-100", "V00001", True, 5)
        AddItem("FRAME-200", "V00001", True, 5)
        AddItem("MAT-100", "V00001", True, 5)
        Dim vl_Total As String = Nothing
        Dim vl_Shown As Shown = Nothing
        Harness.OnForm(Of RptItemNoLabels)(Sub(f)
                                               ' Two picks, FRAME-100 with 2 copies and MAT-100
                                               ' with 1. Both the item box and the copies box are
                                               ' validated before the search adds the pick, so the
                                               ' copy count is taken from the box.
                                               For Each vl_Pick In {New With {.Item = "FRAME-100", .Copies = "2"}, New With {.Item = "MAT-100", .Copies = "1"}}
                                                   f.m_GetNextPanelOrdNo.Text = vl_Pick.Item
                                                   LeaveField(f.m_GetNextPanelOrdNo)
                                                   f.m_CopiesTextBox.Text = vl_Pick.Copies
                                                   LeaveField(f.m_CopiesTextBox)
                                                   f.m_GetNextSearch.PerformClick()
                                               Next
                                               vl_Total = f.m_RunningTotText.Text
                                               vl_Shown = OnReport(Of PrintItemLabels)(Function(r) r.ReportViewer1)
                                               f.CmdBuild.PerformClick()
                                               f.Close()
                                           End Sub)
        ' Reports > Inventory > ItemNo Labels, as MunRptInvtItemNoLabels_Click opens it
        Harness.Run(Sub()
                        Using frm As New RptItemNoLabels
                            frm.ReceiveVars("I")
                            frm.TopLevel = True
                            frm.ShowDialog()
                        End Using
                    End Sub, 60)
        ' The labels add up copies, 2 + 1 = 3, and the report gets one row per copy, so FRAME-100
        ' appears twice. PrtInvNo "Noo" is compared as the exact string the form sets.
        Assert.Equal("Total Labels: 3", vl_Total)
        Assert.Equal({"FRAME-100", "FRAME-100", "MAT-100"}, Column(vl_Shown.Data.Tables("OrdersDataSet_Details"), "c_itemno"))
        Assert.Equal("Noo", vl_Shown.Parameters("PrtInvNo"))
    End Sub

    <Fact>
    Public Sub OrderItemLabelsListTheLinesOfTheChosenOrders()
        Prepare()
        Dim ods As New OrdersDataSet
        Dim vl_Master As New OrdersDataSetTableAdapters.MasterTableAdapter
        Dim vl_Details As New OrdersDataSetTableAdapters.DetailsTableAdapter
        Dim vl_SaveMaster As Action(Of DataTable) = Sub(t) vl_Master.Update(CType(t, OrdersDataSet.MasterDataTable))
        Dim vl_SaveDetails As Action(Of DataTable) = Sub(t) vl_Details.Update(CType(t, OrdersDataSet.DetailsDataTable))
        ' Two open work orders with three lines, two on order 00005001 and one on 00005002. Only
        ' the first order is picked, so its two lines are the expected labels.
        Save(ods.Master, vl_SaveMaster, "c_invno", "00005001", "c_custno", "100001", "c_company", "Alder Frames", "c_statcode", "O", "c_typeorder", "W", "c_warehouse", "001")
        Save(ods.Master, vl_SaveMaster, "c_invno", "00005002", "c_custno", "100002", "c_company", "Birch Framing", "c_statcode", "O", "c_typeorder", "W", "c_warehouse", "001")
        Save(ods.Details, vl_SaveDetails, "c_keyid", "000050010001", "c_invno", "00005001", "c_warehouse", "001", "c_itemno", "FRAME-100", "c_statcode", "O", "c_sortkey", "1")
        Save(ods.Details, vl_SaveDetails, "c_keyid", "000050010002", "c_invno", "00005001", "c_warehouse", "001", "c_itemno", "MAT-100", "c_statcode", "O", "c_sortkey", "2")
        Save(ods.Details, vl_SaveDetails, "c_keyid", "000050020001", "c_invno", "00005002", "c_warehouse", "001", "c_itemno", "FRAME-200", "c_statcode", "O", "c_sortkey", "1")
        Dim vl_Total As String = Nothing
        Dim vl_Shown As Shown = Nothing
        Harness.OnForm(Of RptItemLabels)(Sub(f)
                                             ' Only the short number "5001" is typed, and it picks
                                             ' order 00005001. Its two detail lines give "Total
                                             ' Labels: 2".
                                             f.m_GetNextPanelOrdNo.Text = "5001"
                                             LeaveField(f.m_GetNextPanelOrdNo)
                                             f.m_GetNextSearch.PerformClick()
                                             vl_Total = f.m_RunningTotText.Text
                                             vl_Shown = OnReport(Of PrintItemLabels)(Function(r) r.ReportViewer1)
                                             f.CmdBuild.PerformClick()
                                             f.Close()
                                         End Sub)
        ' Transactions > Print Order Item Labels, as MunTranPrtOrdItemLabels_Click opens it
        Harness.Run(Sub()
                        Using frm As New RptItemLabels
                            frm.ReceiveVars("M")
                            frm.TopLevel = True
                            frm.ShowDialog()
                        End Using
                    End Sub, 60)
        Assert.Equal("Total Labels: 2", vl_Total)
        Assert.Equal({"FRAME-100", "MAT-100"}, Column(vl_Shown.Data.Tables("OrdersDataSet_Details"), "c_itemno"))
        ' The order-label mode sets PrtInvNo to "Yes", where the item-number mode above set "Noo".
        Assert.Equal("Yes", vl_Shown.Parameters("PrtInvNo"))
    End Sub

    ''' <summary>A key pressed in control c as Mono delivers it: ProcessCmdKey, then, if not taken there, OnKeyDown.</summary>
    Private Shared Sub PressKey(ByVal c As Control, ByVal key As Keys)
        ' Builds a key-down message, &H100 being the Windows WM_KEYDOWN code, whose wParam is only
        ' the key code, because the And with Keys.KeyCode strips the modifiers. For Ctrl+A, wParam
        ' is Keys.A and keyData is Control Or A. Reading c.Handle creates the window handle if the
        ' control has none yet.
        Dim vl_Args As Object() = {Message.Create(c.Handle, &H100, CType(key And Keys.KeyCode, IntPtr), IntPtr.Zero), key}
        ' ProcessCmdKey returns True when it handled the key, and then OnKeyDown must not run as
        ' well, matching the delivery order the summary describes.
        If CBool(GetType(Control).GetMethod("ProcessCmdKey", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(c, vl_Args)) Then Exit Sub
        ' OnKeyDown gets the full key with its modifiers, so a grid that handles Ctrl+C in its
        ' key-down handler still sees Control.
        GetType(Control).GetMethod("OnKeyDown", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(c, {New KeyEventArgs(key)})
    End Sub

    ''' <summary>
    ''' An export screen opened as its menu handler opens it: once its rows are loaded, filter sets
    ''' its criteria, and the lines Ctrl+A, Ctrl+C in the grid put on the clipboard (headers first) come back.
    ''' </summary>
    Private Shared Function CopiedFrom(Of T As {Form, New})(ByVal grid As Func(Of T, DataGridView), ByVal filter As Action(Of T), Optional ByVal receiveVars As Action(Of T) = Nothing) As String()
        Dim vl_Copied As String = Nothing
        Harness.OnForm(Of T)(Sub(f)
                                 ' The handler waits for the load thread's flag to clear and for
                                 ' at least one grid row. An export whose source table is empty
                                 ' never meets the second condition, so every caller seeds rows
                                 ' first.
                                 Harness.WaitUntil(Function() Not v_cThreadRunning(1) AndAlso grid(f).Rows.Count > 0, 20)
                                 filter(f)
                                 ' The clipboard is cleared first, so text left by an earlier test
                                 ' cannot be read back as this grid's copy.
                                 Clipboard.Clear()
                                 ' Ctrl+A selects every row and Ctrl+C copies the selection with
                                 ' its header line, in that order: copying without selecting first
                                 ' would give only the current cell.
                                 PressKey(grid(f), Keys.Control Or Keys.A)
                                 PressKey(grid(f), Keys.Control Or Keys.C)
                                 vl_Copied = Clipboard.GetText()
                                 f.Close()
                             End Sub)
        Harness.Run(Sub()
                        Using Frm As New T
                            ' The optional receiveVars runs before the form is shown, for screens
                            ' that need their mode set as their menu handler sets it. Exports that
                            ' need nothing pass nothing.
                            If receiveVars IsNot Nothing Then receiveVars(Frm)
                            Frm.TopLevel = True
                            Frm.ShowDialog()
                        End Using
                    End Sub, 60)
        Return vl_Copied.Split({vbCrLf, vbLf}, StringSplitOptions.RemoveEmptyEntries).Select(Function(l) l.TrimStart(vbTab(0))).ToArray()
    End Function

    <Fact>
    Public Sub ExportsCopyTheirFilteredRowsWithHeaders()
        Prepare()
        AddItem("FRAME-100", "V00001", True, 5)
        AddItem("FRAME-200", "V00002", True, 5)
        AddItem("MAT-100", "V00001", True, 5)
        Dim cds As New CustomerDataSet
        Dim vl_Disc As New CustomerDataSetTableAdapters.DiscountTableAdapter
        Dim vl_SaveDisc As Action(Of DataTable) = Sub(t) vl_Disc.Update(CType(t, CustomerDataSet.DiscountDataTable))
        ' Two active discounts on the same vendor and item for different customers, both ending 30
        ' days from now, so the customer filter alone decides which is exported.
        Save(cds.Discount, vl_SaveDisc, "c_codeid", "D000000001", "c_custno", "100001", "c_descrip", "Alder frames", "c_vendno", "V00001", "c_itemno", "FRAME-100", "c_active", True, "c_enddate", Date.Today.AddDays(30))
        Save(cds.Discount, vl_SaveDisc, "c_codeid", "D000000002", "c_custno", "100002", "c_descrip", "Birch frames", "c_vendno", "V00001", "c_itemno", "FRAME-100", "c_active", True, "c_enddate", Date.Today.AddDays(30))
        Dim vl_Ship As New CustomerDataSetTableAdapters.ShipToTableAdapter
        Dim vl_SaveShip As Action(Of DataTable) = Sub(t) vl_Ship.Update(CType(t, CustomerDataSet.ShipToDataTable))
        Save(cds.ShipTo, vl_SaveShip, "c_shipno", "200001", "c_custno", "100001", "c_company", "Alder Frames Albany", "c_state", "NY", "c_active", True)
        Save(cds.ShipTo, vl_SaveShip, "c_shipno", "200002", "c_custno", "100002", "c_company", "Birch Framing Newark", "c_state", "NJ", "c_active", True)

        ' Utility > Export Inventory, Export Inventory (APT) and Reports > Inventory > Sales Browse: the vendor's items
        For Each vl_Lines In {CopiedFrom(Of ExportInvt)(Function(f) f.InventoryDataGridView, Sub(f) f.m_FilterVendNo.Text = "V00001"),
                              CopiedFrom(Of ExportInvtAPT)(Function(f) f.InventoryDataGridView, Sub(f) f.m_FilterVendNo.Text = "V00001"),
                              CopiedFrom(Of ExportInvtSls)(Function(f) f.InventoryDataGridView, Sub(f) f.m_FilterVendNo.Text = "V00001")}
            Assert.Equal(3, vl_Lines.Length)
            Assert.Contains("Item", vl_Lines(0))
            Assert.Contains("FRAME-100", vl_Lines(1))
            Assert.Contains("MAT-100", vl_Lines(2))
        Next
        ' Utility > Export Discount Structure: the customer's discounts
        Dim vl_Disc2 = CopiedFrom(Of ExportDisc)(Function(f) f.DiscountDataGridView, Sub(f) f.m_FilterCustNo.Text = "100002")
        Assert.Equal(2, vl_Disc2.Length)
        Assert.Contains("Birch frames", vl_Disc2(1))
        ' Utility > Export ShipTo: the state's ship-to accounts
        Dim vl_Ship2 = CopiedFrom(Of ExportShip)(Function(f) f.ShipToDataGridView, Sub(f) f.m_FilterState.Text = "NJ")
        Assert.Equal(2, vl_Ship2.Length)
        Assert.Contains("Birch Framing Newark", vl_Ship2(1))
        ' and a grid offering the copy outside the exports: the receipts history, as the main menu opens it
        Dim ids As New InventoryDataSet
        Dim vl_PoLines As New InventoryDataSetTableAdapters.DetailsTableAdapter
        Save(ids.Details, Sub(t) vl_PoLines.Update(CType(t, InventoryDataSet.DetailsDataTable)),
             "c_keyid", "000000000001", "c_invno", "00002001", "c_warehouse", "002", "c_shipno", "001", "c_itemno", "MAT-100", "c_descrip", "Received mat", "c_statcode", "R", "c_dteship", Date.Today)
        ' The receipts history needs no filter, so an empty lambda is passed, and its mode comes
        ' from ReceiveVars("All", "001"). The one saved receipt line, status R in warehouse 002,
        ' must appear after the header.
        Dim vl_Receipts = CopiedFrom(Of PoItemHsty)(Function(f) f.DetailsDataGridView, Sub(f) Return, Sub(f) f.ReceiveVars("All", "001"))
        Assert.Equal(2, vl_Receipts.Length)
        Assert.Contains("MAT-100", vl_Receipts(1))
    End Sub

    <Fact>
    Public Sub ExportShipToRefreshDropsAnAccountDeletedMeanwhile()
        Prepare()
        Dim cds As New CustomerDataSet
        Dim vl_Ship As New CustomerDataSetTableAdapters.ShipToTableAdapter
        Dim vl_SaveShip As Action(Of DataTable) = Sub(t) vl_Ship.Update(CType(t, CustomerDataSet.ShipToDataTable))
        Save(cds.ShipTo, vl_SaveShip, "c_shipno", "200002", "c_custno", "100002", "c_company", "Birch Framing Newark", "c_state", "NJ", "c_active", True)
        Save(cds.ShipTo, vl_SaveShip, "c_shipno", "200003", "c_custno", "100002", "c_company", "Birch Framing Trenton", "c_state", "NJ", "c_active", True)
        ' Utility > Export ShipTo: one account is deleted elsewhere, Refresh, then the state's ship-to accounts
        Dim vl_Lines = CopiedFrom(Of ExportShip)(Function(f) f.ShipToDataGridView, Sub(f)
                                                                                      Exec("DELETE FROM ShipTo WHERE c_shipno = '200003'")
                                                                                      f.CmdRefresh.PerformClick()
                                                                                      Harness.WaitUntil(Function() Not v_cThreadRunning(1), 20)
                                                                                      f.m_FilterState.Text = "NJ"
                                                                                  End Sub)
        Assert.Equal(2, vl_Lines.Length)
        Assert.Contains("Birch Framing Newark", vl_Lines(1))
    End Sub

    <Fact>
    Public Sub CriteriaLeftEmptyBadOrMatchingNothingGiveTheCodesMessages()
        Prepare()
        ' Reports > Inventory > Usage: the months box left empty, then out of range
        Harness.OnForm(Of RptInventory)(Sub(f)
                                            ' Both an empty months box and 30 must raise the range
                                            ' message when focus leaves the box. OnLeave is called
                                            ' by reflection rather than Validated, and "OK" is
                                            ' queued before each call because each raises its own
                                            ' message.
                                            For Each vl_Months In {"", "30"}
                                                f.m_LastXmonths.Text = vl_Months
                                                Harness.Answer("OK")
                                                GetType(Control).GetMethod("OnLeave", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(f.m_LastXmonths, {EventArgs.Empty})
                                            Next
                                            f.Close()
                                        End Sub)
        Harness.Run(Sub()
                        Using frm As New RptInventory
                            frm.ReceiveVars("U")
                            frm.TopLevel = True
                            frm.ShowDialog()
                        End Using
                    End Sub, 60)
        Assert.Equal({"Last X Months must be a value greater than 0 but less than 24...", "Last X Months must be a value greater than 0 but less than 24..."}, Harness.Messages.ToArray())

        ' Reports > Inventory > ItemNo Labels: an item number that is not in the item file
        Harness.OnForm(Of RptItemNoLabels)(Sub(f)
                                               f.m_GetNextPanelOrdNo.Text = "NOPE-1"
                                               LeaveField(f.m_GetNextPanelOrdNo)
                                               ' The copies box is validated with whatever it
                                               ' holds, then the search for an unknown item raises
                                               ' the not-found message. The total keeps its empty
                                               ' two-digit form "Total Labels: 00", so nothing was
                                               ' added.
                                               LeaveField(f.m_CopiesTextBox)
                                               Harness.Answer("OK")
                                               f.m_GetNextSearch.PerformClick()
                                               Assert.Equal("Total Labels: 00", f.m_RunningTotText.Text)
                                               f.Close()
                                           End Sub)
        Harness.Run(Sub()
                        Using frm As New RptItemNoLabels
                            frm.ReceiveVars("I")
                            frm.TopLevel = True
                            frm.ShowDialog()
                        End Using
                    End Sub, 60)
        Assert.Equal({"Item Number Entered is NOT Found... Please Try Again..."}, Harness.Messages.ToArray())

        ' Reports > Work Orders > Open Orders (Master) and Reports > Accounts Receivable > Payments with nothing to report
        Harness.OnForm(Of RptWork)(Sub(f)
                                       Harness.Ignore(Of PrintWork)()
                                       Harness.Answer("OK")
                                       f.CmdBuild.PerformClick()
                                       f.Close()
                                   End Sub)
        Harness.Run(Sub()
                        Using Frm As New RptWork
                            Frm.ReceiveVars("M")
                            Frm.TopLevel = True
                            Frm.ShowDialog()
                        End Using
                    End Sub, 60)
        Assert.Equal({"(2a) No Master Orders found to report for Criteria given..."}, Harness.Messages.ToArray())
        Harness.OnForm(Of RptArPayment)(Sub(f)
                                            ' Batch 0009 has no payments in the fresh database,
                                            ' which gives the "(1)" message.
                                            f.m_BatchNo.Text = "0009"
                                            Harness.Ignore(Of PrintPayments)()
                                            Harness.Answer("OK")
                                            f.CmdBuild.PerformClick()
                                            f.Close()
                                        End Sub)
        Harness.Run(Sub()
                        Using Frm As New RptArPayment
                            Frm.ReceiveVars("A")
                            Frm.TopLevel = True
                            Frm.ShowDialog()
                        End Using
                    End Sub, 60)
        Assert.Equal({"(1) No Payments found to report for Criteria given..."}, Harness.Messages.ToArray())
    End Sub

    <Fact>
    Public Sub FormLettersReportMergesEachActiveAccount()
        Prepare()
        InstallLetters()
        AddCustomer("100001", "Alder Frames", "NY", True)
        ' 100002 is inactive and must get no letter. The other two are in different states, so no
        ' state filter is in play.
        AddCustomer("100002", "Birch Framing", "NJ", False)
        AddCustomer("100003", "Cedar Gallery", "CT", True)
        Exec("UPDATE Billing SET c_contact = 'Ann Alder', c_email = 'ann@alder.example'")
        Dim vl_Shown As Shown = Nothing
        Harness.OnForm(Of RptCustomer)(Sub(f)
                                           vl_Shown = OnReport(Of PrintCustomer)(Function(r) r.ReportViewer1)
                                           f.CmdBuild.PerformClick()
                                           f.Close()
                                       End Sub)
        ' Reports > Customers > Form Letters, as MunRptFormLetters_Click opens it
        Harness.Run(Sub()
                        Using m_Rpt As New RptCustomer
                            m_Rpt.ReceiveVars("F")
                            m_Rpt.TopLevel = True
                            m_Rpt.ShowDialog()
                        End Using
                    End Sub, 60)
        Dim vl_Letters = vl_Shown.Data.Tables("OrdersDataSet_WDOmaster")
        ' each active account its own letter, not the second written over the first
        Assert.Equal({"100001", "100003"}, Column(vl_Letters, "c_keyid"))
        Assert.StartsWith("Alder Frames" & vbLf & "1 Main St" & vbLf, vl_Letters.Rows(0)("c_note").ToString().Replace(vbCrLf, vbLf))
        Assert.Contains("Dear Ann Alder,", vl_Letters.Rows(0)("c_note").ToString())
        Assert.StartsWith("Cedar Gallery" & vbLf, vl_Letters.Rows(1)("c_note").ToString().Replace(vbCrLf, vbLf))
    End Sub

    <Fact>
    Public Sub StatementsShowTheChosenCustomersOpenInvoices()
        Prepare()
        AddOpenInvoice("100001", "Alder Frames", "00006001", 120D, 10)
        AddOpenInvoice("100002", "Birch Framing", "00006002", 80D, 10)
        Dim vl_Shown As Shown = Nothing
        Harness.OnForm(Of RptArMast)(Sub(f)
                                         ' Only customer 100002 is chosen, so the statement must
                                         ' hold its one open invoice and not 100001's.
                                         f.m_CustNo.Text = "100002"
                                         vl_Shown = OnReport(Of PrintAging)(Function(r) r.ReportViewer1)
                                         f.CmdBuild.PerformClick()
                                         f.Close()
                                     End Sub)
        ' Reports > Accounts Receivable > Statements, as MunRptArStatements_Click opens it
        Harness.Run(Sub()
                        Using Frm As New RptArMast
                            Frm.ReceiveVars("S")
                            Frm.TopLevel = True
                            Frm.ShowDialog()
                        End Using
                    End Sub, 60)
        Assert.Equal({"00006002"}, Column(vl_Shown.Data.Tables("OrdersDataSet_Invoice"), "c_invno"))
        Assert.Equal("Statement Of Account", vl_Shown.Parameters("MainTitle"))
        ' warehouse 001's statement style (Style I)
        Assert.Equal("EvmeRel.ArStatement.rdlc", vl_Shown.Layout)
    End Sub

    <Fact>
    Public Sub InvoiceLedgerShowsTheInvoicesOfTheTimeFrame()
        Prepare()
        ' One invoice shipped today and one shipped 40 days ago. A frame of the last 7 days keeps
        ' only 00007001.
        AddOpenInvoice("100001", "Alder Frames", "00007001", 120D, 0)
        AddOpenInvoice("100002", "Birch Framing", "00007002", 80D, 40)
        Dim vl_Shown As Shown = Nothing
        Harness.OnForm(Of RptArMast)(Sub(f)
                                         f.m_From_DateTimePicker.Value = Date.Today.AddDays(-7)
                                         f.m_To_DateTimePicker.Value = Date.Today
                                         vl_Shown = OnReport(Of PrintAging)(Function(r) r.ReportViewer1)
                                         f.CmdBuild.PerformClick()
                                         f.Close()
                                     End Sub)
        ' Reports > Accounts Receivable > Invoice Ledger, as MunRptArInvoice_Click opens it
        Harness.Run(Sub()
                        Using Frm As New RptArMast
                            Frm.ReceiveVars("I")
                            Frm.TopLevel = True
                            Frm.ShowDialog()
                        End Using
                    End Sub, 60)
        Assert.Equal({"00007001"}, Column(vl_Shown.Data.Tables("OrdersDataSet_Invoice"), "c_invno"))
        Assert.Equal("Invoice Ledger", vl_Shown.Parameters("MainTitle"))
        ' OrderNum shows the chosen frame as two f_ReturnStrDate dates joined by " To ".
        Assert.Equal(StrDate(Date.Today.AddDays(-7)) & " To " & StrDate(Date.Today), vl_Shown.Parameters("OrderNum"))
    End Sub

    <Fact>
    Public Sub SalesCallPrintShowsTheCallSheetAndTheMonthlyTotalsOfTheShipTo()
        ' as the main menu's load sets it before the start (the current year is read with it)
        v_cCountry = "United States"
        ' v_cCountry is set before the session starts, because the start reads it along with the
        ' current year.
        CustomerTests.FreshSession()
        CustomerTests.NewCustomerWithShipTo("Acme Frames")
        Dim cds As New CustomerDataSet
        Call New CustomerDataSetTableAdapters.ShipToTableAdapter().Fill(cds.ShipTo)
        Call New CustomerDataSetTableAdapters.BillingTableAdapter().Fill(cds.Billing)
        ' Single throws unless the ship-to table holds exactly one row, and Billing likewise
        ' below, so the customer helper must create exactly one of each.
        Dim vl_Ship = cds.ShipTo.Single()
        ' their addresses, as the user gives them on the customer file
        For Each vl_Row As DataRow In {cds.Billing.Single(), vl_Ship}
            vl_Row("c_addr1") = "1 Main St" : vl_Row("c_city") = "Akron" : vl_Row("c_state") = "OH" : vl_Row("c_zip") = "44301"
            ' Defaults fills whatever the customer helper left DBNull on these already saved rows
            ' before they are written back.
            Defaults(vl_Row)
        Next
        Call New CustomerDataSetTableAdapters.BillingTableAdapter().Update(cds.Billing)
        Call New CustomerDataSetTableAdapters.ShipToTableAdapter().Update(cds.ShipTo)
        Dim vl_CallAdapter As New CustomerDataSetTableAdapters.SalesCallTranTableAdapter
        Save(cds.SalesCallTran, Sub(t) vl_CallAdapter.Update(CType(t, CustomerDataSet.SalesCallTranDataTable)),
             "c_keyid", "000000000001", "c_custno", vl_Ship.c_custno, "c_shipno", vl_Ship.c_shipno, "c_warehouse", "001", "c_salesman", "S01", "c_note1", "Showed the oak line")
        ' a sale to the ship-to, shipped and posted today, and an order still open
        Dim ods As New OrdersDataSet
        Dim vl_Master As New OrdersDataSetTableAdapters.MasterTableAdapter
        ' A posted sale of 120 and an open order of 0 on the same ship-to. Only the posted one may
        ' count toward the totals, which the "$120.00" and single-order assertions check.
        For Each vl_Order In {New With {.InvNo = "00008001", .Stat = "P", .Total = 120D}, New With {.InvNo = "00008002", .Stat = "O", .Total = 0D}}
            Save(ods.Master, Sub(t) vl_Master.Update(CType(t, OrdersDataSet.MasterDataTable)),
                 "c_invno", vl_Order.InvNo, "c_custno", vl_Ship.c_custno, "c_shipno", vl_Ship.c_shipno, "c_company", "Acme Frames", "c_statcode", vl_Order.Stat, "c_typeorder", "S", "c_warehouse", "001", "c_subtotal", vl_Order.Total, "c_totsale", vl_Order.Total)
        Next
        Dim vl_Details As New OrdersDataSetTableAdapters.DetailsTableAdapter
        ' One detail line of two FRAME-100 on the posted order only. The totals report must carry
        ' it, while the open order has no lines.
        Save(ods.Details, Sub(t) vl_Details.Update(CType(t, OrdersDataSet.DetailsDataTable)),
             "c_keyid", "0000800101", "c_invno", "00008001", "c_custno", vl_Ship.c_custno, "c_shipno", vl_Ship.c_shipno, "c_statcode", "P", "c_typeorder", "S", "c_warehouse", "001", "c_itemno", "FRAME-100", "c_qtyord", 2D, "c_qtyship", 2D)
        Dim vl_Sheet As Shown = Nothing
        Dim vl_Totals As Shown = Nothing
        Harness.Run(Sub()
                        ' The sales-call screen is opened by the shared helper inside Run, and the
                        ' wait lets its load thread finish before the print is queued.
                        Dim f = SalesCallTests.OpenSalesCalls()
                        Harness.WaitUntil(Function() Not v_cThreadRunning(1))
                        ' Both report handlers are registered before CmdPrtQue, since that one
                        ' click opens the call sheet and then, after the confirmation answered
                        ' "Yes", the monthly totals.
                        vl_Sheet = OnReport(Of PrintCustomer)(Function(r) r.ReportViewer1)
                        Harness.Answer("Yes")
                        vl_Totals = OnReport(Of PrintWork)(Function(r) r.ReportViewer1)
                        f.CmdPrtQue.PerformClick()
                        f.Close()
                    End Sub, 90)
        ' the call sheet: the ship-to with its sales, and its calls
        Assert.Equal("Sales Call Profile Sheet", vl_Sheet.Parameters("MainTitle"))
        Assert.Equal({"000000000001"}, Column(vl_Sheet.Data.Tables("CustomerDataSet_SalesCallTran"), "c_keyid"))
        ' The ship-to's c_other carries the summed posted sales: the single posted order of 120 is
        ' formatted as "Total Sales - $120.00".
        Assert.Equal({"Total Sales - $120.00"}, Column(vl_Sheet.Data.Tables("CustomerDataSet_ShipTo"), "c_other"))
        ' the monthly totals: the ship-to's posted order and its line, not the open order
        Assert.Equal("Sales Call Monthly Totals", vl_Totals.Parameters("MainTitle"))
        ' The subtitle begins with a space and joins the trimmed ship-to number with the ship-to's
        ' name.
        Assert.Equal(" ShipNo = " & Trim(vl_Ship.c_shipno) & ", Acme Frames Store", vl_Totals.Parameters("SubTitle"))
        Assert.Equal({"00008001"}, Column(vl_Totals.Data.Tables("OrdersDataSet_Master"), "c_invno"))
        Assert.Equal({"FRAME-100"}, Column(vl_Totals.Data.Tables("OrdersDataSet_Details"), "c_itemno"))
    End Sub

    ''' <summary>A user's click in the middle of a grid cell.</summary>
    Private Shared Sub ClickCell(ByVal grid As DataGridView, ByVal column As Integer, ByVal row As Integer)
        ' Takes the centre of the cell's display rectangle. For a cell at X 100, width 60, the
        ' click lands at X 130. The integer division \ truncates odd sizes. A cell that is not
        ' displayed has an empty rectangle, and the click would then land at 0, 0.
        Dim vl_Cell = grid.GetCellDisplayRectangle(column, row, False)
        Dim vl_Click As New MouseEventArgs(MouseButtons.Left, 1, vl_Cell.X + vl_Cell.Width \ 2, vl_Cell.Y + vl_Cell.Height \ 2, 0)
        ' Down, up and click are raised in that order, the sequence a real click produces, which a
        ' check-box cell needs in order to toggle its value.
        For Each vl_Step As String In {"OnMouseDown", "OnMouseUp", "OnMouseClick"}
            GetType(DataGridView).GetMethod(vl_Step, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(grid, {vl_Click})
        Next
    End Sub

    ''' <summary>The order screens' way to put the customer's default card on an order (AutoCrdCard), for two work orders.</summary>
    Private Shared Sub AddCardsOnTwoOrders()
        ' One customer with one active default card, so each order screen's card step finds
        ' exactly that card to put on the order.
        Exec("INSERT INTO Billing (c_custno, c_company, c_locphone, c_active, c_taxitem, c_discclass) VALUES ('C00001', 'FIRST CUSTOMER', '555-0100', 1, 0, '')")
        Exec("INSERT INTO CreditCard (c_keyid, c_custno, c_name, c_addr1, c_city, c_state, c_zip, c_cardname, c_cardnumber, c_cardexpdte, c_cardvcode, c_default, c_active) " &
             "VALUES ('000000000001', 'C00001', 'JOHN FIRST', '1 MAIN ST', 'AKRON', 'OHIO', '44301', 'VISA', 'TESTCARD01', @p0, '123', 1, 1)", New Date(2030, 5, 31))
        ' AutoCrdCard is registered with Ignore before the loop, because the test relies on each
        ' ShowDialog returning without a user.
        Harness.Ignore(Of AutoCrdCard)()
        Harness.Run(Sub()
                        ' The card step runs once per work order, so two CardTran rows exist
                        ' afterwards, one for 00000001 and one for 00000002.
                        For Each vl_InvNo As String In {"00000001", "00000002"}
                            Using NewCCard = New AutoCrdCard
                                NewCCard.ReceiveVars("C00001", vl_InvNo, "R0001", "N")
                                NewCCard.TopLevel = True
                                NewCCard.ShowDialog()
                            End Using
                        Next
                    End Sub)
    End Sub

    <Fact>
    Public Sub OpenCreditCardsPrintsTheTickedCardsAndMarksThemPrinted()
        Prepare()
        AddCardsOnTwoOrders()
        Dim vl_Listed As Integer = -1
        Dim vl_Shown As Shown = Nothing
        Harness.OnForm(Of RptCrdCards)(Sub(f)
                                           f.m_RadioWorkOrder.Checked = True
                                           f.CmdRefresh.PerformClick()
                                           ' The count is taken right after Refresh with the
                                           ' work-order option, and both cards must be listed.
                                           vl_Listed = f.CardTranDataGridView.Rows.Count
                                           ' the user unticks the second order's card
                                           f.CardTranDataGridView.CurrentCell = f.CardTranDataGridView.Rows(1).Cells(2)
                                           ClickCell(f.CardTranDataGridView, 2, 1)
                                           vl_Shown = OnReport(Of PrintCrdCards)(Function(r) r.ReportViewer1)
                                           ' The print is queued after the untick, so only the
                                           ' first card is printed, and "Yes" confirms the save
                                           ' that follows.
                                           f.CmdPrtQue.PerformClick()
                                           Harness.Answer("Yes")
                                           f.CmdSaveAll.PerformClick()
                                       End Sub)
        ' Reports > Sales Orders > Open Credit Cards, as its menu handler opens it
        Harness.Run(Sub()
                        Using frm As New RptCrdCards
                            frm.TopLevel = True
                            frm.ShowDialog()
                        End Using
                    End Sub, 60)
        Assert.Equal(2, vl_Listed)
        Assert.Equal({"00000001"}, Column(vl_Shown.Data.Tables("OrdersDataSet_CardTran"), "c_invno"))
        Assert.Equal("Open Credit Cards", vl_Shown.Parameters("MainTitle"))
        Dim vl_Card = OrderHelperTests.Query("SELECT c_invno, c_prtcode, c_printnow, c_cardnumber FROM CardTran ORDER BY c_invno")
        ' The printed card is marked Y. The unticked one stays N with c_printnow False.
        Assert.Equal("Y", Trim(vl_Card.Rows(0)("c_prtcode")))
        Assert.Equal("N", Trim(vl_Card.Rows(1)("c_prtcode")))
        ' The card number is checked too: after the save, the stored number still reads as it was
        ' inserted.
        Assert.False(CBool(vl_Card.Rows(1)("c_printnow")))
        ' the stored card numbers are saved back as they were read
        Assert.Equal("TESTCARD01", Trim(vl_Card.Rows(0)("c_cardnumber")))
    End Sub

    <Fact>
    Public Sub OpenCreditCardsUpdateWithoutPrintingMarksNoCardPrinted()
        Prepare()
        AddCardsOnTwoOrders()
        ' The same untick as the previous test, but updated without printing. Neither card may
        ' then be marked printed, so only printing sets the mark.
        Harness.OnForm(Of RptCrdCards)(Sub(f)
                                           f.m_RadioWorkOrder.Checked = True
                                           f.CmdRefresh.PerformClick()
                                           ' the user unticks the second order's card and updates without printing
                                           f.CardTranDataGridView.CurrentCell = f.CardTranDataGridView.Rows(1).Cells(2)
                                           ClickCell(f.CardTranDataGridView, 2, 1)
                                           Harness.Answer("Yes")
                                           f.CmdSaveAll.PerformClick()
                                       End Sub)
        Harness.Run(Sub()
                        Using frm As New RptCrdCards
                            frm.TopLevel = True
                            frm.ShowDialog()
                        End Using
                    End Sub, 60)
        Dim vl_Card = OrderHelperTests.Query("SELECT c_invno, c_prtcode FROM CardTran ORDER BY c_invno")
        Assert.Equal("N", Trim(vl_Card.Rows(0)("c_prtcode")))
        Assert.Equal("N", Trim(vl_Card.Rows(1)("c_prtcode")))
    End Sub

End Class
