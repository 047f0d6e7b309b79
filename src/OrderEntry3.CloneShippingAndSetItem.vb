Imports System.Reflection
Imports System.Drawing.Color
Imports System.Data.SqlClient
Imports CustomReports
Imports Microsoft.Reporting.WinForms

Partial Public Class OrderEntry3
    Inherits System.Windows.Forms.Form

#Region "Common Details Layout Stuff"
    ''' <summary>
    ''' Keeps an undo snapshot of one invoice's detail rows. "S" copies them into the clone table,
    ''' and "R" writes them back when vp_HasDetailsChg is True. Any other call, including "R" with
    ''' the flag False, just discards the snapshot. Every call leaves vp_HasDetailsChg False.
    ''' </summary>
    Private Sub CloneDetails(DoWhat As String, InvNo As String)
        ' The trimmed invoice number is compared with c_invno in both the save and restore loops,
        ' so both select the same rows.
        Dim cInvNo As String = Trim(InvNo)
        Dim yourDetails As DataTable = OrdersDataSet.Details
        Dim clonedDetails As DataTable = OrdersDataSetClone.Tables("Details")

        ' The clone is cleared before importing, so the snapshot only ever holds this invoice's
        ' rows as they were at the latest "S" call.
        If DoWhat = "S" Then
            vp_HasDetailsChg = False
            ' Save the Current state of the Details
            OrdersDataSetClone.Tables("Details").Clear()
            ' Rows are walked as Object, so c_invno, c_keyid and c_statcode are resolved
            ' late-bound at run time.
            For Each drv As Object In yourDetails.Rows
                If drv.c_invno = cInvNo Then
                    ' ImportRow copies the row's values and row state into the clone, leaving the
                    ' live Details row untouched.
                    clonedDetails.ImportRow(drv)
                End If
            Next
        Else
            ' Restore Prior state if the User cancels Adding the Item and Optional Item
            If DoWhat = "R" And vp_HasDetailsChg Then
                ' Holds the c_keyid of the live row being checked against the snapshot.
                Dim xkeyid As String = ""
                ' Restore the Prior State
                yourDetails.Merge(clonedDetails)
                ' Starts True for each matching live row and is cleared only when a snapshot row
                ' has the same c_keyid.
                Dim NeedsChge As Boolean = False
                ' Example: the snapshot holds keys A and B, and the user then added C. After the
                ' merge A, B and C are all present; C is not in the clone, so its c_statcode
                ' becomes "D" rather than the row being removed.
                For Each drv As Object In yourDetails.Rows
                    If drv.c_invno = cInvNo Then
                        NeedsChge = True
                        xkeyid = drv.c_keyid
                        For Each drv2 As Object In clonedDetails.Rows
                            If drv2.c_keyid = xkeyid Then
                                NeedsChge = False
                                Exit For
                            End If
                        Next
                        If NeedsChge Then
                            drv.c_statcode = "D"
                        End If
                    End If
                Next
                ' Runs once per restore, after all added rows have been flagged, and passes the
                ' "UnDoCode" action with the trimmed invoice number.
                f_SetLostSalesAryUpd("UnDoCode", cInvNo)
            End If
            ' Reset the Details Clone - No Changes Made
            OrdersDataSetClone.Tables("Details").Clear()
            vp_HasDetailsChg = False
        End If
    End Sub

    ''' <summary>
    ''' The left and right size fields are zeroed whichever way the box is toggled. Turning outside
    ''' cut on sends values to the OutSideCut dialog through the shared p_PassValuesC slots and
    ''' reads its results back from f_ReturnValuesC. Turning it off resets chop size and footage.
    ''' </summary>
    Private Sub DetailC_outsidecutCheckBox_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles DetailC_outsidecutCheckBox.Click
        ' The Detail Fields must be Zero for either an Outside or Standard Sale
        ' Save the Inches Values for Moulding and ModuMat when Outside Cut is selected
        vp_InputHasChg2 = False
        DetailC_left1TextBox.Text = "0"
        DetailC_left2TextBox.Text = "0"
        DetailC_left3TextBox.Text = "0"

        DetailC_right1TextBox.Text = "0"
        DetailC_right2TextBox.Text = "0"
        DetailC_right3TextBox.Text = "0"

        ' A CheckBox with AutoCheck has already flipped its state before Click is raised, so
        ' Checked here means the user has just turned outside cut on.
        If DetailC_outsidecutCheckBox.CheckState = CheckState.Checked Then
            DetailC_chopsizeTextBox.Text = "** OutSide Cut **"
            ' Slots 22 and 23 carry the last inches values out to the dialog; they are read back
            ' from the same slots into vp_LastUSuInches2 and vp_LastMTuInches2 after it closes.
            p_PassValuesC(22, vp_LastUSuInches)
            p_PassValuesC(23, vp_LastMTuInches)
            p_PassValuesC(26, ItemC_frmtypeTextBox.Text)
            p_PassValuesC(27, ItemC_iwidthTextBox.Text)
            p_PassValuesC(28, DetailC_typesaleComboBox.Text)

            ' ShowDialog blocks until the dialog closes, so the reads below see whatever it left
            ' in the return slots. Using disposes the dialog once it is done.
            Using orderUpd As New OrderUpdates
                With orderUpd
                    .ReceiveVars("OutSideCut", C_dteaddedTextBox.Text, NoAry)
                    .TopLevel = True
                    .ShowDialog()
                End With
            End Using
            ' Footage comes from slot 20 and, in the pricing branch below, the unit price comes
            ' from slot 21.
            DetailC_footageTextBox.Text = f_ReturnValuesC(20, 1)
            vp_LastUSuInches2 = f_ReturnValuesC(22, 1)
            vp_LastMTuInches2 = f_ReturnValuesC(23, 1)
            ' Re fresh the Item Price
            If Trim(DetailC_typesaleComboBox.Text) = "Square" Then
                ' do Nothing Price is Ok
            Else
                ' The price is only replaced when the sale type is not "Square" and the frame type
                ' is not "000". In those two cases the current unit price is kept.
                If Trim(ItemC_frmtypeTextBox.Text) = "000" Then
                    ' do Nothing Mats Price is Ok
                Else
                    ' Check if Price is Based on the UOM or % Solid for Multiplier
                    DetailC_runitpriceTextBox.Text = f_ReturnValuesC(21, 1)
                    ' Called after the unit price is replaced, so the discount is worked from the
                    ' new price.
                    SetDiscountPrice()
                End If
            End If
            ' Disable Size / Moulding Code 
            ItemInputOnOff(False, False, True, False)
        Else
            ' Unchecking does not touch vp_LastUSuInches2 or vp_LastMTuInches2; they keep whatever
            ' the dialog last returned.
            DetailC_chopsizeTextBox.Text = ""
            DetailC_footageTextBox.Text = "0.0"
            ' Enable Size / Moulding Code / Moulfinis fields if frame is Fix or Mitre
            ItemInputOnOff(False, True, False, False)
        End If
    End Sub

    ''' <summary>
    ''' Leaves the lower detail section and re-enables the upper item input, with the command
    ''' buttons set the same way as when input starts.
    ''' </summary>
    Private Sub m_BackToTopLink_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles m_BackToTopLink.LinkClicked
        ' Add temp button to jump from Lower half of form into 
        vp_InputHasChg2 = False
        ItemCmdsOnOff(False, False, True, False)
        ItemInputOnOff(True, False, False, False)
    End Sub
