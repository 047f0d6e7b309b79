''' <summary>
''' Leaves the session state the start leaves once "Administrator" has logged on (SysLogon's user
''' and group values) and warehouse 001 was chosen (AssignComp.SetupSystemVars over the database's
''' Warehouse, SalesCall and GLsystem rows), and what the main menu's load sets, for tests that
''' open a screen directly.
''' </summary>
Public Module Session

    Public Sub LogOn()
        Dim ds As New SystemDataSet
        Call New SystemDataSetTableAdapters.UsersTableAdapter().Fill(ds.Users)
        Call New SystemDataSetTableAdapters.UserGroupsTableAdapter().Fill(ds.UserGroups)
        Dim vl_User = ds.Users.First(Function(r) Trim(r.c_username) = "Administrator")
        v_UserSelName = vl_User.c_selname
        v_UserWareHouseAccess = Trim(vl_User.c_warehouse)
        v_UserDefaults = Trim(vl_User.c_defaults)
        v_cUserName = "Administrator"
        v_UsersOptions = ds.UserGroups.First(Function(r) r.c_usergroupid = Mid(vl_User.c_usergroup, 1, 3)).c_options
        p_PassValuesC(2, v_UserWareHouseAccess)
        Using vl_Form As New AssignComp
            vl_Form.GLsystemTableAdapter.Fill(vl_Form.GeneralDataSet.GLsystem)
            vl_Form.SalesCallTableAdapter.Fill(vl_Form.SystemDataSet.SalesCall)
            vl_Form.WarehouseTableAdapter.Fill(vl_Form.SystemDataSet.Warehouse)
            v_CompNo = vl_Form.SystemDataSet.Warehouse(0).c_selname
            vl_Form.SetupSystemVars()
        End Using
        v_cThreadRunning(1) = False
        v_cThreadRunning(2) = False
        v_cThreadRunning(3) = False
        v_cThreadRunning(4) = False
        v_DataSetCloneCustList = New CustomerDataSet().Clone
        v_DataSetCloneInvtList = New InventoryDataSet().Clone
    End Sub

End Module
