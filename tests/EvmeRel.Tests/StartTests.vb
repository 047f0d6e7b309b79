' The program's start: trial check, EULA, logon, seat, warehouse, main menu.
Imports EvmeRel

''' <summary>
''' Each test first sets handlers for the start-up screens in the order the program opens them, then
''' Start runs the main menu, whose opening walks through those screens; what the menu shows and
''' what was saved are then checked against the database.
''' </summary>
Public Class StartTests

    ''' <summary>A user's click on a check box: it toggles, then raises Click.</summary>
    Friend Shared Sub ClickCheck(ByVal box As CheckBox)
        ' OnClick is Protected on Control, so reflection reaches it; unlike setting Checked in
        ' code, this runs the check box's own toggle and then any Click handler the form attached.
        GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(box, {EventArgs.Empty})
    End Sub

    ''' <summary>
    ''' Handles the trial screen, and when withEula is True the EULA after it.
    ''' </summary>
    Friend Shared Sub ContinueTrial(ByVal withEula As Boolean)
        Harness.OnForm(Of SysStartUp)(Sub(f)
                                          ' The handler waits until Continue is enabled before
                                          ' reading the days left; a fresh database gives a full
                                          ' trial, shown as 14 once trimmed.
                                          Harness.WaitUntil(Function() f.CmdContinue.Enabled)
                                          Assert.Equal("14", Trim(f.m_DaysLeft.Text))
                                          f.CmdContinue.PerformClick()
                                      End Sub)
        ' Only the first start after a fresh database is given a EULA handler; the second start in
        ' the exit test passes False.
        If withEula Then
            Harness.OnForm(Of EULA)(Sub(f)
                                        ClickCheck(f.iAgreeCheck)
                                        f.CmdApply.PerformClick()
                                    End Sub)
        End If
    End Sub

    ''' <summary>
    ''' Only the password varies; the user name is the install's Administrator account.
    ''' </summary>
    Friend Shared Sub LogOn(ByVal password As String)
        Harness.OnForm(Of SysLogon)(Sub(f)
                                        f.C_usernameTextBox.Text = "Administrator"
                                        f.C_passwordTextBox.Text = password
                                        f.CmdApply.PerformClick()
                                    End Sub)
    End Sub

    ''' <summary>
    ''' Returns the main menu's info text, or Nothing when the menu disposed itself while showing.
    ''' </summary>
    Private Shared Function Start() As String
        Dim vl_Info As String = Nothing
        ' Closing the main menu logs the user and the seat out through two self-closing MiscUpdates.
        Harness.Ignore(Of MiscUpdates)()
        Harness.Run(Sub()
                        Dim m As New MainMenu
                        m.Show()
                        ' If logon was refused the menu is already disposed after Show, so
                        ' MainInfo is never read and Start returns Nothing, which the
                        ' wrong-password test asserts.
                        If Not m.IsDisposed Then
                            vl_Info = m.MainInfo.Text
                            ' This Close is what the exit test depends on: the user is logged off
                            ' and the seat freed, and both are then read back from the database.
                            m.Close()
                        End If
                    End Sub, 60)
        Return vl_Info
    End Function

    <Fact>
    Public Sub FirstStartRunsTheTrialEulaSeatAndWarehouseToTheMainMenu()
        TestDatabase.Fresh()
        ContinueTrial(True)
        ' Seat assignment and warehouse choice are accepted as offered by clicking Apply.
        Harness.OnForm(Of AssignLic)(Sub(f) f.CmdApply.PerformClick())
        LogOn("admin")
        Harness.OnForm(Of AssignComp)(Sub(f) f.CmdApply.PerformClick())
        Dim vl_Info As String = Start()
        ' MainInfo pads its labels to a fixed width, so the expected text keeps the spaces after
        ' each label.
        Assert.Contains("Warehouse:    001", vl_Info)
        Assert.Contains("UserName:     001 Administrator", vl_Info)
        Assert.Contains(SystemInformation.ComputerName, vl_Info)

        ' the seat now holds this computer, and the trial's expiry is stored
        Dim ds As New SystemDataSet
        Dim ta As New SystemDataSetTableAdapters.UserLicenseTableAdapter
        ta.Fill(ds.UserLicense)
        ' Seat row 001 now carries this machine's name, trimmed because the column comes back
        ' blank-padded.
        Assert.Equal(SystemInformation.ComputerName, Trim(ds.UserLicense.First(Function(r) r.c_keyid = "001").c_workstation))
        ' Row 000 is the licence master; the test checks only that c_sysid02 is no longer empty,
        ' not its value.
        Assert.NotEqual("", Trim(ds.UserLicense.First(Function(r) r.c_keyid = "000").c_sysid02))
    End Sub

    <Fact>
    Public Sub ExitLogsOutAndFreesTheSeat_SecondStartSkipsEulaAndSeatChoice()
        TestDatabase.Fresh()
        ContinueTrial(True)
        Harness.OnForm(Of AssignLic)(Sub(f) f.CmdApply.PerformClick())
        LogOn("admin")
        Harness.OnForm(Of AssignComp)(Sub(f) f.CmdApply.PerformClick())
        Start()
        Dim ds As New SystemDataSet
        Call New SystemDataSetTableAdapters.UsersTableAdapter().Fill(ds.Users)
        Call New SystemDataSetTableAdapters.UserLicenseTableAdapter().Fill(ds.UserLicense)
        ' After Start closed the menu, the only user is marked "N" and seat 001's count is back to
        ' "0".
        Assert.Equal("N", Trim(ds.Users(0).c_logon))
        Assert.Equal("0", Trim(ds.UserLicense.First(Function(r) r.c_keyid = "001").c_licensecnt))

        ' The second start gets handlers only for the trial screen, logon and warehouse choice.
        ContinueTrial(False)
        LogOn("admin")
        Harness.OnForm(Of AssignComp)(Sub(f) f.CmdApply.PerformClick())
        Assert.Contains("Warehouse:    001", Start())
    End Sub

    <Fact>
    Public Sub WrongPasswordIsRefusedAndNobodyLogsOn()
        TestDatabase.Fresh()
        ContinueTrial(True)
        Harness.OnForm(Of AssignLic)(Sub(f) f.CmdApply.PerformClick())
        Harness.OnForm(Of SysLogon)(Sub(f)
                                        f.C_usernameTextBox.Text = "Administrator"
                                        f.C_passwordTextBox.Text = "wrong"
                                        ' Apply with the wrong password raises the refusal
                                        ' message; Cancel then leaves the logon, so the menu never
                                        ' opens.
                                        f.CmdApply.PerformClick()
                                        f.CmdCancelEdit.PerformClick()
                                    End Sub)
        ' This OK answers the refusal message raised by Apply above.
        Harness.Answer("OK")
        Assert.Null(Start())
        Assert.Contains(Harness.Messages, Function(m) m.StartsWith("Username and Password combination not found"))
        Dim ds As New SystemDataSet
        Dim ta As New SystemDataSetTableAdapters.UsersTableAdapter
        ta.Fill(ds.Users)
        ' The refused logon leaves the user's c_logon at "N".
        Assert.Equal("N", Trim(ds.Users(0).c_logon))
    End Sub
    <Fact>
    Public Sub ChangeWarehouseLinkSwitchesToAnotherActiveWarehouse()
        TestDatabase.Fresh()
        Dim ds As New SystemDataSet
        Dim ta As New SystemDataSetTableAdapters.WarehouseTableAdapter
        ta.Fill(ds.Warehouse)
        Dim vl_Second = ds.Warehouse.NewWarehouseRow()
        ' ItemArray copies every column of warehouse 001, so the new row is complete and active;
        ' only its key and display name are changed.
        vl_Second.ItemArray = ds.Warehouse(0).ItemArray
        vl_Second("c_sysid") = "002"
        vl_Second("c_selname") = "002 Branch"
        ds.Warehouse.AddWarehouseRow(vl_Second)
        ta.Update(ds.Warehouse)

        ContinueTrial(True)
        Harness.OnForm(Of AssignLic)(Sub(f) f.CmdApply.PerformClick())
        LogOn("admin")
        Harness.OnForm(Of AssignComp)(Sub(f) f.CmdApply.PerformClick())
        ' The second AssignComp handler serves the screen that the Change Warehouse link opens
        ' from the running menu; Rows(1) picks warehouse 002.
        Harness.OnForm(Of AssignComp)(Sub(f)
                                          f.WarehouseDataGridView.CurrentCell = f.WarehouseDataGridView.Rows(1).Cells(0)
                                          f.CmdApply.PerformClick()
                                      End Sub)
        Harness.Ignore(Of MiscUpdates)()
        Dim vl_Info As String = Nothing
        Harness.Run(Sub()
                        Dim m As New MainMenu
                        m.Show()
                        ' The link's OnClick is protected, so reflection raises it as a user's
                        ' click would, while the menu is open.
                        GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(m.LinkChgWarehouse, {EventArgs.Empty})
                        vl_Info = m.MainInfo.Text
                        m.Close()
                    End Sub, 60)
        Assert.Contains("Warehouse:    002 Branch", vl_Info)
        ' The shared current-warehouse variable has also moved to 002.
        Assert.StartsWith("002", DeclareSystemVar.v_CompNo)
    End Sub
End Class