#End Region

#Region "Shipping"
    Private Sub AnyCmdShipping_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdAdd5.Click, CmdSubstract5.Click, CmdAdd4.Click, CmdAdd3.Click, CmdAdd2.Click, CmdAdd1.Click, CmdSubstract4.Click, CmdSubstract3.Click, CmdSubstract2.Click, CmdSubstract1.Click
        Dim b As Button = CType(sender, Button)
        Dim sName As String = b.Name
        Dim shipAmt As Decimal = Decimal.Zero
        Dim newShipAmt As Decimal = Decimal.Zero
        Dim oldShipAmt As Decimal = Decimal.Zero

        Decimal.TryParse(C_shipamtTextBox.Text, oldShipAmt)

        If sName.StartsWith("CmdAdd1") Then
            Decimal.TryParse(C_ups1TextBox.Text, shipAmt)
            Decimal.TryParse(m_DefUPS1.Text, newShipAmt)
            shipAmt = shipAmt + newShipAmt
            If shipAmt < 0.0 And C_typeorderTextBox.Text <> "R" Then
                shipAmt = Decimal.Zero
            End If
            C_ups1TextBox.Text = shipAmt.ToString("N2")
        End If
        ' ----------------------------------------------------------------------------
        If sName.StartsWith("CmdAdd2") Then
            Decimal.TryParse(C_ups2TextBox.Text, shipAmt)
            Decimal.TryParse(m_DefUPS2.Text, newShipAmt)
            shipAmt = shipAmt + newShipAmt
            If shipAmt < 0.0 And C_typeorderTextBox.Text <> "R" Then
                shipAmt = Decimal.Zero
            End If
            C_ups2TextBox.Text = shipAmt.ToString("N2")
        End If
        ' ----------------------------------------------------------------------------
        If sName.StartsWith("CmdAdd3") Then
            Decimal.TryParse(C_ups3TextBox.Text, shipAmt)
            Decimal.TryParse(m_DefUPS3.Text, newShipAmt)
            shipAmt = shipAmt + newShipAmt
            If shipAmt < 0.0 And C_typeorderTextBox.Text <> "R" Then
                shipAmt = Decimal.Zero
            End If
            C_ups3TextBox.Text = shipAmt.ToString("N2")
        End If
        ' ----------------------------------------------------------------------------
        If sName.StartsWith("CmdAdd4") Then
            Decimal.TryParse(C_ups4TextBox.Text, shipAmt)
            Decimal.TryParse(m_DefUPS4.Text, newShipAmt)
            shipAmt = shipAmt + newShipAmt
            If shipAmt < 0.0 And C_typeorderTextBox.Text <> "R" Then
                shipAmt = Decimal.Zero
            End If
            C_ups4TextBox.Text = shipAmt.ToString("N2")
        End If
        ' ----------------------------------------------------------------------------
        If sName.StartsWith("CmdAdd5") Then    ' Tax Exempt Part
            Decimal.TryParse(C_ups5TextBox.Text, shipAmt)
            newShipAmt = 0.25D
            shipAmt = shipAmt + newShipAmt
            If shipAmt < 0.0 And C_typeorderTextBox.Text <> "R" Then
                shipAmt = Decimal.Zero
            End If
            C_ups5TextBox.Text = shipAmt.ToString("N2")
        End If

        '-------------------------------------------------------------------------------------------------------
        If sName.StartsWith("CmdSubstract1") Then
            Decimal.TryParse(C_ups1TextBox.Text, shipAmt)
            Decimal.TryParse(m_DefUPS1.Text, newShipAmt)
            ' Only a positive default is negated. A default that is already negative is added
            ' unchanged, so Subtract then lowers the line by that amount.
            If newShipAmt > 0.0 Then
                newShipAmt = newShipAmt * -1
            End If
            shipAmt = shipAmt + newShipAmt
            If shipAmt < 0.0 And C_typeorderTextBox.Text <> "R" Then
                shipAmt = Decimal.Zero
            End If
            C_ups1TextBox.Text = shipAmt.ToString("N2")
        End If
        ' ----------------------------------------------------------------------------
        If sName.StartsWith("CmdSubstract2") Then
            Decimal.TryParse(C_ups2TextBox.Text, shipAmt)
            Decimal.TryParse(m_DefUPS2.Text, newShipAmt)
            If newShipAmt > 0.0 Then
                newShipAmt = newShipAmt * -1
            End If
            shipAmt = shipAmt + newShipAmt
            If shipAmt < 0.0 And C_typeorderTextBox.Text <> "R" Then
                shipAmt = Decimal.Zero
            End If
            C_ups2TextBox.Text = shipAmt.ToString("N2")
        End If
        ' ----------------------------------------------------------------------------
        If sName.StartsWith("CmdSubstract3") Then
            Decimal.TryParse(C_ups3TextBox.Text, shipAmt)
            Decimal.TryParse(m_DefUPS3.Text, newShipAmt)
            If newShipAmt > 0.0 Then
                newShipAmt = newShipAmt * -1
            End If
            shipAmt = shipAmt + newShipAmt
            If shipAmt < 0.0 And C_typeorderTextBox.Text <> "R" Then
                shipAmt = Decimal.Zero
            End If
            C_ups3TextBox.Text = shipAmt.ToString("N2")
        End If
        ' ----------------------------------------------------------------------------
        If sName.StartsWith("CmdSubstract4") Then
            Decimal.TryParse(C_ups4TextBox.Text, shipAmt)
            Decimal.TryParse(m_DefUPS4.Text, newShipAmt)
            If newShipAmt > 0.0 Then
                newShipAmt = newShipAmt * -1
            End If
            shipAmt = shipAmt + newShipAmt
            If shipAmt < 0.0 And C_typeorderTextBox.Text <> "R" Then
                shipAmt = Decimal.Zero
            End If
            C_ups4TextBox.Text = shipAmt.ToString("N2")
        End If
        ' ----------------------------------------------------------------------------
        If sName.StartsWith("CmdSubstract5") Then
            Decimal.TryParse(C_ups5TextBox.Text, shipAmt)
            newShipAmt = 0.25D
            If newShipAmt > 0.0 Then
                newShipAmt = newShipAmt * -1
            End If
            shipAmt = shipAmt + newShipAmt
            If shipAmt < 0.0 And C_typeorderTextBox.Text <> "R" Then
                shipAmt = Decimal.Zero
            End If
            C_ups5TextBox.Text = shipAmt.ToString("N2")
        End If

        ' The order totals are recalculated after the line boxes are updated. m_TotalShipAmt is
        ' copied afterwards, so it shows whatever CalShippingAmt leaves in C_shipamtTextBox.
        CalShippingAmt()

        ' Set to Make Change to Item has been made
        vp_IsApplyOn = True
        m_TotalShipAmt.Text = C_shipamtTextBox.Text

    End Sub

    ''' <summary>
    ''' Leaving any one of the five shipping boxes rechecks all five, not only the box that lost
    ''' focus, and then recalculates.
    ''' </summary>
    Private Sub AnyShipAmt_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles C_ups1TextBox.Leave, C_ups3TextBox.Leave, C_ups2TextBox.Leave, C_ups5TextBox.Leave, C_ups4TextBox.Leave
        Dim myShipAmt As Decimal = Decimal.Zero

        Decimal.TryParse(C_ups1TextBox.Text, myShipAmt)
        ' Text that does not parse becomes 0 here, but since 0 is not below zero the box keeps the
        ' text as typed. Only parsable negative amounts on non-return orders are rewritten as
        ' 0.00.
        If myShipAmt < 0.0 And C_typeorderTextBox.Text <> "R" Then
            myShipAmt = Decimal.Zero
            C_ups1TextBox.Text = myShipAmt.ToString("N2")
        End If
        ' ----------------------------------------------------------------------------
        Decimal.TryParse(C_ups2TextBox.Text, myShipAmt)
        If myShipAmt < 0.0 And C_typeorderTextBox.Text <> "R" Then
            myShipAmt = Decimal.Zero
            C_ups2TextBox.Text = myShipAmt.ToString("N2")
        End If
        ' ----------------------------------------------------------------------------
        Decimal.TryParse(C_ups3TextBox.Text, myShipAmt)
        If myShipAmt < 0.0 And C_typeorderTextBox.Text <> "R" Then
            myShipAmt = Decimal.Zero
            C_ups3TextBox.Text = myShipAmt.ToString("N2")
        End If
        ' ----------------------------------------------------------------------------
        Decimal.TryParse(C_ups4TextBox.Text, myShipAmt)
        If myShipAmt < 0.0 And C_typeorderTextBox.Text <> "R" Then
            myShipAmt = Decimal.Zero
            C_ups4TextBox.Text = myShipAmt.ToString("N2")
        End If
        ' ----------------------------------------------------------------------------
        Decimal.TryParse(C_ups5TextBox.Text, myShipAmt)
        If myShipAmt < 0.0 And C_typeorderTextBox.Text <> "R" Then
            myShipAmt = Decimal.Zero
            C_ups5TextBox.Text = myShipAmt.ToString("N2")
        End If
        CalShippingAmt()

        ' Set to Make Change to Item has been made
        vp_IsApplyOn = True
        m_TotalShipAmt.Text = C_shipamtTextBox.Text
    End Sub

    ''' <summary>
    ''' Fills the four default shipping boxes from vp_ShippingUPS and adds each default to its line
    ''' when that line's position in vp_ShippingAuto is "1". If any of those lines ends above zero,
    ''' it checks the shipping box and recomputes the shipping, total and balance fields directly.
    ''' Each call adds the defaults again to the current line values, so two calls add them twice.
    ''' </summary>
    Private Sub TestShippingAuto()
        ' sometimes this Shipping Code amounts are NOT Changing on the screen.  
        m_DefUPS1.Text = Trim(vp_ShippingUPS(1, 1, 0))
        m_DefUPS2.Text = Trim(vp_ShippingUPS(2, 1, 0))
        m_DefUPS3.Text = Trim(vp_ShippingUPS(3, 1, 0))
        m_DefUPS4.Text = Trim(vp_ShippingUPS(4, 1, 0))

        ' Check all 4 Fields if Shipping is Automatic
        Dim shipAmt As Decimal = Decimal.Zero
        Dim shipDefAmt As Decimal = Decimal.Zero
        Dim shipComboAmt As Decimal = Decimal.Zero
        Decimal.TryParse(C_shipamtTextBox.Text, shipAmt)
        Dim HasAuto As Boolean = False

        ' -----------------------------------------------------------------------------
        If Mid(vp_ShippingAuto, 1, 1) = "1" Then
            Decimal.TryParse(C_ups1TextBox.Text, shipComboAmt)
            Decimal.TryParse(m_DefUPS1.Text, shipDefAmt)
            shipComboAmt = shipComboAmt + shipDefAmt
            If shipComboAmt < 0.0 And C_typeorderTextBox.Text <> "R" Then
                shipComboAmt = Decimal.Zero
            End If
            C_ups1TextBox.Text = shipComboAmt.ToString("N2")
            ' Only a line that ends above zero turns on the automatic totals below, so a zero or
            ' negative default never checks the shipping box on its own.
            If shipComboAmt > 0.0 Then
                HasAuto = True
            End If
        End If
        ' -----------------------------------------------------------------------------
        If Mid(vp_ShippingAuto, 2, 1) = "1" Then
            Decimal.TryParse(C_ups2TextBox.Text, shipComboAmt)
            Decimal.TryParse(m_DefUPS2.Text, shipDefAmt)
            shipComboAmt = shipComboAmt + shipDefAmt
            If shipComboAmt < 0.0 And C_typeorderTextBox.Text <> "R" Then
                shipComboAmt = Decimal.Zero
            End If
            C_ups2TextBox.Text = shipComboAmt.ToString("N2")
            If shipComboAmt > 0.0 Then
                HasAuto = True
            End If
        End If
        ' -----------------------------------------------------------------------------
        If Mid(vp_ShippingAuto, 3, 1) = "1" Then
            Decimal.TryParse(C_ups3TextBox.Text, shipComboAmt)
            Decimal.TryParse(m_DefUPS3.Text, shipDefAmt)
            shipComboAmt = shipComboAmt + shipDefAmt
            If shipComboAmt < 0.0 And C_typeorderTextBox.Text <> "R" Then
                shipComboAmt = Decimal.Zero
            End If
            C_ups3TextBox.Text = shipComboAmt.ToString("N2")
            If shipComboAmt > 0.0 Then
                HasAuto = True
            End If
        End If
        ' -----------------------------------------------------------------------------
        If Mid(vp_ShippingAuto, 4, 1) = "1" Then
            Decimal.TryParse(C_ups4TextBox.Text, shipComboAmt)
            Decimal.TryParse(m_DefUPS4.Text, shipDefAmt)
            shipComboAmt = shipComboAmt + shipDefAmt
            If shipComboAmt < 0.0 And C_typeorderTextBox.Text <> "R" Then
                shipComboAmt = Decimal.Zero
            End If
            C_ups4TextBox.Text = shipComboAmt.ToString("N2")
            If shipComboAmt > 0.0 Then
                HasAuto = True
            End If
        End If
        ' -----------------------------------------------------------------------------
        If HasAuto Then

            ' The recompute below works from the current subtotal and tax fields without calling
            ' CalShippingAmt.
            C_shippingCheckBox.CheckState = CheckState.Checked
            Dim NewSubTotal As Decimal = Decimal.Zero
            Dim totIbal As Decimal = Decimal.Zero
            Dim newShipAmt As Decimal = Decimal.Zero
            Dim newSLTax As Decimal = Decimal.Zero
            Dim ups1 As Decimal = Decimal.Zero
            Dim ups2 As Decimal = Decimal.Zero
            Dim ups3 As Decimal = Decimal.Zero
            Dim ups4 As Decimal = Decimal.Zero
            Dim ups5 As Decimal = Decimal.Zero

            Dim iBal As Decimal = Decimal.Zero

            Decimal.TryParse(C_ups1TextBox.Text, ups1)
            Decimal.TryParse(C_ups2TextBox.Text, ups2)
            Decimal.TryParse(C_ups3TextBox.Text, ups3)
            Decimal.TryParse(C_ups4TextBox.Text, ups4)
            Decimal.TryParse(C_ups5TextBox.Text, ups5)

            ' On a return every positive line is made negative, so shipping reduces the total
            ' instead of adding to it.
            If C_typeorderTextBox.Text = "R" Then
                If ups1 > 0.0 Then ups1 = ups1 * -1
                If ups2 > 0.0 Then ups2 = ups2 * -1
                If ups3 > 0.0 Then ups3 = ups3 * -1
                If ups4 > 0.0 Then ups4 = ups4 * -1
                If ups5 > 0.0 Then ups5 = ups5 * -1
            End If


            Decimal.TryParse(C_subtotalTextBox.Text, NewSubTotal)
            Decimal.TryParse(C_sltaxTextBox.Text, newSLTax)
            newShipAmt = ups1 + ups2 + ups3 + ups4 + ups5
            totIbal = NewSubTotal + newSLTax + newShipAmt   ' This will the Zero Balance Amount
            iBal = totIbal

            C_totsaleTextBox.Text = totIbal.ToString("N2")
            C_shipamtTextBox.Text = newShipAmt.ToString("N2")
            ' The line boxes are rewritten so that any sign change for a return is shown on
            ' screen.
            C_ups1TextBox.Text = ups1.ToString("N2")
            C_ups2TextBox.Text = ups2.ToString("N2")
            C_ups3TextBox.Text = ups3.ToString("N2")
            C_ups4TextBox.Text = ups4.ToString("N2")
            C_ups5TextBox.Text = ups5.ToString("N2")
            C_ibalTextBox.Text = iBal.ToString("N2")
            m_TotalShipAmt.Text = C_shipamtTextBox.Text

        End If
    End Sub
