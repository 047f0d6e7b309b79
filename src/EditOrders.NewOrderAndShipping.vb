Partial Public Class EditOrders
    Inherits System.Windows.Forms.Form

#Region "                        Get Next Sub Program - Quit &AddNew"
    ''' <summary>
    ''' Quits the screen. If vp_HasNotPrintedQue is set, it first asks a yes/no question through the
    ''' shared DeclareSystemVar message variables and stays open on "No".
    ''' </summary>
    Private Sub m_GetNextQuit_Click(sender As Object, e As EventArgs) Handles m_GetNextQuit.Click

        If vp_HasNotPrintedQue = True Then
            Dim vX, vX2 As String
            vX = "You may have orders in the Print Queue that has not printed..."
            vX2 = "Are you sure? Exit without printing orders..."
            DeclareSystemVar.v_Msg = vX & Chr(13) & vX2
            DeclareSystemVar.v_MsgIcon = 2
            p_GetYesNo()
            If DeclareSystemVar.v_ans = "No" Then
                Exit Sub
            End If
        End If
        vp_HasNotPrintedQue = False
        Me.Close()

    End Sub
    ''' <summary>
    ''' Creates a new order end to end: pick customer and ship-to, get a new number, add and fill a
    ''' Master row, apply auto shipping, save, then flag web orders. Values move between dialogs
    ''' through numbered slots written by p_PassValuesC and read by f_ReturnValuesC: 10 customer, 11
    ''' ship-to, 12 type, 13 warehouse, 14 order-from, and 9 for warehouse in and order number out.
    ''' </summary>
    Private Sub m_GetNextAddNew_Click(sender As Object, e As EventArgs) Handles m_GetNextAddNew.Click
        m_WebOrdersExist = False
        ' Turns commands off while the order is built. Every exit path below turns them back on
        ' with CmdsOnOff(1,0,0,0,0).
        CmdsOnOff(0, 0, 0, 0, 0)
        vp_AddingNewOrder = True
        vp_CreateConfirmOrder = False
        vp_NewOrderNumber = ""
        ' Empties the customer tables so the fills below hold only the newly chosen customer and
        ' ship-to.
        Me.CustomerDataSet.Billing.Clear()
        Me.CustomerDataSet.ShipTo.Clear()
        ' Seeds the customer slot with "NOGOOD". If the picker closes without writing a customer,
        ' the check after ShowDialog sees the sentinel and aborts.
        p_PassValuesC(10, "NOGOOD")
        p_PassValuesC(11, "")
        p_PassValuesC(12, "")
        p_PassValuesC(13, "")
        p_PassValuesC(14, "")
        Dim v_CustNo As String
        ' ShowDialog is modal, so the slots are read only after the picker has closed. Using
        ' disposes the form afterward.
        Using CallCustList As New OrdCustList
            With CallCustList
                .ReceiveVars("N", Me.CustomerDataSet)
                .TopLevel = True
                .ShowDialog()
            End With
        End Using
        v_CustNo = f_ReturnValuesC(10, 1)
        ' A cancelled or empty pick leaves "NOGOOD" here. Nothing is added, and only a returned
        ' slot-11 value is kept as vp_NewOrderNumber.
        If v_CustNo = "NOGOOD" Then
            ' if here then No or Return
            If f_ReturnValuesC(11, 1) <> "" Then
                vp_NewOrderNumber = f_ReturnValuesC(11, 1)
                vp_CallOpenOrdList = False
            End If
            CmdsOnOff(1, 0, 0, 0, 0)
            Exit Sub
        End If
        ' Slots 11 to 14 are read only after the customer check passes, because on cancel they
        ' hold the blanks written above.
        Dim v_ShipNo, v_Type, v_Whse, v_OrderFrom As String
        v_ShipNo = f_ReturnValuesC(11, 1)
        v_Type = f_ReturnValuesC(12, 1)
        v_Whse = f_ReturnValuesC(13, 1)
        v_OrderFrom = f_ReturnValuesC(14, 1)

        ' Reloads the chosen customer's billing row and the chosen ship-to row into the cleared
        ' tables.
        BillingTableAdapter.FillByCustNo(Me.CustomerDataSet.Billing, v_CustNo)
        ShipToTableAdapter.FillByShipNo(Me.CustomerDataSet.ShipTo, v_ShipNo)
        ' The warehouse goes into slot 9 before GLUpdates runs. The same slot is read back below
        ' for the new order number.
        p_PassValuesC(9, v_Whse)
        Using GLUpd As New GLUpdates
            With GLUpd
                .ReceiveVars("NewTmpOrdNo")
                .TopLevel = True
                .ShowDialog()
            End With
        End Using
        ' Only the first six characters are compared, so any reply starting with "NOGOOD" counts
        ' as a failed counter and stops the add.
        Dim v_NewOrderN As String = f_ReturnValuesC(9, 1)
        If Mid(v_NewOrderN, 1, 6) = "NOGOOD" Then
            DeclareSystemVar.v_Msg = "Counter not found... Check with administrator..."
            DeclareSystemVar.v_MsgIcon = 1
            p_GetOkOnly()
            vp_AddingNewOrder = False
            CmdsOnOff(1, 0, 0, 0, 0)
            Exit Sub
        End If
        vp_NewOrderNumber = v_NewOrderN
        ' A False result aborts before Master is touched, leaving the screen's current data in
        ' place.
        If v_TestInvNoID("nothing") = False Then ' removes prior bindings
            vp_AddingNewOrder = False
            CmdsOnOff(1, 0, 0, 0, 0)
            Exit Sub
        End If
        ' Master is emptied so the row from AddNew is the only one bound to the screen.
        Me.OrdersDataSet.Master.Clear()
        p_ProGressBar(1, "Adding New Order...", 2)
        vp_AddingNewOrderAddOn = True
        ' AddNew creates a row that the bound text boxes now edit. The text assignments below
        ' write into that row until EndEdit.
        MasterBindingSource.AddNew()
        C_invnoTextBox.Text = vp_NewOrderNumber
        C_orderfromTextBox.Text = v_OrderFrom
        ' Only the first character of the returned type is stored. For example, "Web" becomes "W",
        ' which the W, Q, C and R tests below rely on.
        C_typeorderTextBox.Text = Mid(v_Type, 1, 1)
        C_statcodeTextBox.Text = "O"
        C_warehouseTextBox.Text = v_Whse
        SetUpShipToVars(True)
        ' Confirm orders (type "C") are flagged and stamped with the current date and time.
        If C_typeorderTextBox.Text = "C" Then
            vp_CreateConfirmOrder = True
            C_dteconfirmDateTimePicker.Value = DateTime.Now
        End If
        ' New orders always start with status "O" and ar code "A".
        C_arcodeTextBox.Text = "A"
        ' Auto shipping runs only when the type is one of the letters in "WQC", as tested by
        ' f_IsThisCharPresent. It must run before EndEdit so its amounts land in the new row.
        If f_IsThisCharPresent("WQC", C_typeorderTextBox.Text) = True Then
            TestShippingAuto()
        End If
        ' Commits the edits to the Master row so UpdateAll sees it as an added row.
        MasterBindingSource.EndEdit()
        p_ProGressBar(0, "Adding New Order...", 1)

        ' DataTable.Clear removes rows without marking them deleted. UpdateAll therefore deletes
        ' nothing from the database for these tables and only inserts the new Master row.
        Me.OrdersDataSet.DetailKit.Clear()
        Me.OrdersDataSet.Details.Clear()
        Me.OrdersDataSet.LostSales.Clear()
        Me.OrdersDataSet.Invoice.Clear()
        Me.OrdersDataSet.CardTran.Clear()
        ' Saves the empty order at once, so the new number is stored before any lines are entered.
        Me.TableAdapterManagerOrds.UpdateAll(Me.OrdersDataSet)
        p_ProGressBar(0, "Adding New Order...", 0)
        ' Runs after the row is filled, because TestForWebOrders reads the customer, ship-to and
        ' type text boxes.
        TestForWebOrders("N")
        DeclareSystemVar.v_WorkProGressBar.Hide()
        vp_AllowSaveAll = True ' IMPORTANT...
        CmdsOnOff(1, 0, 0, 0, 0)
    End Sub
