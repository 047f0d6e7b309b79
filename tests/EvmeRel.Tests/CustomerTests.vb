' Customers: the customer file (billing and ship-to accounts).
Imports EvmeRel

Public Class CustomerTests

    ''' <summary>
    ''' A fresh database and the session the start leaves (with the user's defaults the logon reads:
    ''' saves are confirmed, and the active warehouses the warehouse choice lists); the shared progress window is made and first shown on the UI thread,
    ''' as the start does (Mono cannot map it first inside a Load).
    ''' </summary>
    Friend Shared Sub FreshSession()
        TestDatabase.Fresh()
        Harness.Run(Sub()
                        ' The shared window is assigned before p_ProGressBar so that the call has
                        ' a window to show.
                        v_WorkProGressBar = New ProGressBar()
                        p_ProGressBar(True, "Retrieving System Data........", 2)
                        v_WorkProGressBar.Hide()
                        Session.LogOn()
                        Dim vl_Sys As New SystemDataSet
                        ' The defaults are taken from the first user row, so the fresh database
                        ' must hold at least one user.
                        Call New SystemDataSetTableAdapters.UsersTableAdapter().Fill(vl_Sys.Users)
                        v_UserDefaults = Trim(vl_Sys.Users(0).c_defaults)
                        ' Only slot 0 of the warehouse list is set. A new ship-to stores that text
                        ' in c_misc5, as the first test checks.
                        v_cWarehouseCodes(0) = "001 Main Warehouse"
                    End Sub)
    End Sub

    ''' <summary>File > Customer File (Global): a new customer with its address and terms, and a ship-to, saved.</summary>
    Friend Shared Sub NewCustomerWithShipTo(ByVal company As String)
        Harness.Ignore(Of MiscUpdates)()
        ' The queued Yes answers the confirmation raised by the save.
        Harness.Answer("Yes")
        Harness.Run(Sub()
                        ' The flag is set before the form opens. NewCustomerWithShipToIsSaved
                        ' expects it to be False again once the form has closed.
                        v_OpenFormsL(0) = True
                        Dim f As New Customer
                        f.ReceiveVars("ZZ")
                        f.TopLevel = True
                        f.Show()
                        ' The new row becomes the binding source's Current. Values are written
                        ' into its columns directly rather than typed into text boxes.
                        f.CmdAddNewRec.PerformClick()
                        CType(f.BillingBindingSource.Current, DataRowView)("c_company") = company
                        CType(f.BillingBindingSource.Current, DataRowView)("c_locphone") = "555-123-4567"
                        CType(f.BillingBindingSource.Current, DataRowView)("c_addr1") = "12 Elm Street"
                        CType(f.BillingBindingSource.Current, DataRowView)("c_city") = "Dayton"
                        CType(f.BillingBindingSource.Current, DataRowView)("c_state") = "OH"
                        CType(f.BillingBindingSource.Current, DataRowView)("c_zip") = "45402"
                        CType(f.BillingBindingSource.Current, DataRowView)("c_terms") = "Net 30"
                        f.CmdAddShipTo.PerformClick()
                        CType(f.ShipToBindingSource.Current, DataRowView)("c_company") = company & " Store"
                        CType(f.ShipToBindingSource.Current, DataRowView)("c_shipvia") = "Truck"
                        f.CmdSaveAll.PerformClick()
                        f.Close()
                    End Sub)
    End Sub

    <Fact>
    Public Sub NewCustomerWithShipToIsSaved()
        FreshSession()
        NewCustomerWithShipTo("Acme Frames")
        Assert.False(v_OpenFormsL(0))

        Dim ds As New CustomerDataSet
        Call New CustomerDataSetTableAdapters.BillingTableAdapter().Fill(ds.Billing)
        Call New CustomerDataSetTableAdapters.ShipToTableAdapter().Fill(ds.ShipTo)
        ' Single throws unless the save left exactly one billing row and one ship-to row.
        Dim vl_Bill = ds.Billing.Single()
        Dim vl_Ship = ds.ShipTo.Single()
        ' numbers of their own: the reports take 000000 as all customers and all ship-tos
        Assert.Equal("000001", vl_Bill.c_custno)
        Assert.Equal("Acme Frames", vl_Bill.c_company)
        ' c_selname joins the customer number and company with a comma.
        Assert.Equal("000001,Acme Frames", vl_Bill.c_selname)
        Assert.True(vl_Bill.c_active)
        ' Ship-tos are numbered separately, so the first ship-to also gets 000001.
        Assert.Equal("000001", vl_Ship.c_shipno)
        Assert.Equal("000001", vl_Ship.c_custno)
        Assert.Equal("Acme Frames Store", vl_Ship.c_company)
        Assert.Equal("555-123-4567", vl_Ship.c_locphone)
        Assert.Equal("001 Main Warehouse", vl_Ship.c_misc5)

    End Sub

    <Fact>
    Public Sub CustomerWithoutACompanyNameIsRefused()
        FreshSession()
        Harness.Ignore(Of MiscUpdates)()
        ' The answers are consumed in order. OK dismisses the short-name message and Yes answers
        ' the prompt about unsaved changes; these are Messages(0) and (1) below.
        Harness.Answer("OK")
        Harness.Answer("Yes")
        Harness.Run(Sub()
                        v_OpenFormsL(0) = True
                        Dim f As New Customer
                        f.ReceiveVars("CL")
                        f.TopLevel = True
                        f.Show()
                        f.CmdAddNewRec.PerformClick()
                        ' "AB" has 2 characters, one short of the 3-character minimum.
                        CType(f.BillingBindingSource.Current, DataRowView)("c_company") = "AB"
                        f.CmdSaveAll.PerformClick()
                        f.Close()
                    End Sub)
        Assert.Equal("Invalid Input - Must be at least 3 characters long", Harness.Messages(0))
        Assert.StartsWith("Changes made during this session have NOT been updated", Harness.Messages(1))
        Dim ds As New CustomerDataSet
        Call New CustomerDataSetTableAdapters.BillingTableAdapter().Fill(ds.Billing)
        ' The refused customer must leave nothing in the billing table.
        Assert.Empty(ds.Billing)
    End Sub
    ''' <summary>
    ''' Orders > Order Entry (Home-Warehouse): the customer just saved through the customer file is
    ''' chosen by its number; the header takes its billing and ship-to, and the saved order carries them.
    ''' </summary>
    <Fact>
    Public Sub NewCustomerIsChosenInAnOrder()
        FreshSession()
        NewCustomerWithShipTo("Acme Frames")
        OrderEntryTests.OpenCurrentPeriod()
        OrderEntryTests.AddTermsAndShipVia()
        Session.LogOn()
        Harness.Ignore(Of MiscUpdates)()
        Harness.Ignore(Of OrderUpdates)()
        Harness.Ignore(Of GLUpdates)()
        Dim vl_Head As String = "", vl_InvNo As String = ""
        Harness.Run(Sub()
                        v_OpenFormsL(2) = True
                        Dim frm As New OrderEntry
                        frm.TopLevel = True
                        frm.Show()
                        ' Waits, with 30 as the limit, until v_cThreadRunning(1) is False and the
                        ' add button is enabled. Adding a record earlier would act on a form that
                        ' has not finished loading.
                        Harness.WaitUntil(Function() v_cThreadRunning(1) = False AndAlso frm.CmdAddNewRec.Enabled, 30)
                        frm.CmdAddNewRec.PerformClick()
                        frm.CmdTypeOrder.SelectedIndex = 1
                        frm.m_BillFilterCustNo.Text = "000001"
                        ' The header is captured right after CmdSetShipTo has filled it from the
                        ' billing and ship-to, before the PO is entered or the header applied.
                        frm.CmdSetShipTo.PerformClick()
                        vl_Head = String.Join("|", frm.C_custnoTextBox.Text, frm.C_shipnoTextBox.Text, frm.C_companyTextBox.Text,
                                              frm.BillingC_companyTextBox.Text, frm.ShipToC_companyTextBox.Text, frm.ShipToC_locphoneTextBox.Text, frm.C_addressTextBox.Text, frm.C_termsComboBox.Text, frm.C_shipviaComboBox.Text, frm.C_warehouseTextBox.Text)
                        frm.C_ponumTextBox.Focus()
                        frm.C_ponumTextBox.Text = "PO-1"
                        Assert.True(frm.CmdApply.Enabled)
                        frm.CmdApply.PerformClick()
                        ' the applied header goes on to its lines; the user leaves them and saves the header
                        frm.CmdCancelEdit.PerformClick()
                        Assert.True(frm.CmdSaveAll.Enabled)
                        Harness.Answer("Yes")
                        ' the print dialog the save opens is left without printing
                        Harness.OnForm(Of PrtOrders)(Sub(f) f.Close())
                        frm.CmdSaveAll.PerformClick()
                        Harness.WaitUntil(Function() Not frm.Timer1.Enabled AndAlso frm.CmdAddNewRec.Enabled, 30)
                        vl_InvNo = frm.C_invnoTextBox.Text
                        frm.Close()
                    End Sub, 90)
        ' The address field is built as addr1, " - ", city, a comma, state, a space and zip,
        ' giving "12 Elm Street - Dayton,OH 45402".
        Assert.Equal("000001|000001|Acme Frames|Acme Frames|Acme Frames Store|555-123-4567|12 Elm Street - Dayton,OH 45402|Net 30|Truck|001", vl_Head)
        Dim ds As New OrdersDataSet
        Call New OrdersDataSetTableAdapters.MasterTableAdapter().Fill(ds.Master)
        Dim vl_Order = ds.Master.Single()
        ' The invoice number shown on the form after the save must match the stored order.
        Assert.Equal(vl_InvNo, Trim(vl_Order.c_invno))
        Assert.Equal("000001", Trim(vl_Order.c_custno))
        Assert.Equal("000001", Trim(vl_Order.c_shipno))
        Assert.Equal("Acme Frames", Trim(vl_Order.c_company))
        Assert.Equal("Net 30", Trim(vl_Order.c_terms))
        Assert.Equal("Truck", Trim(vl_Order.c_shipvia))
        Assert.Equal("PO-1", Trim(vl_Order.c_ponum))
        Assert.Equal("12 Elm Street - Dayton,OH 45402", Trim(vl_Order.c_address))
    End Sub
End Class

''' <summary>Vendors: the vendor file, opened as File > Vendor File opens it.</summary>
Public Class VendorTests

    <Fact>
    Public Sub NewVendorIsSaved()
        CustomerTests.FreshSession()
        ' These steps are registered before ShowDialog. ShowDialog does not return until the form
        ' closes, so they run while the dialog is open.
        Harness.OnForm(Of Vendor)(Sub(f)
                                      f.CmdAddNewRec.PerformClick()
                                      Dim r As DataRowView = f.VendorBindingSource.Current
                                      r("c_company") = "Acme Supply"
                                      r("c_addr1") = "1 Mill Road"
                                      r("c_terms") = "Net 30"
                                      f.CmdSaveAll.PerformClick()
                                      f.CmdCancelEdit.PerformClick()
                                  End Sub)
        Harness.Ignore(Of MiscUpdates)()
        Harness.Answer("Yes")
        Harness.Run(Sub()
                        Using xForm As New Vendor
                            xForm.TopLevel = True
                            xForm.ShowDialog()
                        End Using
                    End Sub)
        Dim ds As New InventoryDataSet
        Call New InventoryDataSetTableAdapters.VendorTableAdapter().Fill(ds.Vendor)
        ' Single throws unless exactly one vendor row was saved.
        Dim vl_Vend = ds.Vendor.Single()
        ' a number of its own: the A/P reports take 000000 as all vendors
        Assert.Equal("000001", Trim(vl_Vend.c_vendno))
        Assert.Equal("Acme Supply", Trim(vl_Vend.c_company))
        Assert.Equal("1 Mill Road", Trim(vl_Vend.c_addr1))
        Assert.Equal("Net 30", Trim(vl_Vend.c_terms))
        ' c_selname follows the same number-comma-name pattern as customers.
        Assert.Equal("000001,Acme Supply", Trim(vl_Vend.c_selname))
        Assert.True(vl_Vend.c_active)
    End Sub

    ''' <summary>A vendor whose name is shorter than 3 characters is refused; leaving then drops it.</summary>
    <Fact>
    Public Sub VendorWithoutACompanyNameIsRefused()
        CustomerTests.FreshSession()
        Harness.OnForm(Of Vendor)(Sub(f)
                                      f.CmdAddNewRec.PerformClick()
                                      ' "AB" is under the 3-character minimum, so the save is
                                      ' refused.
                                      CType(f.VendorBindingSource.Current, DataRowView)("c_company") = "AB"
                                      f.CmdSaveAll.PerformClick()
                                      f.CmdCancelEdit.PerformClick()
                                  End Sub)
        Harness.Ignore(Of MiscUpdates)()
        Harness.Answer("OK")
        Harness.Answer("Yes")
        Harness.Run(Sub()
                        Using xForm As New Vendor
                            xForm.TopLevel = True
                            xForm.ShowDialog()
                        End Using
                    End Sub)
        Assert.Equal("Invalid Input - Must be at least 3 characters long", Harness.Messages(0))
        Assert.StartsWith("Changes made during this session have NOT been updated", Harness.Messages(1))
        Dim ds As New InventoryDataSet
        Call New InventoryDataSetTableAdapters.VendorTableAdapter().Fill(ds.Vendor)
        ' The refused vendor must leave the vendor table empty.
        Assert.Empty(ds.Vendor)
    End Sub
End Class
