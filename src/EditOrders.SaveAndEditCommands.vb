Option Explicit On

Imports CustomReports
Imports System
Imports System.Data
Imports System.Data.SqlClient
Imports System.Threading
Imports Microsoft.Reporting.WinForms

Partial Public Class EditOrders
    Inherits System.Windows.Forms.Form

#Region " Rich Declarations "

#End Region

#Region " Subs for EditOrders "

    ''' <summary>
    ''' Deletes the order on screen when a new order is abandoned before it is completed. The child
    ''' tables are emptied with Clear, which does not track the rows as deletions, so the final
    ''' UpdateAll sends nothing for them and pushes only the card transaction edits and the removed
    ''' master row.
    ''' </summary>
    Private Sub DelTmpOrder()

        Main.p_ProGressBar(False, "Removing This Order Number...", 1)

        Me.OrdersDataSet.DetailKit.Clear()
        Me.OrdersDataSet.Details.Clear()
        Me.OrdersDataSet.LostSales.Clear()
        Me.OrdersDataSet.Invoice.Clear()
        Me.OrdersDataSet.CardTran.Clear()

        ' Reloads only this invoice's card transactions so they can be flagged rather than
        ' deleted; the invoice number is trimmed both here and in the match below.
        Me.CardTranTableAdapter.FillByInvNo(Me.OrdersDataSet.CardTran, Trim(Me.C_invnoTextBox.Text))

        ' Rows are typed as Object, so the column names are resolved late at run time; each
        ' matching row becomes type "D" with status "P" and is written by the UpdateAll at the
        ' end.
        For Each CardTranRow As Object In Me.OrdersDataSet.CardTran.Rows
            If CardTranRow.c_invno = Trim(Me.C_invnoTextBox.Text) Then
                CardTranRow.c_typeorder = "D"
                CardTranRow.c_statcode = "P"    ' Set up Pending Auth...
            End If
        Next

        '.....Remove Shipto Address Update...........
        If Trim(Me.C_addressTextBox.Text) = "***Manual ShipTo Address***" Then
            ' A hand-entered ship-to address for this invoice is handed to the SetShipTo dialog
            ' with the False and "S" arguments, and the dialog is shown modally before kit removal
            ' starts.
            Using SetShipToForm As New SetShipTo
                SetShipToForm.ReceiveVars(Trim(Me.C_invnoTextBox.Text), False, "S")
                SetShipToForm.TopLevel = True
                SetShipToForm.ShowDialog()
            End Using
        End If
        '..........Attempt to Remove Any Custom Kits...
        Main.p_PassValuesC(19, Me.C_invnoTextBox.Text)
        ' Values are staged in the shared slots before each OrderUpdates dialog is created,
        ' because ReceiveVars is given only a string, the date added and NoAry; each Using block
        ' shows the dialog modally, so one update finishes before the next begins.
        Main.p_PassValuesC(20, "Remove00")
        Using UpdAllForm As New OrderUpdates
            UpdAllForm.ReceiveVars("UpdCustomKits", Me.C_dteaddedTextBox.Text, NoAry)
            UpdAllForm.TopLevel = True
            UpdAllForm.ShowDialog()
        End Using

        '.....Important Only for Web Orders.....
        If v_ClientLicenseID = "001248" Or Mid(v_UserSelName, 5, 16) = "ElmeTra Software" Then
            '...Update Web Order Reference numbers....
            Main.p_PassValuesC(19, Me.C_invnoTextBox.Text)
            ' The web steps run in a fixed order: reference numbers by invoice, then details by
            ' customer and ship-to number, then corner samples when flagged. Slot 18 is reset
            ' before each of the customer-based steps.
            Main.p_PassValuesC(20, "Remove00")
            Using UpdAllForm As New OrderUpdates
                UpdAllForm.ReceiveVars("UpdWebOrders", Me.C_dteaddedTextBox.Text, NoAry)
                UpdAllForm.TopLevel = True
                UpdAllForm.ShowDialog()
            End Using
            '...Update Web Order Details....
            Main.p_PassValuesC(18, "Reset")
            Main.p_PassValuesC(19, Me.C_custnoTextBox.Text)
            Main.p_PassValuesC(20, Me.C_shipnoTextBox.Text)
            Using UpdAllForm As New OrderUpdates
                UpdAllForm.ReceiveVars("UpdWebOrders2", Me.C_dteaddedTextBox.Text, NoAry)
                UpdAllForm.TopLevel = True
                UpdAllForm.ShowDialog()
            End Using
            If vp_IsCornerSamples = "Y" Then
                '...Update Web Order Corner Samples....
                Main.p_PassValuesC(18, "Reset")
                Main.p_PassValuesC(19, Me.C_custnoTextBox.Text)
                Main.p_PassValuesC(20, Me.C_shipnoTextBox.Text)
                Using UpdAllForm As New OrderUpdates
                    UpdAllForm.ReceiveVars("UpdWebOrders3", Me.C_dteaddedTextBox.Text, NoAry)
                    UpdAllForm.TopLevel = True
                    UpdAllForm.ShowDialog()
                End Using
            End If
        End If     '...Important Only for Web Orders.....


        ' The master row is removed last because every step above reads the invoice, customer,
        ' ship-to and date from the bound text boxes, which move to another row once RemoveCurrent
        ' runs.
        Me.MasterBindingSource.RemoveCurrent()                        'Remove Main Order Items.....
        Me.TableAdapterManagerOrds.UpdateAll(Me.OrdersDataSet)

        Main.p_ProGressBar(False, "Removing This Order Number...", 0)
        v_WorkProGressBar.Hide()

    End Sub

    ''' <summary>
    ''' Runs the full save after Apply. The Sub* helpers first change the in-memory datasets, then
    ''' the orders dataset is written, followed by the print queue, inventory, customer tables,
    ''' balances, order tracking and the journal. Any exception stops the remaining steps, reports
    ''' the first row with errors through FindUpdErrors and suppresses printing; either way the save
    ''' flags are cleared and the buttons reset.
    ''' </summary>
    Private Sub CmdSaveAll_SubUpdate2()

        vp_TimerOnOff = False
        ' Timer1 is stopped before anything is written, so its tick handler cannot run while the
        ' datasets are being saved.
        Me.Timer1.Enabled = False
        vp_TimerCallPrint = True

        Try
            Main.p_ProGressBar(True, "Initializing All Order Entry Updates...", 5)

            UnFilterAll(True)
            SubUpdateBackOrder()
            SubUpdateInvt()
            SubUpdateInvoice()
            SubUpdateCust()
            SubUpdateHistory()
            SubUpdateKits()
            f_SetLostSalesAryUpd("Update", "0")

            Main.p_ProGressBar(False, "Updating Orders Database...", 1)
            ' Orders are written before the print queue, inventory and customer updates; if this
            ' UpdateAll throws, none of the later databases are touched.
            Me.TableAdapterManagerOrds.UpdateAll(Me.OrdersDataSet)
            SubUpdPrtQue()

            Main.p_ProGressBar(False, "Updating Inventory Database...", 2)
            f_SetInvtItemAryUpd("Update", "na", "na", "na", "na", "na", "na", "na", "na")

            Main.p_ProGressBar(False, "Updating Customer Database...", 3)
            Me.TableAdapterManagerCust.UpdateAll(Me.CustomerDataSet)

            Main.p_ProGressBar(False, "Updating Customer Balance Data...", 4)
            SubUpdCustBal()
            f_SetTrackOrdersAryUpd("Update", "O")

            '...Important Only Add Entry When First Item is Present...
            If Not f_IsStringEmpty(v_GLjournalAry(0, 0)) Then

                ' This block is reached only when the first cell of v_GLjournalAry holds an entry,
                ' so orders with no journal lines skip it.
                v_WorkProGressBar.Hide()

                ' Slot 9 is reset to "GOOD" before each attempt and read back after SubUpdJournal;
                ' "NOGOOD" counts as a failure. Counting 0 to 5 allows up to six attempts: after
                ' failures 0 to 4 the user is asked whether to retry and No ends the loop, and
                ' after the failure at 5 an OK-only notice asks for manual entry and the loop
                ' ends.
                For LpCnt As Short = 0 To 5
                    Main.p_PassValuesC(9, "GOOD")
                    SubUpdJournal()
                    If Trim(Main.f_ReturnValuesC(9, 1)) <> "NOGOOD" Then
                        Exit For
                    End If
                    If LpCnt < 5 Then
                        v_Msg = "Unable to update General Journal, most likely another user has updated the table before you did... The system is designed to try at least 5 times before giving up, " & _
                                "so you should select YES to try again... Would you like to try to update again?"
                        v_MsgIcon = 3
                        Main.p_GetYesNo()
                        If v_ans <> "No" Then
                            Continue For
                        Else
                            Exit For
                        End If
                    Else
                        v_Msg = "Unable to update General Journal, you should record this transaction... This transaction will have to be manually entered in the General Journal... " & _
                                "Please contact System Administrator..."
                        v_MsgIcon = 1
                        Main.p_GetOkOnly()
                        Continue For
                    End If
                Next LpCnt

            End If

            v_WorkProGressBar.Hide()

        Catch ex As Exception
            v_WorkProGressBar.Hide()
            MsgBox(ex.Message, MsgBoxStyle.OkOnly Or MsgBoxStyle.Critical)
            ' Runs right after the failure so any row left with errors from the failed update can
            ' still be reported.
            FindUpdErrors()
            vp_TimerCallPrint = False
        End Try

        If vp_TimerCallPrint Then
            SubPrtOrders()
        End If

        ' Cleared after both success and failure, so Refresh and closing no longer prompt for this
        ' order.
        vp_AllowSaveAll = False
        vp_AddingNewOrderAddOn = False
        CmdsOnOff(True, False, False, False, False)

    End Sub

    Private Sub CmdRefresh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        ' The current invoice number is kept before the reload replaces the bound rows.
        vp_KeyIDpointer = CStr(Me.C_invnoTextBox.Text)

        ' With applied but unsaved changes, answering No keeps them and cancels the refresh.
        If vp_AllowSaveAll Then
            v_Msg = v_RefreshMessage
            v_MsgIcon = 2
            Main.p_GetYesNo()
            If v_ans = "No" Then
                Exit Sub
            End If
        End If

        '...Important Part...
        '...Make sure that a Open Orders Thread is not Already Running....
        If v_cThreadRunning(1) Then
            ' Flag 1 of v_cThreadRunning blocks a second load while one is running; FormClosing
            ' clears it so a stuck flag cannot block the next opening of the form.
            v_Msg = v_ThreadRunMessage
            v_MsgIcon = 1
            Main.p_GetOkOnly()
            Exit Sub
        End If

        ' The table selection string is assigned before TrdLoadTables starts the reload.
        m_DataTablesUpd = "123456789012FL"
        TrdLoadTables()

    End Sub

    ''' <summary>
    ''' Scans the tables in a fixed order (Billing, ShipTo, History, Master, Details, Payment,
    ''' Distribution) and reports only the first row with errors, naming its customer or order
    ''' number; if no row has errors, nothing is shown. A Details row with errors, for example, is
    ''' reported only when no Billing, ShipTo, History or Master row has errors.
    ''' </summary>
    Private Sub FindUpdErrors()
        Dim ErrFound As Boolean = False

        For Each row As DataRow In Me.CustomerDataSet.Billing.Rows
            If row.HasErrors Then
                v_Msg = "Customer Account Number (Billing) " & row("c_custno")
                ErrFound = True
                Exit For
            End If
        Next
        If Not ErrFound Then
            For Each row As DataRow In Me.CustomerDataSet.ShipTo.Rows
                If row.HasErrors Then
                    v_Msg = "Customer Account Number (ShipTo) " & row("c_custno")
                    ErrFound = True
                    Exit For
                End If
            Next
        End If
        If Not ErrFound Then
            For Each row As DataRow In Me.CustomerDataSet.History.Rows
                If row.HasErrors Then
                    v_Msg = "Customer Account Number (History) " & row("c_custno")
                    ErrFound = True
                    Exit For
                End If
            Next
        End If
        If Not ErrFound Then
            For Each row As DataRow In Me.OrdersDataSet.Master.Rows
                If row.HasErrors Then
                    v_Msg = "Order Number (Master) " & row("c_invno")
                    ErrFound = True
                    Exit For
                End If
            Next
        End If
        If Not ErrFound Then
            For Each row As DataRow In Me.OrdersDataSet.Details.Rows
                If row.HasErrors Then
                    v_Msg = "Order Number (Details) " & row("c_invno")
                    ErrFound = True
                    Exit For
                End If
            Next
        End If
        If Not ErrFound Then
            For Each row As DataRow In Me.OrdersDataSet.Payment.Rows
                If row.HasErrors Then
                    v_Msg = "Customer Account Number (Payment) " & row("c_custno")
                    ErrFound = True
                    Exit For
                End If
            Next
        End If
        If Not ErrFound Then
            For Each row As DataRow In Me.OrdersDataSet.Distribution.Rows
                If row.HasErrors Then
                    v_Msg = "Customer Account Number (Distribution) " & row("c_custno")
                    ErrFound = True
                    Exit For
                End If
            Next
        End If
        If ErrFound Then
            v_Msg = v_Msg & vbCrLf & "All session changes will be lost..."
            v_MsgIcon = 1
            Main.p_GetOkOnly()
        End If

    End Sub

#End Region

    Private Sub All_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

        ' An arcode of "A" marks a new order that is not finished. No cancels the close and keeps
        ' the form open; Yes deletes the order and clears vp_AllowSaveAll, so the unsaved-changes
        ' prompt below is skipped.
        If Me.C_arcodeTextBox.Text = "A" Then
            v_Msg = "You have Started A NEW Order Without Completing It.. Consider Adding Line Items to Complete the Order... OR Do you wish to Delete This Order Number " & Me.C_invnoTextBox.Text
            v_MsgIcon = 2
            Main.p_GetYesNo()
            If v_ans = "No" Then
                vp_InputHasChg = True
                e.Cancel = True
                Exit Sub
            Else
                DelTmpOrder()
                vp_AllowSaveAll = False
            End If
        End If

        If vp_AllowSaveAll Then
            v_Msg = v_ExitMessage
            v_MsgIcon = 2
            Main.p_GetYesNo()
            If v_ans = "No" Then
                e.Cancel = True
                Exit Sub
            End If
        End If
        ' From here on the close is certain, so the open-form flag and the load-thread flag are
        ' reset.
        vp_InputHasChg = False

        v_OpenFormsL(2) = False

        '...Important - Make Sure that Threads are Not Locked Up...
        v_cThreadRunning(1) = False

        Me.OrdersDataSet.Clear()
        Me.SystemDataSet.Clear()
        Me.InventoryDataSet.Clear()

        ' The worker thread references are dropped, so LoadDataThread1 no longer points at this
        ' form once it closes.
        Me.LoadDataThread1.t_WorkerThread = Nothing
        Me.LoadDataThread1.t_ThisForm = Nothing

    End Sub

    Private Sub CmdCancelEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdCancelEdit.Click
        ' Cleared up front and set back to True only when the user declines to delete an
        ' unfinished new order; in that case nothing is cancelled and the edit stays open.
        vp_InputHasChg = False

        If Me.C_arcodeTextBox.Text = "A" Then
            v_Msg = "You have Started A NEW Order Without Completing It.. Consider Adding Line Items to Complete the Order... OR Do you wish to Delete This Order Number " & Me.C_invnoTextBox.Text
            v_MsgIcon = 2
            Main.p_GetYesNo()
            If v_ans = "No" Then
                vp_InputHasChg = True
                Exit Sub
            Else
                DelTmpOrder()
            End If
        End If

        ' Pending edits on both binding sources are discarded after any deletion, and then the
        ' inputs are locked again.
        Me.MasterBindingSource.CancelEdit()
        Me.DetailsBindingSource.CancelEdit()

        vp_AllowSaveAll = False
        vp_AddingNewOrderAddOn = False

        InputsOnOff(False)
        CmdsOnOff(True, False, False, False, False)

    End Sub

    ''' <summary>
    ''' Validates and commits the edits in memory only; nothing reaches the database until the save
    ''' runs. The order matters: type and user fields are set, lost sales and totals are
    ''' recalculated, and EndEdit commits the row before the total is checked.
    ''' </summary>
    Private Sub CmdApply_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdApply.Click

        ' The require date must fall between one day ago and one month ahead. A date 40 days out
        ' or 2 days back prompts; Yes returns to editing, while No accepts the date and continues.
        If Me.C_dterequireDateTimePicker.Value > Date.Now.AddMonths(1) Or Me.C_dterequireDateTimePicker.Value < Date.Now.AddDays(-1) Then
            v_Msg = "The Require Date Seems to be Out-Of-Range... Do you wish to Edit That Date?"
            v_MsgIcon = 3
            Main.p_GetYesNo()
            If v_ans = "Yes" Then
                Exit Sub
            End If
        End If
        '....Continue....

        vp_AllowSaveAll = True
        vp_InputHasChg = False

        ' A quote is converted only when the convert box is checked and the type is "Q": today's
        ' date becomes the added date and the type becomes "W". W and B orders are retyped too,
        ' unless the invoice number contains an "X".
        If Me.C_convquoteCheckBox.CheckState = CheckState.Checked And Me.C_typeorderTextBox.Text = "Q" Then
            Main.f_GetStrDate(True)
            Me.C_dteaddedTextBox.Text = v_StrToDayDate
            Me.C_typeorderTextBox.Text = "W"
            SubUpdOrdType("W", "O")
        ElseIf Me.C_typeorderTextBox.Text = "W" Or Me.C_typeorderTextBox.Text = "B" Then
            If Not Main.f_IsThisCharPresent(Me.C_invnoTextBox.Text, "X") Then
                SubUpdOrdType(Me.C_typeorderTextBox.Text, "O")
            End If
        End If

        '............Reset ShipAmt to Unchecked when Zero ShipAmt................
        If Not f_IsGreaterThanZeroDec(Me.C_shipamtTextBox.Text) And _
            Not f_IsLessThanZeroDec(Me.C_shipamtTextBox.Text) And _
            Me.C_shippingCheckBox.CheckState = CheckState.Checked Then

            ' Shipping is unchecked when the ship amount is neither above nor below zero, for
            ' example 0.00.
            Me.C_shippingCheckBox.CheckState = CheckState.Unchecked
        End If

        ' The first three characters of the selected user name are stored as the editing user.
        Me.C_useredTextBox.Text = Mid(v_UserSelName, 1, 3)

        ' A confirm order ("C") created in this session also records the confirming user and
        ' recomputes the terms due date.
        If vp_CreateConfirmOrder And Me.C_typeorderTextBox.Text = "C" Then
            Me.C_typeorderTextBox.Text = "C"
            SubUpdOrdType("C", "O")
            Me.C_usercfTextBox.Text = Mid(v_UserSelName, 1, 3)
            CalTermsDueDate()
        End If

        SubLostSales(Me.C_invnoTextBox.Text)           'VerInpC 02 180809

        If vp_UpdTotals Then
            ' Discount quantities are set in the order Empty, then ShipMent (only when creating a
            ' confirm order), then Total, before the totals are recalculated.
            SetDiscountQtys("Empty")
            If vp_CreateConfirmOrder Then
                SetDiscountQtys("ShipMent")
            End If
            SetDiscountQtys("Total")
            If vp_DiscPriceChg Then
                ReCalTotal(True) 'Sub only used when Inventory QTY is Changed and/or Replacing Original Inventory Pricing with Discounted Inventory Pricing... 'ReCalTotal - Added VerSalesTaxUpd 03 150709    'VerEntryDtChg 05 101109 
            Else
                ReCalTotal(False) 'Default is to retain original Price during DIstribution of Shared/Loaner Inventory withiin same Distribution Customer... 'ReCalTotal - Added VerSalesTaxUpd 03 150709    'VerEntryDtChg 05 101109 
            End If
        End If

        AddDefCreditCard()

        ' The row is committed here, so the negative-total check below sees the recalculated
        ' values already in the row.
        Me.MasterBindingSource.EndEdit()

        ' Every type except "R" is rejected. A total of -12.50 on a "W" order disables Apply and
        ' clears vp_AllowSaveAll so it cannot be saved, while the same total on an "R" order
        ' passes.
        If f_IsLessThanZeroDec(Me.C_totsaleTextBox.Text) And Me.C_typeorderTextBox.Text <> "R" Then
            v_Msg = "You CANNOT Create Orders with a Negative Value... Use Returns or Credit Memo to give Open Credits..."
            v_MsgIcon = 1
            Main.p_GetOkOnly()
            vp_AllowSaveAll = False
            vp_InputHasChg = True
            Me.CmdApply.Enabled = False
            Exit Sub
        End If

        ' The print-queue entry records whether the print box was checked; the tracking entry is
        ' added whether it was or not.
        If Me.m_PrintCheckBox.CheckState = CheckState.Checked Then
            f_SetUpPrintUpd("AddCode", True)
        Else
            f_SetUpPrintUpd("AddCode", False)
        End If
        f_SetTrackOrdersAryUpd("AddCode", "0")

        InputsOnOff(False)
        CmdsOnOff(False, True, False, False, True)
        TestTranCount()

    End Sub

    Private Sub CmdEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdEdit.Click
        CmdsOnOff(False, False, False, True, False)
        InputsOnOff(True)
    End Sub

    ''' <summary>
    ''' Moves the add-on letter forward one step: blank becomes A, A becomes B, and so on up to P.
    ''' At P no case matches, so the letter stays P and the message repeats it.
    ''' </summary>
    Private Sub CmdAddOn_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CmdAddOn.Click
        vp_AddOn = True

        Select Case Trim(Me.C_addonTextBox.Text)
            Case ""
                Me.C_addonTextBox.Text = "A"
            Case "A"
                Me.C_addonTextBox.Text = "B"
            Case "B"
                Me.C_addonTextBox.Text = "C"
            Case "C"
                Me.C_addonTextBox.Text = "D"
            Case "D"
                Me.C_addonTextBox.Text = "E"
            Case "E"
                Me.C_addonTextBox.Text = "F"
            Case "F"
                Me.C_addonTextBox.Text = "G"
            Case "G"
                Me.C_addonTextBox.Text = "H"
            Case "H"
                Me.C_addonTextBox.Text = "I"
            Case "I"
                Me.C_addonTextBox.Text = "J"
            Case "J"
                Me.C_addonTextBox.Text = "K"
            Case "K"
                Me.C_addonTextBox.Text = "L"
            Case "L"
                Me.C_addonTextBox.Text = "M"
            Case "M"
                Me.C_addonTextBox.Text = "N"
            Case "N"
                Me.C_addonTextBox.Text = "O"
            Case "O"
                Me.C_addonTextBox.Text = "P"
        End Select

        v_Msg = "AddOn " & Trim(Me.C_addonTextBox.Text) & _
                " Continue to add new items..." & Chr(13) & _
                "This Addon Order will be added to the Print Queue..."
        v_MsgIcon = 4
        Main.p_GetOkOnly()

        ' Disabled after one use, so each click can advance the letter only once until other code
        ' enables the button again.
        Me.CmdAddOn.Enabled = False

    End Sub
End Class