#End Region
#Region "         Test for set of conditions for Brivotix orders"
    ''' <summary>
    ''' Sets m_WebOrdersExist and vp_IsCornerSamples for web orders (type "W"), and only under the
    ''' license or user-name condition. cDoWhat "N" looks for any open web order for this customer
    ''' and ship-to. "C" looks for open orders of a fixed customer and ship-to pair whose c_comt1
    ''' names this customer and ship-to. Any other cDoWhat only resets both flags.
    ''' </summary>
    Private Sub TestForWebOrders(cDoWhat As String)
        m_WebOrdersExist = False
        vp_IsCornerSamples = "N"
        If DeclareSystemVar.v_ClientLicenseID = "001248" Or Mid(DeclareSystemVar.v_UserSelName, 5, 16) = "ElmeTra Software" Then
            If C_typeorderTextBox.Text = "W" Then  ' web order
                If cDoWhat = "N" Then
                    ' The adapter query already filters by customer, ship-to and status "O". The
                    ' loop then re-checks the same three fields on the loaded rows before setting
                    ' the flag.
                    Me.WebOrdersTableAdapter.FillByCustNoShip(Me.GenLedgerDataSet.WebOrders, C_custnoTextBox.Text, C_shipnoTextBox.Text, "O")
                    Dim webOrder As DataTable = Me.GenLedgerDataSet.WebOrders
                    For Each weborodr In webOrder.Rows
                        ' Stops at the first matching row, since one match is enough to set the
                        ' flag.
                        If weborodr("c_custno") = C_custnoTextBox.Text And weborodr("c_shipno") = C_shipnoTextBox.Text AndAlso weborodr("c_statcode") = "O" Then
                            m_WebOrdersExist = True
                            Exit For
                        End If
                    Next
                End If

                If cDoWhat = "C" Then ' test for corner samples
                    ' Corner Samples have the following conditions:
                    '   1.  C_comt1 = Customer Number + " " + Ship-To-Number
                    Me.WebOrdersTableAdapter.FillByCustNoShip(Me.GenLedgerDataSet.WebOrders, "004902", "004370", "O")
                    Dim webOrder As DataTable = Me.GenLedgerDataSet.WebOrders
                    For Each weborodr As DataRow In webOrder.Rows
                        If weborodr("c_custno") = "004902" And weborodr("c_shipno") = "004370" AndAlso weborodr("c_statcode") = "O" Then
                            ' Rows with a null c_comt1 are skipped, so Mid is never applied to
                            ' DBNull.
                            If IsDBNull(weborodr("c_comt1")) = False Then ' but has comt1
                                ' c_comt1 is expected to hold the customer number in characters 1
                                ' to 6 and the ship-to in characters 8 to 13. For example, "001234
                                ' 000567" matches customer 001234 with ship-to 000567.
                                If Mid(weborodr("c_comt1"), 1, 6) = C_custnoTextBox.Text And Mid(weborodr("c_comt1"), 8, 6) = C_shipnoTextBox.Text Then
                                    m_WebOrdersExist = True
                                    vp_IsCornerSamples = "Y"
                                    ' Leaves on the first match with both flags set. Without a
                                    ' match, the flags keep the values set at the top.
                                    Exit Sub
                                End If
                            End If
                        End If
                    Next
                End If
            End If
        End If
    End Sub
