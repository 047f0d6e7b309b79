''' <summary>
''' Sets the program's session state as the start does after a logon: warehouse 001 chosen,
''' the active warehouses listed as AssignComp's Load lists them, and AssignComp.SetupSystemVars
''' run over the database's Warehouse, SalesCall and GLsystem rows.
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
            Dim vl_Slot As Integer = 0
            For i As Integer = 0 To 49 : DeclareSystemVar.v_cWarehouseCodes(i) = "" : Next
            For Each vl_Row As SystemDataSet.WarehouseRow In vl_Form.SystemDataSet.Warehouse.Rows
                If vl_Row.c_active Then DeclareSystemVar.v_cWarehouseCodes(vl_Slot) = vl_Row.c_selname : vl_Slot += 1
            Next
            vl_Form.SetupSystemVars()
        End Using
        DeclareSystemVar.v_HasLogOn = True
    End Sub

End Module
