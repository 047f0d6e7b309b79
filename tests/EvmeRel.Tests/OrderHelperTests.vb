' The order helpers: each is opened the way the
' order screens open it, used as a user would, and what it saved is read back from the database.
Imports System.Data.SqlClient
Imports EvmeRel

''' <summary>
''' Every test starts from TestDatabase.Fresh(). It queues the user's side with Harness.OnForm,
''' Harness.Answer and Harness.Input, and only then opens the form the way the calling screen does.
''' The result is checked in two places: the f_ReturnValuesC slots the form left, and the rows that
''' Exec and Query find. Handlers are registered before the code that opens their forms, so a test's
''' steps read in the order a user would meet the forms.
''' </summary>
Public Class OrderHelperTests

    Private Shared Sub Exec(ByVal sql As String, ParamArray values() As Object)
        Using cn As New SqlConnection(TestDatabase.ConnectionString)
            cn.Open()
            Using cmd As New SqlCommand(sql, cn)
                ' With no values the loop does not run and the statement is sent without
                ' parameters.
                For i As Integer = 0 To values.Length - 1
                    cmd.Parameters.AddWithValue("@p" & i, values(i))
                Next
                cmd.ExecuteNonQuery()
            End Using
        End Using
    End Sub

    Friend Shared Function Query(ByVal sql As String, ParamArray values() As Object) As DataTable
        Dim vl_Table As New DataTable
        Using cn As New SqlConnection(TestDatabase.ConnectionString)
            cn.Open()
            Using cmd As New SqlCommand(sql, cn)
                For i As Integer = 0 To values.Length - 1
                    cmd.Parameters.AddWithValue("@p" & i, values(i))
                Next
                Using rd = cmd.ExecuteReader()
                    ' Load takes its columns from the reader, so a query that matches nothing
                    ' still returns a table with columns and Rows.Count 0, which several checks
                    ' below depend on.
                    vl_Table.Load(rd)
                End Using
            End Using
        End Using
        Return vl_Table
    End Function

    ''' <summary>A user entering or leaving a box: raises its Enter or Leave.</summary>
    Private Shared Sub Fire(ByVal c As Control, ByVal what As String)
        ' Looks up the protected method by name on Control (NonPublic Or Instance) and calls it
        ' with EventArgs.Empty. The control's own subscribers then run as if focus had moved,
        ' although focus does not move. The name must be a Control method taking one EventArgs; an
        ' unknown name makes GetMethod return Nothing, and Invoke then throws.
        GetType(Control).GetMethod(what, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(c, {EventArgs.Empty})
    End Sub

    Private Shared Sub AddCustomer()
        ' Adds one active Billing row, C00001; the card and web-order tests key their rows to this
        ' customer number.
        Exec("INSERT INTO Billing (c_custno, c_company, c_locphone, c_active, c_taxitem, c_discclass) VALUES ('C00001', 'FIRST CUSTOMER', '555-0100', 1, 0, '')")
    End Sub

    ''' <summary>Runs OrdItemSubCharge as the line item screen's Sub-Charge link does; returns slots 10 and 11.</summary>
    Private Shared Function SubCharge() As String()
        ' Stays Nothing unless the lambda gets past ShowDialog and reads the slots.
        Dim vl_Result As String() = Nothing
        Harness.Run(Sub()
                        Using frmSubCharge As New OrdItemSubCharge
                            ' The base price 20 and the footage 8 are the figures the Job16 tests
                            ' check against. 20 marked up 10% is 22.00, and 8 ft at 24.20 gives
                            ' the 193.60 chop total; the last argument, 160, equals 20 × 8.
                            frmSubCharge.ReceiveVars("MLD100", "OAK MOULDING", 2D, "FT", 20D, 20D, 8D, 160D)
                            frmSubCharge.TopLevel = True
                            frmSubCharge.ShowDialog()
                        End Using
                        ' These are read after the Using block has disposed the form, so they hold
                        ' what the form left on closing: the status (GOOD or CANCEL in these
                        ' tests) in slot 10 and the final price text in slot 11.
                        vl_Result = {f_ReturnValuesC(10, 1), f_ReturnValuesC(11, 1)}
                    End Sub)
        Return vl_Result
    End Function

    <Fact>
    Public Sub Job16_SubChargeMarksUpTheBaseThenTheOversizeRate()
        TestDatabase.Fresh()
        Harness.OnForm(Of OrdItemSubCharge)(Sub(f)
                                                ' Rate 1 marks up the base: 20.00 × 1.10 = 22.00.
                                                ' Rate 2 then marks up that result, not the base, so
                                                ' it gives 22.00 × 1.10 = 24.20 rather than 20 ×
                                                ' 1.20 = 24.00.
                                                f.m_Rate1ComboBox.SelectedItem = "10%"
                                                Assert.Equal("22.00", f.DetailC_FinalPriceTextBox.Text)
                                                f.m_Rate2ComboBox.SelectedItem = "10%"
                                                Assert.Equal("24.20", f.DetailC_FinalPriceTextBox.Text)
                                                ' the chop total is the footage at the final price
                                                Assert.Equal("193.60", f.DetailC_totpriceTextBox2.Text)
                                                ' Apply hands back GOOD and the price as the box
                                                ' shows it, which is why the second slot is the text
                                                ' "24.20".
                                                f.CardApplyCmd.PerformClick()
                                            End Sub)
        ' SubCharge opens the form only after the handler above is queued, so the handler runs
        ' inside that ShowDialog.
        Assert.Equal({"GOOD", "24.20"}, SubCharge())
    End Sub

    <Fact>
    Public Sub Job16_DollarPriceLocksApplyUntilTypedAndCancelHandsBackNothing()
        TestDatabase.Fresh()
        Harness.OnForm(Of OrdItemSubCharge)(Sub(f)
                                                ' With Dollar the price is typed rather than
                                                ' computed, so Apply stays disabled until a typed
                                                ' price has been validated.
                                                f.m_Rate2ComboBox.SelectedItem = "Dollar"
                                                Assert.False(f.CardApplyCmd.Enabled)
                                                ' The text includes a dollar sign. Raising Validated
                                                ' accepts it, re-enables Apply and recomputes the
                                                ' chop total: 31.5 × 8 ft = 252.00.
                                                f.DetailC_FinalPriceTextBox.Text = "$31.5"
                                                Fire(f.DetailC_FinalPriceTextBox, "OnValidated")
                                                Assert.True(f.CardApplyCmd.Enabled)
                                                Assert.Equal("252.00", f.DetailC_totpriceTextBox2.Text)
                                                f.CardApplyCmd.PerformClick()
                                            End Sub)
        ' The price slot reads "31.5": the dollar sign is gone and the value is not padded to two
        ' places, unlike the computed "24.20".
        Assert.Equal({"GOOD", "31.5"}, SubCharge())

        ' A second run on the same database: a rate is changed but Cancel is pressed, so only slot
        ' 10 is checked, and it must read CANCEL.
        Harness.OnForm(Of OrdItemSubCharge)(Sub(f)
                                                f.m_Rate1ComboBox.SelectedItem = "50%"
                                                f.CardCancelCmd.PerformClick()
                                            End Sub)
        Assert.Equal("CANCEL", SubCharge()(0))
    End Sub

    <Fact>
    Public Sub Job14_ACardPickedForTheOrderIsSavedToCardTran()
        TestDatabase.Fresh()
        Session.LogOn()
        AddCustomer()
        ' The card is the customer's active default (c_default 1, c_active 1). The state is stored
        ' spelled out, and the screen is expected to shorten it to OH. The expiry date goes in
        ' through @p0.
        Exec("INSERT INTO CreditCard (c_keyid, c_custno, c_name, c_addr1, c_city, c_state, c_zip, c_cardname, c_cardnumber, c_cardexpdte, c_cardvcode, c_default, c_active) " &
             "VALUES ('000000000001', 'C00001', 'JOHN FIRST', '1 MAIN ST', 'AKRON', 'OHIO', '44301', 'VISA', 'TESTCARD01', @p0, '123', 1, 1)", New Date(2030, 5, 31))
        Harness.OnForm(Of SelectCrdCard)(Sub(f)
                                             ' No card is chosen yet, so Apply starts disabled.
                                             ' Select opens the card lookup queued next, which is
                                             ' why the card boxes are filled by the time the
                                             ' following checks run.
                                             Assert.False(f.CardApplyCmd.Enabled)
                                             f.CardSelectCmd.PerformClick()
                                             Assert.Equal("VISA", f.C_CardNameTextBox.Text)
                                             Assert.Equal("AKRON, OH 44301", f.C_addr2CardTextBox.Text)
                                             f.CardApplyCmd.PerformClick()
                                         End Sub)
        ' The lookup must list exactly the one card row for C00001; its Apply hands that row back
        ' to the select screen.
        Harness.OnForm(Of LookUpCrdCard)(Sub(f)
                                             Assert.Equal(1, f.CreditCardDataGridView.Rows.Count)
                                             f.CmdApply.PerformClick()
                                         End Sub)
        Harness.Run(Sub()
                        Using Sub30 As New SelectCrdCard
                            ' Customer, order number and route; the CardTran row read below must
                            ' carry all three.
                            Sub30.ReceiveVars("C00001", "00000001", "R0001")
                            Sub30.TopLevel = True
                            Sub30.ShowDialog()
                        End Using
                    End Sub)
        ' Exactly one row is expected for the order. Its code id is the order number with C
        ' appended (00000001C), the company comes from Billing, the card fields from CreditCard,
        ' the route from ReceiveVars, and the status is O.
        Dim vl_Card = Query("SELECT * FROM CardTran WHERE c_invno = '00000001'")
        Assert.Equal(1, vl_Card.Rows.Count)
        Dim r = vl_Card.Rows(0)
        Assert.Equal("00000001C", Trim(r("c_codeid")))
        Assert.Equal("C00001", Trim(r("c_custno")))
        Assert.Equal("FIRST CUSTOMER", Trim(r("c_company")))
        Assert.Equal("VISA", Trim(r("c_cardname")))
        Assert.Equal("TESTCARD01", Trim(r("c_cardnumber")))
        ' .Date drops any time part the column returns before the value is compared with the
        ' stored expiry.
        Assert.Equal(New Date(2030, 5, 31), CDate(r("c_cardexpdte")).Date)
        Assert.Equal("R0001", Trim(r("c_route")))
        Assert.Equal("O", Trim(r("c_statcode")))
    End Sub


    ''' <summary>Runs AutoCrdCard as Create/Edit Orders does when the order's terms want a card; returns slots 30 to 33.</summary>
    Private Shared Function AutoCard(ByVal invno As String, ByVal cardOnly As String) As String()
        Dim vl_Result As String() = Nothing
        ' it does its work as it loads and closes itself, often before it is seen
        Harness.Ignore(Of AutoCrdCard)()
        Harness.Run(Sub()
                        ' Slot 30 is blanked first, so the status read afterward is the one this
                        ' run wrote and not one left by an earlier call in the same test.
                        p_PassValuesC(30, "")
                        Using NewCCard = New AutoCrdCard
                            ' cardOnly is passed straight through. The tests use N to have the
                            ' card written to CardTran and Y to have it handed back in the slots
                            ' without a write.
                            NewCCard.ReceiveVars("C00001", invno, "R0001", cardOnly)
                            NewCCard.TopLevel = True
                            NewCCard.ShowDialog()
                        End Using
                        ' Read after the form is disposed. When the card is written, slot 30 holds
                        ' GOOD, GOTIT or NOCARD and slot 31 holds GOOD or EXPIRED. With Y, slots
                        ' 30, 31 and 33 carry the card name, number and verification code.
                        vl_Result = {f_ReturnValuesC(30, 1), f_ReturnValuesC(31, 1), f_ReturnValuesC(32, 1), f_ReturnValuesC(33, 1)}
                    End Sub)
        Return vl_Result
    End Function

    <Fact>
    Public Sub Job14_TheCustomersDefaultCardIsPutOnTheOrderOnce()
        TestDatabase.Fresh()
        Session.LogOn()
        AddCustomer()
        Exec("INSERT INTO CreditCard (c_keyid, c_custno, c_name, c_addr1, c_city, c_state, c_zip, c_cardname, c_cardnumber, c_cardexpdte, c_cardvcode, c_default, c_active) " &
             "VALUES ('000000000001', 'C00001', 'JOHN FIRST', '1 MAIN ST', 'AKRON', 'OHIO', '44301', 'VISA', 'TESTCARD01', @p0, '123', 1, 1)", New Date(2030, 5, 31))
        ' The first call for order 00000001 finds the customer's default card and writes one
        ' CardTran row.
        Assert.Equal("GOOD", AutoCard("00000001", "N")(0))
        Dim vl_Card = Query("SELECT * FROM CardTran WHERE c_invno = '00000001'")
        Assert.Equal(1, vl_Card.Rows.Count)
        Dim r = vl_Card.Rows(0)
        Assert.Equal("00000001C", Trim(r("c_codeid")))
        Assert.Equal("FIRST CUSTOMER", Trim(r("c_company")))
        ' c_addr2 is built from city, state and zip, with the spelled-out state shortened to its
        ' two-letter form.
        Assert.Equal("AKRON, OH 44301", Trim(r("c_addr2")))
        Assert.Equal("TESTCARD01", Trim(r("c_cardnumber")))
        Assert.Equal(New Date(2030, 5, 31), CDate(r("c_cardexpdte")).Date)
        Assert.Equal("R0001", Trim(r("c_route")))
        ' the order has its card: nothing more is added
        Assert.Equal({"GOTIT", "GOOD"}, AutoCard("00000001", "N").Take(2))
        ' The count runs over every CardTran row, not just this order's, so it also shows that
        ' nothing was written under another order.
        Assert.Equal(1, Query("SELECT * FROM CardTran").Rows.Count)

        ' asked for the card only, it is handed back and not written
        Assert.Equal({"VISA", "TESTCARD01", "123"}, AutoCard("00000002", "Y").Where(Function(v, i) i <> 2))
        Assert.Equal(0, Query("SELECT * FROM CardTran WHERE c_invno = '00000002'").Rows.Count)

        ' an expired card still goes on the order, reported as expired; no default card, no card
        Exec("UPDATE CreditCard SET c_cardexpdte = @p0", New Date(2020, 1, 31))
        Assert.Equal({"GOOD", "EXPIRED"}, AutoCard("00000003", "N").Take(2))
        ' With no row marked default, nothing is found: slot 30 reads NOCARD and no row is written
        ' for 00000004.
        Exec("UPDATE CreditCard SET c_default = 0")
        Assert.Equal("NOCARD", AutoCard("00000004", "N")(0))
        Assert.Equal(0, Query("SELECT * FROM CardTran WHERE c_invno = '00000004'").Rows.Count)
    End Sub


    ''' <summary>A stock mat in warehouse 001 and the sale types line items offer (SelOptions "03").</summary>
    Private Shared Sub AddKitData()
        ' The key 001MAT100 is the warehouse followed by the item number, the same form
        ' c_invtkeyid takes in DetailKit and WebOrders below. All five prices are 2.50, with 10 on
        ' hand and nothing allocated or on order, so the totals expected below are quantity ×
        ' 2.50.
        Exec("INSERT INTO Inventory (c_keyid, c_itemno, c_descrip, c_warehouse, c_active, c_type, c_class, c_uom, c_location, c_frmtype, c_price1, c_price2, c_price3, c_price4, c_price5, c_cost, c_costshp, c_onhand, c_aloc, c_onorder, " &
             "c_nonstock, c_altdisc1, c_altdisc2, c_altdisc3, c_altdisc4, c_pointlock, c_taxable, c_website, c_discontinued, c_spare3) " &
             "VALUES ('001MAT100', 'MAT100', 'WHITE MAT', '001', 1, 'Mats', 'Stock', 'EA', 'A1', '000', 2.50, 2.50, 2.50, 2.50, 2.50, 1.00, 0, 10, 0, 0, 0, 0, 0, 0, 0, 0, 1, 0, 0, 0)")
        ' n runs from 1 to 7, so the keys are 000001 to 000007 and the code ids 001 to 007. Chop
        ' gets 000001/001 and Square gets 000007/007; the fixed zero padding only gives six and
        ' three digits while n stays a single digit.
        Dim n As Integer = 0
        For Each t In {"Chop", "Length", "Join", "Box", "Split Box", "Units", "Square"}
            n += 1
            Exec("INSERT INTO SelOptions (c_keyid, c_typeid, c_codeid, c_selname, c_level, c_active) VALUES (@p0, '03', @p1, @p2, '2', 1)", "00000" & n, "00" & n, t)
        Next
    End Sub

    ''' <summary>Opens OrdItemSubKit as the order screens do for a Custom Frame line; returns slot 20 (the kit total).</summary>
    Private Shared Function Kit() As String
        Dim vl_Total As String = Nothing
        Harness.Run(Sub()
                        Using frm3 As New OrdItemSubKit()
                            ' FRAME1 becomes each component's c_itemkey, and 00000001 and C00001
                            ' its order and customer; the component key checked later,
                            ' 00000001A001, begins with the same order number.
                            frm3.ReceiveVars("FRAME1", "CUSTOM FRAME", "00000001", "C00001", "S00001", "001")
                            frm3.TopLevel = True : frm3.ShowDialog()
                        End Using
                        ' Slot 20 is read after the form has closed and holds the kit total as
                        ' text.
                        vl_Total = f_ReturnValuesC(20, 1)
                    End Sub, 60)
        Return vl_Total
    End Function

    <Fact>
    Public Sub Job17_AKitComponentAddedThroughLineItemEntryIsSavedToDetailKit()
        TestDatabase.Fresh()
        Session.LogOn()
        AddKitData()
        Exec("INSERT INTO LookUp1 (c_keyid, c_typeid, c_level, c_selname, c_active) VALUES ('000001', '20', '2', 'CUT TO FIT', 1)")
        Harness.OnForm(Of OrdItemSubKit)(Sub(f)
                                             ' The kit form finishes loading in the background, so
                                             ' the handler waits for Add Item to become enabled
                                             ' before clicking it.
                                             Harness.WaitUntil(Function() f.CmdAddItem.Enabled, 20)
                                             f.CmdAddItem.PerformClick()
                                             ' Filtering on the item number must leave the single
                                             ' row for MAT100.
                                             f.m_TypeIDFilter.Text = "MAT100"
                                             Assert.Equal(1, f.SubInvtListDataGridView.Rows.Count)
                                             ' End in the item list picks the current item
                                             GetType(Control).GetMethod("OnKeyDown", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(f.SubInvtListDataGridView, {New KeyEventArgs(Keys.End)})
                                             Assert.Equal("MAT100", f.ItemC_itemnoTextBox.Text)
                                             ' 10.00 matches the 10 on hand that AddKitData
                                             ' stored.
                                             Assert.Equal("10.00", f.m_AvailableTextBox.Text)
                                             ' This Apply opens the line-item screen modally. The
                                             ' OrdLineItems handler queued below runs inside this
                                             ' click, so by the time it returns, the total
                                             ' reflects the quantity set there: 2 × 2.50 = 5.00.
                                             f.m_GetNewItemPanelCmdApply.PerformClick()
                                             Assert.Equal("5.00", f.m_TotSaleTextBox.Text)
                                             ' Save All asks for confirmation; the Yes queued
                                             ' before Kit() answers it, and its message is checked
                                             ' after the run.
                                             f.CmdSaveAll.PerformClick()
                                         End Sub)
        Harness.OnForm(Of OrdLineItems)(Sub(f)
                                            ' The line-item screen fills its key only after
                                            ' loading. The key is the order number followed by
                                            ' A001.
                                            Harness.WaitUntil(Function() f.DetailC_keyidTextBox.Text <> "")
                                            Assert.Equal("00000001A001", f.DetailC_keyidTextBox.Text)
                                            ' Leaving the sale type box, then setting quantity 2
                                            ' and leaving that box, mirrors a user tabbing through
                                            ' the line. Entering the first comment box comes next,
                                            ' and the subtotal must read 2 × 2.50 = 5.00 by then.
                                            Fire(f.DetailC_typesaleComboBox, "OnLeave")
                                            f.DetailC_qtyordTextBox.Text = "2.00"
                                            Fire(f.DetailC_qtyordTextBox, "OnLeave")
                                            Fire(f.DetailC_comt1TextBox, "OnEnter")
                                            Assert.Equal("5.00", f.DetailC_subtotalTextBox.Text)
                                            ' the comment button fills the line's first comment from the stock comments
                                            f.CmdComt1Detail.PerformClick()
                                            Assert.Equal("CUT TO FIT", f.DetailC_comt1TextBox.Text)
                                            ' Apply returns to the kit form with the line, ending
                                            ' the click made in the kit handler above.
                                            f.CmdApply.PerformClick()
                                        End Sub)
        ' the sale type's price goes through the discount step (OrderUpdates "Discounts")
        Harness.Ignore(Of OrderUpdates)()
        ' The comment button opens this lookup over the single LookUp1 type 20 row, CUT TO FIT,
        ' and Apply takes it.
        Harness.OnForm(Of LookUpComment)(Sub(f) f.CmdApply.PerformClick())
        Harness.Answer("Yes")
        ' Kit() opens the form, and the whole chain of queued handlers runs inside it before slot
        ' 20 is read.
        Assert.Equal("5.00", Kit())
        Assert.Contains(Harness.Messages, Function(m) m.StartsWith("This action will update all changed records"))

        ' One DetailKit row is expected. It carries the kit item key FRAME1, the inventory key
        ' 001MAT100, the customer from ReceiveVars, quantity 2 and subtotal 5 from the line-item
        ' screen, and the stock comment.
        Dim vl_Kit = Query("SELECT * FROM DetailKit WHERE c_invno = '00000001'")
        Assert.Equal(1, vl_Kit.Rows.Count)
        Dim r = vl_Kit.Rows(0)
        Assert.Equal("00000001A001", Trim(r("c_keyid")))
        Assert.Equal("MAT100", Trim(r("c_itemno")))
        Assert.Equal("FRAME1", Trim(r("c_itemkey")))
        Assert.Equal("001MAT100", Trim(r("c_invtkeyid")))
        Assert.Equal("C00001", Trim(r("c_custno")))
        Assert.Equal(2D, CDec(r("c_qtyord")))
        Assert.Equal(5D, CDec(r("c_subtotal")))
        Assert.Equal("CUT TO FIT", Trim(r("c_comt1")))
    End Sub


    ''' <summary>Opens SetShipTo as the order screen's ship-to links do; returns slots 10 to 14.</summary>
    Private Shared Function ShipTo(ByVal mode As Boolean) As String()
        Dim vl_Result As String() = Nothing
        Harness.Run(Sub()
                        Using F_SettingsShipTo As New SetShipTo
                            ' The order number becomes c_ponum of the poShipTo row, and S becomes
                            ' its c_typeorder. The tests pass True to add or edit and False to
                            ' delete.
                            F_SettingsShipTo.ReceiveVars("00000001", mode, "S")
                            F_SettingsShipTo.TopLevel = True
                            F_SettingsShipTo.ShowDialog()
                        End Using
                        ' Slot 10 is the outcome (A after Apply, D after delete); slots 11 to 14
                        ' are the four address lines in order.
                        vl_Result = {f_ReturnValuesC(10, 1), f_ReturnValuesC(11, 1), f_ReturnValuesC(12, 1), f_ReturnValuesC(13, 1), f_ReturnValuesC(14, 1)}
                    End Sub)
        Return vl_Result
    End Function

    <Fact>
    Public Sub Job15_AOneOffShipToIsSavedToPoShipToAndRemovedAgain()
        TestDatabase.Fresh()
        Session.LogOn()
        Harness.OnForm(Of SetShipTo)(Sub(f)
                                         ' Apply stays disabled through the name and the street
                                         ' and turns on only once the third line, city, state and
                                         ' zip, has text; the fourth line is optional.
                                         Assert.False(f.ShipToCmdApply.Enabled)
                                         f.ShipToC_addr1TextBox.Text = "ACME GALLERY"
                                         f.ShipToC_addr2TextBox.Text = "12 SIDE ST"
                                         Assert.False(f.ShipToCmdApply.Enabled)
                                         f.ShipToC_addr3TextBox.Text = "AKRON, OH 44301"
                                         Assert.True(f.ShipToCmdApply.Enabled)
                                         f.ShipToC_addr4TextBox.Text = "DOCK 2"
                                         f.ShipToCmdApply.PerformClick()
                                     End Sub)
        ' The slots echo A and the four lines, and one poShipTo row is stored for the order with
        ' status O and the type S passed to ReceiveVars.
        Assert.Equal({"A", "ACME GALLERY", "12 SIDE ST", "AKRON, OH 44301", "DOCK 2"}, ShipTo(True))
        Dim vl_Addr = Query("SELECT * FROM poShipTo WHERE c_ponum = '00000001'")
        Assert.Equal(1, vl_Addr.Rows.Count)
        Assert.Equal("ACME GALLERY", Trim(vl_Addr.Rows(0)("c_addr1")))
        Assert.Equal("AKRON, OH 44301", Trim(vl_Addr.Rows(0)("c_addr3")))
        Assert.Equal("O", Trim(vl_Addr.Rows(0)("c_statcode")))
        Assert.Equal("S", Trim(vl_Addr.Rows(0)("c_typeorder")))

        ' opened again, the order's address is shown for editing
        Harness.OnForm(Of SetShipTo)(Sub(f)
                                         ' Opened again, the form shows the stored address.
                                         ' Editing and applying updates that same row, and Rows(0)
                                         ' relies on the order still having just one.
                                         Assert.Equal("ACME GALLERY", f.ShipToC_addr1TextBox.Text)
                                         f.ShipToC_addr1TextBox.Text = "ACME FRAMES"
                                         f.ShipToCmdApply.PerformClick()
                                     End Sub)
        Assert.Equal("A", ShipTo(True)(0))
        Assert.Equal("ACME FRAMES", Trim(Query("SELECT c_addr1 FROM poShipTo WHERE c_ponum = '00000001'").Rows(0)(0)))

        ' the delete link (mode False) marks it deleted and closes by itself
        Harness.Ignore(Of SetShipTo)()
        ' Delete does not remove the row; it sets c_statcode to D, which is read back below.
        Assert.Equal("D", ShipTo(False)(0))
        Assert.Equal("D", Trim(Query("SELECT c_statcode FROM poShipTo WHERE c_ponum = '00000001'").Rows(0)(0)))
    End Sub

    <Fact>
    Public Sub Job15_AnEmptyNameOffersTBDAndAnEmptyStreetIsRefused()
        TestDatabase.Fresh()
        Session.LogOn()
        Harness.OnForm(Of SetShipTo)(Sub(f)
                                         f.ShipToC_addr1TextBox.Text = "ACME GALLERY"
                                         ' Validating the empty street after a name is entered
                                         ' shows the Invalid Entry message and leaves Apply
                                         ' disabled.
                                         Fire(f.ShipToC_addr2TextBox, "OnValidated")
                                         Assert.False(f.ShipToCmdApply.Enabled)
                                         f.ShipToC_addr1TextBox.Text = ""
                                         ' Emptying the name and validating it asks the TBD
                                         ' question. The Yes answer fills the name with TBD... and
                                         ' the street with TBD, and that enables Apply even though
                                         ' the city line stays empty.
                                         Fire(f.ShipToC_addr1TextBox, "OnValidated")
                                         Assert.Equal("TBD...", f.ShipToC_addr1TextBox.Text)
                                         Assert.True(f.ShipToCmdApply.Enabled)
                                         f.ShipToCmdApply.PerformClick()
                                     End Sub)
        ' Answers are consumed in the order the boxes appear: OK for the street message, then Yes
        ' for the TBD question; Messages(0) and Messages(1) are checked in the same order.
        Harness.Answer("OK")
        Harness.Answer("Yes")
        Assert.Equal({"A", "TBD...", "TBD", "", ""}, ShipTo(True))
        Assert.Equal("Invalid Entry - You must enter at least one character for Street Address and City/State/Zip fields for a proper Address...", Harness.Messages(0))
        Assert.Equal("Is this a TBD (To-Be-Determined)?", Harness.Messages(1))
        Assert.Equal("TBD...", Trim(Query("SELECT c_addr1 FROM poShipTo WHERE c_ponum = '00000001'").Rows(0)(0)))
    End Sub



    ''' <summary>Opens AddWebOrders as the order screen's Web Orders link does, for order 00000001 of C00001 ship-to S00001.</summary>
    Private Shared Sub WebOrders()
        Harness.Run(Sub()
                        Using myInvoices As New AddWebOrders
                            With myInvoices
                                ' Customer, order, ship-to, False, 000 and N; the corner-sample
                                ' test makes the same call with Y as the last argument.
                                .ReceiveVars("C00001", "00000001", "S00001", False, "000", "N")
                                .TopLevel = True
                                .ShowDialog()
                            End With
                        End Using
                    End Sub, 60)
    End Sub

    ''' <summary>
    ''' The harness may hand over a form while its own work still runs in a dialog it opened (the
    ''' dialog's loop is then under the handler): act runs once done() holds, posted from a timer.
    ''' </summary>
    Private Shared Sub WhenReady(ByVal f As Form, ByVal done As Func(Of Boolean), ByVal act As Action)
        ' A Windows Forms timer ticks on the UI thread, so done() reads the controls on the thread
        ' that owns them.
        Dim vl_Timer As New System.Windows.Forms.Timer With {.Interval = 100}
        AddHandler vl_Timer.Tick, Sub()
                                      ' Not ready yet: the check is left and tried again on the
                                      ' next tick, 100 ms later.
                                      If Not done() Then Exit Sub
                                      ' Disposing stops the timer before act is posted, so act is
                                      ' posted once.
                                      vl_Timer.Dispose()
                                      ' posted: Mono runs no tick while a tick runs, and act may open dialogs
                                      f.BeginInvoke(act)
                                  End Sub
        vl_Timer.Start()
    End Sub

    ''' <summary>The customer and a stock mat with its break, alternate-unit and waste figures as the Inventory screen saves them.</summary>
    Private Shared Sub AddWebOrderData()
        ' The customer, the MAT100 row and the sale types come first; the update then zeroes every
        ' break, alternate-unit and waste column of that row.
        AddCustomer()
        AddKitData()
        ' With these all zero, the expected web-order total follows from quantity and the 2.50
        ' price alone: 4 × 2.50 = 10.00.
        Exec("UPDATE Inventory SET c_qty1 = 0, c_qty2 = 0, c_qty3 = 0, c_qty4 = 0, c_qty5 = 0, c_disc1 = 0, c_disc2 = 0, c_disc3 = 0, c_disc4 = 0, c_disc5 = 0, " &
             "c_altqty1 = 0, c_altqty2 = 0, c_altqty3 = 0, c_altqty4 = 0, c_altprice1 = 0, c_altprice2 = 0, c_altprice3 = 0, c_altprice4 = 0, c_waste = 0")
    End Sub

    <Fact>
    Public Sub Job4_APendingWebOrderIsImportedIntoTheOrder()
        TestDatabase.Fresh()
        Session.LogOn()
        AddWebOrderData()
        ' One open (O) row for C00001 and ship-to S00001: quantity 4 of 001MAT100, with the
        ' comment GIFT WRAP.
        Exec("INSERT INTO WebOrders (c_keyid, c_custno, c_shipno, c_invtkeyid, c_class, c_typesale, c_qtyord, c_left1, c_left2, c_left3, c_right1, c_right2, c_right3, c_statcode, c_comt1) " &
             "VALUES ('000000000001', 'C00001', 'S00001', '001MAT100', 'S', '0', 4, 0, 0, 0, 0, 0, 0, 'O', 'GIFT WRAP')")
        ' the line's price goes through the discount step (OrderUpdates "Discounts") as the list loads
        Harness.Ignore(Of OrderUpdates)()
        ' The harness hands over the form while the list is still loading, so the checks are
        ' deferred until Apply is enabled.
        Harness.OnForm(Of AddWebOrders)(Sub(f) WhenReady(f, Function() f.CardApplyCmd.Enabled,
                                                          Sub()
                                                              ' The list entry reads item, quantity, unit, an
                                                              ' empty field and the 2.50 price.
                                                              Assert.Equal("MAT100 - 4.00 - EA -  - 2.50", f.ListBox1.Items(0))
                                                              f.CardApplyCmd.PerformClick()
                                                          End Sub))
        WebOrders()
        Dim vl_Lines = Query("SELECT * FROM Details WHERE c_invno = '00000001'")
        Assert.Equal(1, vl_Lines.Rows.Count)
        Dim r = vl_Lines.Rows(0)
        ' The imported line's key is the order number followed by 0001. Its subtotal is 4 × 2.50 =
        ' 10, the web comment lands in c_comt3, and the web row moves from O to C.
        Assert.Equal("000000010001", Trim(r("c_keyid")))
        Assert.Equal("MAT100", Trim(r("c_itemno")))
        Assert.Equal(4D, CDec(r("c_qtyord")))
        Assert.Equal(10D, CDec(r("c_subtotal")))
        Assert.Equal("GIFT WRAP", Trim(r("c_comt3")))
        Assert.Equal("C", Trim(Query("SELECT c_statcode FROM WebOrders WHERE c_keyid = '000000000001'").Rows(0)(0)))
    End Sub


    <Fact>
    Public Sub Job4_WithNothingPendingTheUserIsToldAndClearSetsTheRowsAsideUnimported()
        TestDatabase.Fresh()
        Session.LogOn()
        AddWebOrderData()
        ' a row of another ship-to is not this order's
        Exec("INSERT INTO WebOrders (c_keyid, c_custno, c_shipno, c_invtkeyid, c_class, c_typesale, c_qtyord, c_left1, c_left2, c_left3, c_right1, c_right2, c_right3, c_statcode, c_comt1) " &
             "VALUES ('000000000001', 'C00001', 'S00002', '001MAT100', 'S', '0', 4, 0, 0, 0, 0, 0, 0, 'O', NULL)")
        ' The row's ship-to S00002 does not match S00001, so the form reports that nothing was
        ' found; the OK answers that message, and the row stays O.
        Harness.Answer("OK")
        WebOrders()
        Assert.Equal("No Web Orders Found for this Customer... Make sure to match the ShipTo Number: S00001", Harness.Messages(0))
        Assert.Equal("O", Trim(Query("SELECT c_statcode FROM WebOrders WHERE c_keyid = '000000000001'").Rows(0)(0)))

        ' With the ship-to matching, the row becomes this order's. Clear, confirmed with Yes, sets
        ' it to P and writes no Details line.
        Exec("UPDATE WebOrders SET c_shipno = 'S00001'")
        Harness.Ignore(Of OrderUpdates)()
        Harness.OnForm(Of AddWebOrders)(Sub(f) WhenReady(f, Function() f.CardCmdClear.Enabled, Sub() f.CardCmdClear.PerformClick()))
        Harness.Answer("Yes")
        WebOrders()
        Assert.StartsWith("This Action will Remove Web Orders from this Waiting Table for this Account", Harness.Messages(0))
        Assert.Equal("P", Trim(Query("SELECT c_statcode FROM WebOrders WHERE c_keyid = '000000000001'").Rows(0)(0)))
        Assert.Equal(0, Query("SELECT * FROM Details WHERE c_invno = '00000001'").Rows.Count)
    End Sub


    ''' <summary>A corner sample waits under the fixed pair 004902/004370, its customer and ship-to in c_comt1; Clear sets it aside as P, not as imported.</summary>
    <Fact>
    Public Sub Job4_ClearSetsACornerSampleAsideUnimported()
        TestDatabase.Fresh()
        Session.LogOn()
        AddWebOrderData()
        ' The row is stored under the fixed pair 004902/004370, with C00001-S00001 in c_comt1.
        Exec("INSERT INTO WebOrders (c_keyid, c_custno, c_shipno, c_invtkeyid, c_class, c_typesale, c_qtyord, c_left1, c_left2, c_left3, c_right1, c_right2, c_right3, c_statcode, c_comt1) " &
             "VALUES ('000000000001', '004902', '004370', '001MAT100', 'S', '0', 1, 0, 0, 0, 0, 0, 0, 'O', 'C00001-S00001')")
        Harness.Ignore(Of OrderUpdates)()
        Harness.OnForm(Of AddWebOrders)(Sub(f) WhenReady(f, Function() f.CardCmdClear.Enabled, Sub() f.CardCmdClear.PerformClick()))
        Harness.Answer("Yes")
        Harness.Run(Sub()
                        Using myInvoices As New AddWebOrders
                            ' Identical to the WebOrders helper except that the last argument is
                            ' Y.
                            myInvoices.ReceiveVars("C00001", "00000001", "S00001", False, "000", "Y")
                            myInvoices.TopLevel = True
                            myInvoices.ShowDialog()
                        End Using
                    End Sub, 60)
        Assert.Equal("P", Trim(Query("SELECT c_statcode FROM WebOrders WHERE c_keyid = '000000000001'").Rows(0)(0)))
        Assert.Equal(0, Query("SELECT * FROM Details WHERE c_invno = '00000001'").Rows.Count)
    End Sub


    ''' <summary>Customer 000100 (ship-to 000101 of warehouse 001), 000200 without ship-to, and 000300 with ship-tos 000301 and 000302.</summary>
    Private Shared Sub AddAccounts()
        OrderEntryTests.AddCustomer()
        OrderEntryTests.AddCustomerWithoutShipTo()
        Dim vl_Cust As New CustomerDataSet
        Dim vl_Bill As New CustomerDataSetTableAdapters.BillingTableAdapter
        Dim vl_Ship As New CustomerDataSetTableAdapters.ShipToTableAdapter
        ' Billing(0) and ShipTo(0) below require 000100 and its ship-to to exist, and the two
        ' OrderEntryTests calls just above create them.
        vl_Bill.FillByCustNo(vl_Cust.Billing, "000100")
        vl_Ship.FillByCustNo(vl_Cust.ShipTo, "000100")
        Dim b = vl_Cust.Billing.NewBillingRow()
        ' ItemArray copies every column, including the customer number, so c_custno is reset
        ' before the row is added; otherwise the copy would still carry 000100.
        b.ItemArray = vl_Cust.Billing(0).ItemArray
        b.c_custno = "000300" : b.c_company = "Zenith Frames"
        vl_Cust.Billing.AddBillingRow(b)
        ' Two ship-tos are copied from 000101, so each keeps that ship-to's warehouse 001, which
        ' CustList hands back later.
        For Each vl_No In {"000301", "000302"}
            Dim s = vl_Cust.ShipTo.NewShipToRow()
            s.ItemArray = vl_Cust.ShipTo(0).ItemArray
            s.c_custno = "000300" : s.c_shipno = vl_No : s.c_company = "Zenith Frames " & vl_No
            vl_Cust.ShipTo.AddShipToRow(s)
        Next
        ' Update writes only the added rows; the filled 000100 rows are unchanged and are not sent
        ' back.
        vl_Bill.Update(vl_Cust.Billing)
        vl_Ship.Update(vl_Cust.ShipTo)
    End Sub

    ''' <summary>Opens OrdCustList as Create/Edit Orders' new-order command does, over the customer list the screen holds; returns slots 10 to 13.</summary>
    Private Shared Function CustList() As String()
        Dim vl_Result As String() = Nothing
        Harness.Run(Sub()
                        ' the screen's loader moves the active customers into SubCustList
                        Dim vl_Cust As New CustomerDataSet
                        Call New CustomerDataSetTableAdapters.BillingTableAdapter().FillBySubActive(vl_Cust.Billing, True)
                        vl_Cust.Tables("SubCustList").Merge(vl_Cust.Tables("Billing"))
                        ' After the merge the active customers remain only in SubCustList.
                        vl_Cust.Billing.Clear()
                        ' The slots are preset to NOGOOD and blanks. A cancelled list leaves them
                        ' that way, which is what the cancel checks read.
                        p_PassValuesC(10, "NOGOOD")
                        p_PassValuesC(11, "")
                        p_PassValuesC(12, "")
                        p_PassValuesC(13, "")
                        Using CallCustList As New OrdCustList
                            With CallCustList
                                .ReceiveVars("N", vl_Cust)
                                .TopLevel = True
                                .ShowDialog()
                            End With
                        End Using
                        vl_Result = {f_ReturnValuesC(10, 1), f_ReturnValuesC(11, 1), f_ReturnValuesC(12, 1), f_ReturnValuesC(13, 1)}
                    End Sub)
        Return vl_Result
    End Function

    ''' <summary>The user types a name in the list's filter, clicks the account in the customer grid and presses End: the account and its ship-tos load.</summary>
    Friend Shared Sub LoadAccount(ByVal f As OrdCustList, ByVal name As String)
        ' The filter must leave exactly one row, which is checked first. The current cell is then
        ' set on that row so the End key acts on it.
        f.m_BillFilterName.Text = name
        Assert.Equal(1, f.SubCustListDataGridView.Rows.Count)
        f.SubCustListDataGridView.CurrentCell = f.SubCustListDataGridView.Rows(0).Cells(0)
        GetType(Control).GetMethod("OnKeyDown", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(f.SubCustListDataGridView, {New KeyEventArgs(Keys.End)})
    End Sub

    <Fact>
    Public Sub TheCustomerListTakesOnlyAnAccountWithAShipToAndHandsBackTheTypeChosen()
        TestDatabase.Fresh()
        Session.LogOn()
        AddAccounts()
        Harness.OnForm(Of OrdCustList)(Sub(f)
                                           ' Three active accounts are listed: 000100, 000200 and
                                           ' 000300.
                                           Assert.Equal(3, f.SubCustListDataGridView.Rows.Count)
                                           ' an account without ship-to cannot be picked
                                           LoadAccount(f, "Bare")
                                           Assert.False(f.CmdApply.Enabled)
                                           LoadAccount(f, "Zenith")
                                           Assert.Equal("Good", f.BillingStatus.Text)
                                           Assert.Equal("Zenith Frames", f.BillingC_companyTextBox.Text)
                                           Assert.Equal(2, f.ShipToDataGridView.Rows.Count)
                                           ' The second ship-to row is 000302. The order type
                                           ' starts as Work Order, and Quote is chosen.
                                           f.ShipToDataGridView.CurrentCell = f.ShipToDataGridView.Rows(1).Cells(0)
                                           Assert.Equal("Work Order", f.CmdTypeOrder.Text)
                                           f.CmdTypeOrder.SelectedItem = "Quote"
                                           f.CmdApply.PerformClick()
                                       End Sub)
        ' The list hands back customer, ship-to, the order type text and warehouse 001.
        Assert.Equal({"000300", "000302", "Quote", "001"}, CustList())

        ' cancelled, the new-order command gets nothing
        Harness.OnForm(Of OrdCustList)(Sub(f) f.CmdCancelEdit.PerformClick())
        Assert.Equal("NOGOOD", CustList()(0))
    End Sub

    <Fact>
    Public Sub ACreditAlertAsksAndACreditLockWantsItsPassword()
        TestDatabase.Fresh()
        Session.LogOn()
        AddAccounts()
        ' Only 000100 is put on credit alert.
        Exec("UPDATE Billing SET c_crdalert = 1 WHERE c_custno = '000100'")
        ' declined, nothing is picked; accepted, the account is
        Harness.OnForm(Of OrdCustList)(Sub(f)
                                           LoadAccount(f, "Acme")
                                           Assert.Equal("Credit Alert", f.BillingStatus.Text)
                                           ' The first Apply raises the alert and is answered No:
                                           ' nothing is handed back and Apply turns off, so the
                                           ' account has to be loaded again before the second
                                           ' Apply, which is answered Yes.
                                           f.CmdApply.PerformClick()
                                           Assert.False(f.CmdApply.Enabled)
                                           LoadAccount(f, "Acme")
                                           f.CmdApply.PerformClick()
                                       End Sub)
        Harness.Answer("No")
        Harness.Answer("Yes")
        Assert.Equal({"000100", "000101", "Work Order", "001"}, CustList())
        ' Distinct folds the two prompts into one entry, showing that both tries met the same
        ' question.
        Assert.Equal({"CREDIT ALERT - This account has been put on credit alert... Do you want to continue to create this order?"}, Harness.Messages.Distinct().ToArray())

        ' locked: each try makes a new system password 12; a wrong one refuses the account, the one
        ' the input box offers (the user may be shown it) lets it through
        Exec("UPDATE Billing SET c_lockalert = 1 WHERE c_custno = '000100'")
        Harness.OnForm(Of OrdCustList)(Sub(f)
                                           LoadAccount(f, "Acme")
                                           Assert.Equal("Credit Alert - LOCKED", f.BillingStatus.Text)
                                           f.CmdApply.PerformClick()
                                           LoadAccount(f, "Acme")
                                           f.CmdApply.PerformClick()
                                       End Sub)
        Harness.Ignore(Of GLUpdates)()
        ' Answers in order: Yes to the lock message, WRONG typed as the password, then OK to the
        ' refusal; the second try meets Yes and, at the end, OK. No Input is queued for the second
        ' password box.
        Harness.Answer("Yes")
        Harness.Input("WRONG")
        Harness.Answer("OK")
        Harness.Answer("Yes")
        Harness.Answer("OK")
        Assert.Equal({"000100", "000101", "Work Order", "001"}, CustList())
        ' After the tries, the stored c_password12 must differ from na, so a password was written.
        Assert.NotEqual("na", Trim(Query("SELECT c_password12 FROM GLsystem WHERE c_keyid = '001'").Rows(0)(0)))
        Assert.StartsWith("CREDIT ALERT LOCK - This account has been put on credit hold lockdown", Harness.Messages(0))
        Assert.Equal("Invalid Password... This process requires a unique password for security reasons... Please contact Administrator for that password...", Harness.Messages(1))
    End Sub


    <Fact>
    Public Sub AnOpenWorkOrderOfTheShipToIsOfferedForAnAddOn()
        TestDatabase.Fresh()
        Session.LogOn()
        AddAccounts()
        ' An open work order for 000100's ship-to is what leads the list to offer an add-on.
        OrderEntryTests.AddOrder("10000001", "001")
        ' listed and picked, the new-order command opens that order instead of a new one
        Harness.OnForm(Of OrdCustList)(Sub(f)
                                           LoadAccount(f, "Acme")
                                           f.CmdApply.PerformClick()
                                       End Sub)
        ' Yes lists the open orders; the one order is picked.
        Harness.Answer("Yes")
        Harness.OnForm(Of OpenOrdList)(Sub(f)
                                           Assert.Equal(1, f.MasterDataGridView.Rows.Count)
                                           f.CmdApply.PerformClick()
                                       End Sub)
        ' With an existing order picked, slot 10 stays NOGOOD and slot 11 holds that order's
        ' number; slots 12 and 13 stay blank.
        Assert.Equal({"NOGOOD", "10000001", "", ""}, CustList())
        Assert.Equal("Open Work Orders Exist for this Account for Possible Add-On's... Would you like to List Them?", Harness.Messages(0))

        ' not listed, a new order is made for the account
        Harness.OnForm(Of OrdCustList)(Sub(f)
                                           LoadAccount(f, "Acme")
                                           f.CmdApply.PerformClick()
                                       End Sub)
        ' No skips the list, and the account is handed back as for a new order.
        Harness.Answer("No")
        Assert.Equal({"000100", "000101", "Work Order", "001"}, CustList())
    End Sub


    ''' <summary>Select with no open order listed closes nothing and chooses no order (slot 10 stays NOGOOD).</summary>
    <Fact>
    Public Sub SelectOnAnEmptyOpenOrderListLeavesNoOrderChosen()
        TestDatabase.Fresh()
        Session.LogOn()
        ' -1 marks a handler that never ran, which would fail the 0 check below.
        Dim vl_Rows As Integer = -1
        Harness.OnForm(Of OpenOrdList)(Sub(f)
                                           vl_Rows = f.MasterDataGridView.Rows.Count
                                           ' Apply with no rows leaves the form open, so Cancel is
                                           ' needed to close it.
                                           f.CmdApply.PerformClick()
                                           f.CmdCancelEdit.PerformClick()
                                       End Sub)
        Dim vl_Chosen As String = ""
        Harness.Run(Sub()
                        Using vl_List As New OpenOrdList
                            vl_List.ReceiveVars("E")
                            vl_List.TopLevel = True
                            vl_List.ShowDialog()
                        End Using
                        vl_Chosen = f_ReturnValuesC(10, 1)
                    End Sub, 60)
        Assert.Equal(0, vl_Rows)
        Assert.Equal("NOGOOD", vl_Chosen)
    End Sub


    ''' <summary>A fresh database in the current period with the sale type, terms and ship via the order screens offer.</summary>
    Private Shared Sub PrepareOrders()
        ' The ignores are set before any setup runs.
        Harness.Ignore(Of MiscUpdates)()
        Harness.Ignore(Of OrderUpdates)()
        TestDatabase.Fresh()
        OrderEntryTests.OpenCurrentPeriod()
        Session.LogOn()
        OrderEntryTests.AddTypeSale()
        OrderEntryTests.AddTermsAndShipVia()
    End Sub

    ''' <summary>Opens Single-Style &gt; Create/Edit Orders and finds the order by its number (on the UI thread).</summary>
    Private Shared Function OpenOrder(ByVal invno As String) As EditOrders
        v_OpenFormsL(2) = True
        Dim xForm As New EditOrders
        xForm.ReceiveVars("E")
        xForm.TopLevel = True
        ' Show, not ShowDialog, so the function returns the open form for the caller to drive; it
        ' has to be called inside Harness.Run.
        xForm.Show()
        ' Waits until v_cThreadRunning(1) is False and the order-number box is enabled before
        ' typing into it.
        Harness.WaitUntil(Function() v_cThreadRunning(1) = False AndAlso xForm.m_GetNextPanelOrdNo.Enabled, 30)
        xForm.m_GetNextPanelOrdNo.Focus()
        xForm.m_GetNextPanelOrdNo.Text = invno
        ' Moving focus on, as Tab would, before Search is clicked.
        xForm.SelectNextControl(xForm.m_GetNextPanelOrdNo, True, True, True, True)
        xForm.m_GetNextSearch.PerformClick()
        ' The order counts as found once background work has stopped and the header starts with
        ' Edit Work Order.
        Harness.WaitUntil(Function() v_cThreadRunning(1) = False AndAlso xForm.FormHeader.Text.StartsWith("Edit Work Order"), 30)
        Return xForm
    End Function

    <Fact>
    Public Sub AnotherShipToOfTheCustomerIsPickedForTheOpenOrder()
        PrepareOrders()
        AddAccounts()
        OrderEntryTests.AddOrder("10000001", "001")
        ' Header and lines are moved together to 000300 / 000301, so the ship-to list offers that
        ' customer's two ship-tos.
        Exec("UPDATE Master SET c_custno = '000300', c_shipno = '000301', c_company = 'Zenith Frames'")
        Exec("UPDATE Details SET c_custno = '000300', c_shipno = '000301'")
        Harness.Ignore(Of GLUpdates)()
        Dim vl_ShipNo As String = ""
        Harness.Run(Sub()
                        Dim xForm = OpenOrder("10000001")
                        ' the change ship-to link lists the customer's ship-tos; the user picks the second
                        Harness.OnForm(Of OrdCustListShp)(Sub(f)
                                                              Assert.Equal("Zenith Frames", f.BillingC_companyTextBox.Text)
                                                              Assert.Equal(2, f.ShipToDataGridView.Rows.Count)
                                                              f.ShipToDataGridView.CurrentCell = f.ShipToDataGridView.Rows(1).Cells(0)
                                                              f.CmdApply.PerformClick()
                                                          End Sub)
                        Harness.Answer("OK")
                        ' Raises LinkClicked through the link's protected handler, passing its
                        ' first link. The OrdCustListShp handler and the OK answer are already
                        ' queued.
                        GetType(LinkLabel).GetMethod("OnLinkClicked", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(xForm.m_ChgShipToLink, {New LinkLabelLinkClickedEventArgs(xForm.m_ChgShipToLink.Links(0))})
                        vl_ShipNo = xForm.C_shipnoTextBox.Text
                    End Sub, 90)
        Assert.Equal("000302", vl_ShipNo)
        ' The closing message names the old and the new ship-to, 000301 and 000302.
        Assert.Equal("The ShipTo Account No: 000301 has changed to: 000302 The Route, ShipVia, Salesman may have changed...", Harness.Messages.Last())
    End Sub


    <Fact>
    Public Sub EachLookUpOfTheOrderHeaderPutsItsPickIntoTheBoxThatOpenedIt()
        PrepareOrders()
        OrderEntryTests.AddCustomer()
        OrderEntryTests.AddOrder("10000001", "001")
        ' Ship-to 000101's two routes are the two entries the route bar must list.
        Exec("UPDATE ShipTo SET c_route1 = 'R0001', c_route2 = 'R0002' WHERE c_shipno = '000101'")
        ' Each array holds key, type id, level id, code, c_codeid5 and name. Only the two type 04
        ' rows carry R0001 / R0002 in c_codeid5.
        For Each r In {({"000001", "03", "1", "T01", "", "NORTH TERRITORY"}), ({"000002", "03", "1", "T02", "", "SOUTH TERRITORY"}),
                       ({"000003", "02", "1", "S01", "", "JONES"}), ({"000004", "04", "2", "R01", "R0001", "MONDAY ROUTE"}), ({"000005", "04", "2", "R02", "R0002", "TUESDAY ROUTE"})}
            Exec("INSERT INTO LookUp2 (c_keyid, c_typeid, c_levelid, c_level, c_codeid, c_codeid5, c_selname, c_active) VALUES (@p0, @p1, @p2, '2', @p3, @p4, @p5, 1)", r(0), r(1), r(2), r(3), r(4), r(5))
        Next
        Exec("INSERT INTO TaxCodes (c_codeid, c_strate, c_ctrate, c_cyrate, c_active) VALUES ('T10', 6, 1, 0.5, 1)")
        Exec("INSERT INTO LookUp1 (c_keyid, c_typeid, c_level, c_selname, c_active) VALUES ('000001', '20', '2', 'CALL BEFORE DELIVERY', 1)")
        Harness.Ignore(Of GLUpdates)()
        Dim vl_Boxes As String() = Nothing
        Harness.Run(Sub()
                        Dim xForm = OpenOrder("10000001")
                        ' Queued before the comment button that opens it; its only stock comment
                        ' is the one checked in c_comt2.
                        Harness.OnForm(Of LookUpComment)(Sub(f) f.CmdApply.PerformClick())
                        xForm.Comt2ShipToCmd.PerformClick()
                        ' the ship-to's default routes offer theirs; the route box then takes the
                        ' route lookup when the user leaves it
                        Harness.OnForm(Of RouteMenuBar)(Sub(f)
                                                            ' The route bar lists the ship-to's two routes, and
                                                            ' index 1 picks R0002.
                                                            Assert.Equal({"R0001", "R0002"}, f.m_RoutesComboBox.Items.Cast(Of String)().ToArray())
                                                            f.m_RoutesComboBox.SelectedIndex = 1
                                                            f.m_CmdDone.PerformClick()
                                                        End Sub)
                        xForm.m_DefaultRoutesCmd.Focus()
                        xForm.m_DefaultRoutesCmd.PerformClick()
                        ' The route lookup opens filtered on R0002, which matches one row, and
                        ' Apply puts R0002 in the route box.
                        Harness.OnForm(Of LookUp2Sel)(Sub(f)
                                                          Assert.Equal("R0002", f.m_TypeIDFilter.Text)
                                                          Assert.Equal(1, f.LookUp2DataGridView.Rows.Count)
                                                          f.CmdApply.PerformClick()
                                                      End Sub)
                        ' the user types the start of a code and leaves the box: its list opens on what was typed
                        Dim vl_Pick = Sub(box As TextBox, typed As String)
                                          box.Focus()
                                          box.Text = typed
                                          Fire(box, "OnValidated")
                                      End Sub
                        ' Queued for the territory pick: both territory codes start with T, so two
                        ' rows show until SOUTH narrows the list to T02.
                        Harness.OnForm(Of LookUp2Sel)(Sub(f)
                                                          Assert.Equal(2, f.LookUp2DataGridView.Rows.Count)
                                                          f.m_TypeIDFilter.Text = "SOUTH"
                                                          f.CmdApply.PerformClick()
                                                      End Sub)
                        vl_Pick(xForm.C_terrcodeTextBox, "T")
                        ' Typing S gives one type 02 row, S01, and it is taken as listed.
                        Harness.OnForm(Of LookUp2Sel)(Sub(f) f.CmdApply.PerformClick())
                        vl_Pick(xForm.C_deptcodeTextBox, "S")
                        ' Typing T1 opens the tax lookup, whose only row is T10.
                        Harness.OnForm(Of LookUpTaxCode)(Sub(f) f.CmdApply.PerformClick())
                        vl_Pick(xForm.C_taxcodeTextBox, "T1")
                        vl_Boxes = {xForm.C_terrcodeTextBox.Text, xForm.C_deptcodeTextBox.Text, xForm.C_routeTextBox.Text, xForm.C_taxcodeTextBox.Text, xForm.C_comt2TextBox.Text}
                    End Sub, 90)
        Assert.Equal({"T02", "S01", "R0002", "T10", "CALL BEFORE DELIVERY"}, vl_Boxes)
    End Sub

    <Fact>
    Public Sub TheCustomerAndShipToPickedGoOnTheNewOrderOfCreateEditOrders()
        PrepareOrders()
        AddAccounts()
        Harness.Ignore(Of GLUpdates)()
        Dim vl_Head As String = ""
        Dim vl_Order As DataTable = Nothing
        Harness.Run(Sub()
                        ' This is OpenOrder's opening sequence without the search; the new order
                        ' starts from Add New instead.
                        v_OpenFormsL(2) = True
                        Dim xForm As New EditOrders
                        xForm.ReceiveVars("E")
                        xForm.TopLevel = True
                        xForm.Show()
                        Harness.WaitUntil(Function() v_cThreadRunning(1) = False AndAlso xForm.m_GetNextPanelOrdNo.Enabled, 30)
                        ' Queued before Add New, which opens the customer list. The 000300 account
                        ' is loaded, and its second ship-to is chosen.
                        Harness.OnForm(Of OrdCustList)(Sub(f)
                                                           LoadAccount(f, "Zenith")
                                                           f.ShipToDataGridView.CurrentCell = f.ShipToDataGridView.Rows(1).Cells(0)
                                                           f.CmdApply.PerformClick()
                                                       End Sub)
                        xForm.m_GetNextAddNew.PerformClick()
                        Harness.WaitUntil(Function() v_cThreadRunning(1) = False, 30)
                        vl_Head = xForm.C_custnoTextBox.Text & " " & xForm.C_shipnoTextBox.Text
                        ' Read before closing, while the new order still exists.
                        vl_Order = Query("SELECT * FROM Master")
                        ' left without lines, the new order is deleted as the screen closes
                        Harness.Answer("Yes")
                        xForm.Close()
                    End Sub, 90)
        Assert.Equal("000300 000302", vl_Head)
        Assert.Equal(1, vl_Order.Rows.Count)
        Assert.Equal("000300", Trim(vl_Order.Rows(0)("c_custno")))
        Assert.Equal("000302", Trim(vl_Order.Rows(0)("c_shipno")))
        ' W is stored for the default Work Order type, and 001 is the chosen ship-to's warehouse.
        Assert.Equal("W", Trim(vl_Order.Rows(0)("c_typeorder")))
        Assert.Equal("001", Trim(vl_Order.Rows(0)("c_warehouse")))
        Assert.StartsWith("You have Started A NEW Order Without Completing It", Harness.Messages.Last())
    End Sub


End Class
