Imports EvmeRel

''' <summary>
''' The session state the start leaves behind (logon as Administrator: the user's name, defaults and warehouses, group 001's options; then
''' AssignComp.SetupSystemVars for warehouse 001; the thread flags cleared and the empty list copies kept, as the
''' main menu does), for tests that open a screen directly.
''' </summary>
Public Module Session

    Public Sub SetUp()
        For i As Integer = 1 To 4
            v_cThreadRunning(i) = False
        Next
        v_DataSetCloneCustList = New CustomerDataSet().Clone
        v_DataSetCloneInvtList = New InventoryDataSet().Clone
        v_cUserName = "Administrator"
        Dim vl_Sys As New SystemDataSet
        Dim vl_Groups As New SystemDataSetTableAdapters.UserGroupsTableAdapter
        vl_Groups.Fill(vl_Sys.UserGroups)
        v_UsersOptions = vl_Sys.UserGroups(0).c_options
        Dim vl_Users As New SystemDataSetTableAdapters.UsersTableAdapter
        vl_Users.Fill(vl_Sys.Users)
        v_UserSelName = vl_Sys.Users(0).c_selname
        v_UserDefaults = Trim(vl_Sys.Users(0).c_defaults)
        v_UserWareHouseAccess = Trim(vl_Sys.Users(0).c_warehouse)
        Using f As New AssignComp
            f.WarehouseTableAdapter.Fill(f.SystemDataSet.Warehouse)
            ' the active warehouses' names, as AssignComp's Load keeps them
            Dim n As Integer = 0
            For i As Integer = 0 To 49
                v_cWarehouseCodes(i) = ""
            Next
            For Each w In f.SystemDataSet.Warehouse
                If w.c_active Then v_cWarehouseCodes(n) = w.c_selname : n += 1
            Next
            v_CompNo = f.SystemDataSet.Warehouse(0).c_selname
            f.SetupSystemVars()
        End Using
    End Sub

End Module
