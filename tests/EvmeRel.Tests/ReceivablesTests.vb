' Receivables and discounts (issue 16): discount classes in pricing, open credits, a payment
' application undone, a payment voided, account balances reset.
Imports System.Data.SqlClient
Imports EvmeRel

Public Class ReceivablesTests

    Private Shared Sub AddCustomer(ByVal custno As String, ByVal balance As Decimal)
        Dim ds As New CustomerDataSet
        Dim r As DataRow = ds.Billing.NewRow()
        r("c_custno") = custno : r("c_company") = "Customer " & custno : r("c_active") = True
        r("c_crdlimit") = 0 : r("c_holddays") = 90 : r("c_crdalert") = False : r("c_autoalert") = False : r("c_lockalert") = False
        r("c_balance") = balance : r("c_pbalance") = 0 : r("c_cbalance") = balance : r("c_discclass") = "CLSD07"
        ds.Billing.Rows.Add(r)
        Call New CustomerDataSetTableAdapters.BillingTableAdapter().Update(ds.Billing)
    End Sub

    Private Shared Sub AddInvoice(ByVal invno As String, ByVal custno As String, ByVal total As Decimal, ByVal balance As Decimal)
        Dim ds As New OrdersDataSet
        Dim r As DataRow = ds.Invoice.NewRow()
        r("c_invno") = invno : r("c_custno") = custno : r("c_company") = "Customer " & custno : r("c_statcode") = "P"
        r("c_totsale") = total : r("c_ibal") = balance : r("c_discbal") = 0 : r("c_discamt") = 0 : r("c_colamt") = 0
        r("c_dteship") = Date.Today : r("c_dtedue") = Date.Today.AddDays(30) : r("c_dteclosed") = Date.Today.AddYears(20)
        r("c_typeorder") = "S" : r("c_terms") = "Net 30" : r("c_cardid") = ""
        ds.Invoice.Rows.Add(r)
        Call New OrdersDataSetTableAdapters.InvoiceTableAdapter().Update(ds.Invoice)
    End Sub

    Private Shared Sub AddPayment(ByVal cashid As String, ByVal custno As String, ByVal amount As Decimal, ByVal openbal As Decimal)
        Dim ds As New OrdersDataSet
        Dim r As DataRow = ds.Payment.NewRow()
        r("c_cashid") = cashid : r("c_custno") = custno : r("c_company") = "Customer " & custno : r("c_warehouse") = "001"
        r("c_refno") = "CHK" & cashid.Substring(6) : r("c_dtepaid") = Date.Today : r("c_amtpaid") = amount : r("c_openbal") = openbal
        r("c_type") = "002,Check" : r("c_arcode") = "P" : r("c_userid") = "Adm" : r("c_batch") = "0001"
        ds.Payment.Rows.Add(r)
        Call New OrdersDataSetTableAdapters.PaymentTableAdapter().Update(ds.Payment)
    End Sub

    Private Shared Function ReadOrders() As OrdersDataSet
        Dim ds As New OrdersDataSet
        Call New OrdersDataSetTableAdapters.InvoiceTableAdapter().Fill(ds.Invoice)
        Call New OrdersDataSetTableAdapters.PaymentTableAdapter().Fill(ds.Payment)
        Call New OrdersDataSetTableAdapters.DistributionTableAdapter().Fill(ds.Distribution)
        Return ds
    End Function

    Private Shared Function ReadBilling(ByVal custno As String) As CustomerDataSet.BillingRow
        Dim ds As New CustomerDataSet
        Call New CustomerDataSetTableAdapters.BillingTableAdapter().FillByCustNo(ds.Billing, custno)
        Return ds.Billing.Single()
    End Function

    <Fact>
    Public Sub DiscountClassIsSavedAndUsedInPricing()
        CustomerTests.FreshSession()
        Harness.OnForm(Of SysDisc)(Sub(f)
                                       f.m_ClassCode.Text = "07"
                                       f.CmdAddClass.PerformClick()
                                       f.CmdAddNewRec.PerformClick()
                                       Dim r As DataRowView = f.DiscountBindingSource.Current
                                       r("c_descrip") = "Class 07 frames"
                                       r("c_itemtype") = "001"
                                       r("c_qty1") = 1
                                       r("c_disc1") = 0.1D
                                       f.CmdSaveAll.PerformClick()
                                       f.CmdCancelEdit.PerformClick()
                                   End Sub)
        Harness.Answer("Yes")
        Harness.Run(Sub()
                        Using f As New SysDisc
                            f.ReceiveVars("1")
                            f.TopLevel = True
                            f.ShowDialog()
                        End Using
                    End Sub)
        Dim ds As New CustomerDataSet
        Call New CustomerDataSetTableAdapters.SysDiscTableAdapter().Fill(ds.SysDisc)
        Call New CustomerDataSetTableAdapters.DiscountTableAdapter().Fill(ds.Discount)
        Assert.Equal("CLSD07", Trim(ds.SysDisc.Single().c_custno))
        Dim vl_Rule = ds.Discount.Single()
        Assert.Equal("CLSD070001", Trim(vl_Rule.c_codeid))
        Assert.Equal("CLSD07", Trim(vl_Rule.c_custno))

        ' an order line of item type 001 for a customer of discount class CLSD07, priced at 10.00
        For i As Integer = 0 To 10 : v_OrderPrice(i) = 0 : Next
        For i As Integer = 0 To 12 : v_OrderQty(i) = 0 : v_OrderDisc(i) = 0 : Next
        v_OrderPrice(0) = 10D
        p_PassValuesC(20, "000001") : p_PassValuesC(21, "CLSD07") : p_PassValuesC(22, "ITEM1") : p_PassValuesC(23, "001")
        p_PassValuesC(24, "") : p_PassValuesC(25, "V00001") : p_PassValuesC(26, "AAABBB") : p_PassValuesC(27, "")
        p_PassValuesC(28, "") : p_PassValuesC(29, "") : p_PassValuesC(30, "")
        Harness.Expect(Of OrderUpdates)()
        Harness.Run(Sub()
                        Using f As New OrderUpdates
                            f.ReceiveVars("Discounts", Date.Now, New String(500) {})
                            f.TopLevel = True
                            f.ShowDialog()
                        End Using
                    End Sub)
        Assert.Equal(9D, v_OrderPrice(1))
        Assert.Equal(1S, v_OrderQty(1))
        Assert.Equal("Class", f_ReturnValuesC(20, 1))
        Assert.Equal("CLSD070001", f_ReturnValuesC(23, 1))
    End Sub


    <Fact>
    Public Sub OpenCreditIsAppliedToAnOpenInvoice()
        CustomerTests.FreshSession()
        AddCustomer("000001", 100D)
        AddInvoice("00000100", "000001", 100D, 100D)
        AddPayment("00000001", "000001", 50D, 50D)
        ' Post Shipments offers it for the customer of the order just posted, on the ship date
        Dim vl_Apply As String = ""
        Harness.OnForm(Of OpenCredit)(Sub(f)
                                          vl_Apply = f.m_ApplyAmt.Text
                                          f.CmdApply.PerformClick()
                                          f.CmdSaveAll.PerformClick()
                                      End Sub)
        Harness.Answer("Yes")
        Harness.Expect(Of OrderUpdates)()
        Harness.Run(Sub()
                        Call f_ReturnStrDate(True, Date.Now)
                        Call p_PassValuesC(45, v_StrToDayDate)
                        v_OpenFormsL(4) = True
                        Using f As New OpenCredit()
                            f.ReceiveVars("000001")
                            f.TopLevel = True
                            f.ShowDialog()
                        End Using
                    End Sub)
        Assert.Equal("50.00", vl_Apply)
        Assert.False(v_OpenFormsL(4))
        Dim ds = ReadOrders()
        Assert.Equal(0D, ds.Payment.Single().c_openbal)
        Assert.Equal(50D, ds.Invoice.Single().c_ibal)
        Assert.Equal("P", Trim(ds.Invoice.Single().c_statcode))
        Dim vl_Dist = ds.Distribution.Single()
        Assert.Equal("000000010001", Trim(vl_Dist.c_keyid))
        Assert.Equal("00000100", Trim(vl_Dist.c_invno))
        Assert.Equal(50D, vl_Dist.c_amtpaid)
        Dim vl_Bill = ReadBilling("000001")
        Assert.Equal(50D, vl_Bill.c_balance)
        Assert.Equal(0D, vl_Bill.c_pbalance)
        Assert.Equal(50D, vl_Bill.c_cbalance)
    End Sub

    <Fact>
    Public Sub OpenCreditAboveTheInvoiceBalanceIsRefused()
        CustomerTests.FreshSession()
        AddCustomer("000001", 20D)
        AddInvoice("00000100", "000001", 20D, 20D)
        AddPayment("00000001", "000001", 50D, 50D)
        Harness.Answer("OK")
        Harness.Answer("OK")
        Harness.Run(Sub()
                        v_OpenFormsL(4) = True
                        Dim f As New OpenCredit
                        f.ReceiveVars("ZZ")
                        f.TopLevel = True
                        f.Show()
                        f.m_ApplyAmt.Text = "30.00"
                        f.CmdApply.PerformClick()
                        f.m_ApplyAmt.Text = "0"
                        f.CmdApply.PerformClick()
                        f.Close()
                    End Sub)
        Assert.Equal("Apply Amount cannot be greater then Invoice Balance...", Harness.Messages(0))
        Assert.Equal("Apply Amount must be a positive value...", Harness.Messages(1))
        Assert.Empty(ReadOrders().Distribution)
    End Sub

    <Fact>
    Public Sub PaymentApplicationIsUndone()
        CustomerTests.FreshSession()
        AddCustomer("000001", 60D)
        AddInvoice("00000100", "000001", 100D, 60D)
        AddPayment("00000001", "000001", 40D, 0D)
        Dim dd As New OrdersDataSet
        Dim r As DataRow = dd.Distribution.NewRow()
        r("c_keyid") = "000000010001" : r("c_cashid") = "00000001" : r("c_custno") = "000001" : r("c_invno") = "00000100"
        r("c_refno") = "CHK01" : r("c_dtepaid") = Date.Today : r("c_amtpaid") = 40D : r("c_discamt") = 0D
        dd.Distribution.Rows.Add(r)
        Call New OrdersDataSetTableAdapters.DistributionTableAdapter().Update(dd.Distribution)

        Harness.OnForm(Of VoidPayApp)(Sub(f)
                                          Assert.Equal(1, f.DistributionBindingSource.Count)
                                          f.CmdApply.PerformClick()
                                          f.CmdCancelEdit.PerformClick()
                                      End Sub)
        Harness.Answer("Yes")
        Harness.Expect(Of OrderUpdates)()
        Harness.Run(Sub()
                        Using f As New VoidPayApp
                            f.ReceiveVars("000001")
                            f.TopLevel = True
                            f.ShowDialog()
                        End Using
                    End Sub)
        Dim ds = ReadOrders()
        Assert.Empty(ds.Distribution)
        Assert.Equal(100D, ds.Invoice.Single().c_ibal)
        Assert.Equal(40D, ds.Payment.Single().c_openbal)
        Dim vl_Bill = ReadBilling("000001")
        Assert.Equal(100D, vl_Bill.c_balance)
        Assert.Equal(-40D, vl_Bill.c_pbalance)
        Assert.Equal(60D, vl_Bill.c_cbalance)
    End Sub


    <Fact>
    Public Sub ResetAccountBalanceRecomputesFromTheOpenItems()
        CustomerTests.FreshSession()
        AddCustomer("000001", 999D)
        AddInvoice("00000100", "000001", 100D, 100D)
        AddPayment("00000001", "000001", 30D, 30D)
        Harness.OnForm(Of CustomerAR2)(Sub(f)
                                           f.CmdApply.PerformClick()
                                           Harness.WaitUntil(Function() f.CmdApply.Enabled, 30)
                                           f.CmdCancelEdit.PerformClick()
                                       End Sub)
        Harness.Answer("Yes")
        Harness.Answer("OK")
        Harness.Run(Sub()
                        Using Frm As New CustomerAR2
                            Frm.TopLevel = True
                            Frm.ShowDialog()
                        End Using
                    End Sub, 60)
        Assert.StartsWith("Account Balances ReSet - ", Harness.Messages(1))
        Dim vl_Bill = ReadBilling("000001")
        Assert.Equal(100D, vl_Bill.c_balance)
        Assert.Equal(-30D, vl_Bill.c_pbalance)
        Assert.Equal(70D, vl_Bill.c_cbalance)
    End Sub

    <Fact>
    Public Sub PaymentIsVoidedAndItsApplicationUndone()
        CustomerTests.FreshSession()
        AddCustomer("000001", 60D)
        AddInvoice("00000100", "000001", 100D, 60D)
        AddPayment("00000001", "000001", 40D, 0D)
        Dim dd As New OrdersDataSet
        Dim r As DataRow = dd.Distribution.NewRow()
        r("c_keyid") = "000000010001" : r("c_cashid") = "00000001" : r("c_custno") = "000001" : r("c_invno") = "00000100"
        r("c_refno") = "CHK01" : r("c_dtepaid") = Date.Today : r("c_amtpaid") = 40D : r("c_discamt") = 0D
        dd.Distribution.Rows.Add(r)
        Call New OrdersDataSetTableAdapters.DistributionTableAdapter().Update(dd.Distribution)

        Harness.OnForm(Of VoidPayment)(Sub(f)
                                           f.m_TypeIDFilterCustNo.Text = "000001"
                                           f.CmdApply.PerformClick()
                                           f.CmdCancelEdit.PerformClick()
                                       End Sub)
        Harness.Answer("Yes")
        Harness.Expect(Of OrderUpdates)()
        Harness.Run(Sub()
                        Using xForm As New VoidPayment
                            xForm.TopLevel = True
                            xForm.ShowDialog()
                        End Using
                    End Sub)
        Dim ds = ReadOrders()
        Assert.Empty(ds.Payment)
        Assert.Empty(ds.Distribution)
        Assert.Equal(100D, ds.Invoice.Single().c_ibal)
        Assert.Equal("P", Trim(ds.Invoice.Single().c_statcode))
        Dim hs As New CustomerDataSet
        Call New CustomerDataSetTableAdapters.HistoryTableAdapter().Fill(hs.History)
        Assert.Equal(40D, hs.History.Single().c_debit)
        Assert.Equal("000001000001", Trim(hs.History.Single().c_keyid))
        Dim vl_Bill = ReadBilling("000001")
        Assert.Equal(100D, vl_Bill.c_balance)
        Assert.Equal(0D, vl_Bill.c_pbalance)
        Assert.Equal(100D, vl_Bill.c_cbalance)
    End Sub

    <Fact>
    Public Sub PaymentWithNoAmountIsRefused()
        CustomerTests.FreshSession()
        AddCustomer("000001", 100D)
        AddInvoice("00000100", "000001", 100D, 100D)
        ' a payment type to pick, and the last period closed at the end of last month
        Using cn As New SqlConnection(TestDatabase.ConnectionString)
            cn.Open()
            Call New SqlCommand("INSERT INTO SelOptions (c_keyid, c_typeid, c_codeid, c_selname, c_level, c_active) VALUES ('P00001', '10', '002', '002,Check', '2', 1)", cn).ExecuteNonQuery()
            Dim vl_Close As New SqlCommand("UPDATE Warehouse SET c_lstcldate = @p0 WHERE c_sysid = '001'", cn)
            vl_Close.Parameters.AddWithValue("@p0", New Date(Date.Today.Year, Date.Today.Month, 1).AddDays(-1))
            vl_Close.ExecuteNonQuery()
        End Using
        Harness.Ignore(Of GLUpdates)()
        Harness.Answer("OK")
        Dim vl_Locked As Boolean
        Harness.Run(Sub()
                        f_GetStrDate(True)
                        p_PassValuesC(45, v_StrToDayDate)
                        v_OpenFormsL(3) = True
                        Dim f As New Payment
                        f.ReceiveVars("ZZ")
                        f.TopLevel = True
                        f.Show()
                        Harness.WaitUntil(Function() f.CmdPost.Enabled, 20)
                        f.CmdPost.PerformClick()
                        LeaveBox(f.CashC_dtepaidDateTimePicker)
                        f.CashC_refnoTextBox.Text = "CHK100"
                        LeaveBox(f.CashC_refnoTextBox)
                        f.CashC_amtpaidTextBox.Text = "0.00"
                        LeaveBox(f.CashC_amtpaidTextBox)
                        vl_Locked = Not f.CashC_amtpaidTextBox.Enabled
                        f.CmdCancelEdit.PerformClick()
                        f.Close()
                    End Sub)
        Assert.Equal("Payment Amount must be a positive value...", Harness.Messages.Single())
        Assert.False(vl_Locked)
        Assert.False(v_OpenFormsL(3))
        Assert.Empty(ReadOrders().Payment)
        Assert.Equal(100D, ReadBilling("000001").c_balance)
    End Sub

    <Fact>
    Public Sub QueuedPaymentIsPostedAsAnOpenCredit()
        CustomerTests.FreshSession()
        AddCustomer("000001", 100D)
        AddInvoice("00000100", "000001", 100D, 100D)
        Harness.Ignore(Of GLUpdates)()
        Harness.Expect(Of MiscUpdates)()
        Harness.Answer("Yes")
        Harness.Expect(Of OrderUpdates)()
        Dim vl_Left As Integer = -1
        Harness.Run(Sub()
                        v_OpenFormsL(3) = True
                        Dim f As New PaymentQue
                        f.TopLevel = True
                        f.Show()
                        f.CmdAddNewRec.PerformClick()
                        TypeInCell(f.PaymentDataGridView, "c_custno", "000001")
                        TypeInCell(f.PaymentDataGridView, "c_refno", "CHK500")
                        TypeInCell(f.PaymentDataGridView, "c_amtpaid", "30.00")
                        f.CmdPost.Focus()
                        f.CmdPost.PerformClick()
                        vl_Left = f.PaymentBindingSource.Count
                        f.CmdCancelEdit.PerformClick()
                    End Sub)
        Assert.Equal(0, vl_Left)
        Assert.False(v_OpenFormsL(3))
        Dim vl_Pay = ReadOrders().Payment.Single()
        Assert.Equal("000001", Trim(vl_Pay.c_custno))
        Assert.Equal("Customer 000001", Trim(vl_Pay.c_company))
        Assert.Equal(30D, vl_Pay.c_openbal)
        Dim hs As New CustomerDataSet
        Call New CustomerDataSetTableAdapters.HistoryTableAdapter().Fill(hs.History)
        Assert.Equal(-30D, hs.History.Single().c_credit)
        Assert.Equal("000001000001", Trim(hs.History.Single().c_keyid))
        Assert.Equal(Trim(vl_Pay.c_cashid), Trim(hs.History.Single().c_cashid))
        Dim vl_Bill = ReadBilling("000001")
        Assert.Equal(100D, vl_Bill.c_balance)
        Assert.Equal(-30D, vl_Bill.c_pbalance)
        Assert.Equal(70D, vl_Bill.c_cbalance)
    End Sub

    <Fact>
    Public Sub QueuedPaymentWithoutAccountReferenceOrAmountIsRefused()
        CustomerTests.FreshSession()
        AddCustomer("000001", 100D)
        Harness.Ignore(Of GLUpdates)()
        Harness.Expect(Of MiscUpdates)()
        Harness.Answer("OK")
        Harness.Answer("OK")
        Harness.Answer("OK")
        Harness.Answer("Yes")
        Harness.Run(Sub()
                        v_OpenFormsL(3) = True
                        Dim f As New PaymentQue
                        f.TopLevel = True
                        f.Show()
                        f.CmdAddNewRec.PerformClick()
                        Dim r As DataRowView = f.PaymentBindingSource.Current
                        r("c_custno") = "000009"
                        f.CmdPost.PerformClick()
                        r("c_custno") = "000001"
                        r("c_refno") = ""
                        f.CmdPost.PerformClick()
                        r("c_refno") = "CHK500"
                        f.CmdPost.PerformClick()
                        f.CmdCancelEdit.PerformClick()
                    End Sub)
        Assert.Equal("000009 - Not Found in Billing", Harness.Messages(0))
        Assert.Equal("You should enter something as a Reference to this payment transaction...", Harness.Messages(1))
        Assert.Equal("Payment Amount must be a positive value...", Harness.Messages(2))
        Assert.False(v_OpenFormsL(3))
        Assert.Empty(ReadOrders().Payment)
    End Sub

    ''' <summary>A user typing into a cell of the grid's first row (the column bound to the field).</summary>
    Private Shared Sub TypeInCell(ByVal grid As DataGridView, ByVal field As String, ByVal text As String)
        grid.Focus()
        grid.CurrentCell = grid.Rows(0).Cells(grid.Columns.Cast(Of DataGridViewColumn)().First(Function(c) c.DataPropertyName = field).Index)
        grid.BeginEdit(True)
        grid.EditingControl.Text = text
    End Sub

    ''' <summary>A user leaving a box: its Leave handler runs.</summary>
    Private Shared Sub LeaveBox(ByVal box As Control)
        GetType(Control).GetMethod("OnLeave", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(box, {EventArgs.Empty})
    End Sub
End Class
