Partial Public Class EditOrders
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Fills four shipping add-on slots from the in-memory Inventory table. Each slot holds a
    ''' description, a price and a key id. A flag in vp_ShippingAuto is set for each slot whose row
    ''' has c_spare3 set. Only active rows whose c_warehouse equals the first three characters of
    ''' v_CompNo are considered.
    ''' </summary>
    Private Sub LoadShippingAddOn()

        Dim OriginalDataTable As DataTable = Me.InventoryDataSet.Inventory
        ' Declared as Object, so column reads such as drv.c_active and drv.c_price4 are resolved
        ' at run time through late binding.
        Dim drv As Object
        Dim dAddOnCost As Decimal = 0.0
        Dim cGetKeyId As String = ""

        ' All twelve slot entries are blanked first, so a slot with no matching row is left empty
        ' rather than keeping a value from an earlier call. Index (n,0,0) is the description,
        ' (n,1,0) the price text and (n,0,1) the key id.
        vp_ShippingUPS(1, 0, 0) = ""
        vp_ShippingUPS(1, 1, 0) = ""
        vp_ShippingUPS(1, 0, 1) = ""
        vp_ShippingUPS(2, 0, 0) = ""
        vp_ShippingUPS(2, 1, 0) = ""
        vp_ShippingUPS(2, 0, 1) = ""
        vp_ShippingUPS(3, 0, 0) = ""
        vp_ShippingUPS(3, 1, 0) = ""
        vp_ShippingUPS(3, 0, 1) = ""
        vp_ShippingUPS(4, 0, 0) = ""
        vp_ShippingUPS(4, 1, 0) = ""
        vp_ShippingUPS(4, 0, 1) = ""
        For Each drv In OriginalDataTable.Rows
            ' One pass over the rows is enough, because each row is tested against all four key
            ' ids and can match at most one of them.
            If drv.c_active And drv.c_warehouse = Mid(v_CompNo, 1, 3) Then
                ' The key id is seventeen zeros, then the three warehouse characters, then the
                ' slot suffix. For warehouse "ABC" this gives "00000000000000000ABCSHIPPING01", 30
                ' characters, which must equal c_keyid exactly.
                cGetKeyId = "00000000000000000" & Mid(v_CompNo, 1, 3) & "SHIPPING01"
                If drv.c_keyid = cGetKeyId Then
                    ' If the price cannot be parsed, TryParse sets dAddOnCost to zero, so the slot
                    ' shows "0.00". Otherwise N2 formats it to two decimals, so 12.5 becomes
                    ' "12.50".
                    Decimal.TryParse(drv.c_price4, dAddOnCost)
                    vp_ShippingUPS(1, 0, 0) = drv.c_descrip
                    vp_ShippingUPS(1, 1, 0) = dAddOnCost.ToString("N2")
                    vp_ShippingUPS(1, 0, 1) = cGetKeyId
                    If drv.c_spare3 = True Then
                        ' vp_ShippingAuto is treated as a four-character flag string, one position
                        ' per slot. This keeps characters 2 to 4 and puts "1" in position 1.
                        ' Positions are only ever set to "1" here and never cleared.
                        vp_ShippingAuto = "1" & Mid(vp_ShippingAuto, 2, 3)
                    End If
                End If
                cGetKeyId = "00000000000000000" & Mid(v_CompNo, 1, 3) & "SHIPPING02"
                If drv.c_keyid = cGetKeyId Then
                    Decimal.TryParse(drv.c_price4, dAddOnCost)
                    vp_ShippingUPS(2, 0, 0) = drv.c_descrip
                    vp_ShippingUPS(2, 1, 0) = dAddOnCost.ToString("N2")
                    vp_ShippingUPS(2, 0, 1) = cGetKeyId
                    If drv.c_spare3 = True Then
                        ' Replaces position 2 and keeps positions 1, 3 and 4. For example, "1000"
                        ' becomes "1100".
                        vp_ShippingAuto = Mid(vp_ShippingAuto, 1, 1) & "1" & Mid(vp_ShippingAuto, 3, 2)
                    End If
                End If
                cGetKeyId = "00000000000000000" & Mid(v_CompNo, 1, 3) & "SHIPPING03"
                If drv.c_keyid = cGetKeyId Then
                    Decimal.TryParse(drv.c_price4, dAddOnCost)
                    vp_ShippingUPS(3, 0, 0) = drv.c_descrip
                    vp_ShippingUPS(3, 1, 0) = dAddOnCost.ToString("N2")
                    vp_ShippingUPS(3, 0, 1) = cGetKeyId
                    If drv.c_spare3 = True Then
                        ' Replaces position 3 and keeps positions 1, 2 and 4. For example, "0000"
                        ' becomes "0010".
                        vp_ShippingAuto = Mid(vp_ShippingAuto, 1, 2) & "1" & Mid(vp_ShippingAuto, 4, 1)
                    End If
                End If
                cGetKeyId = "00000000000000000" & Mid(v_CompNo, 1, 3) & "SHIPPING04"
                If drv.c_keyid = cGetKeyId Then
                    Decimal.TryParse(drv.c_price4, dAddOnCost)
                    vp_ShippingUPS(4, 0, 0) = drv.c_descrip
                    vp_ShippingUPS(4, 1, 0) = dAddOnCost.ToString("N2")
                    vp_ShippingUPS(4, 0, 1) = cGetKeyId
                    If drv.c_spare3 = True Then
                        ' Replaces position 4 and keeps the first three characters.
                        vp_ShippingAuto = Mid(vp_ShippingAuto, 1, 3) & "1"
                    End If
                End If
            End If
        Next

    End Sub

    ''' <summary>
    ''' Runs once the form is first displayed. It blanks two option labels and hides option controls
    ''' and the many data-bound fields, which stay bound and keep their values while hidden.
    ''' </summary>
    Private Sub OrderEntry_Shown(sender As Object, e As EventArgs) Handles Me.Shown

        m_OptionsLabel.Text = ""
        m_PrtCopiesLabel.Text = ""
        m_PostPaymentCheckBox.Visible = False
        m_PrtCopies.Visible = False
        m_LoadOutCheckBox.Visible = False
        m_PrintCheckBox.Visible = False
        C_ibalTextBox.Visible = False
        C_statcodeTextBox.Visible = False
        C_typeorderTextBox.Visible = False
        C_usercfTextBox.Visible = False
        C_userspTextBox.Visible = False
        C_dteclosedTextBox.Visible = False
        C_cardidTextBox.Visible = False
        C_costTextBox.Visible = False
        C_cttaxTextBox.Visible = False
        C_cytaxTextBox.Visible = False
        C_sttaxTextBox.Visible = False
        C_discdaysTextBox.Visible = False
        C_dteclosedTextBox.Visible = False
        C_dtedueTextBox.Visible = False
        C_dteshipDateTimePicker.Visible = False
        C_dteconfirmDateTimePicker.Visible = False
        C_ibalTextBox.Visible = False
        C_useredTextBox.Visible = False
        C_taxableTextBox.Visible = False
        C_wholesaleTextBox.Visible = False
        C_inhouseCheckBox.Visible = False
        C_addonTextBox.Visible = False
        C_closedTextBox.Visible = False
        C_arcodeTextBox.Visible = False
        InvC_invnoTextBox.Visible = False
        BillingC_custnoTextBox.Visible = False
        BillingC_discclassTextBox.Visible = False
        BillingC_taxitemCheckBox.Visible = False
        BillingC_colamtTextBox.Visible = False
        BillingC_colnoticeCheckBox.Visible = False
        BillingC_crdalertCheckBox.Visible = False
        BillingC_lockalertCheckBox.Visible = False
        BillingC_salestaxCheckBox.Visible = False
        BillingC_termsTextBox.Visible = False
        ShipToC_shipnoTextBox.Visible = False
        ShipToC_fbvendorTextBox.Visible = False
        ShipToC_glvendorTextBox.Visible = False
        ShipToC_mbvendorTextBox.Visible = False
        ShipToC_mdvendorTextBox.Visible = False
        ShipToC_comt1TextBox.Visible = False
        ShipToC_comt2TextBox.Visible = False
        ShipToC_comt3TextBox.Visible = False
        ShipToC_hotnotesTextBox.Visible = False
        ShipToC_route1TextBox.Visible = False
        ShipToC_route2TextBox.Visible = False
        ShipToC_route3TextBox.Visible = False
        ShipToC_route4TextBox.Visible = False
        ShipToC_route5TextBox.Visible = False
        ShipToC_shipviaTextBox.Visible = False
        ShipToC_taxcodeTextBox.Visible = False
        ShipToC_terrcodeTextBox.Visible = False
        ShipToC_mapcodeTextBox.Visible = False
        ShipToC_contactTextBox.Visible = False
        ShipToC_addr1TextBox.Visible = False
        ShipToC_addr2TextBox.Visible = False
        ShipToC_addr3TextBox.Visible = False
        ShipToC_addr4TextBox.Visible = False
        ShipToC_cityTextBox.Visible = False
        ShipToC_stateTextBox.Visible = False
        ShipToC_zipTextBox.Visible = False
        ItemC_classTextBox.Visible = False
        ItemC_costTextBox.Visible = False
        ItemC_disc1TextBox.Visible = False
        ItemC_disc2TextBox.Visible = False
        ItemC_disc3TextBox.Visible = False
        ItemC_disc4TextBox.Visible = False
        ItemC_disc5TextBox.Visible = False
        ItemC_frmtypeTextBox.Visible = False
        ItemC_keyidTextBox.Visible = False
        ItemC_popcodeTextBox.Visible = False
        ItemC_qty1TextBox.Visible = False
        ItemC_qty2TextBox.Visible = False
        ItemC_qty3TextBox.Visible = False
        ItemC_qty4TextBox.Visible = False
        ItemC_qty5TextBox.Visible = False
        ItemC_taxableCheckBox.Visible = False
        ItemC_wasteTextBox.Visible = False
        ItemC_altvnd1TextBox.Visible = False
        ItemC_altvnd2TextBox.Visible = False
        ItemC_altvnd3TextBox.Visible = False
        ItemC_costshpTextBox.Visible = False
        ItemC_misc05TextBox.Visible = False
        DetailC_left1TextBox.Visible = False
        DetailC_left2TextBox.Visible = False
        DetailC_left3TextBox.Visible = False
        DetailC_right1TextBox.Visible = False
        DetailC_right2TextBox.Visible = False
        DetailC_right3TextBox.Visible = False
        DetailC_runitpriceTextBox.Visible = False
        DetailC_funitpriceTextBox.Visible = False
        DetailC_totpriceTextBox.Visible = False
        DetailC_subtotalTextBox.Visible = False
        DetailC_sltaxTextBox.Visible = False
        DetailC_totsaleTextBox.Visible = False
        DetailC_salestaxCheckBox.Visible = False
        DetailC_dterequireTextBox.Visible = False
        DetailC_dteshipTextBox.Visible = False
        DetailC_discdepTextBox.Visible = False
        DetailC_shipfromTextBox.Visible = False
        DetailC_costTextBox.Visible = False
        DetailC_discountonCheckBox.Visible = False
        DetailC_keyidTextBox.Visible = False
        DetailC_invnoTextBox.Visible = False
        DetailC_warehouseTextBox.Visible = False
        DetailC_custnoTextBox.Visible = False
        DetailC_shipnoTextBox.Visible = False
        DetailC_typesaleTextBox.Visible = False
        DetailC_custnoTextBox.Visible = False
        DetailC_shipnoTextBox.Visible = False
        DetailC_qtyshipTextBox.Visible = False
        DetailC_qtybackTextBox.Visible = False
        DetailC_qtyordTextBox.Visible = False
        DetailC_chopsizeTextBox.Visible = False
        DetailC_alocTextBox.Visible = False
        DetailC_aloc2TextBox.Visible = False
        DetailC_aloc3TextBox.Visible = False
        DetailC_locationTextBox.Visible = False
        DetailC_shipfromTextBox.Visible = False
        DetailC_footageTextBox.Visible = False
        DetailC_footage2TextBox.Visible = False
        DetailC_uomTextBox.Visible = False
        DetailC_classTextBox.Visible = False
        DetailC_typeTextBox.Visible = False
        DetailC_descripTextBox.Visible = False
        DetailC_statcodeTextBox.Visible = False
        DetailC_taxableTextBox.Visible = False
        DetailC_costTextBox.Visible = False
        DetailC_itemnoTextBox.Visible = False
        DetailC_invtkeyidTextBox.Visible = False
        DetailC_comt1TextBox.Visible = False
        DetailC_comt2TextBox.Visible = False
        DetailC_comt3TextBox.Visible = False
        DetailC_shipCheckBox.Visible = False
        DetailC_usageTextBox.Visible = False
        DetailC_discTextBox.Visible = False
        DetailC_discamtTextBox.Visible = False
        DetailC_typeorderTextBox.Visible = False
        DetailC_sttaxTextBox.Visible = False
        DetailC_cttaxTextBox.Visible = False
        DetailC_cytaxTextBox.Visible = False
        DetailC_wholesaleTextBox.Visible = False
        DetailC_discid1TextBox.Visible = False
        DetailC_discid2TextBox.Visible = False
        DetailC_discid3TextBox.Visible = False
        DetailC_discid4TextBox.Visible = False
        DetailC_discid5CheckBox.Visible = False
        DetailC_discid6TextBox.Visible = False
        DetailC_aprice1TextBox.Visible = False
        DetailC_aprice2TextBox.Visible = False
        DetailC_aprice3TextBox.Visible = False
        DetailC_aprice4TextBox.Visible = False
        DetailC_aprice5TextBox.Visible = False
        DetailC_aqty1TextBox.Visible = False
        DetailC_aqty2TextBox.Visible = False
        DetailC_aqty3TextBox.Visible = False
        DetailC_aqty4TextBox.Visible = False
        DetailC_aqty5TextBox.Visible = False
        DetailC_outsidecutCheckBox.Visible = False
        DetailC_altqtyTextBox.Visible = False
        DetailC_sortlockCheckBox.Visible = False
        DetailC_sortkeyTextBox.Visible = False
        DetailC_itemkeyTextBox.Visible = False
        DetailC_doneCheckBox.Visible = False
        DetailC_addonTextBox.Visible = False
        DetailC_altidTextBox.Visible = False
        DetailC_done2CheckBox.Visible = False
        DetailC_spare1TextBox.Visible = False
        DetailC_spare2CheckBox.Visible = False
        DetailC_spare3TextBox.Visible = False
        DetailC_spare4TextBox.Visible = False
        HistC_keyidTextBox.Visible = False
        ' The web orders link is hidden by default and shown only when the client license id or
        ' characters 5 to 20 of v_UserSelName match the fixed values tested below.
        m_LinkWebOrders.Visible = False
        If v_ClientLicenseID = "001248" Or Mid(v_UserSelName, 5, 16) = "ElmeTra Software" Then
            m_LinkWebOrders.Visible = True
        End If

    End Sub

    ''' <summary>
    ''' Polls the save that CmdSaveAll_Click starts. While v_cThreadRunning(1) is True it only
    ''' counts ticks. Once that flag is False, it dispatches on vp_TimerCall.
    ''' </summary>
    Private Sub CmdSaveAll_Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick

        ' Clearing vp_TimerOnOff anywhere stops the timer on the next tick. No other branch here
        ' disables it.
        If vp_TimerOnOff = False Then
            Timer1.Enabled = False
            Exit Sub
        End If

        vp_TimerCounter += 1
        If v_cThreadRunning(1) = True Then
            ' With the 500 ms interval set in CmdSaveAll_Click, the 601st tick of waiting gives
            ' about 300 seconds before the timeout message appears and the form closes.
            If vp_TimerCounter > 600 Then
                Timer1.Enabled = False

                v_Msg = "TimeOut - " & v_ThreadRunMessage
                v_MsgIcon = 1
                p_GetOkOnly()
                Me.Close()

            End If
            ' While the thread flag is set, this always returns before the dispatch below, so the
            ' next step never starts while the background work is still running.
            Exit Sub
        End If

        Select Case vp_TimerCall

            Case "1"
                ' Reached only after the thread flag clears. Values "2" and anything else do
                ' nothing on this tick.
                CmdSaveAll_SubUpdate2()
                Exit Select

            Case "2"
                Exit Select

            Case Else
                Exit Select

        End Select

    End Sub

    ''' <summary>
    ''' Saves the whole order. The order of steps matters: confirm, check for a running thread,
    ''' disable commands, rename a temporary order, mark it as "D", commit the binding, start the
    ''' background load, then hand off to the timer.
    ''' </summary>
    Private Sub CmdSaveAll_Click(sender As Object, e As EventArgs) Handles CmdSaveAll.Click

        If vp_ReConfirmOrder = True Then
            v_Msg = "Reminder... Order Number - " & m_GetNextPanelOrdNo.Text & " Was Confirmed, now it's been reset to a Work Order that must be Re-Confirmed..."
            v_MsgIcon = 4
            p_GetOkOnly()
        End If

        vp_TimerCallPrint = False
        v_Msg = v_SaveMessage
        v_MsgIcon = 3
        ' The tenth character of v_UserDefaults decides whether the user is asked. Any value other
        ' than "Y" skips the prompt and proceeds as if Yes was answered.
        If Mid(v_UserDefaults, 10, 1) = "Y" Then
            p_GetYesNo()
        Else
            v_ans = "Yes"
        End If
        If v_ans = "Yes" Then

            ' Checked before anything is changed, so a refusal here leaves the order and the
            ' command buttons untouched.
            If v_cThreadRunning(1) = True Then
                v_Msg = v_ThreadRunMessage
                v_MsgIcon = 1
                p_GetOkOnly()
                Exit Sub
            End If

            CmdsOnOff(False, False, False, False, False)
            ' Set True before the rename, so only SubRenameInvNo can clear it to report a counter
            ' failure.
            vp_GoodInvNoAdded = True

            ' A permanent number is fetched only when c_arcode is "A" and the current number
            ' contains an "X". Any other order keeps its number.
            If C_arcodeTextBox.Text = "A" And f_IsThisCharPresent(C_invnoTextBox.Text, "X") = True Then
                SubRenameInvNo(C_invnoTextBox.Text)
                If vp_GoodInvNoAdded = False Then
                    v_Msg = "The Order Number Counter was unable to generate a Unique Order Number...  You should try to Select Save All again..."
                    v_MsgIcon = 4
                    p_GetOkOnly()
                    ' On failure, some commands are re-enabled and the method exits before
                    ' c_arcode is changed, so the user can press Save All again.
                    CmdsOnOff(False, True, False, False, True)
                    Exit Sub
                End If
            End If

            p_ProGressBar(True, "Updating Orders Data...", 3)

            C_arcodeTextBox.Text = "D"
            ' Commits the pending edit on the current master row before the background load
            ' begins.
            MasterBindingSource.EndEdit()

            p_ProGressBar(False, "Updating Orders History Data...", 2)

            v_WorkProGressBar.Hide()
            TrdLoadSubTables("nothing", "S")

            ' Reset the counter before enabling the timer, so the timeout in the tick handler
            ' counts from this moment.
            Timer1.Interval = 500
            vp_TimerCall = "1"
            vp_TimerCounter = 0
            vp_TimerOnOff = True
            Timer1.Enabled = True

        End If

    End Sub

    ''' <summary>
    ''' Swaps the temporary number cOldInvNo for a permanent number across the order's in-memory
    ''' records. It covers pending delete codes, lost-sales and tracking arrays, detail rows, custom
    ''' kits, card transactions, a manual ship-to and, for one client, web order records. The text
    ''' box is updated last.
    ''' </summary>
    Private Sub SubRenameInvNo(cOldInvNo As String)
        Dim dt, dt2 As DataTable
        Dim drv2 As Object
        Dim cInvNo As String = ""
        Dim cTmp As String = Trim(cOldInvNo)

        ' Slot 9 passes the warehouse to the modal MiscUpdates dialog. The new number is then read
        ' back from f_ReturnValuesC(9, 1).
        p_PassValuesC(9, Me.C_warehouseTextBox.Text)
        Using MyGetInvNoForm = New MiscUpdates
            MyGetInvNoForm.ReceiveVars("WorkNo")
            MyGetInvNoForm.TopLevel = True
            MyGetInvNoForm.ShowDialog()
        End Using
        cInvNo = f_ReturnValuesC(9, 1)
        ' A result starting with "NOGOOD" means no number was issued. Clearing vp_GoodInvNoAdded
        ' tells CmdSaveAll_Click to stop the save.
        If Mid(cInvNo, 1, 6) = "NOGOOD" Then
            v_Msg = "(1) Counter Error... Try Save All Again..."
            v_MsgIcon = 1
            p_GetOkOnly()
            vp_GoodInvNoAdded = False
            Exit Sub
        End If

        ' In entries 100 to 499 the first eight characters are replaced by the new number and
        ' characters 9 to 14 are kept. For example, "AAAAAAAA123456" with new number "B0000001"
        ' becomes "B0000001123456". No check is made here that the old prefix matched.
        For i = 100 To 499
            If f_IsStringEmpty(vp_DeletedCodes(i)) = False Then
                vp_DeletedCodes(i) = cInvNo & Mid(vp_DeletedCodes(i), 9, 6)
            End If
        Next
        ' Entries 600 to 699 are rewritten the same way, but keep up to sixteen characters from
        ' position 9 onward.
        For i = 600 To 699
            If f_IsStringEmpty(vp_DeletedCodes(i)) = False Then
                vp_DeletedCodes(i) = cInvNo & Mid(vp_DeletedCodes(i), 9, 16)
            End If
        Next
        For i = 0 To 499
            ' Only rows whose column 0 is filled get the new number, written into column 1.
            If f_IsStringEmpty(v_cLostSalesUpdAry(i, 0)) = False Then
                v_cLostSalesUpdAry(i, 1) = cInvNo
            End If
        Next
        For i = 50 To 99
            If f_IsStringEmpty(vp_DeletedCodes(i)) = False Then
                ' Unlike the ranges above, entries 50 to 99 are changed only when their first
                ' eight characters equal the trimmed old number.
                If Mid(vp_DeletedCodes(i), 1, 8) = cTmp Then
                    vp_DeletedCodes(i) = cInvNo & Mid(vp_DeletedCodes(i), 9, 10)
                End If
            End If
        Next
        For i = 0 To 49
            ' For each filled row, column 0 itself is overwritten with the new number.
            If f_IsStringEmpty(v_cTrackOrderUpdAry(i, 0)) = False Then
                v_cTrackOrderUpdAry(i, 0) = cInvNo
            End If
        Next

        dt = OrdersDataSet.Details
        Dim rv As Object
        For Each rv In dt.Rows
            ' The comparison uses the trimmed old number, so the detail c_invno must match it
            ' exactly. The key id keeps characters 9 to 12 after the new number.
            If rv.c_invno = cTmp Then
                rv.c_invno = cInvNo
                rv.c_keyid = cInvNo & Mid(rv.c_keyid, 9, 4)
            End If
        Next

        ' Slots 19 and 20 carry the old and new numbers to the custom kits update. They must be
        ' read before the web order step below reuses these slots for customer and ship-to
        ' numbers.
        p_PassValuesC(19, cTmp)
        p_PassValuesC(20, cInvNo)
        Using MyRollBackForm = New OrderUpdates
            MyRollBackForm.ReceiveVars("UpdCustomKits", Me.C_dteaddedTextBox.Text, NoAry)
            MyRollBackForm.TopLevel = True
            MyRollBackForm.ShowDialog()
        End Using

        OrdersDataSet.CardTran.Clear()
        ' The card transactions for the old number are reloaded and then renumbered in the
        ' dataset. Rows are changed only in memory here.
        Me.CardTranTableAdapter.FillByInvNo(Me.OrdersDataSet.CardTran, cTmp)
        dt2 = OrdersDataSet.CardTran
        For Each drv2 In dt2.Rows
            If drv2.c_invno = cTmp Then
                drv2.c_invno = cInvNo
            End If
        Next

        ' A manual ship-to address is stored under the order number, so SetShipTo gets the old
        ' number directly and the new number through slot 10.
        If Trim(C_addressTextBox.Text) = "***Manual ShipTo Address***" Then
            p_PassValuesC(10, cInvNo)
            Using MyAddrForm = New SetShipTo
                MyAddrForm.ReceiveVars(cTmp, True, "I")
                MyAddrForm.TopLevel = True
                MyAddrForm.ShowDialog()
            End Using
        End If

        If v_ClientLicenseID = "001248" Then
            ' Slot 18 "Remove" and the customer and ship-to numbers go to the web order update.
            ' The same values are passed again for the second update when vp_IsCornerSamples is
            ' "Y".
            p_PassValuesC(18, "Remove")
            p_PassValuesC(19, C_custnoTextBox.Text)
            p_PassValuesC(20, C_shipnoTextBox.Text)
            Using MyGetWebOrders2 = New OrderUpdates
                MyGetWebOrders2.ReceiveVars("UpdWebOrders2", Me.C_dteaddedTextBox.Text, NoAry)
                MyGetWebOrders2.TopLevel = True
                MyGetWebOrders2.ShowDialog()
            End Using
            If vp_IsCornerSamples = "Y" Then
                p_PassValuesC(18, "Remove")
                p_PassValuesC(19, C_custnoTextBox.Text)
                p_PassValuesC(20, C_shipnoTextBox.Text)
                Using MyGetWebOrders2 = New OrderUpdates
                    MyGetWebOrders2.ReceiveVars("UpdWebOrders3", Me.C_dteaddedTextBox.Text, NoAry)
                    MyGetWebOrders2.TopLevel = True
                    MyGetWebOrders2.ShowDialog()
                End Using
            End If
        End If

        ' Done last, so the form keeps showing the old number until every linked record above has
        ' been renumbered.
        C_invnoTextBox.Text = cInvNo

    End Sub

End Class
