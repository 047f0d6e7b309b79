' Customers (issue 16): the customer file (billing and ship-to accounts).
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
                        v_WorkProGressBar = New ProGressBar()
                        p_ProGressBar(True, "Retrieving System Data........", 2)
                        v_WorkProGressBar.Hide()
                        Session.LogOn()
                        Dim vl_Sys As New SystemDataSet
                        Call New SystemDataSetTableAdapters.UsersTableAdapter().Fill(vl_Sys.Users)
                        v_UserDefaults = Trim(vl_Sys.Users(0).c_defaults)
                        v_cWarehouseCodes(0) = "001 Main Warehouse"
                    End Sub)
    End Sub

    ''' <summary>File > Customer File (Global): a new customer and a ship-to, saved.</summary>
    Friend Shared Sub NewCustomerWithShipTo(ByVal company As String)
        Harness.Expect(Of MiscUpdates)()
        Harness.Expect(Of MiscUpdates)()
        Harness.Answer("Yes")
        Harness.Run(Sub()
                        v_OpenFormsL(0) = True
                        Dim f As New Customer
                        f.ReceiveVars("ZZ")
                        f.TopLevel = True
                        f.Show()
                        f.CmdAddNewRec.PerformClick()
                        CType(f.BillingBindingSource.Current, DataRowView)("c_company") = company
                        CType(f.BillingBindingSource.Current, DataRowView)("c_locphone") = "555-123-4567"
                        f.CmdAddShipTo.PerformClick()
                        CType(f.ShipToBindingSource.Current, DataRowView)("c_company") = company & " Store"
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
        Dim vl_Bill = ds.Billing.Single()
        Dim vl_Ship = ds.ShipTo.Single()
        Assert.Equal("000000", vl_Bill.c_custno)
        Assert.Equal("Acme Frames", vl_Bill.c_company)
        Assert.Equal("000000,Acme Frames", vl_Bill.c_selname)
        Assert.True(vl_Bill.c_active)
        Assert.Equal("000000", vl_Ship.c_custno)
        Assert.Equal("Acme Frames Store", vl_Ship.c_company)
        Assert.Equal("555-123-4567", vl_Ship.c_locphone)
        Assert.Equal("001 Main Warehouse", vl_Ship.c_misc5)

    End Sub

    <Fact>
    Public Sub CustomerWithoutACompanyNameIsRefused()
        FreshSession()
        Harness.Expect(Of MiscUpdates)()
        Harness.Answer("OK")
        Harness.Answer("Yes")
        Harness.Run(Sub()
                        v_OpenFormsL(0) = True
                        Dim f As New Customer
                        f.ReceiveVars("CL")
                        f.TopLevel = True
                        f.Show()
                        f.CmdAddNewRec.PerformClick()
                        CType(f.BillingBindingSource.Current, DataRowView)("c_company") = "AB"
                        f.CmdSaveAll.PerformClick()
                        f.Close()
                    End Sub)
        Assert.Equal("Invalid Input - Must be at least 3 characters long", Harness.Messages(0))
        Assert.StartsWith("Changes made during this session have NOT been updated", Harness.Messages(1))
        Dim ds As New CustomerDataSet
        Call New CustomerDataSetTableAdapters.BillingTableAdapter().Fill(ds.Billing)
        Assert.Empty(ds.Billing)
    End Sub
End Class
