' Test helper: leaves the session state the start leaves behind once "Administrator" has logged on
' (SysLogon's user and group values) and warehouse 001 was chosen in AssignComp (the program's own
' window, answered with Apply), and what the main menu's load sets for the screens it opens, for
' tests that open a screen directly.
Imports EvmeRel

Public Module Session

    Public Sub LogOnWarehouse001()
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
        Harness.OnForm(Of AssignComp)(Sub(f) f.CmdApply.PerformClick())
        Harness.Run(Sub()
                        Using f As New AssignComp
                            f.ReceiveVars(v_UserSelName)
                            f.TopLevel = True
                            f.ShowDialog()
                        End Using
                    End Sub)
        v_cThreadRunning(1) = False
        v_cThreadRunning(2) = False
        v_cThreadRunning(3) = False
        v_cThreadRunning(4) = False
        v_DataSetCloneCustList = New CustomerDataSet().Clone
        v_DataSetCloneInvtList = New InventoryDataSet().Clone
    End Sub

End Module
