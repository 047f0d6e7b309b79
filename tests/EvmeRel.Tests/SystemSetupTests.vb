' System setup, security, lookup tables and utilities (issue 20): each screen opened as its menu
' item does (New, TopLevel, ShowDialog), edited, saved, and read back from the database.
Imports EvmeRel
Imports EvmeRel.SystemDataSetTableAdapters

Public Class SystemSetupTests

    ''' <summary>A user's click on a check box: it toggles, then raises Click.</summary>
    Private Shared Sub ClickCheck(ByVal box As CheckBox)
        GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(box, {EventArgs.Empty})
    End Sub

    ''' <summary>As the menu handlers open their setup screens.</summary>
    Private Shared Sub OpenModal(ByVal xForm As Form)
        Using xForm
            xForm.TopLevel = True
            xForm.ShowDialog()
        End Using
    End Sub

    ''' <summary>What a user types into the grid's new row: the binding source's new row, left for Save All to commit.</summary>
    Private Shared Sub NewGridRow(ByVal bs As BindingSource, ByVal ParamArray values() As Object)
        Dim vl_Row As DataRowView = CType(bs.AddNew(), DataRowView)
        For i As Integer = 0 To values.Length - 1 Step 2
            vl_Row(CStr(values(i))) = values(i + 1)
        Next
    End Sub

    Private Shared Function Trimmed(ByVal value As Object) As String
        If IsDBNull(value) Then Return Nothing
        Return Trim(CStr(value))
    End Function

    <Fact>
    Public Sub WarehouseSettingIsChangedAndSaved()
        TestDatabase.Fresh()
        Session.LogOn()
        Harness.OnForm(Of Warehouse)(Sub(f)
                                         f.CmdEdit.PerformClick()
                                         f.C_companyTextBox.Text = "Main Warehouse East"
                                         ' as the box's validation does when the user leaves it
                                         f.C_companyTextBox.DataBindings("Text").WriteValue()
                                         f.CmdApply.PerformClick()
                                         f.CmdSaveAll.PerformClick()
                                         ' after the refill Mono's bindings refuse to validate the emptied boxes and so
                                         ' cancel Close; the last-close-date box, which has the focus, shows its note on
                                         ' each try: the window is closed without validating
                                         f.C_lstcldateDateTimePicker.CausesValidation = False
                                         AddHandler f.FormClosing, Sub(s, e) e.Cancel = False
                                         f.Close()
                                     End Sub)
        Harness.Answer("Yes")
        Harness.Answer("OK")
        Harness.Run(Sub() OpenModal(New Warehouse))
        Assert.Contains(Harness.Messages, Function(m) m.StartsWith("You should make sure each user performs a Logoff"))

        Dim ds As New SystemDataSet
        Call New WarehouseTableAdapter().FillBySysID(ds.Warehouse, "001")
        Assert.Equal("Main Warehouse East", Trim(ds.Warehouse(0).c_company))
        Assert.Equal("United States", Trim(ds.Warehouse(0).c_country))
    End Sub

    <Fact>
    Public Sub SystemPasswordChangeIsKept()
        TestDatabase.Fresh()
        Session.LogOn()
        Harness.OnForm(Of Security)(Sub(f)
                                        Dim vl_Row As DataRow = f.GeneralDataSet.GLsystem.First(Function(r) Trim(r.c_keyid) = "001")
                                        vl_Row("c_password12") = "lock77"
                                        f.CmdSaveAll.PerformClick()
                                        f.CmdCancelEdit.PerformClick()
                                    End Sub)
        Harness.Answer("Yes")
        Harness.Run(Sub() OpenModal(New Security))

        ' View Auto Passwords shows the stored one
        Dim vl_Shown As String = Nothing
        Harness.OnForm(Of SeePasswords)(Sub(f)
                                            vl_Shown = f.C_password12TextBox.Text
                                            f.Close()
                                        End Sub)
        Harness.Run(Sub() OpenModal(New SeePasswords))
        Assert.Equal("lock77", Trim(vl_Shown))
    End Sub

    <Fact>
    Public Sub UserDefaultsAndDefaultPrintersAreSaved()
        TestDatabase.Fresh()
        Session.LogOn()
        DeclareSystemVar.v_UserSelName = "001 Administrator"
        DeclareSystemVar.v_UserDefaults = New String("Y"c, 50)
        Harness.OnForm(Of UserDefaults)(Sub(f)
                                            ClickCheck(f.m_CheckBox3)
                                            f.m_DefPrintersLink.Links(0).Enabled = True
                                            GetType(LinkLabel).GetMethod("OnLinkClicked", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(f.m_DefPrintersLink, {New LinkLabelLinkClickedEventArgs(f.m_DefPrintersLink.Links(0))})
                                            f.CmdSaveAll.PerformClick()
                                        End Sub)
        Harness.OnForm(Of SetDefPrinters)(Sub(f)
                                              Assert.Equal(4, f.SysMiscBindingSource.Count)
                                              CType(f.SysMiscBindingSource(1), DataRowView)("c_miscchr100") = "LaserJet"
                                              f.CmdSaveAll.PerformClick()
                                              f.CmdCancelEdit.PerformClick()
                                          End Sub)
        Harness.Answer("Yes")
        Harness.Run(Sub() OpenModal(New UserDefaults))

        Dim ds As New SystemDataSet
        Call New UsersTableAdapter().FillByUserID(ds.Users, "001")
        Assert.Equal("YYNYY", Mid(Trim(ds.Users(0).c_defaults), 1, 5))
        Call New SysMiscTableAdapter().FillByTypeSet(ds.SysMisc, "00")
        Dim vl_Mine = ds.SysMisc.Where(Function(r) Trim(r.c_typekeyid) = "001").OrderBy(Function(r) r.c_typesubid).ToList()
        Assert.Equal("01,02,03,04", String.Join(",", vl_Mine.Select(Function(r) Trim(r.c_typesubid))))
        Assert.Equal("LaserJet", Trim(vl_Mine(1).c_miscchr100))
    End Sub
End Class
