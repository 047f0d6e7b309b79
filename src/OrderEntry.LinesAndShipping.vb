Imports System.Drawing.Printing
Imports System.Resources
Imports System.ComponentModel

Partial Public Class OrderEntry
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Keeps a per-invoice snapshot of the order's detail rows in OrdersDataSetClone so edits can
    ''' be rolled back. DoWhat "S" refreshes the snapshot and returns early. "R" restores it only
    ''' when vp_HasDetailsChg is True. Every other path, "R" included, ends by emptying the snapshot
    ''' and clearing vp_HasDetailsChg, so any code other than "S" works as a discard.
    ''' </summary>
    Private Sub CloneDetails(ByVal DoWhat As String, ByVal InvNo As String)
        ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        ' DoWhat - S = Save, R = Restore, U = Undo, Delete current records
        ' control vp_HasDetailsChg
        ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''

        Dim CurrDelInvNo As String = Trim(InvNo)

        ' The live Details table holds rows for every invoice, so each pass below filters on the
        ' trimmed invoice number.
        Dim currfile As DataTable = OrdersDataSet.Details                   'Current Details table data
        ' The clone table holds rows for one invoice only, because the save step clears it before
        ' copying.
        Dim clonefile As DataTable = OrdersDataSetClone.Tables("Details")   'Clone Details table data

        ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        ' save the order items to the clone file
        ' this is done when new file is retrieved (on form entry)

        If DoWhat = "S" Then ' save the clone details

            ' Resetting the change flag here means a later restore happens only if something sets
            ' vp_HasDetailsChg again after this snapshot.
            vp_HasDetailsChg = False
            ' Clearing first keeps rows from an earlier invoice out of the snapshot, so a second
            ' save replaces the old one rather than adding to it.
            OrdersDataSetClone.Tables("Details").Clear()

            ' The rows are untyped here, so c_invno and c_keyid are read late-bound by name;
            ' ImportRow copies each match into the clone table.
            For Each row In currfile.Rows
                If row.c_invno = CurrDelInvNo Then
                    clonefile.ImportRow(row)
                End If
            Next

            ' Returning here skips the clear at the end, which would otherwise wipe the snapshot
            ' just taken.
            Exit Sub

        End If

        ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        'restore only if external change has Occured during this input
        'Else this happens when we leave the end screen with actual changes

        If DoWhat = "R" And vp_HasDetailsChg = True Then

            Dim currValue As String = ""

            ' The merge writes the snapshot rows back into the live table; rows added since the
            ' snapshot are left in place and are handled by the loop below.
            currfile.Merge(clonefile)

            ' tflag starts True for each row of this invoice and turns False only when the same
            ' c_keyid is found in the snapshot.
            Dim tflag As Boolean = False

            'the keyid in clonefile may not be on the original file, if newly added 

            For Each row In currfile.Rows

                If row.c_invno = CurrDelInvNo Then

                    tflag = True
                    ' For example, if the snapshot holds keys A and B and the live table now has
                    ' A, B and C for this invoice, only C has no match.
                    currValue = row.c_keyid

                    For Each dtrow In clonefile.Rows

                        If dtrow.c_keyid = currValue Then

                            tflag = False
                            Exit For

                        End If

                    Next

                    ' A row with no snapshot match was added after the save, so it is marked with
                    ' status "D" instead of being removed from the table.
                    If tflag Then row.c_statcode = "D"

                End If

            Next

            'What about the lost sales file -- Return the orig value only For this InvNo
            f_SetLostSalesAryUpd("UnDoCode", CurrDelInvNo)

        End If

        ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        ' Clear out the clone - when Undo button is clicked OR
        ' Exit button is clicked 

        OrdersDataSetClone.Tables("Details").Clear()

        ' Clearing the flag pairs with the cleared clone, so a later "R" with no new save and no
        ' new change does nothing.
        vp_HasDetailsChg = False

    End Sub

    ''' <summary>
    ''' Toggling the outside-cut box resets the left and right cut fields to zero, then either
    ''' prices the cut through the modal pricing form or returns the line to normal input.
    ''' </summary>
    Private Sub DetailC_outsidecutCheckBox_Click(sender As System.Object, e As System.EventArgs) Handles DetailC_outsidecutCheckBox.Click

        ' Clearing this flag each time the box toggles means the field resets below are not
        ' treated as user edits.
        vp_InputHasChg2 = False             'added 12/07/05;modified 5/30/06

        DetailC_left1TextBox.Text = "0"
        DetailC_left2TextBox.Text = "0"
        DetailC_left3TextBox.Text = "0"

        DetailC_right1TextBox.Text = "0"
        DetailC_right2TextBox.Text = "0"
        DetailC_right3TextBox.Text = "0"

        ' The checked state is read after the click has toggled it, so this branch runs when the
        ' box has just been turned on.
        If DetailC_outsidecutCheckBox.CheckState = System.Windows.Forms.CheckState.Checked Then

            DetailC_chopsizeTextBox.Text = "** OutSide Cut **"

            ' The p_PassValuesC slots are how the pricing form gets its inputs, so they must be
            ' filled before ShowDialog; slots 22 and 23 carry the last production inches.
            p_PassValuesC(22, vp_LastUSuInches)      'last Production Quantity U Inches On/Off Click
            p_PassValuesC(23, vp_LastMTuInches)      'last Production MT Inches On/Off Click

            'the following passed to BevelOptions only for Material Type (Square) 
            p_PassValuesC(26, ItemC_frmtypeTextBox.Text)    'Item frame type
            ' Slots 26 to 28 carry frame type, inner width and sale type, which the existing
            ' comment says matter only for the Square material type.
            p_PassValuesC(27, ItemC_iwidthTextBox.Text)     'Item iwidth 
            p_PassValuesC(28, DetailC_typesaleComboBox.Text)

            ' Using disposes the form once the dialog closes; results survive because they are
            ' read from the f_ReturnValuesC slots, not from the form.
            Using GetOrderPrice As New OrderUpdates     '08/31/05
                ' The "OutSideCut" mode string and the added date choose what the pricing form
                ' calculates.
                GetOrderPrice.ReceiveVars("OutSideCut", C_dteaddedTextBox.Text, NoAry)
                GetOrderPrice.TopLevel = True
                GetOrderPrice.ShowDialog()      'returns price (for the Outside cut) through f_ReturnValuesC(21) and f_ReturnValuesC(20)
            End Using

            ' Slot 20 returns the linear footage; slots 22 and 23 come back into the ...2
            ' variables, so the values passed in above stay unchanged.
            DetailC_footageTextBox.Text = f_ReturnValuesC(20, 1)       'final returned linear footage
            vp_LastUSuInches2 = f_ReturnValuesC(22, 1)                 'last returned Prod. U Inches
            vp_LastMTuInches2 = f_ReturnValuesC(23, 1)                 'last returned Prod. MT Inches

            ' The returned price in slot 21 is applied only when the sale type is not "Square" and
            ' the frame type is not "000"; otherwise the unit price keeps its earlier value.
            If Trim(DetailC_typesaleComboBox.Text) <> "Square" And Trim(ItemC_frmtypeTextBox.Text) <> "000" Then
                DetailC_runitpriceTextBox.Text = f_ReturnValuesC(21, 1)        'final returned price
                Call SetDiscountPrice()
            End If

            ' With the outside cut on, this input mode is used in place of normal detail entry;
            ' the unchecked branch below switches back.
            ItemInputOnOff(False, False, True, False)

        Else

            ' Turning the cut off clears the label and sets footage back to "0.0", so no
            ' outside-cut footage remains on the line.
            DetailC_chopsizeTextBox.Text = ""
            DetailC_footageTextBox.Text = "0.0"

            ItemInputOnOff(False, True, False, False)

        End If

    End Sub

    ''' <summary>
    ''' One handler serves all ten add and subtract buttons and picks the carrier by the clicked
    ''' button's name. An add puts that carrier's default charge into its box; a subtract takes it
    ''' off. Carrier 5 always uses a fixed 2.50.
    ''' </summary>
    Private Sub AnyCmdShipping_Click(ByVal sender As System.Object,
                 ByVal e As System.EventArgs) Handles CmdAdd5.Click,
                 CmdAdd1.Click, CmdAdd2.Click,
                 CmdAdd3.Click, CmdAdd4.Click,
                 CmdSubstract1.Click, CmdSubstract2.Click,
                 CmdSubstract3.Click, CmdSubstract4.Click,
                 CmdSubstract5.Click

        ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        ' Rollup add on and dropoff charge types to one shipping item
        '
        ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''

        Dim Obj As System.Windows.Forms.Button = CType(sender, System.Windows.Forms.Button)

        ' Decimal.TryParse sets its output to zero when the text does not parse, so blank or bad
        ' boxes count as 0.00.
        Dim ShipAmt, UPSAmt, NewShipAmt As Decimal
        ShipAmt = 0
        UPSAmt = 0
        NewShipAmt = 0

        Decimal.TryParse(Me.C_shipamtTextBox.Text, NewShipAmt)

        ' Only one of these ten name tests can match a given button, so exactly one carrier box
        ' changes per click.
        If Obj.Name.StartsWith("CmdAdd1") Then

            Decimal.TryParse(Me.C_ups1TextBox.Text, UPSAmt)
            Decimal.TryParse(Me.m_DefUPS1.Text, ShipAmt)

            UPSAmt = UPSAmt + ShipAmt

            ' Only return orders (type "R") may hold a negative carrier amount; every other order
            ' type is held at zero.
            If UPSAmt < 0 And Me.C_typeorderTextBox.Text <> "R" Then
                UPSAmt = 0
            End If

            ' "N2" writes the amount back with two decimals and group separators, the same format
            ' the later parses read.
            Me.C_ups1TextBox.Text = UPSAmt.ToString("N2")

        End If

        If Obj.Name.StartsWith("CmdAdd2") Then

            Decimal.TryParse(Me.C_ups2TextBox.Text, UPSAmt)
            Decimal.TryParse(Me.m_DefUPS2.Text, ShipAmt)

            UPSAmt = UPSAmt + ShipAmt

            If UPSAmt < 0 And Me.C_typeorderTextBox.Text <> "R" Then
                UPSAmt = 0
            End If
            Me.C_ups2TextBox.Text = UPSAmt.ToString("N2")

        End If

        If Obj.Name.StartsWith("CmdAdd3") Then

            Decimal.TryParse(Me.C_ups3TextBox.Text, UPSAmt)
            Decimal.TryParse(Me.m_DefUPS3.Text, ShipAmt)

            UPSAmt = UPSAmt + ShipAmt

            If UPSAmt < 0 And Me.C_typeorderTextBox.Text <> "R" Then
                UPSAmt = 0
            End If
            Me.C_ups3TextBox.Text = UPSAmt.ToString("N2")

        End If

        If Obj.Name.StartsWith("CmdAdd4") Then

            Decimal.TryParse(Me.C_ups4TextBox.Text, UPSAmt)
            Decimal.TryParse(Me.m_DefUPS4.Text, ShipAmt)

            UPSAmt = UPSAmt + ShipAmt

            If UPSAmt < 0 And Me.C_typeorderTextBox.Text <> "R" Then
                UPSAmt = 0
            End If
            Me.C_ups4TextBox.Text = UPSAmt.ToString("N2")

        End If

        If Obj.Name.StartsWith("CmdAdd5") Then

            Decimal.TryParse(Me.C_ups5TextBox.Text, UPSAmt)
            ' Carrier 5 has no default box, so its step is the literal 2.50 rather than a stored
            ' value.
            ShipAmt = 2.5

            UPSAmt = UPSAmt + ShipAmt

            If UPSAmt < 0 And Me.C_typeorderTextBox.Text <> "R" Then
                UPSAmt = 0
            End If
            Me.C_ups5TextBox.Text = UPSAmt.ToString("N2")

        End If

        ' Subtract uses the same default and makes it negative. For example, with 5.00 in the box
        ' and a default of 7.50, the result is -2.50, which shows 0.00 on a normal order and stays
        ' -2.50 on a return.
        If Obj.Name.StartsWith("CmdSubstract1") Then

            Decimal.TryParse(Me.C_ups1TextBox.Text, UPSAmt)
            Decimal.TryParse(Me.m_DefUPS1.Text, ShipAmt)
            ' Forcing the sign means a default stored as negative is still taken off rather than
            ' added.
            If ShipAmt > 0 Then ShipAmt = ShipAmt * -1

            UPSAmt = UPSAmt + ShipAmt

            If UPSAmt < 0 And Me.C_typeorderTextBox.Text <> "R" Then
                UPSAmt = 0
            End If
            Me.C_ups1TextBox.Text = UPSAmt.ToString("N2")

        End If
        If Obj.Name.StartsWith("CmdSubstract2") Then

            Decimal.TryParse(Me.C_ups2TextBox.Text, UPSAmt)
            Decimal.TryParse(Me.m_DefUPS2.Text, ShipAmt)
            If ShipAmt > 0 Then ShipAmt = ShipAmt * -1

            UPSAmt = UPSAmt + ShipAmt

            If UPSAmt < 0 And Me.C_typeorderTextBox.Text <> "R" Then
                UPSAmt = 0
            End If
            Me.C_ups2TextBox.Text = UPSAmt.ToString("N2")

        End If

        If Obj.Name.StartsWith("CmdSubstract3") Then

            Decimal.TryParse(Me.C_ups3TextBox.Text, UPSAmt)
            Decimal.TryParse(Me.m_DefUPS3.Text, ShipAmt)
            If ShipAmt > 0 Then ShipAmt = ShipAmt * -1

            UPSAmt = UPSAmt + ShipAmt

            If UPSAmt < 0 And Me.C_typeorderTextBox.Text <> "R" Then
                UPSAmt = 0
            End If
            Me.C_ups3TextBox.Text = UPSAmt.ToString("N2")

        End If

        If Obj.Name.StartsWith("CmdSubstract4") Then

            Decimal.TryParse(Me.C_ups4TextBox.Text, UPSAmt)
            Decimal.TryParse(Me.m_DefUPS4.Text, ShipAmt)
            If ShipAmt > 0 Then ShipAmt = ShipAmt * -1

            UPSAmt = UPSAmt + ShipAmt

            If UPSAmt < 0 And Me.C_typeorderTextBox.Text <> "R" Then
                UPSAmt = 0
            End If
            Me.C_ups4TextBox.Text = UPSAmt.ToString("N2")

        End If

        If Obj.Name.StartsWith("CmdSubstract5") Then

            Decimal.TryParse(Me.C_ups5TextBox.Text, UPSAmt)
            ShipAmt = 2.5
            If ShipAmt > 0 Then ShipAmt = ShipAmt * -1

            UPSAmt = UPSAmt + ShipAmt

            If UPSAmt < 0 And Me.C_typeorderTextBox.Text <> "R" Then
                UPSAmt = 0
            End If
            Me.C_ups5TextBox.Text = UPSAmt.ToString("N2")

        End If

        ' CalShippingAmt recomputes the order shipping total from the five carrier boxes, so it
        ' must run after the box has been updated.
        Call CalShippingAmt()

        ' This flag is set on every click, even when the clamp left the amount unchanged.
        vp_IsApplyOn = True                 'ApplyOn is now On

        ' This copies the total only after CalShippingAmt has run, so m_TotalShipAmt shows the
        ' recomputed figure.
        Me.m_TotalShipAmt.Text = Me.C_shipamtTextBox.Text

    End Sub

    ''' <summary>
    ''' Leaving any carrier box checks all five boxes, not just the one left, so a negative typed
    ''' into another box is also caught.
    ''' </summary>
    Private Sub AnyShipAmt_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C_ups1TextBox.Leave, C_ups2TextBox.Leave,
                                            C_ups3TextBox.Leave, C_ups4TextBox.Leave,
                                            C_ups5TextBox.Leave

        Dim UPSAmt As Decimal
        UPSAmt = 0

        ' A box is written back only when it is clamped, so a valid entry keeps the text the user
        ' typed until CalShippingAmt runs.
        Decimal.TryParse(Me.C_ups1TextBox.Text, UPSAmt)

        If UPSAmt < 0 And Me.C_typeorderTextBox.Text <> "R" Then
            UPSAmt = 0
            Me.C_ups1TextBox.Text = UPSAmt.ToString("N2")
        End If

        Decimal.TryParse(Me.C_ups2TextBox.Text, UPSAmt)

        If UPSAmt < 0 And Me.C_typeorderTextBox.Text <> "R" Then
            UPSAmt = 0
            Me.C_ups2TextBox.Text = UPSAmt.ToString("N2")
        End If

        Decimal.TryParse(Me.C_ups3TextBox.Text, UPSAmt)

        If UPSAmt < 0 And Me.C_typeorderTextBox.Text <> "R" Then
            UPSAmt = 0
            Me.C_ups3TextBox.Text = UPSAmt.ToString("N2")
        End If

        Decimal.TryParse(Me.C_ups4TextBox.Text, UPSAmt)

        If UPSAmt < 0 And Me.C_typeorderTextBox.Text <> "R" Then
            UPSAmt = 0
            Me.C_ups4TextBox.Text = UPSAmt.ToString("N2")
        End If

        Decimal.TryParse(Me.C_ups5TextBox.Text, UPSAmt)

        If UPSAmt < 0 And Me.C_typeorderTextBox.Text <> "R" Then
            UPSAmt = 0
            Me.C_ups5TextBox.Text = UPSAmt.ToString("N2")
        End If

        ' Same ending as the button handler: recompute first, then copy the new shipping total.
        Call CalShippingAmt()

        vp_IsApplyOn = True          'ApplyOn is now On

        Me.m_TotalShipAmt.Text = Me.C_shipamtTextBox.Text

    End Sub

    ''' <summary>
    ''' Loads the four carrier defaults from vp_ShippingUPS, then adds each default to its carrier
    ''' box when the matching character of vp_ShippingAuto is "1". If any of those boxes ends up
    ''' positive, it recomputes shipping and order totals directly rather than through
    ''' CalShippingAmt.
    ''' </summary>
    Private Sub TestShippingAuto()

        ' The m_DefUPS boxes filled here are also the defaults the add and subtract buttons use,
        ' so those buttons rely on this having run.
        Me.m_DefUPS1.Text = Trim(vp_ShippingUPS(1, 1, 0))
        Me.m_DefUPS2.Text = Trim(vp_ShippingUPS(2, 1, 0))
        Me.m_DefUPS3.Text = Trim(vp_ShippingUPS(3, 1, 0))
        Me.m_DefUPS4.Text = Trim(vp_ShippingUPS(4, 1, 0))

        Dim ShipAmt, UPSAmt, NewShipAmt As Decimal
        Dim ischg As Boolean
        ShipAmt = 0
        UPSAmt = 0
        NewShipAmt = 0
        ischg = False

        Decimal.TryParse(Me.C_shipamtTextBox.Text, ShipAmt)

        ' Each character of vp_ShippingAuto switches one carrier; Mid returns an empty string past
        ' the end of the text, so a short setting leaves the later carriers off.
        If Mid(vp_ShippingAuto, 1, 1) = "1" Then

            Decimal.TryParse(Me.C_ups1TextBox.Text, UPSAmt)
            Decimal.TryParse(Me.m_DefUPS1.Text, NewShipAmt)

            UPSAmt = UPSAmt + NewShipAmt

            If UPSAmt < 0 And Me.C_typeorderTextBox.Text <> "R" Then
                UPSAmt = 0
            End If
            Me.C_ups1TextBox.Text = UPSAmt.ToString("N2")

            ' ischg records only a positive result, so adding a zero default or clamping to zero
            ' does not trigger the totals step.
            If UPSAmt > 0 Then ischg = True

        End If

        If Mid(vp_ShippingAuto, 2, 1) = "1" Then

            Decimal.TryParse(Me.C_ups2TextBox.Text, UPSAmt)
            Decimal.TryParse(Me.m_DefUPS2.Text, NewShipAmt)

            UPSAmt = UPSAmt + NewShipAmt

            If UPSAmt < 0 And Me.C_typeorderTextBox.Text <> "R" Then
                UPSAmt = 0
            End If
            Me.C_ups2TextBox.Text = UPSAmt.ToString("N2")

            If UPSAmt > 0 Then ischg = True

        End If

        If Mid(vp_ShippingAuto, 3, 1) = "1" Then

            Decimal.TryParse(Me.C_ups3TextBox.Text, UPSAmt)
            Decimal.TryParse(Me.m_DefUPS3.Text, NewShipAmt)

            UPSAmt = UPSAmt + NewShipAmt

            If UPSAmt < 0 And Me.C_typeorderTextBox.Text <> "R" Then
                UPSAmt = 0
            End If
            Me.C_ups3TextBox.Text = UPSAmt.ToString("N2")

            If UPSAmt > 0 Then ischg = True

        End If

        If Mid(vp_ShippingAuto, 4, 1) = "1" Then

            Decimal.TryParse(Me.C_ups4TextBox.Text, UPSAmt)
            Decimal.TryParse(Me.m_DefUPS4.Text, NewShipAmt)

            UPSAmt = UPSAmt + NewShipAmt

            If UPSAmt < 0 And Me.C_typeorderTextBox.Text <> "R" Then
                UPSAmt = 0
            End If
            Me.C_ups4TextBox.Text = UPSAmt.ToString("N2")

            If UPSAmt > 0 Then ischg = True

        End If

        ' Carrier 5 is never auto-added above, but its current box value is still part of the sum
        ' below.
        If ischg Then

            Me.C_shippingCheckBox.CheckState = CheckState.Checked
            Dim subtot, sltax, shipamt1, total, ibal As Decimal
            subtot = 0
            sltax = 0
            shipamt1 = 0
            total = 0
            ibal = 0

            Dim UPS1Amt, UPS2Amt, UPS3Amt, UPS4Amt, UPS5Amt As Decimal
            UPS1Amt = 0
            UPS2Amt = 0
            UPS3Amt = 0
            UPS4Amt = 0
            UPS5Amt = 0

            Decimal.TryParse(C_ups1TextBox.Text, UPS1Amt)
            Decimal.TryParse(C_ups2TextBox.Text, UPS2Amt)
            Decimal.TryParse(C_ups3TextBox.Text, UPS3Amt)
            Decimal.TryParse(C_ups4TextBox.Text, UPS4Amt)
            Decimal.TryParse(C_ups5TextBox.Text, UPS5Amt)

            ' On a return order every positive carrier amount is made negative, so shipping comes
            ' off the total.
            If Me.C_typeorderTextBox.Text = "R" Then
                If UPS1Amt > 0 Then UPS1Amt = UPS1Amt * -1
                If UPS2Amt > 0 Then UPS2Amt = UPS2Amt * -1
                If UPS3Amt > 0 Then UPS3Amt = UPS3Amt * -1
                If UPS4Amt > 0 Then UPS4Amt = UPS4Amt * -1
                If UPS5Amt > 0 Then UPS5Amt = UPS5Amt * -1
            End If

            Decimal.TryParse(C_subtotalTextBox.Text, subtot)
            Decimal.TryParse(C_sltaxTextBox.Text, sltax)

            ' For example, subtotal 100.00, tax 7.00, carrier 1 at 10.00 and carrier 2 at 5.00
            ' give shipping 15.00 and total 122.00; on a return the carriers become -10.00 and
            ' -5.00, giving shipping -15.00.
            shipamt1 = UPS1Amt + UPS2Amt + UPS3Amt + UPS4Amt + UPS5Amt
            total = subtot + sltax + shipamt1

            ibal = total

            C_totsaleTextBox.Text = total.ToString("N2")
            C_shipamtTextBox.Text = shipamt1.ToString("N2")

            Me.C_ups1TextBox.Text = UPS1Amt.ToString("N2")
            Me.C_ups2TextBox.Text = UPS2Amt.ToString("N2")
            Me.C_ups3TextBox.Text = UPS3Amt.ToString("N2")
            Me.C_ups4TextBox.Text = UPS4Amt.ToString("N2")
            Me.C_ups5TextBox.Text = UPS5Amt.ToString("N2")

            ' The balance is set to the full new total, so it assumes nothing has been paid on the
            ' order yet.
            C_ibalTextBox.Text = ibal.ToString("N2") '10213

            ' Keeps the shipping-total mirror in step, as the button and leave handlers also do.
            Me.m_TotalShipAmt.Text = Me.C_shipamtTextBox.Text

        End If

    End Sub

    ''' <summary>
    ''' Runs the item checks in order before the selected inventory item becomes a detail line; the
    ''' first check that fails shows a message and exits with no line set up.
    ''' </summary>
    Private Sub CmdSetItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdSetItem.Click

        ' Items whose number begins with "SHIPPING" are refused here, because shipping charges
        ' enter the order through the carrier add-on buttons.
        If ItemC_itemnoTextBox.Text.StartsWith("SHIPPING") Then
            v_Msg = "This type item is used for Shipping AddOns - Select another..." : v_MsgIcon = 3 : Call p_GetOkOnly()
            Exit Sub
        End If

        If Trim(ItemC_typeTextBox.Text) = "Custom Frame" Then
            v_Msg = "Use the Retail Order Entry to add Custom Frame items - Select another..." : v_MsgIcon = 3 : Call p_GetOkOnly()
            Exit Sub
        End If

        ' Custom Frame items have already been refused above, so in practice this duplicate check
        ' applies to Finish-BOM and Custom Kit.
        If Trim(ItemC_typeTextBox.Text) = "Finish-BOM" Or Trim(ItemC_typeTextBox.Text) = "Custom Kit" Or
           Trim(ItemC_typeTextBox.Text) = "Custom Frame" Then        'added custom kit and Custom Frame for account 11014

            Dim flag As Boolean = False             ' Custom Kits on orders only once

            Dim DetailTable As DataTable = OrdersDataSet.Details
            For Each row In DetailTable.Rows

                ' A kit or BOM item counts as a duplicate when any Details row has the same
                ' invoice number and item number, whatever its status.
                If row.c_invno = C_invnoTextBox.Text And row.c_itemno = ItemC_itemnoTextBox.Text Then
                    flag = True : Exit For
                End If
            Next

            If flag Then
                v_Msg = "Cannot add more than one Kit or BOM Assembly of the same Item... Select another..." : v_MsgIcon = 3 : Call p_GetOkOnly()
                Exit Sub
            End If

        End If

        'Added 19225
        If Trim(ItemC_warehouseTextBox.Text) <> Mid(v_CompNo, 1, 3) And C_typeorderTextBox.Text = "R" Then
            ' On return orders the item's warehouse must equal the first three characters of
            ' v_CompNo.
            v_Msg = "You cannot Return a Remote Item, Return this item to your warehouse..." : v_MsgIcon = 3 : Call p_GetOkOnly()        ''10300
            Exit Sub
        End If

        Dim VendNo As String
        VendNo = ""

        Dim MatVend As String
        MatVend = ""

        'Check if this vendor is the vendor for a generic combo item 
        'vendno should be in the unit or recnum fields  - use recnum if vendno is zero

        Dim VendorChg As Boolean = False        'reset this flag...This flag is used to find that a 
        ' VendorChg ends True only when a preferred vendor is set for this product type and
        ' matches none of the item's four vendor fields.
        VendorChg = False                       'preferred vendor was changed or added after form load
        '20214 - changed if this was not the selected vendor for a combo item for a frame not to reset
        'the value of veno# 06/29/04

        '09263 If the vendor is listed as any of the principal vendors and it is a generic combo item - ask

        If Trim(ItemC_typeTextBox.Text) = "Moulding" Then

            ' Moulding, Mats, Foamboard and Glass each read their own preferred-vendor field; at
            ' most one of these blocks can match, since they test the same type text.
            If ValidationUtilities.f_IsStringEmpty(ShipToC_mdvendorTextBox.Text) = False Then 'changed -> RecNum
                VendorChg = True    'set flag if the item is a combo item and the vendor is one of the prinicpal
                ' Vendors are compared on the first six characters only. For example, a preferred
                ' vendor "100200 Main" matches an item vendor "100200" and no prompt appears.
                VendNo = Mid(ShipToC_mdvendorTextBox.Text, 1, 6)
                MatVend = Trim(ShipToC_mdvendorTextBox.Text)
            End If

        End If

        If Trim(ItemC_typeTextBox.Text) = "Mats" Then

            If ValidationUtilities.f_IsStringEmpty(ShipToC_mbvendorTextBox.Text) = False Then 'changed -> RecNum
                VendorChg = True    'set flag if the item is a combo item and the vendor is one of the prinicpal
                VendNo = Mid(ShipToC_mbvendorTextBox.Text, 1, 6)
                MatVend = Trim(ShipToC_mbvendorTextBox.Text)
            End If

        End If

        If Trim(ItemC_typeTextBox.Text) = "Foamboard" Then

            If ValidationUtilities.f_IsStringEmpty(ShipToC_fbvendorTextBox.Text) = False Then 'changed -> RecNum
                VendorChg = True    'set flag if the item is a combo item and the vendor is one of the prinicpal
                VendNo = Mid(ShipToC_fbvendorTextBox.Text, 1, 6)
                MatVend = Trim(ShipToC_fbvendorTextBox.Text)
            End If

        End If

        If Trim(ItemC_typeTextBox.Text) = "Glass" Then

            If ValidationUtilities.f_IsStringEmpty(ShipToC_glvendorTextBox.Text) = False Then 'changed -> RecNum
                VendorChg = True    'set flag if the item is a combo item and the vendor is one of the prinicpal
                VendNo = Mid(ShipToC_glvendorTextBox.Text, 1, 6)
                MatVend = Trim(ShipToC_glvendorTextBox.Text)
            End If

        End If

        ' An empty VendNo means no preferred vendor applies to this type, so the vendor checks are
        ' skipped.
        If ValidationUtilities.f_IsStringEmpty(VendNo) Then
            ' Nothing has to be updated or checked
        Else

            If ValidationUtilities.f_IsStringEmpty(ItemC_vendnoTextBox.Text) = False _
            Then 'changed -> RecNum

                ' Any match among the main vendor and the three alternates clears the flag, so the
                ' item's vendor order does not matter.
                If VendNo = Mid(ItemC_vendnoTextBox.Text, 1, 6) Then

                    VendorChg = False

                End If

            End If

            If ValidationUtilities.f_IsStringEmpty(ItemC_altvnd1TextBox.Text) = False _
            Then 'changed -> RecNum

                If VendNo = Mid(ItemC_altvnd1TextBox.Text, 1, 6) Then

                    VendorChg = False

                End If

            End If

            If ValidationUtilities.f_IsStringEmpty(ItemC_altvnd2TextBox.Text) = False _
            Then 'changed -> RecNum

                If VendNo = Mid(ItemC_altvnd2TextBox.Text, 1, 6) Then

                    VendorChg = False

                End If

            End If

            If ValidationUtilities.f_IsStringEmpty(ItemC_altvnd3TextBox.Text) = False _
            Then 'changed -> RecNum

                If VendNo = Mid(ItemC_altvnd3TextBox.Text, 1, 6) Then

                    VendorChg = False

                End If

            End If

            ' The prompt only warns: answering Yes carries on to add the item from a vendor that
            ' is not preferred.
            If VendorChg = True Then

                v_Msg = "The Preferred Vendor is " & MatVend & " for this type of product... Do you want to continue to add this item?" : v_MsgIcon = 2
                Call p_GetYesNo()

                If v_ans = "No" Then
                    Exit Sub
                End If

            End If

        End If

        ' SetUpDetailVars(True) fills the detail fields from the chosen item; the double-click
        ' path below passes False instead.
        Call SetUpDetailVars(True)       'Added 6/23/05 remove to prevent inserting description when reg item

        ' Switching to the Details tab before turning input on puts the user where the new line is
        ' edited.
        Me.TabControl1.SelectedTab = Details

        Call ItemInputOnOff(True, False, False, False)

    End Sub

    ''' <summary>
    ''' A double-click on a row header calls SetUpDetailVars(False) directly, so none of the item
    ''' checks in CmdSetItem_Click run on this path and the selected tab does not change.
    ''' </summary>
    Private Sub InventoryDataGridView_RowHeaderMouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellMouseEventArgs) Handles InventoryDataGridView.RowHeaderMouseDoubleClick

        ' This is here just incase some one double clicks the row instead of the setup button
        Call SetUpDetailVars(False)             'Added 6/23/05

    End Sub

End Class
