Partial Public Class PoOrderEntry
    Inherits System.Windows.Forms.Form

#Region "Additional Window Events not supported by YCS"

    ''' <summary>
    ''' Recomputes the current details row. It reads the row's numeric cells, forces a negative
    ''' quantity up to 1, and sets weight, extended price and extended cost to quantity times unit
    ''' price. It then writes the row back and commits it. It also reads
    ''' ShipMentDataGridView.CurrentRow, so both grids need a current row when it runs.
    ''' </summary>
    Private Sub AnyCellUpdate2()
        'created to handle shipment grid - but that grid is being taken out and 
        'replaced by the details grid
        ' 30Nov09 not sure if this an active sub

        Dim db_InvGOQty As Decimal = 0
        Dim db_QtyShip As Decimal = Decimal.Zero
        Dim db_QtyBackO As Decimal = 0
        Dim db_UnitPrice As Decimal = 0.0
        Dim db_ExtendedPrice As Decimal = 0.0
        Dim db_UnitCost As Decimal = 0.0
        Dim db_ExtendedCost As Decimal = 0.0
        Dim db_Totalweight As Decimal = 0.0
        Dim db_ProcessCount As Decimal = 0.0
        Dim db_ProcessTot As Decimal = 0.0
        Dim db_Qty As Decimal = 0.0
        ' When a cell's text does not parse, TryParse sets the variable to 0. A blank cell
        ' therefore counts as zero in the arithmetic below.
        Decimal.TryParse(CStr(DetailsDataGridView.CurrentRow.Cells(4).Value), db_InvGOQty)
        Decimal.TryParse(CStr(DetailsDataGridView.CurrentRow.Cells(5).Value), db_UnitCost)
        Decimal.TryParse(CStr(DetailsDataGridView.CurrentRow.Cells(13).Value), db_ExtendedCost)         'extende Cost
        Decimal.TryParse(CStr(DetailsDataGridView.CurrentRow.Cells(14).Value), db_ExtendedPrice)        'extended price
        Decimal.TryParse(CStr(DetailsDataGridView.CurrentRow.Cells(15).Value), db_Totalweight)          ' total weight
        Decimal.TryParse(CStr(DetailsDataGridView.CurrentRow.Cells(16).Value), db_UnitPrice)            'unit price
        Decimal.TryParse(CStr(DetailsDataGridView.CurrentRow.Cells(17).Value), db_ProcessCount)         'unit price Per Weight
        Decimal.TryParse(CStr(DetailsDataGridView.CurrentRow.Cells(18).Value), db_ProcessTot)           'Total Process Count

        ' The message is set once here and reused by both checks below.
        v_Msg = "Invalid Value - You must enter a positive value..."            'must be positive
        ' Only negative quantities are rejected; zero passes. A value of -2 shows the message and
        ' becomes 1.
        If CDbl(db_InvGOQty) < 0 Then
            v_MsgIcon = 3
            p_GetOkOnly()
            db_InvGOQty = 1
        End If

        ' Unit cost is checked only when its own cell is selected. A value under 0.0001, including
        ' 0, is replaced by process total divided by a nonzero unit price. For example, 12 / 3 gives 4.
        If DetailsDataGridView.CurrentRow.Cells(5).Selected() Then      'UnitCost
            If CDbl(db_UnitCost) < 0.0001 Then
                v_MsgIcon = 3
                p_GetOkOnly()
                db_UnitCost = If(db_UnitPrice <> 0, db_ProcessTot / db_UnitPrice, db_UnitCost)
            End If
        End If

        ' All three totals come from quantity times unit price, so any extended cost or price
        ' typed into the row is overwritten. For example, quantity 4 at unit price 2.50 puts 10.00
        ' in cells 13, 14 and 15.
        db_Totalweight = db_InvGOQty * db_UnitPrice
        db_ExtendedPrice = db_Totalweight
        db_ExtendedCost = db_Totalweight

        ' Quantity times process total. For example, 4 × 12 = 48.
        db_Qty = db_InvGOQty * db_ProcessTot


        'NOW CALCULATE QTY/SHIP Based on UnitPriceSHIP & ExtendedPrice.......
        If ShipMentDataGridView.CurrentRow.Cells(1).Selected() Then
        End If
        ' weight per unit is also a field in the item setup table - we'll use that  - 
        'datagrid displays cases/ship and total_weight/ship

        DetailsDataGridView.CurrentRow.Cells(4).Value = db_InvGOQty
        DetailsDataGridView.CurrentRow.Cells(5).Value = db_UnitCost
        DetailsDataGridView.CurrentRow.Cells(13).Value = db_ExtendedCost
        DetailsDataGridView.CurrentRow.Cells(14).Value = db_ExtendedPrice
        DetailsDataGridView.CurrentRow.Cells(15).Value = db_Totalweight
        If (db_QtyShip + db_QtyBackO) >= db_InvGOQty Then
        End If
        ' Commits the pending row edit to the bound data before the row is flagged as changed.
        DetailsBindingSource.EndEdit()
        vp_HasDetailsChg = True  'this counts as a change to detail
    End Sub
    ''' <summary>
    ''' Acts only when column 7 of the current row is selected. It opens ItemNoSales modally for the
    ''' trimmed item key, and the Using block disposes the dialog once it closes.
    ''' </summary>
    Private Sub DetailsDataGridView_CellContentDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DetailsDataGridView.CellContentDoubleClick
        If DetailsDataGridView.CurrentRow.Cells(7).Selected() = True Then
            Using viSyPass = New ItemNoSales : viSyPass.ReceiveVars(Trim(DetailC_invtkeyidTextBox.Text)) : viSyPass.TopLevel = True : viSyPass.ShowDialog() : End Using
        End If

    End Sub

    ''' <summary>
    ''' Handles both ValueChanged and Validated, so one date change can run this twice. Each run
    ''' converts the picked date and calls p_SetApplyMast.
    ''' </summary>
    Private Sub C_dteshipDateTimePicker_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles C_dteshipDateTimePicker.ValueChanged, C_dteshipDateTimePicker.Validated
        If vp_InputHasChg = True Then
            f_ReturnStrDate(False, C_dteshipDateTimePicker.Value)
            p_SetApplyMast()
        End If     ' end if inputhaschg
    End Sub

    ''' <summary>
    ''' Runs only while input tracking is on and the re-entry guard is set.
    ''' </summary>
    Private Sub ShipMentDataGridView_CellValueChanged(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles ShipMentDataGridView.CellValueChanged
        If vp_InputHasChg = True Then
            If vp_InputHasChgCell Then

                ' AnyCellUpdate writes cells 1, 2, 7, 8, 10 and 11 of this same grid, and each
                ' write raises CellValueChanged again. With the guard False, those nested events
                ' fall through instead of recomputing the row recursively. The guard is restored
                ' afterwards.
                vp_InputHasChgCell = False
                AnyCellUpdate()
                vp_IsApplyOn = True                    ' set flag to do our updating here on datagrid
                vp_UpdTotals = True
                vp_InputHasChgCell = True

            End If
        End If
    End Sub
    ''' <summary>
    ''' Recomputes the current shipment row. It corrects negative quantities, derives weight and
    ''' extended price from quantity-to-ship times unit price, and fills in extended cost. It then
    ''' writes the row back and commits pending detail edits.
    ''' </summary>
    Private Sub AnyCellUpdate()
        Dim db_QtyShip As Decimal = 0
        Dim db_QtyToShip As Decimal = 0
        Dim db_QtyBackO As Decimal = 0
        Dim dbC_cases As Decimal = 0
        Dim dbC_UnitPrice As Decimal = 0
        Dim dbC_ExtendedPrice As Decimal = 0.0
        Dim dbC_UnitCost As Decimal = 0.0
        Dim dbC_ExtendedCost As Decimal = 0.0
        Dim dbC_Totalweight As Decimal = 0.0                   'shiptotal weight..which if we're using cases....is most likely an even or same number of cases
        Dim dbProcessCount As Decimal = 0.0
        Dim dbProcessTot As Decimal = 0.0
        Dim db_QtyheldforNextDW As Decimal = 0.0

        ' Cells 0, 1 and 2 hold quantity shipped, quantity to ship and backorder. An unparseable
        ' cell reads as 0.
        Decimal.TryParse(CStr(ShipMentDataGridView.CurrentRow.Cells(0).Value), db_QtyShip)          'qtyShip
        Decimal.TryParse(CStr(ShipMentDataGridView.CurrentRow.Cells(1).Value), db_QtyToShip)        'qty-to-follow
        Decimal.TryParse(CStr(ShipMentDataGridView.CurrentRow.Cells(2).Value), db_QtyBackO)
        Decimal.TryParse(CStr(ShipMentDataGridView.CurrentRow.Cells(7).Value), dbC_UnitCost)        ' unit cost
        Decimal.TryParse(CStr(ShipMentDataGridView.CurrentRow.Cells(8).Value), dbC_ExtendedCost)    ' extendedCost
        Decimal.TryParse(CStr(ShipMentDataGridView.CurrentRow.Cells(10).Value), dbC_ExtendedPrice)  'extendedPrice
        Decimal.TryParse(CStr(ShipMentDataGridView.CurrentRow.Cells(11).Value), dbC_Totalweight)    'total weight
        Decimal.TryParse(CStr(ShipMentDataGridView.CurrentRow.Cells(12).Value), dbC_UnitPrice)      'unit price
        Decimal.TryParse(CStr(ShipMentDataGridView.CurrentRow.Cells(13).Value), dbProcessCount)     'unit price Per Weight
        Decimal.TryParse(CStr(ShipMentDataGridView.CurrentRow.Cells(14).Value), dbProcessTot)       'Total Process Count

        v_Msg = "Invalid Value - You must enter a positive value..."            'must be positive
        ' A negative quantity to ship reverts to the quantity shipped in cell 0. For example, -5
        ' with 8 shipped becomes 8.
        If CDbl(db_QtyToShip) < 0 Then
            v_MsgIcon = 3
            p_GetOkOnly()
            db_QtyToShip = db_QtyShip
        End If
        ' A negative backorder is reset to 0.
        If CDbl(db_QtyBackO) < 0 Then
            v_MsgIcon = 3
            p_GetOkOnly()
            db_QtyBackO = 0
        End If

        ' Same fallback as the details row: when the unit cost cell is selected, a value under
        ' 0.0001 becomes process total divided by unit price.
        If ShipMentDataGridView.CurrentRow.Cells(7).Selected() Then       ' unit cost
            If CDbl(dbC_UnitCost) < 0.0001 Then
                v_MsgIcon = 3
                p_GetOkOnly()
                dbC_UnitCost = If(dbC_UnitPrice <> 0, dbProcessTot / dbC_UnitPrice, dbC_UnitCost)
            End If
        End If
        ' Total weight and extended price both equal quantity to ship times unit price. For
        ' example, 5 × 2.00 gives 10.00 in both.
        dbC_Totalweight = db_QtyToShip * dbC_UnitPrice
        dbC_ExtendedPrice = dbC_Totalweight

        '           MOPPING UP ROUTINE.....ie if extended cost is not selected - then we'll reupdate it from what we know
        If ShipMentDataGridView.CurrentRow.Cells(8).Selected() Then      ' extended cost
            ' While the user is on the extended cost cell, the typed value is kept but a negative
            ' sign is dropped, so -7.50 becomes 7.50. Otherwise extended cost is overwritten with
            ' the total weight.
            If CDbl(dbC_ExtendedCost) < 0 Then
                dbC_ExtendedCost = dbC_ExtendedCost * -1
            End If
        Else
            dbC_ExtendedCost = dbC_Totalweight
        End If
        ' Quantity to ship times process total. For example, 5 × 12 = 60.
        db_QtyheldforNextDW = db_QtyToShip * dbProcessTot

        'NOW CALCULATE QTY/SHIP Based on UnitPriceSHIP & ExtendedPrice.......
        If ShipMentDataGridView.CurrentRow.Cells(1).Selected() Then       ' qty to Ship
        End If
        'This is my qty/ship field on datagrid

        ShipMentDataGridView.CurrentRow.Cells(1).Value = db_QtyToShip       'now data is updated and in buffer
        ' Each of these writes re-raises CellValueChanged, which the cleared guard in the caller
        ' lets pass without recomputing.
        ShipMentDataGridView.CurrentRow.Cells(2).Value = db_QtyBackO        'now data is updated and in buffer
        ShipMentDataGridView.CurrentRow.Cells(7).Value = dbC_UnitCost
        ShipMentDataGridView.CurrentRow.Cells(8).Value = dbC_ExtendedCost
        ShipMentDataGridView.CurrentRow.Cells(10).Value = dbC_ExtendedPrice
        ShipMentDataGridView.CurrentRow.Cells(11).Value = dbC_Totalweight
        If (db_QtyToShip + db_QtyBackO) >= db_QtyShip Then
        End If
        ' Commits pending edits through DetailsBindingSource and marks the details as changed.
        DetailsBindingSource.EndEdit()
        vp_HasDetailsChg = True  'this counts as a change to detail

    End Sub

    ''' <summary>
    ''' Click fires after the box has toggled, so CheckState already holds the new state. Checking
    ''' is undone when the vendor's default GL account field is empty. The invoice number and due
    ''' date fields then follow whatever state remains.
    ''' </summary>
    Private Sub m_PostToAPCheckBox_Click(sender As Object, e As EventArgs) Handles m_PostToAPCheckBox.Click
        If f_IsStringEmpty(VendorC_defacctnoTextBox.Text) And m_PostToAPCheckBox.CheckState = CheckState.Checked Then
            v_Msg = "This Vendor does NOT have a Default GL Account Number Setup..."
            v_MsgIcon = 3
            p_GetOkOnly()
            m_PostToAPCheckBox.CheckState = CheckState.Unchecked
        End If


        ' Zero is CheckState.Unchecked. Any other state, including Indeterminate, enables the
        ' invoice number and due date.
        If m_PostToAPCheckBox.CheckState = 0 Then
            apC_InvNoTextBox.Enabled = False
            C_dtedueDateTimePicker.Enabled = False
        Else
            apC_InvNoTextBox.Enabled = True
            C_dtedueDateTimePicker.Enabled = True
        End If



    End Sub

    ''' <summary>
    ''' Runs only while posting to AP is checked. A non-blank invoice number is passed with the
    ''' vendor number in slots 9 and 10, and GLUpdates runs the "TestApInvNo" check modally.
    ''' </summary>
    Private Sub apC_InvNoTextBox_Leave(sender As Object, e As EventArgs) Handles apC_InvNoTextBox.Leave
        If m_PostToAPCheckBox.CheckState = CheckState.Checked Then
            Dim v_CheckNumber As String
            v_CheckNumber = Trim(apC_InvNoTextBox.Text)
            If f_IsStringEmpty(v_CheckNumber) Then
                'do nothing
            Else
                p_PassValuesC(9, v_CheckNumber)                            'pass invoice number
                p_PassValuesC(10, C_custnoTextBox.Text)                     ' pass vendor 
                Dim v_ThisLookUp = "TestApInvNo"
                Using viSyPass = New GLUpdates : viSyPass.ReceiveVars(v_ThisLookUp) : viSyPass.TopLevel = True : viSyPass.ShowDialog() : End Using
            End If

            ' Clearing this drops any pending vendor or catalog lookup flag. A later Validated on
            ' those fields opens no lookup until their text changes again.
            vp_ValidateEntry = False
            ' After the check, slot 9 reads "NOGOOD" for a duplicate. This only warns; the invoice
            ' number is neither cleared nor refocused.
            If Trim(f_ReturnValuesC(9, 1)) = "NOGOOD" Then          'it means that this is an invoice that has already been entered for any reason -cash, cc or ap 
                v_Msg = "System indicates - that this Invoice Number Already Exist for this Vendor, please verify before continuing..."
                v_MsgIcon = 1
                p_GetOkOnly()
            End If
        End If

    End Sub

    ''' <summary>
    ''' One Leave handler serves four text boxes and tells them apart by control name prefix. Each
    ''' message is loaded into v_Msg before its test. The first failing check shows the message,
    ''' refocuses the box and exits, so TurnOnCmdAL runs only when the left control passes.
    ''' </summary>
    Private Sub InValidInput_AL(sender As Object, e As EventArgs) Handles m_ALcatalog1TextBox.Leave, m_ALvendorNumber.Leave, m_CkLastXmonthsTextBox.Leave, m_CkStockLevelTextBox.Leave
        If vp_InputHasChg3 = True Then
            Dim v_ThisControl As String = CType(sender, TextBox).Name

            v_Msg = "Invalid Input - Vendor Number cannot be blank"
            ' A blank vendor number is allowed only while All Vendors is checked.
            If v_ThisControl.StartsWith("m_ALvendorNumber") Then
                If f_IsStringEmpty(m_ALvendorNumber.Text) And _
                    m_ALallvendorsCheckBox.CheckState = 0 Then
                    v_MsgIcon = 3
                    p_GetOkOnly()
                    m_ALvendorNumber.Focus()
                    Exit Sub
                End If
            End If

            v_Msg = "Invalid Input - Main Catalog Code cannot be blank"
            If v_ThisControl.StartsWith("m_ALcatalog1") Then
                If f_IsStringEmpty(m_ALcatalog1TextBox.Text) Then
                    v_MsgIcon = 3
                    p_GetOkOnly()
                    m_ALcatalog1TextBox.Focus()
                    Exit Sub
                End If

            End If

            v_Msg = "Invalid Input - Average Months must be Numeric 3-12, Cannot be Zero..."
            If v_ThisControl.StartsWith("m_CkLastXmonthsText") Then
                ' While Reset Re-Order Point is unchecked, the box is forced to "3" before
                ' testing, so the disabled field always passes.
                If m_CkResetReOrderPoint.CheckState() = 0 Then
                    m_CkLastXmonthsTextBox.Text = "3"
                End If
                If f_IsStringEmpty(m_CkLastXmonthsTextBox.Text) Then
                    v_MsgIcon = 3
                    p_GetOkOnly()
                    m_CkLastXmonthsTextBox.Focus()
                    Exit Sub
                End If
                ' The value must first pass f_IsGreaterThanZeroInt and then fall within 3 to 12.
                ' For example, 15 shows the message and resets the text to "3".
                If Not f_IsGreaterThanZeroInt(m_CkLastXmonthsTextBox.Text) Then
                    v_MsgIcon = 3
                    p_GetOkOnly()
                    m_CkLastXmonthsTextBox.Focus()
                    Exit Sub
                Else
                    Dim v_LastXmonth As Int16 = 0
                    ' Text too large for Int16, such as "40000", parses as 0 and fails the range
                    ' test.
                    Int16.TryParse(m_CkLastXmonthsTextBox.Text, v_LastXmonth)
                    If v_LastXmonth < 3 Or v_LastXmonth > 12 Then
                        v_MsgIcon = 3
                        p_GetOkOnly()
                        m_CkLastXmonthsTextBox.Text = "3"
                        m_CkLastXmonthsTextBox.Focus()
                        Exit Sub
                    End If
                End If
            End If

            v_Msg = "Invalid Input - Stock Level Months must be Numeric 1-12, Cannot be Zero..."
            If v_ThisControl.StartsWith("m_CkStockLevelText") Then
                ' Same pattern as average months, but the default and reset value is "1" and the
                ' allowed range is 1 to 12.
                If m_CkResetReOrderPoint.CheckState() = 0 Then
                    m_CkStockLevelTextBox.Text = "1"
                End If
                If f_IsStringEmpty(m_CkStockLevelTextBox.Text) Then
                    v_MsgIcon = 3
                    p_GetOkOnly()
                    m_CkStockLevelTextBox.Focus()
                    Exit Sub
                End If
                If Not f_IsGreaterThanZeroInt(m_CkStockLevelTextBox.Text) Then
                    v_MsgIcon = 3
                    p_GetOkOnly()
                    m_CkStockLevelTextBox.Focus()
                    Exit Sub
                Else
                    Dim v_stocklevelmonths As Int16 = 0
                    Int16.TryParse(m_CkStockLevelTextBox.Text, v_stocklevelmonths)
                    If v_stocklevelmonths < 1 Or v_stocklevelmonths > 12 Then
                        v_MsgIcon = 3
                        p_GetOkOnly()
                        m_CkStockLevelTextBox.Text = "1"
                        m_CkStockLevelTextBox.Focus()
                        Exit Sub
                    End If
                End If
            End If
            ' Re-evaluates whether the load button should be enabled, now that the left control's
            ' input has passed.
            TurnOnCmdAL()
        End If     ' End If Check for inputChg =true
    End Sub

    ''' <summary>
    ''' Opens the vendor lookup only when the text changed since the last lookup. The typed number
    ''' goes into slot 11 and LookUpVendor runs modally. Afterwards slot 11 supplies the vendor
    ''' number and slot 12 the name. TurnOnCmdAL runs whether or not the lookup happened.
    ''' </summary>
    Private Sub C_vendnoTextBox_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles m_ALvendorNumber.Validated
        If vp_ValidateEntry Then    ' I should not have flag ON if these are coming from DGV
            If Not f_IsStringEmpty(m_ALvendorNumber.Text) Then
                Dim db_vend As String = m_ALvendorNumber.Text
                p_PassValuesC(11, db_vend)                           ' pass
                m_ALvendnameTextBox.Text = ""
                Dim v_ThisLookUp = "Vendor"
                Using viSyPass = New LookUpVendor : viSyPass.ReceiveVars(v_ThisLookUp) : viSyPass.TopLevel = True : viSyPass.ShowDialog() : End Using
                ' Mid keeps at most the first six characters, so "1234567" becomes "123456".
                ' Setting Text raises TextChanged, which sets vp_ValidateEntry again; the clear
                ' further down undoes that.
                m_ALvendorNumber.Text = Mid(f_ReturnValuesC(11, 1), 1, 6)
                If Not f_IsStringEmpty(m_ALvendorNumber.Text) Then              ' vendor number ok...unless they have a problem
                    m_ALvendnameTextBox.Text = f_ReturnValuesC(12, 1)
                Else
                    ' An empty result from the lookup sends focus back to the vendor number.
                    m_ALvendorNumber.Focus()
                End If
            End If

            vp_ValidateEntry = False
        End If
        TurnOnCmdAL()
    End Sub

    ''' <summary>
    ''' Works like the vendor lookup, using LookUpCatalog with "SubCatalog". Slot 11 returns a
    ''' combined code whose first three characters are the main catalog and next three the sub
    ''' catalog, so "ABCDEF" splits into "ABC" and "DEF". Slots 12 and 13 carry the two names.
    ''' </summary>
    Private Sub C_catalog1TextBox_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles m_ALcatalog1TextBox.Validated
        If vp_ValidateEntry Then    ' I should not have flag ON if these are coming from DGV
            If Not f_IsStringEmpty(m_ALcatalog1TextBox.Text) Then
                Dim db_Catalog1 As String = m_ALcatalog1TextBox.Text
                p_PassValuesC(11, db_Catalog1)                           ' pass
                Dim v_ThisLookUp2 = "SubCatalog"

                Using viSyPass = New LookUpCatalog : viSyPass.ReceiveVars(v_ThisLookUp2) : viSyPass.TopLevel = True : viSyPass.ShowDialog() : End Using
                m_ALcatalog1TextBox.Text = Mid(f_ReturnValuesC(11, 1), 1, 3)
                m_ALcatalog2TextBox.Text = Mid(f_ReturnValuesC(11, 1), 4, 3)
                If Not f_IsStringEmpty(m_ALcatalog1TextBox.Text) Then              ' catalog code ok...unless they have a problem
                    m_ALcatname1TextBox.Text = f_ReturnValuesC(12, 1)
                    m_ALcatname2TextBox.Text = f_ReturnValuesC(13, 1)
                Else
                    m_ALcatalog1TextBox.Focus()
                End If
            End If                 'End if a catalog code is present

            ' Cleared after the Text writes above, so their TextChanged events do not leave a
            ' lookup pending.
            vp_ValidateEntry = False
        End If
        TurnOnCmdAL()
    End Sub

    ''' <summary>
    ''' Marks a lookup as pending when the vendor or catalog text changes while criteria input
    ''' tracking is on. The matching Validated handler consumes the flag.
    ''' </summary>
    Private Sub AnyLookUpChange(sender As Object, e As EventArgs) Handles m_ALcatalog1TextBox.TextChanged, m_ALvendorNumber.TextChanged
        If vp_InputHasChg3 = True Then
            Dim v_ThisControl As String = DirectCast(sender, TextBox).Name
            If v_ThisControl.StartsWith("m_ALvendorNumber") Then
                vp_ValidateEntry = True
            End If
            If v_ThisControl.StartsWith("m_ALcatalog1TextBox") Then
                vp_ValidateEntry = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' CheckState 1 is Checked. Choosing All Vendors clears the vendor number, shows "All Vendors"
    ''' as the name, and disables both the vendor number and the alternate-vendor option.
    ''' </summary>
    Private Sub m_ALallvendorsCheckBox_Click(sender As Object, e As EventArgs) Handles m_ALallvendorsCheckBox.Click
        If m_ALallvendorsCheckBox.CheckState = 1 Then
            m_ALvendorNumber.Text = ""
            m_ALvendnameTextBox.Text = "All Vendors"
            m_ALvendorNumber.Enabled = False
            m_CkAltVendorsCheckbox.Enabled = False
        Else
            ' Unchecking re-enables those controls and moves focus to the vendor number when it is
            ' blank.
            m_ALvendorNumber.Enabled = True
            m_CkAltVendorsCheckbox.Enabled = True
            If f_IsStringEmpty(m_ALvendorNumber.Text) Then
                m_ALvendorNumber.Focus()
            End If
        End If
        TurnOnCmdAL()
    End Sub

    ''' <summary>
    ''' Checking enables both month fields and focuses average months. Unchecking disables them and
    ''' restores "3" and "1", which satisfy the ranges TurnOnCmdAL tests.
    ''' </summary>
    Private Sub m_CkResetReOrderPoint_Click(sender As Object, e As EventArgs) Handles m_CkResetReOrderPoint.Click
        If m_CkResetReOrderPoint.CheckState = 1 Then
            Me.m_CkLastXmonthsTextBox.Enabled = True
            Me.m_CkStockLevelTextBox.Enabled = True
            Me.m_CkLastXmonthsTextBox.Focus()
        Else
            m_CkLastXmonthsTextBox.Enabled = False
            m_CkStockLevelTextBox.Enabled = False
            Me.m_CkLastXmonthsTextBox.Text = "3"
            Me.m_CkStockLevelTextBox.Text = "1"
        End If
        TurnOnCmdAL()
    End Sub

    ''' <summary>
    ''' Enables m_ALloadCmd only when every rule holds: a vendor number is present or All Vendors is
    ''' checked, a main catalog is present, and, when reset is checked, stock months are 1 to 12 and
    ''' average months 3 to 12. For example, reset checked with stock months "0" disables it.
    ''' Enabled is assigned only when it actually changes.
    ''' </summary>
    Private Sub TurnOnCmdAL()
        If vp_InputHasChg3 = True Then
            vp_InsideLoad = False
            Dim pv_OkOn As Boolean = True

            If m_ALallvendorsCheckBox.CheckState = 0 Then                         'checked means disabled
                If f_IsStringEmpty(m_ALvendorNumber.Text) Then
                    pv_OkOn = False
                End If
            End If
            If f_IsStringEmpty(m_ALcatalog1TextBox.Text) Then
                pv_OkOn = False
            End If

            If m_CkResetReOrderPoint.CheckState = 1 Then
                Dim v_StockMonths As Int16 = 0
                ' Unparseable text yields 0, which fails the range, so the button goes off.
                Int16.TryParse(m_CkStockLevelTextBox.Text, v_StockMonths)
                If v_StockMonths < 1 Or v_StockMonths > 12 Then
                    pv_OkOn = False
                End If

                Dim v_LastxMonths As Int16 = 0
                Int16.TryParse(m_CkLastXmonthsTextBox.Text, v_LastxMonths)
                If v_LastxMonths < 3 Or v_LastxMonths > 12 Then
                    pv_OkOn = False
                End If
            End If

            If pv_OkOn Then
                If Me.m_ALloadCmd.Enabled Then
                Else
                    Me.m_ALloadCmd.Enabled = True
                End If
            Else
                If Me.m_ALloadCmd.Enabled Then
                    Me.m_ALloadCmd.Enabled = False
                Else
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Each of these option boxes re-runs the enable check. The options themselves are not tested
    ''' by TurnOnCmdAL; only vendor, catalog and reset settings decide the result.
    ''' </summary>
    Private Sub AnyCkCheckBox_Click(sender As Object, e As EventArgs) Handles m_CkAltVendorsCheckbox.Click, m_CkLoadOrdQty.Click, m_CkBelowReOrder.Click, m_CkClearLineItems.Click, m_CkZeroReOrderPoint.Click, m_CkConsiderAloc.Click, m_CkNonStock.Click, m_CkConsiderOnOrder.Click
        TurnOnCmdAL()
    End Sub

#End Region

End Class
