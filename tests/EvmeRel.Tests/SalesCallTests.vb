' Sales calls: the sales call system on a customer's ship-to.
Imports System.Data.SqlClient
Imports EvmeRel

Public Class SalesCallTests

    ''' <summary>A user leaving a box: its Validated handler runs.</summary>
    Private Shared Sub OnValidated(ByVal box As Control)
        GetType(Control).GetMethod("OnValidated", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(box, {EventArgs.Empty})
    End Sub

    ''' <summary>A user's click on a button: it takes the focus (its page is entered), then clicks.</summary>
    Private Shared Sub ClickButton(ByVal button As Button)
        button.Select()
        Application.DoEvents()
        button.PerformClick()
    End Sub

    ''' <summary>File > Sales Call System, as the menu opens it; returns once the ship-tos are loaded.</summary>
    Friend Shared Function OpenSalesCalls() As SalesCallFM
        v_OpenFormsL(19) = True
        Dim f As New SalesCallFM
        f.TopLevel = True
        f.Show()
        Harness.WaitUntil(Function() f.CmdEdit.Enabled, 20)
        Return f
    End Function

    ''' <summary>
    ''' A customer with a ship-to and a salesman S01 (JONES) to pick; the salesman pick list
    ''' (LookUp2Sel) will be applied as shown and the first question answered Yes.
    ''' </summary>
    Private Shared Sub ShipToWithSalesman()
        CustomerTests.FreshSession()
        CustomerTests.NewCustomerWithShipTo("Acme Frames")
        Using cn As New SqlConnection(TestDatabase.ConnectionString)
            cn.Open()
            Call New SqlCommand("INSERT INTO LookUp2 (c_keyid, c_typeid, c_levelid, c_level, c_codeid, c_selname, c_active) VALUES ('000001', '02', '1', '2', 'S01', 'JONES', 1)", cn).ExecuteNonQuery()
        End Using
        Harness.Ignore(Of GLUpdates)()
        Harness.OnForm(Of LookUp2Sel)(Sub(f) f.CmdApply.PerformClick())
        Harness.Answer("Yes")
    End Sub

    <Fact>
    Public Sub SalesCallIsLoggedForAShipTo()
        ShipToWithSalesman()
        Harness.Run(Sub()
                        Dim f = OpenSalesCalls()
                        f.CmdEdit.PerformClick()
                        f.TabControl1.SelectedTab = f.TabHistory
                        Harness.WaitUntil(Function() Not v_cThreadRunning(1))
                        ClickButton(f.CmdSlsCallNew)
                        f.C_SlsCall_salesmanTextBox.Text = "S"
                        OnValidated(f.C_SlsCall_salesmanTextBox)
                        StartTests.ClickCheck(f.C_donea0CheckBox)
                        f.C_SlsCall_note1TextBox.Text = "Showed the oak line"
                        ClickButton(f.CmdSlsCallApply)
                        f.TabControl1.SelectedTab = f.TabProFile
                        ClickButton(f.CmdApply)
                        f.CmdSaveAll.PerformClick()
                        Harness.WaitUntil(Function() f.CmdEdit.Enabled, 20)
                        f.Close()
                    End Sub)
        Assert.False(v_OpenFormsL(19))
        Dim ds As New CustomerDataSet
        Call New CustomerDataSetTableAdapters.SalesCallTranTableAdapter().Fill(ds.SalesCallTran)
        Call New CustomerDataSetTableAdapters.ShipToTableAdapter().Fill(ds.ShipTo)
        Dim vl_Call = ds.SalesCallTran.Single()
        Dim vl_Ship = ds.ShipTo.Single()
        Assert.Equal("000001", vl_Call.c_custno)
        Assert.Equal(vl_Ship.c_shipno, vl_Call.c_shipno)
        Assert.Equal("001", vl_Call.c_warehouse)
        Assert.Equal("S01", Trim(vl_Call.c_salesman))
        Assert.True(vl_Call.c_donea0)
        Assert.False(vl_Call.c_donea1)
        Assert.Equal("Showed the oak line", vl_Call.c_note1)
        Assert.Equal(Date.Today, vl_Call.c_dteposted.Date)
        Assert.Equal(Date.Today, vl_Ship.c_lcdate.Date)
    End Sub

    ''' <summary>
    ''' Three calls logged for one ship-to, two in one edit and one after a save, are three
    ''' SalesCallTran rows, each with its own key and note.
    ''' </summary>
    <Fact>
    Public Sub ThreeSalesCallsForAShipToAreThreeRows()
        ShipToWithSalesman()
        Harness.Answer("Yes")
        Harness.Run(Sub()
                        Dim f = OpenSalesCalls()
                        Dim vl_Edit As Boolean = False
                        For Each vl_Note As String In {"First call", "Second call", "", "Third call"}
                            If vl_Note = "" Then
                                ' the two calls are saved, and the ship-to edited again
                                f.TabControl1.SelectedTab = f.TabProFile
                                ClickButton(f.CmdApply)
                                f.CmdSaveAll.PerformClick()
                                Harness.WaitUntil(Function() f.CmdEdit.Enabled, 20)
                                vl_Edit = False
                                Continue For
                            End If
                            If Not vl_Edit Then
                                f.CmdEdit.PerformClick()
                                f.TabControl1.SelectedTab = f.TabHistory
                                Harness.WaitUntil(Function() Not v_cThreadRunning(1))
                                vl_Edit = True
                            End If
                            ClickButton(f.CmdSlsCallNew)
                            If vl_Note = "First call" Then
                                f.C_SlsCall_salesmanTextBox.Text = "S"
                                OnValidated(f.C_SlsCall_salesmanTextBox)
                            End If
                            f.C_SlsCall_note1TextBox.Text = vl_Note
                            ClickButton(f.CmdSlsCallApply)
                        Next
                        f.TabControl1.SelectedTab = f.TabProFile
                        ClickButton(f.CmdApply)
                        f.CmdSaveAll.PerformClick()
                        Harness.WaitUntil(Function() f.CmdEdit.Enabled, 20)
                        f.Close()
                    End Sub)
        Dim ds As New CustomerDataSet
        Call New CustomerDataSetTableAdapters.SalesCallTranTableAdapter().Fill(ds.SalesCallTran)
        Assert.Equal({"First call", "Second call", "Third call"}, ds.SalesCallTran.Select(Function(r) r.c_note1).OrderBy(Function(x) x))
        Assert.Equal(3, ds.SalesCallTran.Select(Function(r) r.c_keyid).Distinct().Count())
        Assert.All(ds.SalesCallTran, Sub(r) Assert.Equal("000001", r.c_custno))
        Assert.All(ds.SalesCallTran, Sub(r) Assert.Equal("S01", Trim(r.c_salesman)))
    End Sub

    ''' <summary>A week increment typed on a ship-to that has had no call yet (no last-call date) is kept and saved.</summary>
    <Fact>
    Public Sub WeekIncrementOnAShipToWithNoCallYetIsSaved()
        CustomerTests.FreshSession()
        CustomerTests.NewCustomerWithShipTo("Acme Frames")
        Harness.Answer("Yes")
        Harness.Run(Sub()
                        Dim f = OpenSalesCalls()
                        f.CmdEdit.PerformClick()
                        f.C_weekincTextBox.Text = "2"
                        OnValidated(f.C_weekincTextBox)
                        ClickButton(f.CmdApply)
                        f.CmdSaveAll.PerformClick()
                        Harness.WaitUntil(Function() f.CmdEdit.Enabled, 20)
                        f.Close()
                    End Sub)
        Dim ds As New CustomerDataSet
        Call New CustomerDataSetTableAdapters.ShipToTableAdapter().Fill(ds.ShipTo)
        Assert.Equal(2, CInt(ds.ShipTo.Single().c_weekinc))
    End Sub
End Class