#End Region

#Region "Item Setup Code"
    ''' <summary>
    ''' Runs a series of checks before an item is added to the order; each failed check shows a
    ''' message and exits before SetUpDetailVars is reached. Items starting with "SHIPPING" are
    ''' refused, since shipping is handled by the shipping lines.
    ''' </summary>
    Private Sub CmdSetItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdSetItem.Click
        If ItemC_itemnoTextBox.Text.StartsWith("SHIPPING") Then ' do not add this type of item
            v_Msg = "This type item is used for Shipping AddOns - Select another..."
            v_MsgIcon = 3
            p_GetOkOnly()
            Exit Sub
        End If

        If Trim(ItemC_typeTextBox.Text) = "Custom Frame" Then
            v_Msg = "Use the Retail Order Entry to add Custom Frame items - Select another..."
            v_MsgIcon = 3
            p_GetOkOnly()
            Exit Sub
        End If

        ' Any existing detail row on this invoice with the same item number blocks the add,
        ' whatever that row's c_statcode is.
        If Trim(ItemC_typeTextBox.Text) = "Finish-BOM" Or Trim(ItemC_typeTextBox.Text) = "Custom Kit" Or Trim(ItemC_typeTextBox.Text) = "Custom Frame" Then
            Dim needsKit As Boolean = False
            ' Read the Orders Details Table - If there is more than one custom Frame or Kit Detail Let them know they have to add these manually 
            For Each drv As Object In OrdersDataSet.Details.Rows
                If drv.c_invno = C_invnoTextBox.Text And drv.c_itemno = ItemC_itemnoTextBox.Text Then
                    needsKit = True
                    Exit For
                End If
            Next
            If needsKit Then
                v_Msg = "Cannot add more than one Kit or BOM Assembly of the same Item... Select another..."
                v_MsgIcon = 3
                p_GetOkOnly()
                Exit Sub
            End If
        End If

        ' A return must come from the order's own warehouse. The item's warehouse is trimmed
        ' before the comparison, but the order's is not.
        If Trim(ItemC_warehouseTextBox.Text) <> C_warehouseTextBox.Text And C_typeorderTextBox.Text = "R" Then
            v_Msg = "You cannot Return a Remote Item, Return this item to your warehouse..."
            v_MsgIcon = 3
            p_GetOkOnly()
            Exit Sub
        End If

        ' New Step if this item comes from a 3rd Party check to make sure the user is using the correct Vendor Supplier if Not give them a chance to cancel the order
        Dim hasVendorMismatch As Boolean = False
        Dim partVendor As String = ""
        Dim partVendorOut As String = ""

        If Trim(ItemC_typeTextBox.Text) = "Moulding" Then
            If ValidationUtilities.f_IsStringEmpty(ShipToC_mdvendorTextBox.Text) Then     ' do Nothing
            Else
                hasVendorMismatch = True
                ' Example: a preferred vendor of "ABC123 Supply" gives the key "ABC123", which
                ' then matches an item whose altvnd2 is "ABC123".
                partVendor = Mid(ShipToC_mdvendorTextBox.Text, 1, 6)
                partVendorOut = Trim(ShipToC_mdvendorTextBox.Text)
            End If
        End If
        If Trim(ItemC_typeTextBox.Text) = "Mats" Then
            If ValidationUtilities.f_IsStringEmpty(ShipToC_mbvendorTextBox.Text) Then     ' do Nothing
            Else
                hasVendorMismatch = True
                partVendor = Mid(ShipToC_mbvendorTextBox.Text, 1, 6)
                partVendorOut = Trim(ShipToC_mbvendorTextBox.Text)
            End If
        End If
        If Trim(ItemC_typeTextBox.Text) = "Foamboard" Then
            If ValidationUtilities.f_IsStringEmpty(ShipToC_fbvendorTextBox.Text) Then     ' do Nothing
            Else
                hasVendorMismatch = True
                partVendor = Mid(ShipToC_fbvendorTextBox.Text, 1, 6)
                partVendorOut = Trim(ShipToC_fbvendorTextBox.Text)
            End If
        End If
        If Trim(ItemC_typeTextBox.Text) = "Glass" Then
            If ValidationUtilities.f_IsStringEmpty(ShipToC_glvendorTextBox.Text) Then     ' do Nothing
            Else
                hasVendorMismatch = True
                partVendor = Mid(ShipToC_glvendorTextBox.Text, 1, 6)
                partVendorOut = Trim(ShipToC_glvendorTextBox.Text)
            End If
        End If
        ' An empty key means the type is not one of the four checked or has no preferred vendor,
        ' so no prompt is shown.
        If ValidationUtilities.f_IsStringEmpty(partVendor) Then    ' do nothing
        Else
            If ValidationUtilities.f_IsStringEmpty(ItemC_vendnoTextBox.Text) Then    ' do Nothing
            Else
                If partVendor = Mid(ItemC_vendnoTextBox.Text, 1, 6) Then
                    hasVendorMismatch = False
                End If
            End If
            If ValidationUtilities.f_IsStringEmpty(ItemC_altvnd1TextBox.Text) Then    ' do Nothing
            Else
                If partVendor = Mid(ItemC_altvnd1TextBox.Text, 1, 6) Then
                    hasVendorMismatch = False
                End If
            End If
            If ValidationUtilities.f_IsStringEmpty(ItemC_altvnd2TextBox.Text) Then    ' do Nothing
            Else
                If partVendor = Mid(ItemC_altvnd2TextBox.Text, 1, 6) Then
                    hasVendorMismatch = False
                End If
            End If
            If ValidationUtilities.f_IsStringEmpty(ItemC_altvnd3TextBox.Text) Then    ' do Nothing
            Else
                If partVendor = Mid(ItemC_altvnd3TextBox.Text, 1, 6) Then
                    hasVendorMismatch = False
                End If
            End If
            If hasVendorMismatch Then
                ' The prompt names the full trimmed vendor text, not the six-character key. Only a
                ' "No" answer stops the add; any other answer goes on.
                v_Msg = "The Preferred Vendor is " + partVendorOut + " for this type of product... Do you want to continue to add this item?"
                v_MsgIcon = 2
                p_GetYesNo()
                If v_ans = "No" Then
                    Exit Sub
                End If
            End If
        End If

        ' Runs only after every check has passed; it then switches to the Details tab and opens
        ' item input.
        SetUpDetailVars(True)
        TabControl1.SelectedTab = Details
        ItemInputOnOff(True, False, False, False)
    End Sub
#End Region

#Region "Inventory List Boxes"
    ''' <summary>
    ''' A double-click on a row header calls SetUpDetailVars with False and skips every check done
    ''' in CmdSetItem_Click.
    ''' </summary>
    Private Sub InventoryDataGridView_RowHeaderMouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellMouseEventArgs) Handles InventoryDataGridView.RowHeaderMouseDoubleClick
        SetUpDetailVars(False)
    End Sub

    Private Sub SubInvtListDataGridView_RowHeaderMouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellMouseEventArgs) Handles SubInvtListDataGridView.RowHeaderMouseDoubleClick
        ' The sub-item number is read from the third cell of the current row and passed on to
        ' reload the inventory grid.
        Dim xItem As String = Trim(SubInvtListDataGridView.CurrentRow.Cells(2).Value)
        LoadInvtItems(xItem)
    End Sub
    ''' <summary>
    ''' Empties the inventory table and refills it with the items for one sub-item number, then
    ''' reapplies the item filter. CmdSetItem is disabled first, so no item can be set while the
    ''' grid is being reloaded; this method does not enable it again.
    ''' </summary>
    Private Sub LoadInvtItems(ByVal cItemNo As String)
        p_ProGressBar(True, "Retrieving Inventory Items...", 2)
        Dim bItemNo As String = cItemNo
        CmdSetItem.Enabled = False
        InventoryDataSet.Inventory.Clear()
        p_ProGressBar(False, "Retrieving Inventory Items...", 1)
        Me.InventoryTableAdapter.FillBySubItemNo(Me.InventoryDataSet.Inventory, bItemNo)
        p_ProGressBar(False, "Finalizing Load...", 0)
        v_WorkProGressBar.Hide()
        ' The filter is applied only after the fill, so it works on the newly loaded rows.
        SetFilterInvtItem()
    End Sub
#End Region

End Class
