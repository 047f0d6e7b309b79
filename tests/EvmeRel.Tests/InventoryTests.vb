' The inventory jobs (issue 15): the item file, quick edit, on-hand inquiry, global price change,
' allocation reset, item rename and the pricing charts, each opened as its menu entry opens it.
Imports System.Data.SqlClient
Imports EvmeRel

Public Class InventoryTests

    Private Shared Sub Exec(ByVal sql As String, ParamArray values() As Object)
        Using cn As New SqlConnection(TestDatabase.ConnectionString)
            cn.Open()
            Using cmd As New SqlCommand(sql, cn)
                For i As Integer = 0 To values.Length - 1
                    cmd.Parameters.AddWithValue("@p" & i, values(i))
                Next
                cmd.ExecuteNonQuery()
            End Using
        End Using
    End Sub

    Private Shared Function Scalar(ByVal sql As String, ParamArray values() As Object) As Object
        Using cn As New SqlConnection(TestDatabase.ConnectionString)
            cn.Open()
            Using cmd As New SqlCommand(sql, cn)
                For i As Integer = 0 To values.Length - 1
                    cmd.Parameters.AddWithValue("@p" & i, values(i))
                Next
                Return cmd.ExecuteScalar()
            End Using
        End Using
    End Function

    ''' <summary>A user leaving a field: raises its Leave event.</summary>
    Private Shared Sub LeaveField(ByVal box As Control)
        GetType(Control).GetMethod("OnLeave", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(box, {EventArgs.Empty})
    End Sub

    ''' <summary>The pick lists the item screens' combo boxes show: units (LookUp1), widths, matrix and item types (SelOptions).</summary>
    Private Shared Sub AddPickLists()
        Exec("INSERT INTO LookUp1 (c_keyid, c_typeid, c_level, c_selname, c_active) VALUES ('U00001', '04', '2', 'EA', 1)")
        Exec("INSERT INTO LookUp1 (c_keyid, c_typeid, c_level, c_selname, c_active) VALUES ('U00002', '04', '2', 'aBlank', 1)")
        Exec("INSERT INTO LookUp1 (c_keyid, c_typeid, c_level, c_selname, c_active) VALUES ('C00001', '05', '2', 'Oak', 1)")
        Exec("INSERT INTO LookUp1 (c_keyid, c_typeid, c_level, c_selname, c_active) VALUES ('B00001', '06', '2', 'None', 1)")
        Exec("INSERT INTO SelOptions (c_keyid, c_typeid, c_codeid, c_selname, c_level, c_active) VALUES ('W00001', '05', '001', '1 inch', '2', 1)")
        Exec("INSERT INTO SelOptions (c_keyid, c_typeid, c_codeid, c_selname, c_level, c_active) VALUES ('M00001', '06', '000', 'None', '2', 1)")
        Exec("INSERT INTO SelOptions (c_keyid, c_typeid, c_codeid, c_selname, c_level, c_active) VALUES ('T00001', '07', '001', 'Stock', '2', 1)")
    End Sub

    ''' <summary>Opens the item file as File > Inventory (Single) does and waits for its load.</summary>
    Private Shared Function OpenInventory(ByVal runType As String) As Inventory
        v_OpenFormsL(1) = True
        Dim xForm As New Inventory
        xForm.ReceiveVars(runType)
        xForm.TopLevel = True
        xForm.Show()
        Harness.WaitUntil(Function() Not v_cThreadRunning(1))
        Application.DoEvents()
        Return xForm
    End Function

    <Fact>
    Public Sub NewItemIsSavedAndFoundByTheOnHandInquiry()
        TestDatabase.Fresh()
        Session.LogOn()
        v_UserDefaults = ""     ' no user default 10 (OnHand adjustment question) left over from an earlier test
        AddPickLists()
        Harness.Run(Sub()
                        Dim f = OpenInventory("S")
                        Harness.Expect(Of MiscUpdates)()
                        f.CmdAddNewRec.PerformClick()
                        f.C_itemnoTextBox.Text = "FRAME-100"
                        LeaveField(f.C_itemnoTextBox)
                        f.C_descripTextBox.Text = "Oak frame"
                        f.C_price1TextBox.Text = "12.50"
                        Harness.Answer("No")
                        f.CmdApply.PerformClick()
                        f.CmdSaveAll.PerformClick()
                        f.Close()
                    End Sub)
        Assert.Equal("Oak frame", Scalar("SELECT c_descrip FROM Inventory WHERE c_itemno = 'FRAME-100' AND c_warehouse = '001'"))
        Assert.Equal(12.5D, CDec(Scalar("SELECT c_price1 FROM Inventory WHERE c_itemno = 'FRAME-100'")))

        ' Orders > OnHand Inquiry (Home): the item is listed and found by its number
        Dim vl_Found As String = Nothing
        Harness.Run(Sub()
                        v_OpenFormsL(13) = True
                        Dim frm As New InqOnHand
                        frm.ReceiveVars("H")
                        frm.TopLevel = True
                        frm.Show()
                        Harness.WaitUntil(Function() Not v_cThreadRunning(1))
                        Application.DoEvents()
                        frm.m_TypeIDFilter.Text = "FRAME-1"
                        vl_Found = frm.C_itemnoTextBox.Text & " " & frm.C_descripTextBox.Text
                        frm.Close()
                    End Sub)
        Assert.Equal("FRAME-100 Oak frame", vl_Found)
    End Sub

End Class
