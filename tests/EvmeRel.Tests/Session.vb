''' <summary>
''' Sets the program's session state as the start does after a logon: warehouse 001 chosen and
''' AssignComp.SetupSystemVars run over the database's Warehouse, SalesCall and GLsystem rows.
''' </summary>
Public Module Session

    Public Sub LogOn()
        DeclareSystemVar.v_CompNo = "001 Main Warehouse"
        DeclareSystemVar.v_UserSelName = "Administrator"
        DeclareSystemVar.v_UsersOptions = New String("Y"c, 500)
        Using vl_Form As New AssignComp
            vl_Form.GLsystemTableAdapter.Fill(vl_Form.GeneralDataSet.GLsystem)
            vl_Form.SalesCallTableAdapter.Fill(vl_Form.SystemDataSet.SalesCall)
            vl_Form.WarehouseTableAdapter.Fill(vl_Form.SystemDataSet.Warehouse)
            vl_Form.SetupSystemVars()
        End Using
    End Sub

End Module
