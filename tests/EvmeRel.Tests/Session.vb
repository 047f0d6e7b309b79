''' <summary>
''' Sets the program's session state as the start leaves it after a logon (Administrator, group
''' 001's options), then AssignComp.SetupSystemVars for warehouse 001 over the database's
''' Warehouse, SalesCall and GLsystem rows; for tests that open a screen directly.
''' </summary>
Public Module Session

    Public Sub LogOn()
        DeclareSystemVar.v_cUserName = "Administrator"
        DeclareSystemVar.v_UserSelName = "001 Administrator"
        DeclareSystemVar.v_UsersOptions = New String("Y"c, 500)
        Using vl_Form As New AssignComp
            vl_Form.GLsystemTableAdapter.Fill(vl_Form.GeneralDataSet.GLsystem)
            vl_Form.SalesCallTableAdapter.Fill(vl_Form.SystemDataSet.SalesCall)
            vl_Form.WarehouseTableAdapter.Fill(vl_Form.SystemDataSet.Warehouse)
            DeclareSystemVar.v_CompNo = vl_Form.SystemDataSet.Warehouse(0).c_selname
            vl_Form.SetupSystemVars()
        End Using
    End Sub

End Module
