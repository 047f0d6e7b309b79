' Receivables and discounts: discount classes in pricing, payments posted to open
' invoices, open credits, a payment application undone, a payment voided, account balances reset.
Imports System.Data.SqlClient
Imports EvmeRel

''' <summary>
''' Drives the receivables and discount screens end to end against a test database and checks the
''' rows they leave behind. Each test resets the data, seeds customers, invoices, payments and
''' distributions through the typed table adapters, then registers per-form scripts and message-box
''' answers with Harness before Run opens the screen. The scripts press the screen's buttons and
''' type into its boxes, while LeaveBox and PickInvoice raise Leave and KeyPress through reflection
''' so the screens' own validation handlers run. Answers are queued in the order the prompts are
''' expected, and Harness.Messages keeps the texts shown. Results are read back through fresh data
''' sets and compared with balances worked out from the seeded amounts.
''' </summary>
Public Class ReceivablesTests

    ''' <summary>
    ''' Inserts one Billing row with no credit limit, putting every seeded customer in discount
    ''' class CLSD07 whatever the test.
    ''' </summary>
    Private Shared Sub AddCustomer(ByVal custno As String, ByVal balance As Decimal)
        Dim ds As New CustomerDataSet
        Dim r As DataRow = ds.Billing.NewRow()
        r("c_custno") = custno : r("c_company") = "Customer " & custno : r("c_active") = True
        r("c_crdlimit") = 0 : r("c_holddays") = 90 : r("c_crdalert") = False : r("c_autoalert") = False : r("c_lockalert") = False
        ' c_cbalance starts equal to c_balance and c_pbalance starts at 0, so the seeded account
        ' satisfies current = balance + previous (100 + 0 = 100); every balance assert below keeps
        ' that relation, e.g. 100 + (−40) = 60 after an undo.
        r("c_balance") = balance : r("c_pbalance") = 0 : r("c_cbalance") = balance : r("c_discclass") = "CLSD07"
        ds.Billing.Rows.Add(r)
        ' The row is written through a new adapter and the local data set is then dropped, so
        ' callers see the stored state only through ReadBilling.
        Call New CustomerDataSetTableAdapters.BillingTableAdapter().Update(ds.Billing)
    End Sub

    ''' <summary>
    ''' Seeds one invoice with status P; total and open balance are passed separately so an invoice
    ''' can start partly paid, as in the undo tests where 100 was sold and 60 is still open.
    ''' </summary>
    Private Shared Sub AddInvoice(ByVal invno As String, ByVal custno As String, ByVal total As Decimal, ByVal balance As Decimal)
        Dim ds As New OrdersDataSet
        Dim r As DataRow = ds.Invoice.NewRow()
        r("c_invno") = invno : r("c_custno") = custno : r("c_company") = "Customer " & custno : r("c_statcode") = "P"
        r("c_totsale") = total : r("c_ibal") = balance : r("c_discbal") = 0 : r("c_discamt") = 0 : r("c_colamt") = 0
        ' The due date is 30 days out and the close date 20 years out; discount and collection
        ' amounts start at zero.
        r("c_dteship") = Date.Today : r("c_dtedue") = Date.Today.AddDays(30) : r("c_dteclosed") = Date.Today.AddYears(20)
        r("c_typeorder") = "S" : r("c_terms") = "Net 30" : r("c_cardid") = "" : r("c_discdays") = 0
        ds.Invoice.Rows.Add(r)
        Call New OrdersDataSetTableAdapters.InvoiceTableAdapter().Update(ds.Invoice)
    End Sub

    ''' <summary>
    ''' Seeds one check payment in warehouse 001, batch 0001; amount is the check and openbal the
    ''' part not yet applied, so 40 paid with 0 open is a fully applied check and 50 with 50 open is
    ''' an open credit.
    ''' </summary>
    Private Shared Sub AddPayment(ByVal cashid As String, ByVal custno As String, ByVal amount As Decimal, ByVal openbal As Decimal)
        Dim ds As New OrdersDataSet
        Dim r As DataRow = ds.Payment.NewRow()
        r("c_cashid") = cashid : r("c_custno") = custno : r("c_company") = "Customer " & custno : r("c_warehouse") = "001"
        ' The reference is CHK followed by the cashid from its seventh character on, so "00000001"
        ' gives "CHK01"; a cashid shorter than six characters makes Substring throw
        ' ArgumentOutOfRangeException.
        r("c_refno") = "CHK" & cashid.Substring(6) : r("c_dtepaid") = Date.Today : r("c_amtpaid") = amount : r("c_openbal") = openbal
        r("c_type") = "002,Check" : r("c_arcode") = "P" : r("c_userid") = "Adm" : r("c_batch") = "0001"
        ds.Payment.Rows.Add(r)
        Call New OrdersDataSetTableAdapters.PaymentTableAdapter().Update(ds.Payment)
    End Sub

    ''' <summary>
    ''' Seeds one application of a payment to an invoice with no discount taken; it changes neither
    ''' the payment's open balance nor the invoice's balance, so callers seed those already reduced.
    ''' </summary>
    Private Shared Sub AddDistribution(ByVal cashid As String, ByVal invno As String, ByVal amount As Decimal)
        Dim ds As New OrdersDataSet
        Dim r As DataRow = ds.Distribution.NewRow()
        ' The key is the cashid followed by 0001, so 00000001 becomes 000000010001, and the
        ' customer is fixed at 000001 whatever payment is passed.
        r("c_keyid") = cashid & "0001" : r("c_cashid") = cashid : r("c_custno") = "000001" : r("c_invno") = invno
        r("c_refno") = "CHK" & cashid.Substring(6) : r("c_dtepaid") = Date.Today : r("c_amtpaid") = amount : r("c_discamt") = 0D
        ds.Distribution.Rows.Add(r)
        Call New OrdersDataSetTableAdapters.DistributionTableAdapter().Update(ds.Distribution)
    End Sub

    ''' <summary>
    ''' Fills all three order tables from the database, so asserts see what the screen saved;
    ''' callers that use Single on a table rely on exactly one row being there.
    ''' </summary>
    Private Shared Function ReadOrders() As OrdersDataSet
        Dim ds As New OrdersDataSet
        Call New OrdersDataSetTableAdapters.InvoiceTableAdapter().Fill(ds.Invoice)
        Call New OrdersDataSetTableAdapters.PaymentTableAdapter().Fill(ds.Payment)
        Call New OrdersDataSetTableAdapters.DistributionTableAdapter().Fill(ds.Distribution)
        Return ds
    End Function

    ''' <summary>
    ''' Loads one customer by number; Single throws InvalidOperationException when the number is
    ''' missing or matches more than one row, so a wrong number fails at the read.
    ''' </summary>
    Private Shared Function ReadBilling(ByVal custno As String) As CustomerDataSet.BillingRow
        Dim ds As New CustomerDataSet
        Call New CustomerDataSetTableAdapters.BillingTableAdapter().FillByCustNo(ds.Billing, custno)
        Return ds.Billing.Single()
    End Function

    ''' <summary>
    ''' Class mode "1" turns code 07 into key CLSD07 and its first rule into CLSD070001; the rule
    ''' gives 10% from 1 piece, so the 10.00 line from PriceLine prices at 10.00 × 0.90 = 9.00 for 1
    ''' piece.
    ''' </summary>
    <Fact>
    Public Sub DiscountClassIsSavedAndUsedInPricing()
        CustomerTests.FreshSession()
        ' This script runs inside the SysDisc dialog opened below: it adds the class, adds a rule
        ' row, fills it through the binding source's current row, saves, then cancels out of the
        ' screen.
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
        ' Queued before Run because the prompt appears while the dialog is modal and no test code
        ' can reach it then.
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
        ' Trim strips any padding the stored key carries; Single also proves the screen made
        ' exactly one class key and one rule.
        Assert.Equal("CLSD07", Trim(ds.SysDisc.Single().c_custno))
        Dim vl_Rule = ds.Discount.Single()
        Assert.Equal("CLSD070001", Trim(vl_Rule.c_codeid))
        Assert.Equal("CLSD07", Trim(vl_Rule.c_custno))

        ' an order line of item type 001 for a customer of discount class CLSD07, priced at 10.00
        PriceLine("CLSD07")
        ' Index 0 carried the list price in; index 1 comes back with the discounted price and the
        ' rule's break quantity.
        Assert.Equal(9D, v_OrderPrice(1))
        Assert.Equal(1S, v_OrderQty(1))
        ' Slot 20 now names which kind of rule won and slot 23 its code, the same slots PriceLine
        ' filled with the customer and the item type on the way in.
        Assert.Equal("Class", f_ReturnValuesC(20, 1))
        Assert.Equal("CLSD070001", f_ReturnValuesC(23, 1))
    End Sub


    ''' <summary>Prices one order line of item type 001 at 10.00 for customer 000001 of the discount class given, as order entry asks OrderUpdates "Discounts".</summary>
    Private Shared Sub PriceLine(ByVal discclass As String)
        ' Clears price slots 0–10 and quantity and discount slots 0–12 so nothing left by an
        ' earlier test is read as this line's result; only index 0 is then set, to the 10.00 list
        ' price.
        For i As Integer = 0 To 10 : v_OrderPrice(i) = 0 : Next
        For i As Integer = 0 To 12 : v_OrderQty(i) = 0 : v_OrderDisc(i) = 0 : Next
        v_OrderPrice(0) = 10D
        ' Slots 20 and 21 carry the customer and the discount class, 22 and 23 the item and its
        ' type; the global and on-sale tests pass an empty class here.
        p_PassValuesC(20, "000001") : p_PassValuesC(21, discclass) : p_PassValuesC(22, "ITEM1") : p_PassValuesC(23, "001")
        p_PassValuesC(24, "") : p_PassValuesC(25, "V00001") : p_PassValuesC(26, "AAABBB") : p_PassValuesC(27, "")
        p_PassValuesC(28, "") : p_PassValuesC(29, "") : p_PassValuesC(30, "")
        Harness.Ignore(Of OrderUpdates)()
        Harness.Run(Sub()
                        Using f As New OrderUpdates
                            ' New String(500) {} has upper bound 500, so the array passed holds
                            ' 501 entries, all Nothing.
                            f.ReceiveVars("Discounts", Date.Now, New String(500) {})
                            f.TopLevel = True
                            f.ShowDialog()
                        End Using
                    End Sub)
    End Sub

    ''' <summary>System > Discounts (Global or On-Sale, by mode): one rule for item type 001, a rate from a quantity, saved.</summary>
    Private Shared Sub SaveRule(ByVal mode As String, ByVal qty As Integer, ByVal rate As Decimal)
        ' Adds one rule row with a quantity break and rate and saves it; no class code is typed,
        ' unlike the class test, because mode "2" (Global) and "3" (On-Sale) make their own key.
        Harness.OnForm(Of SysDisc)(Sub(f)
                                       f.CmdAddNewRec.PerformClick()
                                       Dim r As DataRowView = f.DiscountBindingSource.Current
                                       r("c_descrip") = "Frames"
                                       r("c_itemtype") = "001"
                                       r("c_qty1") = qty
                                       r("c_disc1") = rate
                                       f.CmdSaveAll.PerformClick()
                                       f.CmdCancelEdit.PerformClick()
                                   End Sub)
        Harness.Answer("Yes")
        Harness.Run(Sub()
                        Using f As New SysDisc
                            f.ReceiveVars(mode)
                            f.TopLevel = True
                            f.ShowDialog()
                        End Using
                    End Sub)
    End Sub

    ''' <summary>
    ''' System > Discounts > Global: the GLOBAL key is made on first use and its rule prices the line of
    ''' a customer with no discount class.
    ''' </summary>
    <Fact>
    Public Sub GlobalDiscountIsSavedAndUsedInPricing()
        ' Mode 2 stores the rule under GLOBAL0001 at 10% from 1 piece; PriceLine with no class
        ' then prices 10.00 down to 9.00 for 1 piece and reports the Global source.
        CustomerTests.FreshSession()
        SaveRule("2", 1, 0.1D)
        Dim ds As New CustomerDataSet
        Call New CustomerDataSetTableAdapters.SysDiscTableAdapter().Fill(ds.SysDisc)
        Call New CustomerDataSetTableAdapters.DiscountTableAdapter().Fill(ds.Discount)
        Assert.Equal("GLOBAL", Trim(ds.SysDisc.Single().c_custno))
        Assert.Equal("GLOBAL0001", Trim(ds.Discount.Single().c_codeid))

        PriceLine("")
        Assert.Equal(9D, v_OrderPrice(1))
        Assert.Equal(1S, v_OrderQty(1))
        Assert.Equal("Global", f_ReturnValuesC(20, 1))
        Assert.Equal("GLOBAL0001", f_ReturnValuesC(23, 1))
    End Sub

    ''' <summary>
    ''' System > Discounts > On-Sale: the ONSALE rule, from 5 pieces, is applied after the global one
    ''' and gives the line its lower price.
    ''' </summary>
    <Fact>
    Public Sub OnSaleDiscountIsSavedAndUsedInPricing()
        ' Both rules exist, global 10% from 1 piece and on-sale 25% from 5 pieces; the line ends
        ' at 10.00 × 0.75 = 7.50 with quantity 5, below the global 9.00.
        CustomerTests.FreshSession()
        SaveRule("2", 1, 0.1D)
        SaveRule("3", 5, 0.25D)
        Dim ds As New CustomerDataSet
        Call New CustomerDataSetTableAdapters.DiscountTableAdapter().Fill(ds.Discount)
        ' Single is filtered by code because the table now holds two rules, GLOBAL0001 and
        ' ONSALE0001, and an unfiltered Single would throw.
        Assert.Equal("ONSALE", Trim(ds.Discount.Single(Function(r) Trim(r.c_codeid) = "ONSALE0001").c_custno))

        PriceLine("")
        Assert.Equal(7.5D, v_OrderPrice(1))
        Assert.Equal(5S, v_OrderQty(1))
        Assert.Equal("OnSale", f_ReturnValuesC(20, 1))
        Assert.Equal("ONSALE0001", f_ReturnValuesC(23, 1))
    End Sub

    ''' <summary>A class code of one character, and a rule with no rate, are refused with the code's messages.</summary>
    <Fact>
    Public Sub BadClassCodeAndRuleWithoutRateAreRefused()
        ' The one-character code 7 is refused and adds nothing; 07 is then accepted, and a rule
        ' with an item type but no rate is refused too. The Discount table must stay empty, so a
        ' refused rule is never written.
        CustomerTests.FreshSession()
        Harness.OnForm(Of SysDisc)(Sub(f)
                                       f.m_ClassCode.Text = "7"
                                       f.CmdAddClass.PerformClick()
                                       f.m_ClassCode.Text = "07"
                                       f.CmdAddClass.PerformClick()
                                       f.CmdAddNewRec.PerformClick()
                                       CType(f.DiscountBindingSource.Current, DataRowView)("c_itemtype") = "001"
                                       f.CmdSaveAll.PerformClick()
                                       f.CmdCancelEdit.PerformClick()
                                   End Sub)
        ' Three answers in the order the prompts come: two OKs for the two refusals, then Yes for
        ' the unsaved-changes prompt checked in Messages(2).
        Harness.Answer("OK")
        Harness.Answer("OK")
        Harness.Answer("Yes")
        Harness.Run(Sub()
                        Using f As New SysDisc
                            f.ReceiveVars("1")
                            f.TopLevel = True
                            f.ShowDialog()
                        End Using
                    End Sub)
        Assert.Equal("Invalid Input - Must be at least 2 characters long", Harness.Messages(0))
        Assert.Equal("Invalid Input.. Value must be greater than Zero and not Blank..", Harness.Messages(1))
        Assert.StartsWith("Changes made during this session have NOT been updated", Harness.Messages(2))
        Dim ds As New CustomerDataSet
        Call New CustomerDataSetTableAdapters.DiscountTableAdapter().Fill(ds.Discount)
        Assert.Empty(ds.Discount)
    End Sub

    <Fact>
    Public Sub OpenCreditIsAppliedToAnOpenInvoice()
        ' Invoice 100 open against a 50 check with all 50 unapplied: applying the offered 50.00
        ' leaves the payment at 0 open, the invoice at 100 − 50 = 50 and still P, one distribution
        ' keyed 000000010001, and the customer at 50 balance, 0 previous, 50 current.
        CustomerTests.FreshSession()
        AddCustomer("000001", 100D)
        AddInvoice("00000100", "000001", 100D, 100D)
        AddPayment("00000001", "000001", 50D, 50D)
        ' Post Shipments offers it for the customer of the order just posted, on the ship date
        Dim vl_Apply As String = ""
        Harness.OnForm(Of OpenCredit)(Sub(f)
                                          ' Read before Apply, so the test checks the amount the
                                          ' screen offered and not one typed in.
                                          vl_Apply = f.m_ApplyAmt.Text
                                          f.CmdApply.PerformClick()
                                          f.CmdSaveAll.PerformClick()
                                      End Sub)
        Harness.Answer("Yes")
        Harness.Ignore(Of OrderUpdates)()
        Harness.Run(Sub()
                        ' Today's date string goes into slot 45 and open-form flag 4 is raised
                        ' before the screen opens; the flag must be cleared again by the time the
                        ' screen closes, as asserted below.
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
        ' Invoice 20 open against a 50 credit: 30.00 is above the invoice's 20 and 0 is not
        ' positive, so each Apply is refused with its own message and no distribution is written.
        CustomerTests.FreshSession()
        AddCustomer("000001", 20D)
        AddInvoice("00000100", "000001", 20D, 20D)
        AddPayment("00000001", "000001", 50D, 50D)
        Harness.Answer("OK")
        Harness.Answer("OK")
        ' Show rather than ShowDialog keeps this code running while the form is up, so the lambda
        ' types and clicks directly and closes the form itself.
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
        ' Seeds a 40 application already made: invoice 100 with 60 open, payment 40 with 0 open,
        ' customer at 60. Undoing it removes the distribution and gives both amounts back: invoice
        ' 60 + 40 = 100, payment 0 + 40 = 40 open, customer 100 balance, −40 previous, 60 current.
        CustomerTests.FreshSession()
        AddCustomer("000001", 60D)
        AddInvoice("00000100", "000001", 100D, 60D)
        AddPayment("00000001", "000001", 40D, 0D)
        AddDistribution("00000001", "00000100", 40D)

        Harness.OnForm(Of VoidPayApp)(Sub(f)
                                          ' The screen must list the one seeded distribution for
                                          ' customer 000001 before Apply undoes it.
                                          Assert.Equal(1, f.DistributionBindingSource.Count)
                                          f.CmdApply.PerformClick()
                                          f.CmdCancelEdit.PerformClick()
                                      End Sub)
        Harness.Answer("Yes")
        Harness.Ignore(Of OrderUpdates)()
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
        ' Billing is seeded at 999 so only a recomputation can give the expected figures. Invoice
        ' 00000101's 50 is covered by distribution 00000002, which has no payment row; after the
        ' reset it counts as 0, so balance is 100, previous −30 from the open check, current 100 −
        ' 30 = 70.
        CustomerTests.FreshSession()
        AddCustomer("000001", 999D)
        AddInvoice("00000100", "000001", 100D, 100D)
        AddPayment("00000001", "000001", 30D, 30D)
        ' A second invoice, paid in full by a distribution its stored balance does not show yet.
        AddInvoice("00000101", "000001", 50D, 50D)
        AddDistribution("00000002", "00000101", 50D)
        Harness.OnForm(Of CustomerAR2)(Sub(f)
                                           f.CmdApply.PerformClick()
                                           ' The script waits, up to 30, for Apply to be enabled
                                           ' again before cancelling; the surrounding Run is given
                                           ' 60 to allow for it.
                                           Harness.WaitUntil(Function() f.CmdApply.Enabled, 30)
                                           f.CmdCancelEdit.PerformClick()
                                       End Sub)
        ' Yes answers the confirmation and OK the notice that follows, which is why the reset text
        ' is read from Messages(1).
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
        ' The reworked invoice is closed and keeps its card ID.
        Dim vl_Inv = ReadOrders().Invoice.FindByc_invno("00000101")
        Assert.Equal(0D, vl_Inv.c_ibal)
        Assert.Equal("C", Trim(vl_Inv.c_statcode))
        ' AddInvoice seeded the card ID as an empty string, so this checks the rework leaves it
        ' empty.
        Assert.Equal("", Trim(vl_Inv.c_cardid))
    End Sub

    <Fact>
    Public Sub PaymentIsVoidedAndItsApplicationUndone()
        ' Same seed as the undo test, but voiding deletes the payment along with its distribution:
        ' the invoice returns to 100 and stays P, one history row debits the 40, and the customer
        ' ends at 100 balance, 0 previous, 100 current, with no open credit left.
        CustomerTests.FreshSession()
        AddCustomer("000001", 60D)
        AddInvoice("00000100", "000001", 100D, 60D)
        AddPayment("00000001", "000001", 40D, 0D)
        AddDistribution("00000001", "00000100", 40D)

        Harness.OnForm(Of VoidPayment)(Sub(f)
                                           ' The customer filter is typed before Apply so the void
                                           ' acts on customer 000001's payment.
                                           f.m_TypeIDFilterCustNo.Text = "000001"
                                           f.CmdApply.PerformClick()
                                           f.CmdCancelEdit.PerformClick()
                                       End Sub)
        Harness.Answer("Yes")
        Harness.Ignore(Of OrderUpdates)()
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
    Public Sub PaymentIsAppliedToAnOpenInvoice()
        ' A 100 check fully applied to the 100 invoice: payment 0 open, one distribution of 100,
        ' invoice at 0 and closed (C), customer balance 0; with the full journal kept, two journal
        ' rows under the check reference total 100 in debits and 100 in credits.
        CustomerTests.FreshSession()
        AddCustomer("000001", 100D)
        AddInvoice("00000100", "000001", 100D, 100D)
        ' CloseLastMonth(True) sets the warehouse journal flag in the database, and LogOn follows
        ' it so the flag is read into the session.
        CloseLastMonth(True)
        Session.LogOn()
        ' The save opens these update forms; they are registered with Ignore rather than given a
        ' script.
        Harness.Ignore(Of GLUpdates)()
        Harness.Ignore(Of MiscUpdates)()
        Harness.Answer("Yes")   ' Save All?
        Harness.Ignore(Of OrderUpdates)()
        Harness.Run(Sub()
                        Dim f = OpenPayments()
                        StartCheck(f, "CHK100", "100.00")
                        ApplyOffered(f)
                        f.CmdApply.PerformClick()
                        f.CmdSaveAll.PerformClick()
                        ' The test waits for Post to be enabled again and Timer1 to stop before
                        ' closing, so the asserts below read the rows the save wrote.
                        Harness.WaitUntil(Function() f.CmdPost.Enabled AndAlso Not f.Timer1.Enabled, 20)
                        f.Close()
                    End Sub, 60)
        Dim ds = ReadOrders()
        Dim vl_Pay = ds.Payment.Single()
        Assert.Equal(100D, vl_Pay.c_amtpaid)
        Assert.Equal(0D, vl_Pay.c_openbal)
        Assert.Equal("CHK100", Trim(vl_Pay.c_refno))
        Assert.Equal("002,Check", Trim(vl_Pay.c_type))
        Dim vl_Dist = ds.Distribution.Single()
        Assert.Equal(Trim(vl_Pay.c_cashid), Trim(vl_Dist.c_cashid))
        Assert.Equal("00000100", Trim(vl_Dist.c_invno))
        Assert.Equal(100D, vl_Dist.c_amtpaid)
        Assert.Equal(0D, ds.Invoice.Single().c_ibal)
        Assert.Equal("C", Trim(ds.Invoice.Single().c_statcode))
        Assert.Equal(0D, ReadBilling("000001").c_balance)
        ' the journal: the check debited, receivables credited
        Dim gs As New GeneralDataSet
        Call New GeneralDataSetTableAdapters.JournalTableAdapter().Fill(gs.Journal)
        Assert.Equal(2, gs.Journal.Count)
        Assert.All(gs.Journal, Sub(j) Assert.Equal("CHK100", Trim(j.c_refno)))
        Assert.Equal(100D, gs.Journal.Sum(Function(j) j.c_debit))
        Assert.Equal(100D, gs.Journal.Sum(Function(j) j.c_credit))
    End Sub

    ''' <summary>
    ''' Receivables > Post Payments (Global): one check applied to two invoices, then another
    ''' customer's check, all saved by one Save All; each application and each payment keeps its
    ''' own row.
    ''' </summary>
    <Fact>
    Public Sub ChecksOfTwoCustomersAppliedToThreeInvoicesAreAllSaved()
        ' Customer 000001's 150 check covers its invoices of 100 and 50, and 000002's 80 check its
        ' one 80 invoice, all written by one Save All: two payments at 0 open, three distributions
        ' of 50, 80 and 100, every invoice closed at 0, both customers at 0.
        CustomerTests.FreshSession()
        AddCustomer("000001", 150D)
        AddCustomer("000002", 80D)
        AddInvoice("00000100", "000001", 100D, 100D)
        AddInvoice("00000101", "000001", 50D, 50D)
        AddInvoice("00000200", "000002", 80D, 80D)
        CloseLastMonth(True)
        Session.LogOn()
        Harness.Ignore(Of GLUpdates)()
        Harness.Ignore(Of MiscUpdates)()
        Harness.Answer("Yes")   ' Save All?
        Harness.Ignore(Of OrderUpdates)()
        Harness.Run(Sub()
                        Dim f = OpenPayments()
                        ' Select first so the filter box has focus when its text changes, as when
                        ' a user types it; StartCheck and the picks that follow then act for this
                        ' customer.
                        f.m_TypeIDFilterCustNo.Select()
                        f.m_TypeIDFilterCustNo.Text = "000001"
                        StartCheck(f, "CHK500", "150.00")
                        ' Grid rows 0 and 1 each take their offered amount, using up the check as
                        ' 100 + 50 = 150.
                        For vl_Row As Integer = 0 To 1
                            ApplyOffered(f, vl_Row)
                        Next
                        f.CmdApply.PerformClick()
                        f.m_TypeIDFilterCustNo.Select()
                        f.m_TypeIDFilterCustNo.Text = "000002"
                        StartCheck(f, "CHK800", "80.00")
                        ApplyOffered(f)
                        f.CmdApply.PerformClick()
                        f.CmdSaveAll.PerformClick()
                        Harness.WaitUntil(Function() f.CmdPost.Enabled AndAlso Not f.Timer1.Enabled, 20)
                        f.Close()
                    End Sub, 60)
        Dim ds = ReadOrders()
        ' Sorted before comparing, so the assert does not depend on the order the rows come back
        ' in.
        Assert.Equal({"CHK500", "CHK800"}, ds.Payment.Select(Function(p) Trim(p.c_refno)).OrderBy(Function(x) x))
        Assert.All(ds.Payment, Sub(p) Assert.Equal(0D, p.c_openbal))
        Assert.Equal({"00000100", "00000101", "00000200"}, ds.Distribution.Select(Function(d) Trim(d.c_invno)).OrderBy(Function(x) x))
        Assert.Equal({50D, 80D, 100D}, ds.Distribution.Select(Function(d) d.c_amtpaid).OrderBy(Function(x) x))
        Assert.All(ds.Invoice, Sub(i) Assert.Equal("C", Trim(i.c_statcode)))
        Assert.All(ds.Invoice, Sub(i) Assert.Equal(0D, i.c_ibal))
        Assert.Equal(0D, ReadBilling("000001").c_balance)
        Assert.Equal(0D, ReadBilling("000002").c_balance)
    End Sub

    ''' <summary>
    ''' Receivables > Post Payments (Single) from the program's start: the customer picked in the
    ''' pick list gets the payment screen to himself, which closes after its save and hands back to
    ''' the pick list.
    ''' </summary>
    <Fact>
    Public Sub PaymentForThePickedCustomerIsPostedFromPostPaymentsSingle()
        ' Fresh instead of FreshSession because this test runs from the program's start: trial,
        ' licence, logon as admin and company choice each get a script or call before the menu
        ' opens.
        TestDatabase.Fresh()
        AddCustomer("000001", 30D)
        AddCustomer("000002", 100D)
        AddInvoice("00000100", "000001", 30D, 30D)
        AddInvoice("00000200", "000002", 100D, 100D)
        CloseLastMonth(False)
        StartTests.ContinueTrial(True)
        Harness.OnForm(Of AssignLic)(Sub(f) f.CmdApply.PerformClick())
        StartTests.LogOn("admin")
        Harness.OnForm(Of AssignComp)(Sub(f) f.CmdApply.PerformClick())
        ' the new cash id, the batch number, and the logout when the main menu closes
        Harness.Ignore(Of MiscUpdates)()
        Harness.Ignore(Of GLUpdates)()
        ' The first CustSelection script picks 000002, the Payment script posts its 100 check, and
        ' the second CustSelection script, registered later, cancels the pick list when the
        ' payment screen hands back.
        Harness.OnForm(Of CustSelection)(Sub(f)
                                             f.m_TypeIDFilter.Text = "000002"
                                             f.CmdApply.PerformClick()
                                         End Sub)
        Harness.OnForm(Of Payment)(Sub(f)
                                       ' Post is enabled only once the screen is loaded, so the
                                       ' script waits for it, as OpenPayments does, before
                                       ' starting the check.
                                       Harness.WaitUntil(Function() f.CmdPost.Enabled, 20)
                                       StartCheck(f, "CHK200", "100.00")
                                       ApplyOffered(f)
                                       f.CmdApply.PerformClick()
                                       f.CmdSaveAll.PerformClick()
                                   End Sub)
        Harness.Answer("Yes")   ' Save All?
        Harness.Ignore(Of OrderUpdates)()
        Harness.OnForm(Of CustSelection)(Sub(f) f.CmdCancelEdit.PerformClick())
        ' Run is given 90 for the whole start-up chain; the menu item is clicked only after the
        ' menu is shown.
        Harness.Run(Sub()
                        Dim m As New MainMenu
                        m.Show()
                        m.MunTranPaymentsSingle.PerformClick()
                        m.Close()
                    End Sub, 90)
        Dim ds = ReadOrders()
        Dim vl_Pay = ds.Payment.Single()
        Assert.Equal("000002", Trim(vl_Pay.c_custno))
        Assert.Equal(100D, vl_Pay.c_amtpaid)
        Assert.Equal(0D, vl_Pay.c_openbal)
        Dim vl_Dist = ds.Distribution.Single()
        Assert.Equal("00000200", Trim(vl_Dist.c_invno))
        Assert.Equal(100D, vl_Dist.c_amtpaid)
        Assert.Equal(0D, ds.Invoice.Single(Function(r) Trim(r.c_invno) = "00000200").c_ibal)
        ' Customer 000001's 30 invoice and balance stay as seeded, so only the picked customer was
        ' posted.
        Assert.Equal(30D, ds.Invoice.Single(Function(r) Trim(r.c_invno) = "00000100").c_ibal)
        Assert.Equal(0D, ReadBilling("000002").c_balance)
        Assert.Equal(30D, ReadBilling("000001").c_balance)
    End Sub

    ''' <summary>
    ''' A check above the invoice's balance pays the invoice off and leaves the rest on the account
    ''' as open credit: the payment keeps it as its open balance, the customer's previous balance
    ''' goes negative, and the journal credits it apart from receivables.
    ''' </summary>
    <Fact>
    Public Sub PaymentAboveTheInvoiceBalanceLeavesAnOpenCredit()
        ' A 150 check against a 100 invoice: 100 is applied, 150 − 100 = 50 stays as the payment's
        ' open balance, the invoice is paid to 0, and the customer ends at 0 balance, −50
        ' previous, 0 + (−50) = −50 current; the journal debits 150 and credits 100 and 50 on
        ' separate rows.
        CustomerTests.FreshSession()
        AddCustomer("000001", 100D)
        AddInvoice("00000100", "000001", 100D, 100D)
        CloseLastMonth(True)
        Session.LogOn()
        Harness.Ignore(Of GLUpdates)()
        Harness.Ignore(Of MiscUpdates)()
        Harness.Answer("Yes")   ' Save All?
        Harness.Ignore(Of OrderUpdates)()
        Harness.Run(Sub()
                        Dim f = OpenPayments()
                        StartCheck(f, "CHK150", "150.00")
                        ApplyOffered(f)
                        f.CmdApply.PerformClick()
                        f.CmdSaveAll.PerformClick()
                        Harness.WaitUntil(Function() f.CmdPost.Enabled AndAlso Not f.Timer1.Enabled, 20)
                        f.Close()
                    End Sub, 60)
        Dim ds = ReadOrders()
        Assert.Equal(150D, ds.Payment.Single().c_amtpaid)
        Assert.Equal(50D, ds.Payment.Single().c_openbal)
        Assert.Equal(100D, ds.Distribution.Single().c_amtpaid)
        Assert.Equal(0D, ds.Invoice.Single().c_ibal)
        Dim vl_Bill = ReadBilling("000001")
        Assert.Equal(0D, vl_Bill.c_balance)
        Assert.Equal(-50D, vl_Bill.c_pbalance)
        Assert.Equal(-50D, vl_Bill.c_cbalance)
        Dim gs As New GeneralDataSet
        Call New GeneralDataSetTableAdapters.JournalTableAdapter().Fill(gs.Journal)
        Assert.Equal({150D}, gs.Journal.Where(Function(j) j.c_debit <> 0).Select(Function(j) j.c_debit))
        Assert.Equal({50D, 100D}, gs.Journal.Where(Function(j) j.c_credit <> 0).Select(Function(j) j.c_credit).OrderBy(Function(x) x))
    End Sub

    ''' <summary>
    ''' The payment screen refuses a payment date in the closed period, and an amount applied above
    ''' the invoice's balance or above what is left of the payment, each with its own message.
    ''' </summary>
    <Fact>
    Public Sub PaymentOutsideThePeriodOrAppliedAboveABalanceIsRefused()
        ' Three refusals, each answered OK: a payment date equal to the closed date, then 120.00
        ' against the 100 invoice, then 80.00 against the 50 check. Nothing is saved and the
        ' invoice keeps its 100.
        CustomerTests.FreshSession()
        AddCustomer("000001", 100D)
        AddInvoice("00000100", "000001", 100D, 100D)
        CloseLastMonth(False)
        Harness.Ignore(Of GLUpdates)()
        For i As Integer = 1 To 3 : Harness.Answer("OK") : Next
        Harness.Run(Sub()
                        Dim f = OpenPayments()
                        ' Post is pressed here so the date can be tried before StartCheck, which
                        ' is then told not to press it again.
                        f.CmdPost.PerformClick()
                        ' New Date(year, month, 1).AddDays(-1) is the last day of the previous
                        ' month, e.g. 31 January when today is in February, and it rolls January
                        ' back to 31 December; it equals the close date CloseLastMonth wrote.
                        f.CashC_dtepaidDateTimePicker.Value = New Date(Date.Today.Year, Date.Today.Month, 1).AddDays(-1)
                        LeaveBox(f.CashC_dtepaidDateTimePicker)
                        ' Reset to today so the rest of the posting passes the period check.
                        f.CashC_dtepaidDateTimePicker.Value = Date.Today
                        StartCheck(f, "CHK50", "50.00", False)
                        PickInvoice(f)
                        f.m_PayAmtApply.Text = "120.00"
                        LeaveBox(f.m_PayAmtApply)
                        ' 80.00 fits under the invoice's 100 but not under the 50 check, so this
                        ' refusal is the payment-balance one.
                        f.m_PayAmtApply.Text = "80.00"
                        LeaveBox(f.m_PayAmtApply)
                        f.CmdCancelEdit.PerformClick()
                        f.Close()
                    End Sub)
        Assert.Equal({"You CANNOT Post Payments Into Previous Period... Set The Payment Date Into Current Period...",
                      "Apply Amount cannot be greater then Invoice Balance...",
                      "Apply Amount cannot be greater then the Payment Open Balance Amount..."}, Harness.Messages)
        Assert.Empty(ReadOrders().Payment)
        Assert.Equal(100D, ReadOrders().Invoice.Single().c_ibal)
    End Sub

    ''' <summary>Receivables > Post Payments (Global), as the menu opens it; returns once the customers are loaded.</summary>
    Private Shared Function OpenPayments() As Payment
        ' Puts today's date in slot 45 and raises open-form flag 3, then shows the screen
        ' modelessly so the caller keeps control; waiting for Post to be enabled is how the helper
        ' knows the customers are loaded.
        f_GetStrDate(True)
        p_PassValuesC(45, v_StrToDayDate)
        v_OpenFormsL(3) = True
        Dim f As New Payment
        f.ReceiveVars("ZZ")
        f.TopLevel = True
        f.Show()
        Harness.WaitUntil(Function() f.CmdPost.Enabled, 20)
        Return f
    End Function

    ''' <summary>Post (unless already posting) for the current customer: the date, a check with its reference and amount, Done.</summary>
    Private Shared Sub StartCheck(ByVal f As Payment, ByVal refno As String, ByVal amount As String, Optional ByVal post As Boolean = True)
        ' Each field is typed then left through LeaveBox so its Leave handler runs in the order a
        ' user would tab, date, reference, amount, type, before Done; the date keeps whatever
        ' value the picker already holds.
        If post Then f.CmdPost.PerformClick()
        LeaveBox(f.CashC_dtepaidDateTimePicker)
        f.CashC_refnoTextBox.Text = refno
        LeaveBox(f.CashC_refnoTextBox)
        f.CashC_amtpaidTextBox.Text = amount
        LeaveBox(f.CashC_amtpaidTextBox)
        ' The type text is stored on the payment as given, which the applied-payment test checks
        ' as "002,Check".
        f.CashC_typeComboBox.Text = "002,Check"
        LeaveBox(f.CashC_typeComboBox)
        f.CashCmdDone.PerformClick()
    End Sub

    ''' <summary>The user picks an invoice (the first unless told), takes the offered amount, tabs through the discount and applies it.</summary>
    Private Shared Sub ApplyOffered(ByVal f As Payment, Optional ByVal row As Integer = 0)
        ' Picking the invoice brings up the offered amount; focus then moves from the discount box
        ' to the next tab stop, forward, tab stops only, into nested controls and wrapping, as Tab
        ' would, before Apply is pressed.
        PickInvoice(f, row)
        f.m_PayAmtDiscount.Select()
        f.SelectNextControl(f.m_PayAmtDiscount, True, True, True, True)
        f.CashCmdApply.PerformClick()
    End Sub

    ''' <summary>"S" on an invoice row (the first unless told) picks it for the payment.</summary>
    Private Shared Sub PickInvoice(ByVal f As Payment, Optional ByVal row As Integer = 0)
        ' Sets the current cell to column 0 of the wanted row, then raises KeyPress with 's' on
        ' the grid through reflection, because OnKeyPress is protected; Rows(row) throws
        ' ArgumentOutOfRangeException if the grid lists fewer rows.
        f.InvoiceDataGridView.CurrentCell = f.InvoiceDataGridView.Rows(row).Cells(0)
        GetType(Control).GetMethod("OnKeyPress", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(f.InvoiceDataGridView, {New KeyPressEventArgs("s"c)})
    End Sub

    ''' <summary>
    ''' The last period closed at the end of last month; with fullJournal warehouse 001 keeps the full
    ''' journal (c_holdsys, read at logon as warehouse option 12).
    ''' </summary>
    Private Shared Sub CloseLastMonth(ByVal fullJournal As Boolean)
        ' Writes the close date and the c_holdsys flag for warehouse 001 straight to the database
        ' with parameters; nothing already loaded is changed, so tests that need the flag log on
        ' again afterwards.
        Using cn As New SqlConnection(TestDatabase.ConnectionString)
            cn.Open()
            Dim vl_Close As New SqlCommand("UPDATE Warehouse SET c_lstcldate = @p0, c_holdsys = @p1 WHERE c_sysid = '001'", cn)
            vl_Close.Parameters.AddWithValue("@p0", New Date(Date.Today.Year, Date.Today.Month, 1).AddDays(-1))
            vl_Close.Parameters.AddWithValue("@p1", fullJournal)
            vl_Close.ExecuteNonQuery()
        End Using
    End Sub

    <Fact>
    Public Sub PaymentWithNoAmountIsRefused()
        ' The period is closed inline here rather than through CloseLastMonth, and only the date
        ' is set. A 0.00 amount gives one message, the amount box stays enabled for another try,
        ' flag 3 is cleared on close, and no payment is written.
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
                        ' Captured inside Run while the form is still open, since the asserts
                        ' after Run can no longer reach the box.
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
        ' A 30 check for 000001 entered in the queue grid and posted: the grid empties, the
        ' payment takes its company from billing and keeps all 30 open, a history row credits −30
        ' under the payment's cashid, and the customer ends at 100 balance, −30 previous, 100 − 30
        ' = 70 current.
        CustomerTests.FreshSession()
        AddCustomer("000001", 100D)
        AddInvoice("00000100", "000001", 100D, 100D)
        Harness.Ignore(Of GLUpdates)()
        Harness.Ignore(Of MiscUpdates)()
        Harness.Answer("Yes")
        Harness.Ignore(Of OrderUpdates)()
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
                        ' Focus leaves the grid before Post so the grid can end the edit of the
                        ' last cell typed into.
                        f.CmdPost.Focus()
                        f.CmdPost.PerformClick()
                        ' Read before cancelling, so it is the count left right after posting.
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
        ' Posting is tried three times on one row: unknown customer 000009, then no reference,
        ' then a reference but no amount, each refused with its own message; a fourth answer, Yes,
        ' is queued as well, and no payment is written.
        CustomerTests.FreshSession()
        AddCustomer("000001", 100D)
        Harness.Ignore(Of GLUpdates)()
        Harness.Ignore(Of MiscUpdates)()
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
                        ' Values go straight into the bound row, bypassing the grid editor that
                        ' TypeInCell uses, so only Post's own checks are exercised.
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
        ' Finds the column by its bound field name, not its header or position; First throws
        ' InvalidOperationException if no column is bound to that field. BeginEdit(True) starts an
        ' edit with the content selected, and the text goes into the editing control, so the row
        ' gets it only when the edit ends.
        grid.Focus()
        grid.CurrentCell = grid.Rows(0).Cells(grid.Columns.Cast(Of DataGridViewColumn)().First(Function(c) c.DataPropertyName = field).Index)
        grid.BeginEdit(True)
        grid.EditingControl.Text = text
    End Sub

    ''' <summary>A user leaving a box: its Leave handler runs.</summary>
    Private Shared Sub LeaveBox(ByVal box As Control)
        ' Calls the protected Control.OnLeave through reflection, which raises Leave on the box
        ' without moving focus, so handlers wired to Leave run even when the form is not active.
        GetType(Control).GetMethod("OnLeave", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(box, {EventArgs.Empty})
    End Sub
End Class