#End Region
#Region "            Test Shipping Auto At New Orders"
    ''' <summary>
    ''' For each carrier 1 to 4 flagged "1" in vp_ShippingAuto, adds that carrier's default step to
    ''' its amount, clamping below zero to zero unless the type is "R". If any flagged carrier ends
    ''' positive, it rebuilds shipping, total and balance. Example: subtotal 100.00, tax 8.00,
    ''' carrier 1 at 0 with step 12.50 gives carrier 1 12.50, shipping 12.50, total and balance
    ''' 120.50.
    ''' </summary>
    Private Sub TestShippingAuto()
        ' Default steps are copied into the panel fields, which are then parsed as the amounts to
        ' add.
        m_DefUPS1.Text = Trim(vp_ShippingUPS(1, 1, 0))
        m_DefUPS2.Text = Trim(vp_ShippingUPS(2, 1, 0))
        m_DefUPS3.Text = Trim(vp_ShippingUPS(3, 1, 0))
        m_DefUPS4.Text = Trim(vp_ShippingUPS(4, 1, 0))
        Dim dTotSaleAmt, dAutoShip, dTotalShipAmt As Decimal
        dTotSaleAmt = 0
        dAutoShip = 0
        dTotalShipAmt = 0
        Decimal.TryParse(C_shipamtTextBox.Text, dTotalShipAmt)
        Dim bTotSaleOver As Boolean = False ' set if shipping will disappear after using ZERO total
        ' Each block reparses its own carrier field into dTotSaleAmt. A failed TryParse sets the
        ' value to 0, so a blank field counts as zero.
        If Mid(vp_ShippingAuto, 1, 1) = "1" Then
            Decimal.TryParse(C_ups1TextBox.Text, dTotSaleAmt)
            Decimal.TryParse(m_DefUPS1.Text, dAutoShip)
            dTotSaleAmt = dTotSaleAmt + dAutoShip
            If dTotSaleAmt < 0.0 And C_typeorderTextBox.Text <> "R" Then
                dTotSaleAmt = 0
            End If
            C_ups1TextBox.Text = dTotSaleAmt.ToString("N2")
            ' bTotSaleOver records whether any flagged carrier finished above zero. If none did,
            ' the totals below are left alone.
            If dTotSaleAmt > 0.0 Then
                bTotSaleOver = True
            End If
        End If
        If Mid(vp_ShippingAuto, 2, 1) = "1" Then
            Decimal.TryParse(C_ups2TextBox.Text, dTotSaleAmt)
            Decimal.TryParse(m_DefUPS2.Text, dAutoShip)
            dTotSaleAmt = dTotSaleAmt + dAutoShip
            If dTotSaleAmt < 0.0 And C_typeorderTextBox.Text <> "R" Then
                dTotSaleAmt = 0
            End If
            C_ups2TextBox.Text = dTotSaleAmt.ToString("N2")
            If dTotSaleAmt > 0.0 Then
                bTotSaleOver = True
            End If
        End If
        If Mid(vp_ShippingAuto, 3, 1) = "1" Then
            Decimal.TryParse(C_ups3TextBox.Text, dTotSaleAmt)
            Decimal.TryParse(m_DefUPS3.Text, dAutoShip)
            dTotSaleAmt = dTotSaleAmt + dAutoShip
            If dTotSaleAmt < 0.0 And C_typeorderTextBox.Text <> "R" Then
                dTotSaleAmt = 0
            End If
            C_ups3TextBox.Text = dTotSaleAmt.ToString("N2")
            If dTotSaleAmt > 0.0 Then
                bTotSaleOver = True
            End If
        End If
        If Mid(vp_ShippingAuto, 4, 1) = "1" Then
            Decimal.TryParse(C_ups4TextBox.Text, dTotSaleAmt)
            Decimal.TryParse(m_DefUPS4.Text, dAutoShip)
            dTotSaleAmt = dTotSaleAmt + dAutoShip
            If dTotSaleAmt < 0.0 And C_typeorderTextBox.Text <> "R" Then
                dTotSaleAmt = 0
            End If
            C_ups4TextBox.Text = dTotSaleAmt.ToString("N2")
            If dTotSaleAmt > 0.0 Then
                bTotSaleOver = True
            End If
        End If
        If bTotSaleOver = True Then ' totSaleOver is set to true then the shipping has been changed
            C_shippingCheckBox.CheckState = CheckState.Checked
            Dim dValueToBeAdded, dTotalToBeAdded, dCommitTotal As Decimal
            Dim dShip1, dShip2, dShip3, dShip4, dShip5, dSubTotal, dSlTax As Decimal
            dValueToBeAdded = 0
            dTotalToBeAdded = 0
            dCommitTotal = 0
            dShip1 = 0
            dShip2 = 0
            dShip3 = 0
            dShip4 = 0
            dShip5 = 0
            dSubTotal = 0
            dSlTax = 0
            Decimal.TryParse(C_ups1TextBox.Text, dShip1)
            Decimal.TryParse(C_ups2TextBox.Text, dShip2)
            Decimal.TryParse(C_ups3TextBox.Text, dShip3)
            Decimal.TryParse(C_ups4TextBox.Text, dShip4)
            Decimal.TryParse(C_ups5TextBox.Text, dShip5)
            ' For "R" orders every positive carrier charge is made negative, so the shipping sum
            ' lowers the total. Example: 12.50 becomes -12.50.
            If C_typeorderTextBox.Text = "R" Then
                If dShip1 > 0.0 Then
                    dShip1 = dShip1 * (-1)
                End If
                If dShip2 > 0.0 Then
                    dShip2 = dShip2 * (-1)
                End If
                If dShip3 > 0.0 Then
                    dShip3 = dShip3 * (-1)
                End If
                If dShip4 > 0.0 Then
                    dShip4 = dShip4 * (-1)
                End If
                If dShip5 > 0.0 Then
                    dShip5 = dShip5 * (-1)
                End If
            End If

            Decimal.TryParse(C_subtotalTextBox.Text, dSubTotal)
            Decimal.TryParse(C_sltaxTextBox.Text, dSlTax)
            ' Shipping is the sum of all five carriers, including carrier 5, which auto shipping
            ' never changes. The total adds subtotal and sales tax.
            dTotalToBeAdded = dShip1 + dShip2 + dShip3 + dShip4 + dShip5
            dValueToBeAdded = dSubTotal + dSlTax + dTotalToBeAdded
            dCommitTotal = dValueToBeAdded
            C_totsaleTextBox.Text = dValueToBeAdded.ToString("N2")
            C_shipamtTextBox.Text = dTotalToBeAdded.ToString("N2")
            C_ups1TextBox.Text = dShip1.ToString("N2")
            C_ups2TextBox.Text = dShip2.ToString("N2")
            C_ups3TextBox.Text = dShip3.ToString("N2")
            C_ups4TextBox.Text = dShip4.ToString("N2")
            C_ups5TextBox.Text = dShip5.ToString("N2")
            ' The balance is overwritten with the new total, so any balance difference held before
            ' is replaced.
            C_ibalTextBox.Text = dCommitTotal.ToString("N2")
            m_TotalShipAmt.Text = C_shipamtTextBox.Text
        End If
    End Sub
#End Region
#Region "                   ShippingPanel Associated programs"
    ''' <summary>
    ''' Opens the shipping panel. It turns other commands off through CmdsForPanel(False), shows
    ''' carrier headers and default steps from vp_ShippingUPS, and puts focus on the carrier 5
    ''' field. m_ShippingPanelApply_Click later calls CmdsForPanel(True).
    ''' </summary>
    Private Sub RunShippingPanel()
        Dim v_PanelValue As Boolean = False
        CmdsForPanel(v_PanelValue) ' turn off all commands
        m_UPS1Header.Text = Trim(vp_ShippingUPS(1, 0, 0)) ' Running header with Description Line
        m_UPS2Header.Text = Trim(vp_ShippingUPS(2, 0, 0)) ' Running header with Description Line
        m_UPS3Header.Text = Trim(vp_ShippingUPS(3, 0, 0)) ' Running header with Description Line
        m_UPS4Header.Text = Trim(vp_ShippingUPS(4, 0, 0)) ' Running header with Description Line
        m_DefUPS1.Text = Trim(vp_ShippingUPS(1, 1, 0)) ' Only Working value
        m_DefUPS2.Text = Trim(vp_ShippingUPS(2, 1, 0)) ' Only Working value
        m_DefUPS3.Text = Trim(vp_ShippingUPS(3, 1, 0)) ' Only Working value
        m_DefUPS4.Text = Trim(vp_ShippingUPS(4, 1, 0)) ' Only Working value
        m_TotalShipAmt.Text = C_shipamtTextBox.Text ' to allow for comparison
        m_ShippingPanel.Visible = True
        m_ShippingPanel.Enabled = True
        C_ups5TextBox.Focus()
    End Sub

    ''' <summary>
    ''' One handler for all ten step buttons, routed by button name. Add buttons raise a carrier by
    ''' its default step and subtract buttons lower it. Carrier 5 always steps by 2.50. For example,
    ''' carrier 5 at 1.00 minus 2.50 becomes 0.00, or -1.50 on an "R" order.
    ''' </summary>
    Private Sub AnyCmdShipping_Click(sender As Object, e As EventArgs) Handles CmdAdd5.Click, CmdSubstract5.Click, CmdAdd4.Click, CmdAdd3.Click, CmdAdd2.Click, CmdAdd1.Click, _
        CmdSubstract4.Click, CmdSubstract3.Click, CmdSubstract2.Click, CmdSubstract1.Click
        Dim v_cTemp As String = CType(sender, Button).Name
        Dim dValueToBeAdded, dTotalToBeAdded, dTotalShipAmt As Decimal
        dValueToBeAdded = 0
        dTotalToBeAdded = 0
        dTotalShipAmt = 0
        ' dTotalShipAmt is parsed but plays no part in the steps below.
        Decimal.TryParse(C_shipamtTextBox.Text, dTotalShipAmt)
        If v_cTemp.StartsWith("CmdAdd1") Then
            Decimal.TryParse(C_ups1TextBox.Text, dTotalToBeAdded)
            Decimal.TryParse(m_DefUPS1.Text, dValueToBeAdded)
            dTotalToBeAdded = dTotalToBeAdded + dValueToBeAdded
            If dTotalToBeAdded < 0.0 And C_typeorderTextBox.Text <> "R" Then
                dTotalToBeAdded = 0
            End If
            C_ups1TextBox.Text = dTotalToBeAdded.ToString("N2")
        End If
        If v_cTemp.StartsWith("CmdAdd2") Then
            Decimal.TryParse(C_ups2TextBox.Text, dTotalToBeAdded)
            Decimal.TryParse(m_DefUPS2.Text, dValueToBeAdded)
            dTotalToBeAdded = dTotalToBeAdded + dValueToBeAdded
            If dTotalToBeAdded < 0.0 And C_typeorderTextBox.Text <> "R" Then
                dTotalToBeAdded = 0
            End If
            C_ups2TextBox.Text = dTotalToBeAdded.ToString("N2")
        End If
        If v_cTemp.StartsWith("CmdAdd3") Then
            Decimal.TryParse(C_ups3TextBox.Text, dTotalToBeAdded)
            Decimal.TryParse(m_DefUPS3.Text, dValueToBeAdded)
            dTotalToBeAdded = dTotalToBeAdded + dValueToBeAdded
            If dTotalToBeAdded < 0.0 And C_typeorderTextBox.Text <> "R" Then
                dTotalToBeAdded = 0
            End If
            C_ups3TextBox.Text = dTotalToBeAdded.ToString("N2")
        End If
        If v_cTemp.StartsWith("CmdAdd4") Then
            Decimal.TryParse(C_ups4TextBox.Text, dTotalToBeAdded)
            Decimal.TryParse(m_DefUPS4.Text, dValueToBeAdded)
            dTotalToBeAdded = dTotalToBeAdded + dValueToBeAdded
            If dTotalToBeAdded < 0.0 And C_typeorderTextBox.Text <> "R" Then
                dTotalToBeAdded = 0
            End If
            C_ups4TextBox.Text = dTotalToBeAdded.ToString("N2")
        End If
        ' Carrier 5 has no vp_ShippingUPS entry, so its step is fixed at 25/10, which is 2.50.
        If v_cTemp.StartsWith("CmdAdd5") Then
            Decimal.TryParse(C_ups5TextBox.Text, dTotalToBeAdded)
            dValueToBeAdded = 25 / 10 ' decimal notation
            dTotalToBeAdded = dTotalToBeAdded + dValueToBeAdded
            If dTotalToBeAdded < 0.0 And C_typeorderTextBox.Text <> "R" Then
                dTotalToBeAdded = 0
            End If
            C_ups5TextBox.Text = dTotalToBeAdded.ToString("N2")
        End If
        If v_cTemp.StartsWith("CmdSubstract1") Then
            Decimal.TryParse(C_ups1TextBox.Text, dTotalToBeAdded)
            Decimal.TryParse(m_DefUPS1.Text, dValueToBeAdded)
            ' Any positive default step is negated and a negative one is kept, so subtracting
            ' always lowers the amount by the step's magnitude.
            If dValueToBeAdded > 0.0 Then ' Was making it + since the - sign is implied in the SUB DECLARE
                dValueToBeAdded = dValueToBeAdded * (-1)
            End If
            dTotalToBeAdded = dTotalToBeAdded + dValueToBeAdded
            If dTotalToBeAdded < 0.0 And C_typeorderTextBox.Text <> "R" Then
                dTotalToBeAdded = 0
            End If
            C_ups1TextBox.Text = dTotalToBeAdded.ToString("N2")
        End If
        If v_cTemp.StartsWith("CmdSubstract2") Then
            Decimal.TryParse(C_ups2TextBox.Text, dTotalToBeAdded)
            Decimal.TryParse(m_DefUPS2.Text, dValueToBeAdded)
            If dValueToBeAdded > 0.0 Then
                dValueToBeAdded = dValueToBeAdded * (-1)
            End If
            dTotalToBeAdded = dTotalToBeAdded + dValueToBeAdded
            If dTotalToBeAdded < 0.0 And C_typeorderTextBox.Text <> "R" Then
                dTotalToBeAdded = 0
            End If
            C_ups2TextBox.Text = dTotalToBeAdded.ToString("N2")
        End If
        If v_cTemp.StartsWith("CmdSubstract3") Then
            Decimal.TryParse(C_ups3TextBox.Text, dTotalToBeAdded)
            Decimal.TryParse(m_DefUPS3.Text, dValueToBeAdded)
            If dValueToBeAdded > 0.0 Then
                dValueToBeAdded = dValueToBeAdded * (-1)
            End If
            dTotalToBeAdded = dTotalToBeAdded + dValueToBeAdded
            If dTotalToBeAdded < 0.0 And C_typeorderTextBox.Text <> "R" Then
                dTotalToBeAdded = 0
            End If
            C_ups3TextBox.Text = dTotalToBeAdded.ToString("N2")
        End If
        If v_cTemp.StartsWith("CmdSubstract4") Then
            Decimal.TryParse(C_ups4TextBox.Text, dTotalToBeAdded)
            Decimal.TryParse(m_DefUPS4.Text, dValueToBeAdded)
            If dValueToBeAdded > 0.0 Then
                dValueToBeAdded = dValueToBeAdded * (-1)
            End If
            dTotalToBeAdded = dTotalToBeAdded + dValueToBeAdded
            If dTotalToBeAdded < 0.0 And C_typeorderTextBox.Text <> "R" Then
                dTotalToBeAdded = 0
            End If
            C_ups4TextBox.Text = dTotalToBeAdded.ToString("N2")
        End If
        If v_cTemp.StartsWith("CmdSubstract5") Then
            Decimal.TryParse(C_ups5TextBox.Text, dTotalToBeAdded)
            dValueToBeAdded = 25 / 10
            If dValueToBeAdded > 0.0 Then
                dValueToBeAdded = dValueToBeAdded * (-1)
            End If
            dTotalToBeAdded = dTotalToBeAdded + dValueToBeAdded
            If dTotalToBeAdded < 0.0 And C_typeorderTextBox.Text <> "R" Then
                dTotalToBeAdded = 0
            End If
            C_ups5TextBox.Text = dTotalToBeAdded.ToString("N2")
        End If
        ' After one carrier changes, CalShippingAmt recalculates the totals, and the panel's total
        ' shows the new shipping amount.
        CalShippingAmt()
        vp_IsApplyOn = True
        m_TotalShipAmt.Text = C_shipamtTextBox.Text
    End Sub
    ''' <summary>
    ''' On leaving any carrier field, resets every negative carrier amount to zero for non-"R"
    ''' orders, then recalculates. Leaving carrier 5 while it reads exactly "0.00" skips the whole
    ''' routine.
    ''' </summary>
    Private Sub AnyShipAmt_Leave(sender As Object, e As EventArgs) Handles C_ups1TextBox.Leave, C_ups3TextBox.Leave, C_ups2TextBox.Leave, C_ups5TextBox.Leave, C_ups4TextBox.Leave
        Dim v_cTemp As String = CType(sender, TextBox).Name
        If v_cTemp.StartsWith("C_ups5TextBox") Then
            If Trim(C_ups5TextBox.Text) = "0.00" Then Exit Sub
        End If
        Dim dValueToBeAdded As Decimal
        dValueToBeAdded = 0
        ' A field that fails to parse counts as 0 and its text is left unchanged. Only negative
        ' values are rewritten as "0.00".
        Decimal.TryParse(C_ups1TextBox.Text, dValueToBeAdded)
        If dValueToBeAdded < 0.0 And C_typeorderTextBox.Text <> "R" Then
            dValueToBeAdded = 0
            C_ups1TextBox.Text = dValueToBeAdded.ToString("N2")
        End If
        Decimal.TryParse(C_ups2TextBox.Text, dValueToBeAdded)
        If dValueToBeAdded < 0.0 And C_typeorderTextBox.Text <> "R" Then
            dValueToBeAdded = 0
            C_ups2TextBox.Text = dValueToBeAdded.ToString("N2")
        End If
        Decimal.TryParse(C_ups3TextBox.Text, dValueToBeAdded)
        If dValueToBeAdded < 0.0 And C_typeorderTextBox.Text <> "R" Then
            dValueToBeAdded = 0
            C_ups3TextBox.Text = dValueToBeAdded.ToString("N2")
        End If
        Decimal.TryParse(C_ups4TextBox.Text, dValueToBeAdded)
        If dValueToBeAdded < 0.0 And C_typeorderTextBox.Text <> "R" Then
            dValueToBeAdded = 0
            C_ups4TextBox.Text = dValueToBeAdded.ToString("N2")
        End If
        Decimal.TryParse(C_ups5TextBox.Text, dValueToBeAdded)
        If dValueToBeAdded < 0.0 And C_typeorderTextBox.Text <> "R" Then
            dValueToBeAdded = 0
            C_ups5TextBox.Text = dValueToBeAdded.ToString("N2")
        End If
        ' Recalculates through CalShippingAmt even when nothing was clamped, since the typed value
        ' itself may have changed.
        CalShippingAmt()
        vp_IsApplyOn = True
        m_TotalShipAmt.Text = C_shipamtTextBox.Text
    End Sub

    ''' <summary>
    ''' Turns commands back on with CmdsForPanel(True), reversing the False call made when the panel
    ''' opened.
    ''' </summary>
    Private Sub m_ShippingPanelApply_Click(sender As Object, e As EventArgs) Handles m_ShippingPanelApply.Click
        Dim v_PanelValue As Boolean = True
        CmdsForPanel(v_PanelValue)
    End Sub

    ''' <summary>
    ''' The Set and Apply buttons on the item panel both run the same ItemSetApply routine.
    ''' </summary>
    Private Sub CmdSetItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles m_GetNewItemPanelCmdSetItem.Click, m_GetNewItemPanelCmdApply.Click
        ItemSetApply()
    End Sub
#End Region
End Class
