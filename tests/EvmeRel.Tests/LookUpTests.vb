' The selection dialogs the order, inventory, purchasing, customer and report screens open:
' each is opened the way its callers open it (typed text in a value slot, ReceiveVars,
' ShowDialog) and hands its pick back in the slots the callers read.
Imports System.Data.SqlClient
Imports EvmeRel

Public Class LookUpTests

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

    ''' <summary>
    ''' Inserts an active LookUp2 row at c_level '2'. The level id comes from the type: types "04"
    ''' and "05" get "2" and every other type gets "1". So a territory ("03") gets "1" and the route
    ''' in the first test ("04") gets "2".
    ''' </summary>
    Private Shared Sub AddLookUp2(ByVal keyid As String, ByVal typeid As String, ByVal codeid As String, ByVal codeid5 As String, ByVal selname As String)
        Exec("INSERT INTO LookUp2 (c_keyid, c_typeid, c_levelid, c_level, c_codeid, c_codeid5, c_selname, c_active) VALUES (@p0, @p1, @p2, '2', @p3, @p4, @p5, 1)",
             keyid, typeid, If(typeid = "04" Or typeid = "05", "2", "1"), codeid, codeid5, selname)
    End Sub

    ''' <summary>Runs a LookUp2Sel as the order screens' Validated handlers do; returns slot 5 afterwards.</summary>
    Private Shared Function LookUp2(ByVal kind As String, ByVal typed As String) As String
        ' The result is held outside the lambda because Harness.Run takes a Sub. Slot 5 is seeded
        ' with the typed text before the dialog opens and is read back only after ShowDialog
        ' returns and the form is disposed, the same order the callers follow.
        Dim vl_Result As String = Nothing
        Harness.Run(Sub()
                        p_PassValuesC(5, typed)
                        Using f As New LookUp2Sel
                            ' ReceiveVars is called before ShowDialog, as the callers do, to pass
                            ' the kind such as "Territory" or "Route".
                            f.ReceiveVars(kind)
                            f.TopLevel = True
                            f.ShowDialog()
                        End Using
                        vl_Result = f_ReturnValuesC(5, 1)
                    End Sub)
        Return vl_Result
    End Function

    <Fact>
    Public Sub LookUp2SelReturnsTheCodeOfTheKindAskedFor()
        ' The seed holds two territories (type "03"), one row of type "02" and one route (type
        ' "04"). The route keeps its five-character code in c_codeid5 and its short code R01 in
        ' c_codeid.
        TestDatabase.Fresh()
        AddLookUp2("000001", "03", "T01", Nothing, "NORTH TERRITORY")
        AddLookUp2("000002", "03", "T02", Nothing, "SOUTH TERRITORY")
        AddLookUp2("000003", "02", "T03", Nothing, "JONES")
        AddLookUp2("000004", "04", "R01", "R0001", "MONDAY ROUTE")

        ' the typed text starts the filter: only T02 of the territories is listed
        Harness.OnForm(Of LookUp2Sel)(Sub(f)
                                          Assert.Equal("T02", f.m_TypeIDFilter.Text)
                                          Assert.Equal(1, f.LookUp2DataGridView.Rows.Count)
                                          f.CmdApply.PerformClick()
                                      End Sub)
        Assert.Equal("T02", LookUp2("Territory", "T02"))

        ' a salesman's code never shows among territories, and a name finds its row
        Harness.OnForm(Of LookUp2Sel)(Sub(f)
                                          Assert.Equal(2, f.LookUp2DataGridView.Rows.Count)
                                          f.m_TypeIDFilter.Text = "SOUTH"
                                          f.CmdApply.PerformClick()
                                      End Sub)
        Assert.Equal("T02", LookUp2("Territory", "T"))

        ' routes hand back their 5-character code
        Harness.OnForm(Of LookUp2Sel)(Sub(f) f.CmdApply.PerformClick())
        Assert.Equal("R0001", LookUp2("Route", "R"))
    End Sub

    <Fact>
    Public Sub CancelledLookUpsHandBackNothingPicked()
        TestDatabase.Fresh()
        AddLookUp2("000001", "03", "T01", Nothing, "NORTH TERRITORY")
        ' Cancelling LookUp2Sel leaves slot 5 as an empty string, even though "T01" was typed into
        ' it.
        Harness.OnForm(Of LookUp2Sel)(Sub(f) f.CmdCancelEdit.PerformClick())
        Assert.Equal("", LookUp2("Territory", "T01"))

        Dim vl_Cust As String = Nothing
        ' CustSelection reports a cancel differently: slot 10 reads back the literal text
        ' "Nothing" rather than an empty string. The two dialogs therefore cannot be checked for a
        ' cancel the same way.
        Harness.OnForm(Of CustSelection)(Sub(f) f.CmdCancelEdit.PerformClick())
        Harness.Run(Sub()
                        Using f As New CustSelection
                            f.ReceiveVars("P")
                            f.TopLevel = True
                            f.ShowDialog()
                        End Using
                        vl_Cust = f_ReturnValuesC(10, 1)
                    End Sub)
        Assert.Equal("Nothing", vl_Cust)
    End Sub

    <Fact>
    Public Sub TaxCodeCommentZipVendorCatalogAndCustomerLookUpsHandBackThePick()
        TestDatabase.Fresh()
        ' Only T10 starts with "T", so the tax code dialog opened with "T" lists one row; X20 is
        ' there to be filtered out.
        Exec("INSERT INTO TaxCodes (c_codeid, c_strate, c_ctrate, c_cyrate, c_active) VALUES ('T10', 6, 1, 0.5, 1)")
        Exec("INSERT INTO TaxCodes (c_codeid, c_strate, c_ctrate, c_cyrate, c_active) VALUES ('X20', 5, 0, 0, 1)")
        ' The assertions below pair type "20" with the "Comment" kind and type "21" with the
        ' "Width/Height/Rabbet" kind.
        Exec("INSERT INTO LookUp1 (c_keyid, c_typeid, c_level, c_selname, c_active) VALUES ('000001', '20', '2', 'CALL BEFORE DELIVERY', 1)")
        Exec("INSERT INTO LookUp1 (c_keyid, c_typeid, c_level, c_selname, c_active) VALUES ('000002', '21', '2', '1/4 INCH', 1)")
        Exec("INSERT INTO Zipcode (c_zipcode, c_city, c_state, c_county, c_active, c_terrcode, c_taxcode, c_subcity) VALUES ('44301', 'AKRON', 'OH', 'SUMMIT', 1, 'T01', 'T10', 'FIRESTONE PARK')")
        Exec("INSERT INTO Vendor (c_vendno, c_company, c_active) VALUES ('V00001', 'ACME SUPPLY', 1)")
        ' ABC and ABCDEF form a short and a long catalog key. The SubCatalog pick of ABCDEF hands
        ' back FRAMES, the description stored under ABC, next to its own OAK FRAMES.
        Exec("INSERT INTO Catalog (c_keyid, c_descrip) VALUES ('ABC', 'FRAMES')")
        Exec("INSERT INTO Catalog (c_keyid, c_descrip) VALUES ('ABCDEF', 'OAK FRAMES')")
        Exec("INSERT INTO Billing (c_custno, c_company, c_locphone, c_active) VALUES ('C00001', 'FIRST CUSTOMER', '555-0100', 1)")
        Exec("INSERT INTO Billing (c_custno, c_company, c_locphone, c_active) VALUES ('C00002', 'SECOND CUSTOMER', '555-0200', 1)")

        ' Results are copied here because later dialogs reuse the same slots. Slot 5 serves the
        ' tax code and both comment dialogs, and slots 11 to 13 serve the zip, vendor and catalog
        ' dialogs. Copies are stored under the slot number plus 100, 200 or 300, so 105 holds the
        ' tax code and 205 the first comment.
        Dim vl_Slots As New Dictionary(Of Integer, String)
        ' Copies each listed slot under its own number. It is used only where no later dialog
        ' overwrites those slots before the assertions.
        Dim vl_Read = Sub(slots As Integer())
                          For Each s In slots
                              vl_Slots(s) = f_ReturnValuesC(s, 1)
                          Next
                      End Sub

        ' The handlers are registered in the same order the dialogs are opened in the Harness.Run
        ' block below, one per dialog. That includes two for LookUpComment and two for
        ' LookUpCatalog.
        Harness.OnForm(Of LookUpTaxCode)(Sub(f)
                                             Assert.Equal(1, f.TaxCodesDataGridView.Rows.Count)
                                             f.CmdApply.PerformClick()
                                         End Sub)
        Harness.OnForm(Of LookUpComment)(Sub(f)
                                             Assert.Equal(1, f.LookUp1DataGridView.Rows.Count)
                                             f.CmdApply.PerformClick()
                                         End Sub)
        Harness.OnForm(Of LookUpComment)(Sub(f) f.CmdApply.PerformClick())
        Harness.OnForm(Of LookUpZipCode)(Sub(f) f.CmdApply.PerformClick())
        Harness.OnForm(Of LookUpVendor)(Sub(f) f.CmdApply.PerformClick())
        ' "ABCD" in the filter leaves ABCDEF as the row Apply picks. The second catalog handler
        ' finds OAK FRAMES by its description instead.
        Harness.OnForm(Of LookUpCatalog)(Sub(f)
                                             f.m_TypeIDFilter.Text = "ABCD"
                                             f.CmdApply.PerformClick()
                                         End Sub)
        Harness.OnForm(Of LookUpCatalog)(Sub(f)
                                             f.m_TypeIDFilter.Text = "OAK"
                                             f.CmdApply.PerformClick()
                                         End Sub)
        Harness.OnForm(Of CustSelection)(Sub(f)
                                             f.m_TypeIDFilter.Text = "SECOND"
                                             f.CmdApply.PerformClick()
                                         End Sub)
        Harness.Run(Sub()
                        ' "T" seeds the tax code filter. Slot 5 is then cleared before each
                        ' comment dialog so the previous pick does not carry over as typed text.
                        p_PassValuesC(5, "T")
                        Using f As New LookUpTaxCode : f.ReceiveVars("Tax Code") : f.TopLevel = True : f.ShowDialog() : End Using
                        vl_Read({5})
                        vl_Slots(105) = vl_Slots(5)
                        p_PassValuesC(5, "")
                        Using f As New LookUpComment : f.ReceiveVars("Comment") : f.TopLevel = True : f.ShowDialog() : End Using
                        vl_Slots(205) = f_ReturnValuesC(5, 1)
                        p_PassValuesC(5, "")
                        Using f As New LookUpComment : f.ReceiveVars("Width/Height/Rabbet") : f.TopLevel = True : f.ShowDialog() : End Using
                        vl_Slots(305) = f_ReturnValuesC(5, 1)
                        ' "443" is a prefix of 44301. The zip pick fills slots 11 to 16 with the
                        ' zip, city, state, territory, tax code and subcity, skipping the county.
                        p_PassValuesC(11, "443")
                        Using f As New LookUpZipCode : f.ReceiveVars("Zip Code") : f.TopLevel = True : f.ShowDialog() : End Using
                        vl_Read({11, 12, 13, 14, 15, 16})
                        ' Slot 11 is reseeded before each dialog that reads it, because the
                        ' previous dialog left its own pick there.
                        p_PassValuesC(11, "V0")
                        Using f As New LookUpVendor : f.ReceiveVars("Vendor") : f.TopLevel = True : f.ShowDialog() : End Using
                        vl_Slots(111) = f_ReturnValuesC(11, 1)
                        vl_Slots(112) = f_ReturnValuesC(12, 1)
                        p_PassValuesC(11, "A")
                        Using f As New LookUpCatalog : f.ReceiveVars("SubCatalog") : f.TopLevel = True : f.ShowDialog() : End Using
                        vl_Slots(211) = f_ReturnValuesC(11, 1)
                        vl_Slots(212) = f_ReturnValuesC(12, 1)
                        vl_Slots(213) = f_ReturnValuesC(13, 1)
                        p_PassValuesC(11, "O")
                        Using f As New LookUpCatalog : f.ReceiveVars("SelName") : f.TopLevel = True : f.ShowDialog() : End Using
                        vl_Slots(311) = f_ReturnValuesC(11, 1)
                        ' Slot 10 is not seeded. The row comes from the "SECOND" filter set in the
                        ' handler, which gives C00002.
                        Using f As New CustSelection : f.ReceiveVars("C") : f.TopLevel = True : f.ShowDialog() : End Using
                        vl_Read({10})
                    End Sub)
        Assert.Equal("T10", vl_Slots(105))
        Assert.Equal("CALL BEFORE DELIVERY", vl_Slots(205))
        Assert.Equal("1/4 INCH", vl_Slots(305))
        Assert.Equal({"44301", "AKRON", "OH", "T01", "T10", "FIRESTONE PARK"}, {vl_Slots(11), vl_Slots(12), vl_Slots(13), vl_Slots(14), vl_Slots(15), vl_Slots(16)})
        Assert.Equal({"V00001", "ACME SUPPLY"}, {vl_Slots(111), vl_Slots(112)})
        Assert.Equal({"ABCDEF", "FRAMES", "OAK FRAMES"}, {vl_Slots(211), vl_Slots(212), vl_Slots(213)})
        Assert.Equal("OAK FRAMES", vl_Slots(311))
        Assert.Equal("C00002", vl_Slots(10))
    End Sub

End Class
