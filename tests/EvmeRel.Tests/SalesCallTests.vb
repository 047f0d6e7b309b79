' Sales calls (issue 16): the sales call system on a customer's ship-to.
Imports EvmeRel

Public Class SalesCallTests

    ''' <summary>File > Sales Call System, as the menu opens it; returns once the ship-tos are loaded.</summary>
    Private Shared Function OpenSalesCalls() As SalesCallFM
        v_OpenFormsL(19) = True
        Dim f As New SalesCallFM
        f.TopLevel = True
        f.Show()
        Harness.WaitUntil(Function() f.CmdEdit.Enabled, 20)
        Return f
    End Function

    <Fact>
    Public Sub SalesCallSystemListsTheShipTosAndCloses()
        CustomerTests.FreshSession()
        CustomerTests.NewCustomerWithShipTo("Acme Frames")
        Dim vl_Rows As Integer
        Harness.Run(Sub()
                        Dim f = OpenSalesCalls()
                        vl_Rows = f.ShipToBindingSource.Count
                        f.Close()
                    End Sub)
        Assert.Equal(1, vl_Rows)
        Assert.Empty(Harness.Messages)
        Assert.False(v_OpenFormsL(19))
    End Sub
End Class
