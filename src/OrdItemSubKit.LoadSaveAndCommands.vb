Partial Public Class OrdItemSubKit
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Stores the calling order line's context in the vp_Call fields. It must run before the form
    ''' loads, because Form_Load reads the item number and description for the header and the
    ''' invoice number for m_InvNoTextBox.
    ''' </summary>
    Public Sub ReceiveVars(ByVal cItemNo As String,
                           ByVal cDescrip As String,
                           ByVal cInvno As String,
                           ByVal cCustNo As String,
                           ByVal cShipToNo As String,
                           ByVal cWarehouse As String)

        vp_CallItemNo = cItemNo
        vp_CallDescrip = cDescrip
        vp_CallInvNo = cInvno
        vp_CallCustNo = cCustNo
        vp_CallShipToNo = cShipToNo
        vp_CallWarehouse = cWarehouse

    End Sub

    ''' <summary>
    ''' Refuses to open while thread slot 1 is busy. Otherwise it fills the header and invoice box,
    ''' zeroes slot 20, and starts the background table load. Timer1 then waits for that load to
    ''' finish before loading the kit sub-tables.
    ''' </summary>
    Private Sub Form_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' Exit Sub matters here: without it the rest of the load would run, and start a second
        ' load, on a form that is already closing.
        If v_cThreadRunning(1) = True Then
            v_Msg = v_ThreadRunMessage
            v_MsgIcon = 1
            p_GetOkOnly()
            Me.Close()
            Exit Sub
        End If

        m_WarehouseCheckBox.CheckState = CheckState.Checked

        ' The first call passes True and a count of 3. Later calls pass False with a falling count
        ' down to 0, and then the bar is hidden.
        p_ProGressBar(True, "Retrieving System Data...", 3)
        p_ProGressBar(False, "Retrieving System Invt Data...", 2)
        p_ProGressBar(False, "Setting Up System Data...", 1)
        p_ProGressBar(False, "Setting Up System Data...", 0)
        v_WorkProGressBar.Hide()

        FormHeader.Text = "Kit For - " & Trim(vp_CallItemNo) & " " & Trim(vp_CallDescrip)

        m_ItemNoRadio.Checked = True
        m_InvNoTextBox.Text = vp_CallInvNo

        ' Slot 20 starts at "0.00". CmdSaveAll_Click later puts the kit total there, and its Catch
        ' resets it to "0.00", so the value stays zero unless a save reaches that point.
        p_PassValuesC(20, "0.00")

        ' The table-selection code is set before TrdLoadTables reads it. Timer1_Tick replaces it
        ' with a different code before the sub-table load.
        m_DataTablesUpd = "123456789012TL"

        TrdLoadTables()

        ' Ticks every 500 ms in stage "1" with the counter at zero. Timer1_Tick counts these ticks
        ' to time out the background load.
        Timer1.Interval = 500
        vp_TimerCall = "1"
        vp_TimerCounter = 0
        vp_TimerOnOff = True
        Timer1.Enabled = True

    End Sub

    ''' <summary>
    ''' Turns Enter into Tab. Setting Handled stops the carriage return from reaching the control,
    ''' and SendTabKey moves focus to the next field.
    ''' </summary>
    Private Sub AnyText_EnterKey(sender As Object, e As KeyPressEventArgs)

        If e.KeyChar = vbCr Then
            e.Handled = True
            Dim vTab As String = "{TAB}"
            SendTabKey(vTab)
        End If

    End Sub

    ''' <summary>
    ''' Hides the warehouse checkbox and every bound item and detail field, so the grid is the only
    ''' visible view. The hidden boxes still hold bound values: CmdSaveAll_Click reads
    ''' ItemC_keyidTextBox and writes ItemC_alocTextBox through them.
    ''' </summary>
    Private Sub Form_Shown(sender As Object, e As EventArgs) Handles Me.Shown

        m_WarehouseCheckBox.Visible = False

        ' ItemC boxes show the current inventory record, which CmdSaveAll_Click positions by key
        ' id.
        ItemC_classTextBox.Visible = False
        ItemC_costTextBox.Visible = False
        ItemC_disc1TextBox.Visible = False
        ItemC_disc2TextBox.Visible = False
        ItemC_disc3TextBox.Visible = False
        ItemC_disc4TextBox.Visible = False
        ItemC_disc5TextBox.Visible = False
        ItemC_frmtypeTextBox.Visible = False
        ItemC_keyidTextBox.Visible = False
        ItemC_locationTextBox.Visible = False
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

        ' DetailC boxes show the current kit line's columns.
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
        DetailC_statcodeTextBox.Visible = False
        DetailC_taxableTextBox.Visible = False
        DetailC_costTextBox.Visible = False
        DetailC_discid6TextBox.Visible = False
        DetailC_invtkeyidTextBox.Visible = False
        DetailC_comt1TextBox.Visible = False
        DetailC_comt2TextBox.Visible = False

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

    End Sub

    ''' <summary>
    ''' Runs every 500 ms. While thread slot 1 is busy it only counts ticks and times out. Once the
    ''' thread is free, stage "1" fires the sub-table load exactly once; stage "2" does nothing.
    ''' </summary>
    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick

        ' Clearing vp_TimerOnOff, as stage "1" and CmdSaveAll_Click do, makes the next tick switch
        ' the timer off.
        If vp_TimerOnOff = False Then
            Timer1.Enabled = False
            Exit Sub
        End If

        vp_TimerCounter = vp_TimerCounter + 1

        If v_cThreadRunning(1) = True Then
            ' 600 ticks at 500 ms is 300 seconds of waiting before the form gives up and closes.
            If vp_TimerCounter > 600 Then
                Timer1.Enabled = False
                v_Msg = "TimeOut - " & v_ThreadRunMessage
                v_MsgIcon = 1
                p_GetOkOnly()
                Me.Close()
                Exit Sub
            End If
        Else

            Select Case vp_TimerCall

                Case "1"

                    ' The timer is stopped and the stage moved to "2" before the load starts, so a
                    ' later tick cannot start TrdLoadSubTables a second time.
                    Timer1.Enabled = False
                    vp_TimerCall = "2"
                    vp_TimerCounter = 0
                    vp_TimerOnOff = False
                    m_DataTablesUpd = "123456789012TS"
                    TrdLoadSubTables("nothing", "I")

                Case "2"
            End Select

        End If

    End Sub

    ''' <summary>
    ''' Stops the timer, confirms if the user defaults ask for it, and locks the commands. It then
    ''' passes on the kit total, removes kit lines marked "D", and writes all order changes. The
    ''' form closes after both success and failure, but not when the user answers No.
    ''' </summary>
    Private Sub CmdSaveAll_Click(sender As Object, e As EventArgs) Handles CmdSaveAll.Click

        vp_TimerCallPrint = False
        vp_TimerOnOff = False
        Timer1.Enabled = False

        v_Msg = v_SaveMessage
        v_MsgIcon = 3

        ' Mid is 1-based, so the 10th character of v_UserDefaults decides whether to ask. For
        ' example, "NNNNNNNNNY" prompts; any other 10th character saves straight away.
        If Mid(v_UserDefaults, 10, 1) = "Y" Then
            p_GetYesNo()
        Else
            v_ans = "Yes"
        End If

        If v_ans = "Yes" Then  'store
            ' All False disables the grid, navigation, add, delete and save, and clears both
            ' input-changed flags.
            CmdsOnOff(False, False, False, False, False)

            Try

                p_ProGressBar(True, "Updating Orders Kit Data...", 2)
                UnFilterAll(True)

                ReCalTotal(False)

                ' The total recalculated just above goes to slot 20 before the D-marked lines are
                ' deleted below.
                p_PassValuesC(20, m_TotSaleTextBox.Text)

                Dim DetailKitTable As DataTable
                DetailKitTable = OrdersDataSet.DetailKit
                ' amount2 holds the line's c_aloc2 quantity. newtotal holds the inventory c_aloc
                ' figure after that quantity is released.
                Dim amount2 As Decimal = 0.00 : Dim newtotal As Decimal = 0.00
                Dim lookupkey As String = ""

                    p_ProGressBar(False, "Updating Orders Kit Data...", 1)

                    ' After each Delete the For Each is left and the scan starts again from the
                    ' first row. The loop ends when a full pass deletes nothing. Rows deleted
                    ' earlier in the scan are skipped by the RowState check.
                    Dim foundRows = True

                    Do While foundRows = True
                        foundRows = False

                        For Each DetailKitRow As DataRow In DetailKitTable.Rows
                            foundRows = False

                            ' Reading a field of a Deleted row throws
                            ' DeletedRowInaccessibleException, so those rows must be skipped
                            ' before any column is read.
                            If DetailKitRow.RowState = DataRowState.Deleted Then
                                Continue For
                            End If

                            If DetailKitRow("c_statcode") = "D" Then

                                ' Stock is released only when the class is not "Misc", the type
                                ' order is neither "Q" nor "R", and c_aloc2 is above zero. Any D
                                ' line is still deleted below whether or not this test passes.
                                If Trim(DetailKitRow("c_class")) <> "Misc" And
                                    DetailKitRow("c_typeorder") <> "Q" And
                                    DetailKitRow("c_typeorder") <> "R" And
                                    ValidationUtilities.f_IsGreaterThanZeroDec(DetailKitRow("c_aloc2")) Then

                                    lookupkey = DetailKitRow("c_invtkeyid")
                                    ' If c_aloc2 does not parse, TryParse sets amount2 to 0, so
                                    ' nothing is subtracted.
                                    Decimal.TryParse(DetailKitRow("c_aloc2"), amount2)

                                    ' if an actual inventory item
                                    InventoryTableAdapter.FillByKeyID(InventoryDataSet.Inventory, lookupkey)
                                    ' Inventory is changed only if the bound key box shows the
                                    ' looked-up key afterwards. If the record was not found, no
                                    ' stock is changed, but the kit line is still deleted.
                                    InventoryBindingSource.Position = InventoryBindingSource.Find("c_keyid", lookupkey)
                                    If ItemC_keyidTextBox.Text = lookupkey Then
                                        ' Worked example: c_aloc 10.00 and c_aloc2 4 give 6.00.
                                        ' c_aloc 3.00 and c_aloc2 5 give -2, which is clamped to
                                        ' 0.00.
                                        Decimal.TryParse(ItemC_alocTextBox.Text, newtotal)
                                        newtotal = newtotal - amount2
                                        If CDbl(newtotal) < 0 Then
                                            newtotal = 0.0
                                        End If
                                        ItemC_alocTextBox.Text = newtotal.ToString("N2")

                                        ' EndEdit pushes the edited text into the inventory row.
                                        ' Without it the change would stay pending and UpdateAll
                                        ' would not write it.
                                        InventoryBindingSource.EndEdit()

                                        ' Inventory is written once for each released line, ahead
                                        ' of the single orders update after the loop. Those writes
                                        ' stand even if that later update throws.
                                        TableAdapterManagerInvt.UpdateAll(InventoryDataSet)

                                    End If
                                End If

                                DetailKitRow.Delete()
                                foundRows = True
                                Exit For ' foreach only and redo while again  
                            End If

                        Next

                    Loop

                ' One UpdateAll sends the kit deletions and any other pending order changes.
                TableAdapterManagerOrds.UpdateAll(OrdersDataSet)

                p_ProGressBar(False, "Updating Orders Kit Data...", 0)
                v_WorkProGressBar.Hide()
                ' Clearing vp_AllowSaveAll stops All_FormClosing from asking about unsaved work
                ' when Me.Close runs.
                vp_AllowSaveAll = False    ' making sure 

            Catch ex As Exception

                ' vp_AllowSaveAll is left unchanged here, so the close below may still show the
                ' exit prompt.
                v_WorkProGressBar.Hide()
                MsgBox(ex.Message, vbOKOnly + vbCritical)
                p_PassValuesC(20, "0.00")
                FindUpdErrors()
                vp_TimerCallPrint = False

            End Try

            Me.Close()

        End If
    End Sub

    ''' <summary>
    ''' Checks Billing, then ShipTo, then DetailKit, and reports only the first row found with
    ''' HasErrors. If no row has errors, no message is shown.
    ''' </summary>
    Private Sub FindUpdErrors()

        Dim PosFound As Boolean = False

        Dim billingTable As DataTable
        billingTable = CustomerDataSet.Billing
        For Each billingRow As DataRow In billingTable.Rows

            If billingRow.HasErrors Then
                v_Msg = "Customer Account Number (Billing) " & billingRow("c_custno")
                PosFound = True
                Exit For
            End If

        Next

        If PosFound = False Then

            Dim shiptoTable As DataTable
            shiptoTable = CustomerDataSet.ShipTo
            For Each shiptoRow As DataRow In shiptoTable.Rows

                If shiptoRow.HasErrors Then
                    v_Msg = "Customer Account Number (ShipTo) " & shiptoRow("c_custno")
                    PosFound = True
                    Exit For
                End If

            Next

        End If

        If PosFound = False Then

            Dim DetailKitTable As DataTable
            DetailKitTable = OrdersDataSet.DetailKit
            For Each DetailKitRow As DataRow In DetailKitTable.Rows

                If DetailKitRow.HasErrors Then
                    v_Msg = "Order Number (Detail Kit) " & DetailKitRow("c_invno")
                    PosFound = True
                    Exit For
                End If

            Next

        End If

        If PosFound = True Then
            v_Msg = v_Msg & vbCrLf & "All session changes will be lost..."
            v_MsgIcon = 1
            p_GetOkOnly()
        End If

    End Sub

    ''' <summary>
    ''' Slot 40 is cleared on every close attempt, even one cancelled below. A No at the prompt
    ''' cancels the close before any data is cleared.
    ''' </summary>
    Private Sub All_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing

        p_PassValuesC(40, "")

        If vp_AllowSaveAll = True Then
            v_Msg = v_ExitMessage
            v_MsgIcon = 2
            p_GetYesNo()
            If v_ans = "No" Then
                e.Cancel = True ' kills the closing event  
                Exit Sub
            End If
        End If

        vp_InputHasChg = False

        ' Freeing thread slot 1 lets the next form's Form_Load check pass. The datasets and the
        ' worker and form references are then released.
        v_cThreadRunning(1) = False
        OrdersDataSet.Clear()
        InventoryDataSet.Clear()

        LoadDataThread1.t_WorkerThread = Nothing
        LoadDataThread1.t_ThisForm = Nothing

    End Sub

    ''' <summary>
    ''' Warns when the session has piled up unsaved changes. vp_DeletedCodes is split into bands
    ''' 0-49, 50-99, 100-499, 500-599 and 600-699, each scanned until its first empty entry. A band
    ''' that is filled past its limit (40, 85, 465, 585, 685) sets the flag. For example, entries 0
    ''' to 41 all filled trips the first band at index 41.
    ''' </summary>
    Private Sub TestTranCount()

        Dim MagicNum As Boolean = False

        For ix6 = 0 To 49
            If ValidationUtilities.f_IsStringEmpty((vp_DeletedCodes(ix6))) Then
                Exit For
            Else
                If ix6 > 40 Then
                    MagicNum = True
                    Exit For
                End If
            End If
        Next

        For ix6 = 50 To 99
            If ValidationUtilities.f_IsStringEmpty((vp_DeletedCodes(ix6))) Then
                Exit For
            Else
                If ix6 > 85 Then
                    MagicNum = True
                    Exit For
                End If
            End If
        Next

        For ix6 = 100 To 499
            If ValidationUtilities.f_IsStringEmpty((vp_DeletedCodes(ix6))) Then
                Exit For
            Else
                If ix6 > 465 Then
                    MagicNum = True
                    Exit For
                End If
            End If
        Next

        For ix6 = 500 To 599
            If ValidationUtilities.f_IsStringEmpty((vp_DeletedCodes(ix6))) Then
                Exit For
            Else
                If ix6 > 585 Then
                    MagicNum = True
                    Exit For
                End If
            End If
        Next

        For ix6 = 600 To 699
            If ValidationUtilities.f_IsStringEmpty((vp_DeletedCodes(ix6))) Then
                Exit For
            Else
                If ix6 > 685 Then
                    MagicNum = True
                    Exit For
                End If
            End If
        Next

        If MagicNum = False Then

            ' Column 0 of v_GLjournalAry is checked only when no band has tripped. A filled entry
            ' past index 180 also sets the flag.
            For ix8 = 0 To 199
                If ValidationUtilities.f_IsStringEmpty((v_GLjournalAry(ix8, 0))) Then
                    Exit For
                Else
                    If ix8 > 180 Then
                        MagicNum = True
                        Exit For
                    End If
                End If
            Next

        End If

        If MagicNum = True Then
            v_Msg = "System counters indicates - that you have made a large amount of changes during this session without saving those changes back to the Live Databases... It’s Critical that you SAVE this session at this point  or you may lose all the work you've done so far... "
            v_MsgIcon = 1
            p_GetOkOnly()
        End If

    End Sub

    Private Sub AllCmdMove_Click(sender As Object, e As EventArgs) Handles CmdMoveFirstRec.Click,
                                                                           CmdMovePrvRec.Click,
                                                                           CmdMoveNextRec.Click,
                                                                           CmdMoveLastRec.Click

    End Sub

    ''' <summary>
    ''' The grid, navigation, add and delete follow OnOffCancel. Save follows OnOffSaveAll but is
    ''' forced off while vp_AllowSaveAll is False, and delete is forced off when the position box
    ''' reads 0. The input-changed flags also take OnOffCancel.
    ''' </summary>
    Private Sub CmdsOnOff(OnOff As Boolean,
                          OnOffEdit As Boolean,
                          OnOffApply As Boolean,
                          OnOffCancel As Boolean,
                          OnOffSaveAll As Boolean)

        ' The new-item panel is hidden whatever values are passed.
        m_GetNewItemPanel.Enabled = False
        m_GetNewItemPanel.Visible = False

        DetailKitDataGridView.Enabled = OnOffCancel
        BindingNavigatorPositionItem.Enabled = OnOffCancel

        CmdMoveFirstRec.Enabled = OnOffCancel
        CmdMovePrvRec.Enabled = OnOffCancel
        CmdMoveLastRec.Enabled = OnOffCancel
        CmdMoveNextRec.Enabled = OnOffCancel

        CmdSaveAll.Enabled = OnOffSaveAll
        If vp_AllowSaveAll = False Then
            CmdSaveAll.Enabled = False
        End If

        CmdAddItem.Enabled = OnOffCancel
        CmdDeleteItem.Enabled = OnOffCancel

        If BindingNavigatorPositionItem.Text = 0 Then
            CmdDeleteItem.Enabled = False
        End If

        vp_InputHasChg = OnOffCancel
        vp_InputHasChgCell = OnOffCancel

        If OnOffCancel = True Then
            CmdAddItem.Focus()
        End If

    End Sub

    ''' <summary>
    ''' Clears vp_ValidateEntry whatever value is passed in.
    ''' </summary>
    Private Sub InputsOnOff(OnOff As Boolean)

        vp_ValidateEntry = False

    End Sub

    ''' <summary>
    ''' True hides the new-item panel and enables the grid, navigation, add and delete; False
    ''' disables them. InputsOnOff runs before the controls change when turning off, and after they
    ''' change when turning on.
    ''' </summary>
    Private Sub CmdsForPanel(ByRef cOnOff As Boolean)

        If cOnOff Then
            m_GetNewItemPanel.Enabled = False
            m_GetNewItemPanel.Visible = False
        End If

        If Not cOnOff Then
            InputsOnOff(cOnOff)
        End If

        DetailKitDataGridView.Enabled = cOnOff
        BindingNavigatorPositionItem.Enabled = cOnOff

        CmdMoveFirstRec.Enabled = cOnOff
        CmdMovePrvRec.Enabled = cOnOff
        CmdMoveLastRec.Enabled = cOnOff
        CmdMoveNextRec.Enabled = cOnOff

        CmdDeleteItem.Enabled = cOnOff
        CmdAddItem.Enabled = cOnOff

        If cOnOff Then
            InputsOnOff(cOnOff)
        End If

    End Sub

End Class
