' System setup, security, lookup tables and utilities: each screen opened as its menu
' item does (New, TopLevel, ShowDialog), edited, saved, and read back from the database.
Imports EvmeRel
Imports EvmeRel.SystemDataSetTableAdapters

''' <summary>
''' Each test starts from a fresh database and a logged-on session, sets handlers and answers for
''' the screens a menu item would open, runs the screen modally through Harness, then reads the
''' saved rows back through the typed adapters or a scalar query.
''' </summary>
Public Class SystemSetupTests

    ''' <summary>A user's click on a check box: it toggles, then raises Click.</summary>
    Private Shared Sub ClickCheck(ByVal box As CheckBox)
        ' Reflection reaches the protected OnClick, so the box toggles as it would under a real
        ' click and its Click handler runs.
        GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(box, {EventArgs.Empty})
    End Sub

    ''' <summary>As the menu handlers open their setup screens.</summary>
    Private Shared Sub OpenModal(ByVal xForm As Form)
        ' Using disposes the form once ShowDialog returns, because closing a modal form does not
        ' dispose it.
        Using xForm
            ' A form that is not top-level cannot be shown modally, so TopLevel is set before
            ' ShowDialog.
            xForm.TopLevel = True
            xForm.ShowDialog()
        End Using
    End Sub

    ''' <summary>
    ''' The navigator's Add new, then the user clicks into the new (last) row: Mono's grid moves the
    ''' position back to the first row when a row is added.
    ''' </summary>
    Private Shared Function AddGridRow(ByVal addNew As ToolStripButton, ByVal bs As BindingSource) As DataRowView
        addNew.PerformClick()
        ' The new row is last, so Count - 1 points at it; with three rows before Add New, Count
        ' becomes 4 and Position 3.
        bs.Position = bs.Count - 1
        Return CType(bs.Current, DataRowView)
    End Function

    ''' <summary>
    ''' Closes Warehouse Setup without the checks of the box that has the focus: under Mono the
    ''' last-close-date note or the id check shows on the way out and cancels Close.
    ''' </summary>
    Private Shared Sub CloseWarehouse(ByVal f As Warehouse)
        ' Only these two boxes are exempted, so other boxes on the form still validate when it
        ' closes.
        f.C_lstcldateDateTimePicker.CausesValidation = False
        f.C_sysidTextBox.CausesValidation = False
        f.Close()
    End Sub

    Private Shared Function Trimmed(ByVal value As Object) As String
        ' A null column gives Nothing instead of letting CStr throw, so Stored reports a null
        ' value the same way as a missing row.
        If IsDBNull(value) Then Return Nothing
        Return Trim(CStr(value))
    End Function

    <Fact>
    Public Sub WarehouseSettingIsChangedAndSaved()
        TestDatabase.Fresh()
        Session.LogOn()
        Dim ds As New SystemDataSet
        Call New WarehouseTableAdapter().FillBySysID(ds.Warehouse, "001")
        ' The flag is read before the edit, so the check below holds whichever value the install
        ' gave it.
        Dim vl_AddCust As Boolean = ds.Warehouse(0).c_addcust
        Harness.OnForm(Of Warehouse)(Sub(f)
                                         Assert.Equal("Main Warehouse", Trim(f.C_companyTextBox.Text))
                                         f.CmdEdit.PerformClick()
                                         f.C_companyTextBox.Text = "Main Warehouse East"
                                         ' as the box's validation does when the user leaves it
                                         f.C_companyTextBox.DataBindings("Text").WriteValue()
                                         ClickCheck(f.C_addcustCheckBox)
                                         ' After the toggle, WriteValue pushes the box's Checked
                                         ' state into the row, just as the company box was pushed
                                         ' above.
                                         f.C_addcustCheckBox.DataBindings("Checked").WriteValue()
                                         ' Apply is enabled only after Edit; it commits the row,
                                         ' and Save All then writes it to the database.
                                         Assert.True(f.CmdApply.Enabled)
                                         f.CmdApply.PerformClick()
                                         Assert.True(f.CmdSaveAll.Enabled)
                                         f.CmdSaveAll.PerformClick()
                                         CloseWarehouse(f)
                                     End Sub)
        ' The answers are set before Run, in the order the screen asks: Yes to the save, then OK
        ' to the logoff notice checked below.
        Harness.Answer("Yes")
        Harness.Answer("OK")
        Harness.Run(Sub() OpenModal(New Warehouse))
        Assert.Contains(Harness.Messages, Function(m) m.StartsWith("You should make sure each user performs a Logoff"))

        Call New WarehouseTableAdapter().FillBySysID(ds.Warehouse, "001")
        Assert.Equal("Main Warehouse East", Trim(ds.Warehouse(0).c_company))
        ' The saved flag is the opposite of the install value that was read first.
        Assert.Equal(Not vl_AddCust, ds.Warehouse(0).c_addcust)
        Assert.Equal("United States", Trim(ds.Warehouse(0).c_country))
        ' the empty Date Added box leaves the column empty
        Assert.True(ds.Warehouse(0).Isc_dteaddedNull())
    End Sub

    <Fact>
    Public Sub NewWarehouseIsAddedAndSaved()
        TestDatabase.Fresh()
        Session.LogOn()
        Harness.OnForm(Of Warehouse)(Sub(f)
                                         f.CmdAddNewRec.PerformClick()
                                         ' Add New proposes the next id after the installed 001.
                                         Assert.Equal("002", f.C_sysidTextBox.Text)
                                         ' the user tabs out of the suggested id
                                         f.SelectNextControl(f.C_sysidTextBox, True, True, True, True)
                                         Assert.True(f.C_companyTextBox.Enabled)
                                         f.C_companyTextBox.Text = "North Warehouse"
                                         f.CmdApply.PerformClick()
                                         f.CmdSaveAll.PerformClick()
                                         CloseWarehouse(f)
                                     End Sub)
        Harness.Answer("Yes")
        Harness.Answer("OK")
        Harness.Run(Sub() OpenModal(New Warehouse))
        ' Only the two messages that were answered came up: the save question and the logoff
        ' notice.
        Assert.Equal(2, Harness.Messages.Count)

        Dim ds As New SystemDataSet
        Call New WarehouseTableAdapter().Fill(ds.Warehouse)
        Assert.Equal("001,002", String.Join(",", ds.Warehouse.Select(Function(r) Trim(r.c_sysid)).OrderBy(Function(k) k)))
        Dim vl_New = ds.Warehouse.Single(Function(r) Trim(r.c_sysid) = "002")
        ' c_selname is made from the id, a comma and the company.
        Assert.Equal("002,North Warehouse", Trim(vl_New.c_selname))
        ' The counter of 120, period "01" and hold flag were set without the test typing them.
        Assert.Equal(120, vl_New.c_wocounter)
        Assert.Equal("01", Trim(vl_New.c_curtprd))
        Assert.True(vl_New.c_holdsys)
        ' Adding 002 leaves the company of 001 unchanged.
        Assert.Equal("Main Warehouse", Trim(ds.Warehouse.Single(Function(r) Trim(r.c_sysid) = "001").c_company))
    End Sub

    <Fact>
    Public Sub NewWarehouseIdMustBeThreeDigitsAndUnused()
        TestDatabase.Fresh()
        Session.LogOn()
        Harness.OnForm(Of Warehouse)(Sub(f)
                                         f.CmdAddNewRec.PerformClick()
                                         ' "0A2" contains a letter and "001" is already taken;
                                         ' each fails the check on leaving the box, so Company
                                         ' stays disabled.
                                         For Each vl_Id As String In {"0A2", "001"}
                                             f.C_sysidTextBox.Text = vl_Id
                                             f.SelectNextControl(f.C_sysidTextBox, True, True, True, True)
                                             Assert.False(f.C_companyTextBox.Enabled)
                                         Next
                                         ' Cancel drops the unsaved new row, so the table still
                                         ' holds one warehouse.
                                         f.CmdCancelEdit.PerformClick()
                                         CloseWarehouse(f)
                                     End Sub)
        Harness.Answer("OK")
        Harness.Answer("OK")
        Harness.Run(Sub() OpenModal(New Warehouse))
        ' The two messages come in the order the ids were tried.
        Assert.Equal({"Invalid UserGroup ID - Must be 0-9", "SysID already exist.. please enter a unique code from 0-9..."}, Harness.Messages.ToArray())
        Assert.Equal(1, New WarehouseTableAdapter().GetData().Rows.Count)
    End Sub

    <Fact>
    Public Sub SystemPasswordChangeIsKept()
        TestDatabase.Fresh()
        Session.LogOn()
        Harness.OnForm(Of Security)(Sub(f)
                                        ' The password goes straight into the screen's dataset
                                        ' row, with no text box involved, before Save All.
                                        Dim vl_Row As DataRow = f.GeneralDataSet.GLsystem.First(Function(r) Trim(r.c_keyid) = "001")
                                        vl_Row("c_password12") = "lock77"
                                        f.CmdSaveAll.PerformClick()
                                        f.CmdCancelEdit.PerformClick()
                                    End Sub)
        ' Yes answers the save question.
        Harness.Answer("Yes")
        Harness.Run(Sub() OpenModal(New Security))

        ' View Auto Passwords shows the stored one
        Dim vl_Shown As String = Nothing
        Harness.OnForm(Of SeePasswords)(Sub(f)
                                            vl_Shown = f.C_password12TextBox.Text
                                            f.Close()
                                        End Sub)
        Harness.Run(Sub() OpenModal(New SeePasswords))
        ' The shown text is trimmed because the column comes back padded.
        Assert.Equal("lock77", Trim(vl_Shown))
    End Sub

    <Fact>
    Public Sub UserDefaultsAndDefaultPrintersAreSaved()
        TestDatabase.Fresh()
        Session.LogOn()
        ' The screen reads the current user's name and defaults from these shared variables; fifty
        ' Ys turn every default on.
        DeclareSystemVar.v_UserSelName = "001 Administrator"
        DeclareSystemVar.v_UserDefaults = New String("Y"c, 50)
        Harness.OnForm(Of UserDefaults)(Sub(f)
                                            ' Clearing the third box makes the first five
                                            ' positions YYNYY.
                                            ClickCheck(f.m_CheckBox3)
                                            f.m_DefPrintersLink.Links(0).Enabled = True
                                            ' The first link is enabled, then its protected
                                            ' OnLinkClicked is raised by reflection; the next
                                            ' handler serves the printer screen that this opens.
                                            GetType(LinkLabel).GetMethod("OnLinkClicked", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(f.m_DefPrintersLink, {New LinkLabelLinkClickedEventArgs(f.m_DefPrintersLink.Links(0))})
                                            f.CmdSaveAll.PerformClick()
                                        End Sub)
        Harness.OnForm(Of SetDefPrinters)(Sub(f)
                                              ' The user has four printer rows, and index 1 is the
                                              ' second one.
                                              Assert.Equal(4, f.SysMiscBindingSource.Count)
                                              CType(f.SysMiscBindingSource(1), DataRowView)("c_miscchr100") = "LaserJet"
                                              f.CmdSaveAll.PerformClick()
                                              f.CmdCancelEdit.PerformClick()
                                          End Sub)
        Harness.Answer("Yes")
        Harness.Run(Sub() OpenModal(New UserDefaults))

        Dim ds As New SystemDataSet
        Call New UsersTableAdapter().FillByUserID(ds.Users, "001")
        ' Only the first five positions are compared; the third, cleared by the click, is N.
        Assert.Equal("YYNYY", Mid(Trim(ds.Users(0).c_defaults), 1, 5))
        Call New SysMiscTableAdapter().FillByTypeSet(ds.SysMisc, "00")
        ' c_typekeyid holds the user id 001, and sorting by sub id puts sub 02 at index 1, the row
        ' set to LaserJet.
        Dim vl_Mine = ds.SysMisc.Where(Function(r) Trim(r.c_typekeyid) = "001").OrderBy(Function(r) r.c_typesubid).ToList()
        Assert.Equal("01,02,03,04", String.Join(",", vl_Mine.Select(Function(r) Trim(r.c_typesubid))))
        Assert.Equal("LaserJet", Trim(vl_Mine(1).c_miscchr100))
    End Sub

    <Fact>
    Public Sub PrinterDefaultsInstallerKeysTheCompanyRowsAfterTheHighestKey()
        TestDatabase.Fresh()
        Session.LogOn()
        ' A user's printer rows 001 and 003 (002 was deleted), as the installer of update 2 finds them.
        OrderEntryTests.Scalar("INSERT INTO SysMisc (c_keyid, c_typecode, c_typekeyid, c_typesubid) VALUES ('001', '00', '002', '01'), ('003', '00', '002', '02')")
        ' The installer runs when Apply is clicked on its screen.
        Harness.OnForm(Of Upd002)(Sub(f) f.CmdApply.PerformClick())
        Harness.Run(Sub() OpenModal(New Upd002))
        Dim ds As New SystemDataSet
        Call New SysMiscTableAdapter().FillByTypeSet(ds.SysMisc, "00")
        Dim vl_Company = ds.SysMisc.Where(Function(r) Trim(r.c_typekeyid) = "001").OrderBy(Function(r) r.c_typesubid)
        ' The company rows (type key 001) are keyed after the highest existing key, 003, so they
        ' get 004 to 007 and clash with neither 001 nor 003.
        Assert.Equal("004,005,006,007", String.Join(",", vl_Company.Select(Function(r) Trim(r.c_keyid))))
        ' A second run finds the four rows there and still raises the install number (4 at install).
        Harness.OnForm(Of Upd002)(Sub(f) f.CmdApply.PerformClick())
        Harness.Run(Sub() OpenModal(New Upd002), 10)
        ' Two runs starting from 4 leave 6.
        Assert.Equal("6", Trim(CStr(OrderEntryTests.Scalar("SELECT c_installid FROM Warehouse WHERE c_sysid = '001'"))))
    End Sub

    ''' <summary>A user's click in a grid cell's content (a check box column): the grid raises CellContentClick.</summary>
    Private Shared Sub ClickCell(ByVal grid As DataGridView)
        ' Reflection raises the protected OnCellContentClick for cell (0, 0), so the screen's
        ' check-box handler runs after the rows were changed in code.
        GetType(DataGridView).GetMethod("OnCellContentClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(grid, {New DataGridViewCellEventArgs(0, 0)})
    End Sub

    <Fact>
    Public Sub NewUserWithGroupLogsOnAtTheNextStartAndSeesOnlyTheMenuItemsTheGroupAllows()
        TestDatabase.Fresh()
        Session.LogOn()
        ' System > Security > User Groups: group 002 may use everything but options 4 (warehouse setup) and 5 (misc lookup)
        Harness.OnForm(Of UserGroup)(Sub(f)
                                         ' The new group row 002 is added through the navigator
                                         ' and made active.
                                         Dim vl_Row As DataRowView = AddGridRow(f.BindingNavigatorAddNewItem, f.UserGroupsBindingSource)
                                         vl_Row("c_usergroupid") = "002"
                                         vl_Row("c_active") = True
                                         ' Menu Options opens the options screen handled below;
                                         ' Save All follows once that screen has closed.
                                         f.CmdMenuOptions.PerformClick()
                                         f.CmdSaveAll.PerformClick()
                                         f.CmdCancelEdit.PerformClick()
                                     End Sub)
        Harness.OnForm(Of MnuOptions)(Sub(f)
                                          ' The options screen shows in its header the group it
                                          ' edits.
                                          Assert.Equal("002", f.SetHeader.Text)
                                          Assert.Equal("Warehouse Setup", Trim(f.SystemDataSet.MnuOptions.First(Function(r) r.c_storeid = 4).c_option))
                                          For Each r As SystemDataSet.MnuOptionsRow In f.SystemDataSet.MnuOptions
                                              ' A new group starts with no option selected; a
                                              ' failure message names the option and the value of
                                              ' v_PassVarC(0).
                                              Assert.False(r.c_selected, "menu option " & r.c_storeid & " of " & DeclareSystemVar.v_PassVarC(0))
                                              ' Every option but 4 and 5 becomes selected, which
                                              ' is stored as YYYNNYY in the first seven positions.
                                              r.c_selected = r.c_storeid <> 4 And r.c_storeid <> 5
                                          Next
                                          ClickCell(f.MnuOptionsDataGridView)
                                          f.CmdApply.PerformClick()
                                      End Sub)
        ' One Yes answers the group's save question.
        Harness.Answer("Yes")
        Harness.Run(Sub() OpenModal(New UserGroup))

        ' System > Security > Users: user 002 of group 002, allowed into warehouse 001
        Harness.OnForm(Of UsersForm)(Sub(f)
                                         Dim vl_Row As DataRowView = AddGridRow(f.BindingNavigatorAddNewItem, f.UsersBindingSource)
                                         vl_Row("c_userid") = "002"
                                         vl_Row("c_username") = "Clerk"
                                         vl_Row("c_password") = "clerk2"
                                         vl_Row("c_fullname") = "Counter Clerk"
                                         vl_Row("c_selname") = "002 Counter Clerk"
                                         ' c_usergroup holds the group id followed by a name.
                                         vl_Row("c_usergroup") = "002 Clerks"
                                         vl_Row("c_active") = True
                                         f.CmdWareOptions.PerformClick()
                                         f.CmdSaveAll.PerformClick()
                                         f.CmdCancelEdit.PerformClick()
                                     End Sub)
        Harness.OnForm(Of WareOptions)(Sub(f)
                                           For Each r As SystemDataSet.WarehouseRow In f.SystemDataSet.Warehouse
                                               ' A new user starts with every warehouse off;
                                               ' turning them all on lets user 002 into warehouse
                                               ' 001, so position 1 of c_warehouse becomes Y.
                                               Assert.False(r.c_active, "warehouse " & r.c_sysid)
                                               r.c_active = True
                                           Next
                                           ClickCell(f.WarehouseDataGridView)
                                           f.CmdApply.PerformClick()
                                       End Sub)
        Harness.Answer("Yes")
        Harness.Run(Sub() OpenModal(New UsersForm))

        Dim ds As New SystemDataSet
        Call New UserGroupsTableAdapter().Fill(ds.UserGroups)
        Dim vl_Group As String = Trim(ds.UserGroups.First(Function(r) Trim(r.c_usergroupid) = "002").c_options)
        Assert.Equal("YYYNNYY", Mid(vl_Group, 1, 7))
        ' The options string is saved at its full 250 characters.
        Assert.Equal(250, vl_Group.Length)
        Call New UsersTableAdapter().FillByUserID(ds.Users, "002")
        Assert.Equal("Y", Mid(Trim(ds.Users(0).c_warehouse), 1, 1))
        ' The new user is not logged on until the next start.
        Assert.Equal("N", Trim(ds.Users(0).c_logon))

        ' the next start: trial, EULA, seat, logon as the new user, warehouse, main menu
        Harness.OnForm(Of SysStartUp)(Sub(f)
                                          Harness.WaitUntil(Function() f.CmdContinue.Enabled)
                                          f.CmdContinue.PerformClick()
                                      End Sub)
        Harness.OnForm(Of EULA)(Sub(f)
                                    ClickCheck(f.iAgreeCheck)
                                    f.CmdApply.PerformClick()
                                End Sub)
        Harness.OnForm(Of AssignLic)(Sub(f) f.CmdApply.PerformClick())
        Harness.OnForm(Of SysLogon)(Sub(f)
                                        ' This time the logon uses the new user's name and
                                        ' password, so the menu is built for group 002.
                                        f.C_usernameTextBox.Text = "Clerk"
                                        f.C_passwordTextBox.Text = "clerk2"
                                        f.CmdApply.PerformClick()
                                    End Sub)
        Harness.OnForm(Of AssignComp)(Sub(f) f.CmdApply.PerformClick())
        Harness.Ignore(Of MiscUpdates)()
        Dim vl_Info As String = Nothing
        Dim vl_Enabled As New Dictionary(Of String, Boolean)
        Harness.Run(Sub()
                        Dim m As New MainMenu
                        m.Show()
                        ' The info text and the Enabled states are read while the menu is still
                        ' open, because it closes right after.
                        vl_Info = m.MainInfo.Text
                        vl_Enabled("UserGroups") = m.MunSysSecurityUserGroups.Enabled
                        vl_Enabled("Users") = m.MunSysSecurityUsers.Enabled
                        vl_Enabled("Warehouse") = m.MunSysWarehouse.Enabled
                        vl_Enabled("LookUpMisc") = m.MunSysLookUpMisc1.Enabled
                        vl_Enabled("LookUpTerr") = m.MunSysLookUpTerr.Enabled
                        m.Close()
                    End Sub, 60)
        Assert.Contains("002 Counter Clerk", vl_Info)
        Assert.True(vl_Enabled("UserGroups"))
        Assert.True(vl_Enabled("Users"))
        ' Options 4 and 5, warehouse setup and misc lookup, are disabled for the group; the
        ' territory lookup stays enabled.
        Assert.False(vl_Enabled("Warehouse"))
        Assert.False(vl_Enabled("LookUpMisc"))
        Assert.True(vl_Enabled("LookUpTerr"))
    End Sub

    ''' <summary>Through a table screen as its menu item opens it: Add new, the row's fields, Save All (Yes), Cancel.</summary>
    Private Shared Sub AddThroughScreen(Of T As Form)(ByVal create As Func(Of T), ByVal bs As Func(Of T, BindingSource), ByVal ParamArray values() As Object)
        ' Passes zero OK answers; the ParamArray array is handed on whole as values to the
        ' overload below.
        AddThroughScreen(create, bs, 0, values)
    End Sub

    ''' <summary>The same, when the save answers with okAnswers messages.</summary>
    Private Shared Sub AddThroughScreen(Of T As Form)(ByVal create As Func(Of T), ByVal bs As Func(Of T, BindingSource), ByVal okAnswers As Integer, ByVal ParamArray values() As Object)
        Harness.OnForm(Of T)(Sub(f)
                                 ' The form's first BindingNavigator supplies Add New, and bs
                                 ' picks the screen's own binding source.
                                 Dim vl_Row As DataRowView = AddGridRow(CType(f.Controls.OfType(Of BindingNavigator)().First().AddNewItem, ToolStripButton), bs(f))
                                 ' values alternate column name and value; for example, "c_keyid",
                                 ' "03001", "c_typeid", "03" sets two columns, and an odd count
                                 ' would make values(i + 1) go out of range.
                                 For i As Integer = 0 To values.Length - 1 Step 2
                                     vl_Row(CStr(values(i))) = values(i + 1)
                                 Next
                                 ' Save All is found by name among that navigator's items.
                                 CType(f.Controls.OfType(Of BindingNavigator)().First().Items("CmdSaveAll"), ToolStripButton).PerformClick()
                                 f.Close()
                             End Sub)
        ' Yes answers the save question, then okAnswers OKs answer the messages a failing save
        ' raises.
        Harness.Answer("Yes")
        For i As Integer = 1 To okAnswers
            Harness.Answer("OK")
        Next
        ' The form is created only inside Run, after the handler and answers are in place.
        Harness.Run(Sub() OpenModal(create()))
    End Sub

    Private Shared Function Stored(ByVal table As DataTable, ByVal keyColumn As String, ByVal key As String, ByVal column As String) As String
        ' Keys are compared trimmed; a missing row gives Nothing, the same as a null column
        ' through Trimmed.
        Dim vl_Row As DataRow = table.Rows.Cast(Of DataRow)().FirstOrDefault(Function(r) Trim(CStr(r(keyColumn))) = key)
        If vl_Row Is Nothing Then Return Nothing
        Return Trimmed(vl_Row(column))
    End Function

    <Fact>
    Public Sub EachLookupTableGetsARowThatTheScreensUsingItOffer()
        TestDatabase.Fresh()
        Session.LogOn()
        AddThroughScreen(Function() New SelOptions, Function(f) f.SelOptionsBindingSource,
                         "c_keyid", "02005", "c_typeid", "02", "c_codeid", "005", "c_level", "2", "c_selname", "Ireland", "c_active", True)
        AddThroughScreen(Function() New LookUp1, Function(f) f.LookUp1BindingSource,
                         "c_keyid", "03001", "c_typeid", "03", "c_level", "2", "c_selname", "Truck", "c_active", True)
        AddThroughScreen(Function() New LookUp2, Function(f) f.LookUp2BindingSource,
                         "c_keyid", "03T01", "c_typeid", "03", "c_codeid", "T01", "c_level", "2", "c_selname", "North", "c_salesman", "Pat", "c_active", True)
        ' LookUp3 and States save into the same LookUp2 table through their own screens.
        AddThroughScreen(Function() New LookUp3, Function(f) f.LookUp2BindingSource,
                         "c_keyid", "04R01", "c_typeid", "04", "c_codeid5", "R0001", "c_level", "2", "c_selname", "Route One", "c_active", True)
        AddThroughScreen(Function() New States, Function(f) f.LookUp2BindingSource,
                         "c_keyid", "ST001", "c_codeid", "OH", "c_typeid", "06", "c_level", "2", "c_selname", "Ohio", "c_active", True)
        AddThroughScreen(Function() New Terms, Function(f) f.TermsBindingSource,
                         "c_keyid", "01N30", "c_codeid", "N30", "c_typeid", "01", "c_level", "2", "c_selname", "N30 Net 30 Days", "c_netdays", 30, "c_active", True)
        AddThroughScreen(Function() New ZipCode, Function(f) f.ZipcodeBindingSource,
                         "c_zipcode", "44101", "c_city", "Cleveland", "c_state", "OH", "c_taxcode", "T01", "c_active", True)
        AddThroughScreen(Function() New TaxCode, Function(f) f.TaxCodesBindingSource,
                         "c_codeid", "T01", "c_strate", 5.75D, "c_ctrate", 2.25D, "c_cyrate", 0D, "c_active", True)

        Dim ds As New SystemDataSet
        Call New LookUp1TableAdapter().Fill(ds.LookUp1)
        Assert.Equal("Truck", Stored(ds.LookUp1, "c_keyid", "03001", "c_selname"))
        ' the level each LookUp2 screen shows: territories 1, routes 2, states 3 (left out of the period work)
        Call New LookUp2TableAdapter().FillByLevelID(ds.LookUp2, "1")
        Assert.Equal("Pat", Stored(ds.LookUp2, "c_keyid", "03T01", "c_salesman"))
        Call New LookUp2TableAdapter().FillByLevelID(ds.LookUp2, "2")
        Assert.Equal("R0001", Stored(ds.LookUp2, "c_keyid", "04R01", "c_codeid5"))
        Call New LookUp2TableAdapter().FillByNotStates(ds.LookUp2, "3")
        ' FillByNotStates("3") leaves out the state row, so Stored finds no row and returns
        ' Nothing.
        Assert.Null(Stored(ds.LookUp2, "c_keyid", "ST001", "c_selname"))
        Call New LookUp2TableAdapter().FillByLevelID(ds.LookUp2, "3")
        Assert.Equal("Ohio", Stored(ds.LookUp2, "c_keyid", "ST001", "c_selname"))
        Call New TermsTableAdapter().Fill(ds.Terms)
        ' Stored returns text, so c_netdays 30 compares as "30".
        Assert.Equal("30", Stored(ds.Terms, "c_keyid", "01N30", "c_netdays"))
        Call New ZipcodeTableAdapter().Fill(ds.Zipcode)
        Assert.Equal("Cleveland", Stored(ds.Zipcode, "c_zipcode", "44101", "c_city"))
        Call New TaxCodesTableAdapter().Fill(ds.TaxCodes)
        ' The rate comes back as text; CDec and the "0.00" format make "5.7500" and "5.75" compare
        ' equal.
        Assert.Equal("5.75", CDec(Stored(ds.TaxCodes, "c_codeid", "T01", "c_strate")).ToString("0.00"))

        ' Warehouse Setup offers the new country
        Dim vl_Countries As New List(Of String)
        Harness.OnForm(Of Warehouse)(Sub(f)
                                         ' The country list is read from SelOptionsSourceCountry
                                         ' while the screen is open; Ireland was added with type
                                         ' 02.
                                         For Each r As DataRowView In f.SelOptionsSourceCountry
                                             vl_Countries.Add(Trim(CStr(r("c_selname"))))
                                         Next
                                         CloseWarehouse(f)
                                     End Sub)
        Harness.Run(Sub() OpenModal(New Warehouse))
        Assert.Contains("Ireland", vl_Countries)
    End Sub

    <Fact>
    Public Sub EmptyOrDuplicateKeyIsRefusedWithTheCodesMessage()
        TestDatabase.Fresh()
        Session.LogOn()
        AddThroughScreen(Function() New TaxCode, Function(f) f.TaxCodesBindingSource, "c_codeid", "T01", "c_strate", 5D, "c_active", True)

        ' empty key
        AddThroughScreen(Function() New TaxCode, Function(f) f.TaxCodesBindingSource, 2, "c_strate", 6D, "c_active", True)
        Assert.Contains(Harness.Messages, Function(m) m.Contains("c_codeid") AndAlso m.Contains("null"))
        Assert.Contains(Harness.Messages, Function(m) m.StartsWith("All Session changes may have been lost"))

        ' duplicate key
        AddThroughScreen(Function() New TaxCode, Function(f) f.TaxCodesBindingSource, 2, "c_codeid", "T01", "c_strate", 7D, "c_active", True)
        ' A second T01 fails with a message that names the key.
        Assert.Contains(Harness.Messages, Function(m) m.Contains("T01"))
        Assert.Contains(Harness.Messages, Function(m) m.StartsWith("All Session changes may have been lost"))

        Dim ds As New SystemDataSet
        Call New TaxCodesTableAdapter().Fill(ds.TaxCodes)
        ' Neither failed save left a row: only T01 at rate 5 remains.
        Assert.Equal(1, ds.TaxCodes.Count)
        Assert.Equal(5D, ds.TaxCodes(0).c_strate)
    End Sub

    <Fact>
    Public Sub SystemStatusShowsThisDatabasesCounts()
        TestDatabase.Fresh()
        Session.LogOn()
        Dim od As New OrdersDataSet
        ' Two open orders of 100.50 and 20.00, and one closed order of 999.00.
        For Each o In {New With {.No = "00000001", .Stat = "O", .Amt = 100.5D}, New With {.No = "00000002", .Stat = "O", .Amt = 20D},
                       New With {.No = "00000003", .Stat = "C", .Amt = 999D}}
            Dim r = od.Master.NewMasterRow()
            r.c_invno = o.No
            r.c_warehouse = "001"
            r.c_statcode = o.Stat
            r.c_subtotal = o.Amt
            od.Master.AddMasterRow(r)
        Next
        Call New OrdersDataSetTableAdapters.MasterTableAdapter().Update(od.Master)

        ' Utility > System Status: modeless, in open-window slot 17
        Dim vl_Qty, vl_Value As String
        Dim vl_Users, vl_Warehouses, vl_Seats As Integer
        Dim vl_Slot As Boolean
        Harness.Run(Sub()
                        ' The slot marks the screen as open; the test sets it as the menu does,
                        ' and checks that Close clears it.
                        DeclareSystemVar.v_OpenFormsL(17) = True
                        Dim frm As New SysStatus
                        frm.TopLevel = True
                        ' System Status is modeless, so Show is used and the values are read
                        ' before Close.
                        frm.Show()
                        vl_Qty = frm.m_TotOpenQty.Text
                        vl_Value = frm.m_TotOpenValue.Text
                        vl_Users = frm.UsersBindingSource.Count
                        vl_Warehouses = frm.WarehouseBindingSource.Count
                        vl_Seats = frm.UserLicenseBindingSource.Count
                        frm.Close()
                        vl_Slot = DeclareSystemVar.v_OpenFormsL(17)
                    End Sub)
        Assert.Equal("2", vl_Qty)
        ' Only the two "O" orders count: 2 orders, and 100.50 + 20.00 = 120.50, formatted with N2
        ' in the current culture.
        Assert.Equal((120.5D).ToString("N2"), vl_Value)
        ' The screen lists one user, one warehouse and one seat.
        Assert.Equal(1, vl_Users)
        Assert.Equal(1, vl_Warehouses)
        Assert.Equal(1, vl_Seats)
        Assert.False(vl_Slot)
    End Sub

    <Fact>
    Public Sub PurgeHistoryWithADateRemovesOnlyTheOlderRows()
        TestDatabase.Fresh()
        Session.LogOn()
        Dim gd As New GeneralDataSet
        ' R1 is dated 2018 and R2 ten days ago; both are cleared checks.
        For Each o In {New With {.Id = "R1", .Dte = #1/15/2018#}, New With {.Id = "R2", .Dte = Date.Today.AddDays(-10)}}
            Dim r = gd.apRegister.NewapRegisterRow()
            r.c_cashid = o.Id
            r.c_vendno = "V00001"
            r.c_trandate = o.Dte
            r.c_trantype = "C"
            r.c_cleared = True
            r.c_debit = 10D
            gd.apRegister.AddapRegisterRow(r)
        Next
        Call New GeneralDataSetTableAdapters.apRegisterTableAdapter().Update(gd.apRegister)

        ' Utility > Purge History: AP check register, cleared and older than 2020-01-01
        Harness.OnForm(Of PurgeHist)(Sub(f)
                                         ' With the cutoff at 1 January 2020, only R1 is older.
                                         f.m_PurgeDateTimePicker.Value = #1/1/2020#
                                         f.m_CheckDel12.CheckState = CheckState.Checked
                                         ' Reset starts the scan, and the handler waits for the
                                         ' Done text before Save All.
                                         f.CmdReset.PerformClick()
                                         Harness.WaitUntil(Function() f.m_Working.Text = "Done....", 60)
                                         f.CmdSaveAll.PerformClick()
                                         f.Close()
                                     End Sub)
        ' Answers in order: Yes, an input, then Yes; GLUpdates screens are left to run without a
        ' handler.
        Harness.Answer("Yes")
        Harness.Ignore(Of GLUpdates)()
        Harness.Input("na")
        Harness.Answer("Yes")
        Harness.Run(Sub() OpenModal(New PurgeHist), 90)

        Call New GeneralDataSetTableAdapters.apRegisterTableAdapter().Fill(gd.apRegister)
        ' Only R2 remains after the purge.
        Assert.Equal("R2", String.Join(",", gd.apRegister.Select(Function(r) Trim(r.c_cashid))))
    End Sub

    <Fact>
    Public Sub ClearingOrphansRemovesDetailsWithoutAMaster()
        TestDatabase.Fresh()
        Session.LogOn()
        Dim cd As New CustomerDataSet
        Dim b = cd.Billing.NewBillingRow()
        b.c_custno = "C00001"
        cd.Billing.AddBillingRow(b)
        Call New CustomerDataSetTableAdapters.BillingTableAdapter().Update(cd.Billing)
        Dim od As New OrdersDataSet
        Dim m = od.Master.NewMasterRow()
        m.c_invno = "00000001"
        m.c_custno = "C00001"
        m.c_warehouse = "001"
        od.Master.AddMasterRow(m)
        ' D1 belongs to order 00000001, while D2 points at 00000099, which has no master.
        For Each o In {New With {.Id = "D1", .Inv = "00000001"}, New With {.Id = "D2", .Inv = "00000099"}}
            Dim d = od.Details.NewDetailsRow()
            d.c_keyid = o.Id
            d.c_invno = o.Inv
            od.Details.AddDetailsRow(d)
        Next
        Dim ta As New OrdersDataSetTableAdapters.TableAdapterManager With {
            .MasterTableAdapter = New OrdersDataSetTableAdapters.MasterTableAdapter(),
            .DetailsTableAdapter = New OrdersDataSetTableAdapters.DetailsTableAdapter()}
        ta.UpdateAll(od)

        ' Utility > Clear Orphan Records
        Dim vl_Found As String = Nothing
        Harness.OnForm(Of OrphonRec)(Sub(f)
                                         f.CmdReset.PerformClick()
                                         Harness.WaitUntil(Function() f.m_Working.Text.StartsWith("Done"), 60)
                                         vl_Found = f.m_Working.Text
                                         f.CmdSaveAll.PerformClick()
                                         f.Close()
                                     End Sub)
        Harness.Answer("Yes")
        Harness.Ignore(Of GLUpdates)()
        Harness.Input("na")
        Harness.Answer("Yes")
        Harness.Run(Sub() OpenModal(New OrphonRec), 90)
        ' The scan counts one orphan, D2.
        Assert.Equal("Done.... 1 orphan records found", vl_Found)

        Call New OrdersDataSetTableAdapters.DetailsTableAdapter().Fill(od.Details)
        ' D2 is removed and the master row is kept.
        Assert.Equal("D1", String.Join(",", od.Details.Select(Function(r) Trim(r.c_keyid))))
        Call New OrdersDataSetTableAdapters.MasterTableAdapter().Fill(od.Master)
        Assert.Equal(1, od.Master.Count)
    End Sub

    <Fact>
    Public Sub NewStartupDeletesTheBusinessRecordsAndKeepsTheSystemSetup()
        TestDatabase.Fresh()
        Session.LogOn()
        Dim cd As New CustomerDataSet
        Dim b = cd.Billing.NewBillingRow()
        b.c_custno = "C00001"
        cd.Billing.AddBillingRow(b)
        Call New CustomerDataSetTableAdapters.BillingTableAdapter().Update(cd.Billing)
        Dim od As New OrdersDataSet
        Dim m = od.Master.NewMasterRow()
        m.c_invno = "00000001"
        m.c_custno = "C00001"
        od.Master.AddMasterRow(m)
        Call New OrdersDataSetTableAdapters.MasterTableAdapter().Update(od.Master)

        ' Utility > Admin Utility > New Startup: a wrong password first, then the right one
        Harness.OnForm(Of DelStartUp)(Sub(f)
                                          f.CmdApply.PerformClick()
                                          ' The first Apply gets the wrong input and its Invalid
                                          ' Password message (answered OK); the second takes the
                                          ' next input and the Yes.
                                          f.CmdApply.PerformClick()
                                      End Sub)
        Harness.Ignore(Of GLUpdates)()
        Harness.Input("wrong")
        Harness.Answer("OK")
        Harness.Input("na")
        Harness.Answer("Yes")
        Harness.Run(Sub() OpenModal(New DelStartUp), 60)
        Assert.Contains(Harness.Messages, Function(t) t.StartsWith("Invalid Password"))

        Call New CustomerDataSetTableAdapters.BillingTableAdapter().Fill(cd.Billing)
        ' Customers and orders are gone, while the single user and warehouse remain.
        Assert.Equal(0, cd.Billing.Count)
        Call New OrdersDataSetTableAdapters.MasterTableAdapter().Fill(od.Master)
        Assert.Equal(0, od.Master.Count)
        Dim ds As New SystemDataSet
        Call New UsersTableAdapter().Fill(ds.Users)
        Assert.Equal(1, ds.Users.Count)
        Call New WarehouseTableAdapter().Fill(ds.Warehouse)
        Assert.Equal(1, ds.Warehouse.Count)
    End Sub

    ''' <summary>A chart of System > Chart Tables: the user types the price into the row of the key.</summary>
    Private Shared Sub TypeChartPrice(ByVal grid As DataGridView, ByVal key As String, ByVal column As String, ByVal price As Decimal)
        ' Columns are found by DataPropertyName, so their display order does not matter; c_ui
        ' holds the row key.
        Dim vl_Key = grid.Columns.Cast(Of DataGridViewColumn)().First(Function(c) c.DataPropertyName = "c_ui")
        Dim vl_Col = grid.Columns.Cast(Of DataGridViewColumn)().First(Function(c) c.DataPropertyName = column)
        ' The key is compared trimmed, and First throws when the row is missing.
        grid.CurrentCell = grid.Rows.Cast(Of DataGridViewRow)().First(Function(r) Trim(CStr(r.Cells(vl_Key.Index).Value)) = key).Cells(vl_Col.Index)
        ' The value is set on the current cell, as typing into it would.
        grid.CurrentCell.Value = price
    End Sub

    <Fact>
    Public Sub PricingChartsOfANewInstallationTakeThePricesLineItemEntryReads()
        TestDatabase.Fresh()
        Session.LogOn()
        ' System > Widths and Matrix: the width 1/8" (code 001)
        AddThroughScreen(Function() New UserSelOptions, Function(f) f.SelOptionsBindingSource,
                         "c_keyid", "05001", "c_typeid", "05", "c_codeid", "001", "c_selname", "1/8""", "c_level", "2", "c_active", True)
        ' System > Chart Tables: 24 united inches of width 001, and the chop of frame type 001 at 24
        Harness.OnForm(Of UnitInches)(Sub(f)
                                          ' A new install shows 158 united-inch rows and 56 chop
                                          ' rows.
                                          Assert.Equal(158, f.UnitInchesDataGridView.Rows.Count)
                                          ' Row 024 under the column of width 001 gets 3.50.
                                          TypeChartPrice(f.UnitInchesDataGridView, "024", "c_wth001", 3.5D)
                                          f.CmdSaveAll.PerformClick()
                                          f.CmdCancelEdit.PerformClick()
                                      End Sub)
        Harness.Answer("Yes")
        Harness.OnForm(Of ChopMatrix)(Sub(f)
                                          Assert.Equal(56, f.ChopMatrixDataGridView.Rows.Count)
                                          ' Frame type 001 gets 7.00 in column c_wth004.
                                          TypeChartPrice(f.ChopMatrixDataGridView, "001", "c_wth004", 7D)
                                          f.CmdSaveAll.PerformClick()
                                          f.CmdCancelEdit.PerformClick()
                                      End Sub)
        Harness.Answer("Yes")
        ' Both screens run in turn inside one Run, each Save All answered Yes.
        Harness.Run(Sub()
                        OpenModal(New UnitInches)
                        OpenModal(New ChopMatrix)
                    End Sub)

        ' Line Item Entry's united-inches price (OrdLineItems.CalUnitInches): a 10 X 14 chop of frame type 001, width 1/8"
        Dim vl_Footage As String = Nothing
        Dim vl_Price As String = Nothing
        Harness.Ignore(Of OrderUpdates)()
        Harness.Run(Sub()
                        PriceTenByFourteenChop()
                        ' The results are read after ShowDialog returns.
                        vl_Footage = f_ReturnValuesC(20, 1)
                        vl_Price = f_ReturnValuesC(21, 1)
                    End Sub)
        ' a footage, so no "InValid United Inches Calculation", and the chop over it
        Assert.Equal("3.50", vl_Footage)
        ' The test fixes the chop price at 2.00 without deriving it from the chart.
        Assert.Equal("2.00", vl_Price)
    End Sub

    <Fact>
    Public Sub OutsideCutReadsTheUnitedInchesSizeThatWasPriced()
        TestDatabase.Fresh()
        Session.LogOn()
        ' the width 1/8" (code 001), and 24 united inches of it at 3.50
        OrderEntryTests.Scalar("INSERT INTO SelOptions (c_keyid, c_typeid, c_codeid, c_selname, c_level, c_active) VALUES ('05001', '05', '001', '1/8""', '2', 1)")
        OrderEntryTests.Scalar("UPDATE UnitInches SET c_wth001 = 3.5 WHERE c_ui = '024'")
        ' Line Item Entry: a 10 X 14 chop of frame type 001 priced by united inches, then its
        ' outside cut (OrdLineItems.LineTotalsAndInputs), which starts from the sizes the first job handed back
        Dim vl_Footage As String = Nothing
        Harness.Ignore(Of OrderUpdates)()
        Harness.Run(Sub()
                        PriceTenByFourteenChop()
                        p_PassValuesC(22, f_ReturnValuesC(22, 1)) : p_PassValuesC(23, f_ReturnValuesC(23, 1))
                        ' Slots 26 to 28 get the same frame type, width and kind as the first job.
                        p_PassValuesC(26, "001") : p_PassValuesC(27, "1/8""") : p_PassValuesC(28, "Chop")
                        Using vl_Form As New OrderUpdates
                            ' The first argument names the job; it is passed today and a
                            ' one-element object array.
                            vl_Form.ReceiveVars("OutSideCut", Date.Today, New Object(0) {})
                            vl_Form.TopLevel = True
                            vl_Form.ShowDialog()
                        End Using
                        vl_Footage = f_ReturnValuesC(20, 1)
                    End Sub)
        ' with no outside-cut allowance the 24 inches priced first are priced again
        Assert.Equal("3.50", vl_Footage)
    End Sub

    ''' <summary>
    ''' Line Item Entry's united-inches price (OrdLineItems.CalUnitInches) of a 10 X 14 chop of frame
    ''' type 001, width 1/8": the footage and price come back in slots 20 and 21.
    ''' </summary>
    Private Shared Sub PriceTenByFourteenChop()
        ' Slots 20 and 23 carry the sizes 10 and 14, and slots 21, 22, 24 and 25 are zero.
        p_PassValuesC(20, "10") : p_PassValuesC(21, "0") : p_PassValuesC(22, "0")
        p_PassValuesC(23, "14") : p_PassValuesC(24, "0") : p_PassValuesC(25, "0")
        ' Slots 26 to 28 name the frame type, the width and the kind of cut.
        p_PassValuesC(26, "001") : p_PassValuesC(27, "1/8""") : p_PassValuesC(28, "Chop")
        Using vl_Form As New OrderUpdates
            ' "United Inches" selects the pricing job; ShowDialog runs it, and Using disposes the
            ' form afterwards.
            vl_Form.ReceiveVars("United Inches", Date.Today, New Object(0) {})
            vl_Form.TopLevel = True
            vl_Form.ShowDialog()
        End Using
    End Sub
End Class
