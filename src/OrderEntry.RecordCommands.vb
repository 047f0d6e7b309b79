Partial Public Class OrderEntry
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Checks tables in a fixed order: Billing, ShipTo, History, Master, Details, Payment,
    ''' Distribution. It stops at the first row with HasErrors, so only one error is ever reported.
    ''' The message names the table and that row's key column: c_invno for Master and Details,
    ''' c_custno for the rest.
    ''' </summary>
    Private Sub FindUpdErrors()

        Dim v_hasErrors As Boolean = False
        Dim table As DataTable = CustomerDataSet.Billing
        Dim row As DataRow

        For Each row In table.Rows
            If row.HasErrors Then
                v_Msg = "Customer Account Number (Billing) " & row("c_custno")
                v_hasErrors = True
                Exit For
            End If
        Next

        If v_hasErrors = False Then
            Dim tableA As DataTable = CustomerDataSet.ShipTo
            For Each row In tableA.Rows
                If row.HasErrors Then
                    v_Msg = "Customer Account Number (ShipTo) " & row("c_custno")
                    v_hasErrors = True
                    Exit For
                End If
            Next
        End If

        If v_hasErrors = False Then
            Dim tableA As DataTable = CustomerDataSet.History
            For Each row In tableA.Rows
                If row.HasErrors Then
                    v_Msg = "Customer Account Number (History) " & row("c_custno")
                    v_hasErrors = True
                    Exit For
                End If
            Next
        End If

        If v_hasErrors = False Then
            Dim tableA As DataTable = OrdersDataSet.Master
            For Each row In tableA.Rows
                If row.HasErrors Then
                    v_Msg = "Order Number (Master) " & row("c_invno")
                    v_hasErrors = True
                    Exit For
                End If
            Next
        End If

        If v_hasErrors = False Then
            Dim tableA As DataTable = OrdersDataSet.Details
            For Each row In tableA.Rows
                If row.HasErrors Then
                    v_Msg = "Order Number (Details) " & row("c_invno")
                    v_hasErrors = True
                    Exit For
                End If
            Next
        End If

        If v_hasErrors = False Then
            Dim tableA As DataTable = OrdersDataSet.Payment
            For Each row In tableA.Rows
                If row.HasErrors Then
                    v_Msg = "Customer Account Number (Payment) " & row("c_custno")
                    v_hasErrors = True
                    Exit For
                End If
            Next
        End If

        If v_hasErrors = False Then
            Dim tableA As DataTable = OrdersDataSet.Distribution
            For Each row In tableA.Rows
                If row.HasErrors Then
                    v_Msg = "Customer Account Number (Distribution) " & row("c_custno")
                    v_hasErrors = True
                    Exit For
                End If
            Next
        End If

        ' The appended text only warns the user. Nothing in this method discards data.
        If v_hasErrors = True Then
            v_Msg = v_Msg & vbCrLf & "All session changes will be lost..."
            v_MsgIcon = 1
            p_GetOkOnly()
        End If

    End Sub

    ''' <summary>
    ''' With unsaved work flagged, answering "No" sets e.Cancel and returns before anything is
    ''' cleared, so the form stays open with its data intact. Otherwise all four datasets are
    ''' emptied and the clone and thread references are dropped.
    ''' </summary>
    Private Sub All_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

        If vp_AllowSaveAll = True Then
            v_Msg = v_ExitMessage
            v_MsgIcon = 2
            p_GetYesNo()
            If v_ans = "No" Then
                e.Cancel = True
                Exit Sub
            End If
        End If

        vp_UpdTotals = False
        vp_InputHasChg = False
        vp_InputHasChg2 = False

        ' These shared slots are cleared so other code sees this form and its loader as no longer
        ' active.
        v_OpenFormsL(2) = False
        v_cThreadRunning(1) = False

        CustomerDataSet.Clear()
        OrdersDataSet.Clear()
        SystemDataSet.Clear()
        InventoryDataSet.Clear()

        If Not m_DataSetClone1 Is Nothing Then
            m_DataSetClone1 = Nothing
        End If
        If Not m_DataSetClone2 Is Nothing Then
            m_DataSetClone2 = Nothing
        End If
        If Not m_DataSetClone3 Is Nothing Then
            m_DataSetClone3 = Nothing
        End If

        If Not LoadDataThread1.t_DataSetClone1 Is Nothing Then
            LoadDataThread1.t_DataSetClone1 = Nothing
        End If
        If Not LoadDataThread1.t_DataSetClone2 Is Nothing Then
            LoadDataThread1.t_DataSetClone2 = Nothing
        End If
        If Not LoadDataThread1.t_DataSetClone3 Is Nothing Then
            LoadDataThread1.t_DataSetClone3 = Nothing
        End If
        If Not LoadDataThread1.t_DataSetClone4 Is Nothing Then
            LoadDataThread1.t_DataSetClone4 = Nothing
        End If

        ' Only references are dropped here. No thread is stopped or joined by this code.
        LoadDataThread1.t_WorkerThread = Nothing
        LoadDataThread1.t_ThisForm = Nothing

    End Sub

    ''' <summary>
    ''' Clears the search filter and all edit flags, then unlocks the billing and ship-to pickers
    ''' with blank filters. It resets the order type to the first entry and refilters billing.
    ''' Finally it shows only the tabs needed to pick accounts, landing on ShipTo with focus in the
    ''' name filter.
    ''' </summary>
    Private Sub CmdAddNewRec_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdAddNewRec.Click

        ClearFilter()
        vp_AddOn = False
        vp_PostShipment2 = False
        vp_AddingNewOrder = True
        vp_AddingNewOrderSet = False
        BillingDataGridView.Enabled = True
        ShipToDataGridView.Enabled = True
        CmdSetShipTo.Enabled = True
        CmdTypeOrder.Enabled = True
        m_BillFilterCustNo.Enabled = True
        m_BillFilterName.Enabled = True
        m_TypeIDFilterPhone.Enabled = True
        m_BillFilterCustNo.Text = ""
        m_BillFilterName.Text = ""
        m_TypeIDFilterPhone.Text = ""
        CmdTypeOrder.SelectedIndex = 0
        BillingSetFilter()
        vp_UpdTotals = False

        CmdsOnOff(False, False, False, True)
        SetTabsOnOff(True, False, False, True, False, False, False)
        SetActiveTabsOff()
        vp_TabsOnOff(2, 3) = True
        TabControl1.SelectedTab = ShipTo
        m_BillFilterName.Focus()

    End Sub

    ''' <summary>
    ''' The invoice number is read before CancelEdit because CancelEdit reverts or discards the
    ''' bound row. After that the text box no longer reliably shows the order being edited.
    ''' CloneDetails("R") pairs with the CloneDetails("S") taken in SetEditUp.
    ''' </summary>
    Private Sub CmdCancelEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdCancelEdit.Click

        Dim v_InvNo As String
        vp_AddOn = False
        vp_InputHasChg = False
        vp_InputHasChg2 = False
        v_InvNo = C_invnoTextBox.Text
        MasterBindingSource.CancelEdit()
        CloneDetails("R", v_InvNo)
        ' Only a cancelled new order returns the user to the Header tab.
        If vp_AddingNewOrder = True Then
            TabControl1.SelectedTab = Header
        End If
        vp_AddingNewOrder = False
        CmdsOnOff(True, True, False, False)
        InputsOnOff(False)
        SetTabsOnOff(True, False, False, False, False, False, False)
        vp_FillDetails = False
        vp_PostShipment2 = False
        ' The grid filter is reapplied only when vp_ReSetFilter asks for it.
        If vp_ReSetFilter = True Then
            SetFilter(True)
        End If

    End Sub

    Private Sub CmdApply_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdApply.Click

        Dim v_SetFilter As Boolean
        Dim v_InvNoSaved As String
        Dim v_IBal As Decimal
        Dim MyStr As String

        ' A negative total is refused for every type except R (returns). Apply is disabled and the
        ' method exits before any flag changes, so the row stays in edit.
        If ValidationUtilities.f_IsLessThanZeroDec(C_totsaleTextBox.Text) And C_typeorderTextBox.Text <> "R" Then
            v_Msg = "You CANNOT Create Orders with a Negative Value... Use Returns or Credit Memo to give Open Credits..."
            v_MsgIcon = 1
            p_GetOkOnly()
            CmdApply.Enabled = False
            Exit Sub
        End If

        vp_HasDetailsChg = False
        vp_AllowSaveAll = True
        vp_InputHasChg = False
        vp_InputHasChg2 = False
        v_SetFilter = True
        ' Kept before EndEdit so a new order can be found again with Find once the row is
        ' committed.
        v_InvNoSaved = C_invnoTextBox.Text
        v_IBal = 0
        ' Decimal.TryParse leaves v_IBal at 0 when the balance text does not parse. An unparseable
        ' balance therefore behaves like a zero balance below, and a posted invoice closes to C.
        Decimal.TryParse(C_ibalTextBox.Text, v_IBal)

        ' A checked quote (type Q) becomes a W order dated today when applied.
        If C_convquoteCheckBox.CheckState = CheckState.Checked And C_typeorderTextBox.Text = "Q" Then
            f_GetStrDate(True)
            C_dteaddedTextBox.Text = v_StrToDayDate
            C_typeorderTextBox.Text = "W"
            SubUpdOrdType("W", "O")
        End If

        ' If the shipping amount is neither above nor below zero by these helpers (for example
        ' "0.00"), the shipping box is unchecked.
        If ValidationUtilities.f_IsGreaterThanZeroDec(C_shipamtTextBox.Text) = False And ValidationUtilities.f_IsLessThanZeroDec(C_shipamtTextBox.Text) = False Then
            If C_shippingCheckBox.CheckState = CheckState.Checked Then
                C_shippingCheckBox.CheckState = CheckState.Unchecked
            End If
        End If

        If vp_PostShipment2 = True Then
            If vp_PostShipment = True Then

                ' Return example: v_IBal = -25 gives C_useredTextBox "NNN", status ends as C, and
                ' PostReturnCredit runs further down. With v_IBal = 0 the text stays "YYN".
                If C_typeorderTextBox.Text = "R" Then
                    SubUpdOrdType("R", "P")
                    C_useredTextBox.Text = "YYN"
                    If v_IBal >= 0 Then
                    Else
                        C_useredTextBox.Text = "NNN"
                    End If
                Else
                    C_typeorderTextBox.Text = "S"
                    SubUpdOrdType("S", "P")
                End If

                C_statcodeTextBox.Text = "P"
                ' Mid takes the first three characters of the user name as the user stamp.
                C_userspTextBox.Text = Mid(v_UserSelName, 1, 3)
                f_SetUpCalBalance("AddCode", C_custnoTextBox.Text, vp_GLprogCode)
                C_dteclosedTextBox.Text = C_dteshipDateTimePicker.Value
                vp_LastPostDte = C_dteshipDateTimePicker.Value
                ' A return is posted and confirmed in one step. Status becomes C and the confirm
                ' date is copied from the ship date.
                If C_typeorderTextBox.Text = "R" Then
                    C_statcodeTextBox.Text = "C"
                    C_dteconfirmDateTimePicker.Value = C_dteshipDateTimePicker.Value
                    C_usercfTextBox.Text = Mid(v_UserSelName, 1, 3)
                End If
            Else
                C_typeorderTextBox.Text = "C"
                SubUpdOrdType("C", "O")
                C_usercfTextBox.Text = Mid(v_UserSelName, 1, 3)
                vp_LastConfirmDte = C_dteconfirmDateTimePicker.Value
            End If
            CalTermsDueDate()
            If m_PrintCheckBox.CheckState = CheckState.Checked Then
                f_SetUpPrintUpd("AddCode", True)
            End If
            SubLostSales(C_invnoTextBox.Text)
        Else
            ' Without a post or confirm request, Apply only stamps the editing user.
            C_useredTextBox.Text = Mid(v_UserSelName, 1, 3)
        End If

        vp_PostShipment2 = False
        ' These text-box writes must happen before EndEdit, or they would not reach the committed
        ' row.
        AddDefCreditCard()
        MasterBindingSource.EndEdit()
        ' New orders and add-ons are always marked for printing. Other orders call with False,
        ' which adds a "-No" entry only if the invoice has none yet. An existing "Yes" is never
        ' downgraded.
        If vp_AddingNewOrder = True Then
            MasterBindingSource.Position = MasterBindingSource.Find("c_invno", v_InvNoSaved)
            f_SetUpPrintUpd("AddCode", True)
        ElseIf vp_AddOn = True Then
            f_SetUpPrintUpd("AddCode", True)
        Else
            f_SetUpPrintUpd("AddCode", False)
        End If

        CmdsOnOff(True, True, False, False)
        InputsOnOff(False)
        SetTabsOnOff(True, False, False, False, False, False, False)
        vp_FillDetails = False

        ' A new order goes straight back into edit through SetEditUp. If its status is no longer
        ' O, SetEditUp shows its posted-order message and returns early.
        If vp_AddingNewOrder = True Then
            v_SetFilter = False
            SetEditUp()
        Else
            vp_AddingNewOrder = False
        End If
        vp_AddOn = False
        f_SetTrackOrdersAryUpd("AddCode", "0")

        ' A posted S invoice is written to history. With v_IBal = 0 it is closed to C and
        ' committed again. Because the status is then C, the payment step below is skipped.
        If C_typeorderTextBox.Text = "S" And C_statcodeTextBox.Text = "P" Then
            MyStr = "Invoice"
            PostInvHistory(MyStr)
            If v_IBal = 0 Then
                C_statcodeTextBox.Text = "C"
                MasterBindingSource.EndEdit()
            End If
        End If

        ' Posting a payment locks all commands and leaves only the Payment tab active, on the
        ' billing account of this order. v_SetFilter is cleared so the grid filter is not
        ' reapplied under it.
        If C_typeorderTextBox.Text = "S" And C_statcodeTextBox.Text = "P" And m_PostPaymentCheckBox.CheckState = CheckState.Checked Then
            vp_PaymentPosted = False
            vp_PaymentLoaded = False
            BillingBindingSource.Position = BillingBindingSource.Find("c_custno", C_custnoTextBox.Text)
            vp_InputHasChg2 = False
            CmdsOnOff(False, False, False, False)
            SetTabsOnOff(False, False, True, False, False, False, False)
            SetActiveTabsOff()
            vp_TabsOnOff(2, 2) = True
            TabControl1.SelectedTab = Payment
            v_SetFilter = False
        End If

        If C_typeorderTextBox.Text = "R" And C_statcodeTextBox.Text = "C" Then
            If v_IBal < 0 Then
                BillingBindingSource.Position = BillingBindingSource.Find("c_custno", C_custnoTextBox.Text)
                PostReturnCredit()
            End If
        End If
        ' The filter is reapplied only when neither the new-order path nor the payment path
        ' cleared v_SetFilter.
        If v_SetFilter = True And vp_ReSetFilter = True Then
            SetFilter(True)
        End If

        ' Runs last, so the warning counts the entries added by this Apply.
        TestTranCount()

    End Sub

    ''' <summary>
    ''' Each loop stops at the first empty slot. It raises the flag when a slot past the range's
    ''' threshold is filled. Example: for slots 50-99 the flag trips at slot 86, which means 37
    ''' consecutive entries (50 through 86). For slots 0-49 it trips at 41, which means 42 entries.
    ''' </summary>
    Private Sub TestTranCount()

        Dim v_TranCounter As Boolean = False
        Dim pt1 As Integer

        For pt1 = 0 To 49
            If ValidationUtilities.f_IsStringEmpty(vp_DeletedCodes(pt1)) Then Exit For
            If pt1 > 40 Then
                v_TranCounter = True
                Exit For
            End If
        Next

        For pt1 = 50 To 99
            If ValidationUtilities.f_IsStringEmpty(vp_DeletedCodes(pt1)) Then Exit For
            If pt1 > 85 Then
                v_TranCounter = True
                Exit For
            End If
        Next

        For pt1 = 100 To 499
            If ValidationUtilities.f_IsStringEmpty(vp_DeletedCodes(pt1)) Then Exit For
            If pt1 > 465 Then
                v_TranCounter = True
                Exit For
            End If
        Next

        For pt1 = 500 To 599
            If ValidationUtilities.f_IsStringEmpty(vp_DeletedCodes(pt1)) Then Exit For
            If pt1 > 585 Then
                v_TranCounter = True
                Exit For
            End If
        Next

        For pt1 = 600 To 699
            If ValidationUtilities.f_IsStringEmpty(vp_DeletedCodes(pt1)) Then Exit For
            If pt1 > 685 Then
                v_TranCounter = True
                Exit For
            End If
        Next

        ' The GL journal array is checked only when no slot range has tripped. Only its first
        ' column is read, and more than 181 filled rows raises the flag.
        If v_TranCounter = False Then
            For pt1 = 0 To 199
                If ValidationUtilities.f_IsStringEmpty(v_GLjournalAry(pt1, 0)) Then Exit For
                If pt1 > 180 Then
                    v_TranCounter = True
                    Exit For
                End If
            Next
        End If

        ' One warning is shown regardless of which range tripped it.
        If v_TranCounter = True Then
            v_Msg = "System counters indicates - that you have made a large amount of changes during this session without saving those changes back to the Live Databases... It’s Critical that you SAVE this session at this point  or you may lose all the work you've done so far... "
            v_MsgIcon = 1
            p_GetOkOnly()
        End If

    End Sub

    ''' <summary>
    ''' Navigation only clears vp_InputHasChg. It neither ends nor cancels an edit.
    ''' </summary>
    Private Sub AllCmdMove_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdMoveFirstRec.Click, CmdMovePrvRec.Click, CmdMoveNextRec.Click, CmdMoveLastRec.Click

        vp_InputHasChg = False

    End Sub

    ''' <summary>
    ''' Checks run in order: confirmation, then the permission character, then the password. Only
    ''' when all pass is the order recorded as deleted, tracked and removed.
    ''' </summary>
    Private Sub CmdDeleteRec_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdDeleteRec.Click

        Dim v_done As Boolean
        Dim v_Password As String
        Dim v_prompt As String
        Dim v_title As String
        Dim v_defaultvalue As String

        v_done = True
        v_Msg = "After deleting this order, it cannot be recovered... Are you sure? Delete this order"
        v_MsgIcon = 2
        p_GetYesNo()
        If v_ans = "No" Then Exit Sub

        ' GetChar is 1-based and throws ArgumentException if v_UsersOptions is shorter than 34
        ' characters.
        If GetChar(v_UsersOptions, 34) = "N" Then
            v_Msg = "Security Restriction – This user account does not have permissions to perform this action.. Please contact Administrator..."
            v_MsgIcon = 3
            p_GetOkOnly()
            Exit Sub
        End If

        Using v_GLUpdates As New GLUpdates
            v_GLUpdates.ReceiveVars("GetPassword")
            v_GLUpdates.TopLevel = True
            v_GLUpdates.ShowDialog()
        End Using

        ' CStr(11) and CStr(1) pass the strings "11" and "1". The stored delete password is read
        ' after the GLUpdates dialog has closed.
        v_Password = f_ReturnValuesC(CStr(11), CStr(1))

        v_prompt = "Please enter the Delete Password:"
        v_title = "Delete Security"
        v_defaultvalue = ""

        ' The typed text must equal the stored password exactly. Any mismatch, including Cancel,
        ' ends the delete.
        If InputBox(v_prompt, v_title, v_defaultvalue) = v_Password Then
        Else
            v_Msg = "Invalid Password... This process requires a unique password for security reasons... Please contact Administrator for that password..."
            v_MsgIcon = 3
            p_GetOkOnly()
            Exit Sub
        End If

        If v_done Then
            Try
                ' f_SetUpDelete reads C_invnoTextBox. It must run before RemoveCurrent moves the
                ' binding to another row, which would change that text box.
                f_SetUpDelete("AddCode")
                f_SetTrackOrdersAryUpd("AddCode", "D")
                MasterBindingSource.RemoveCurrent()
                vp_AllowSaveAll = True
                CmdsOnOff(True, True, False, False)
            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.Critical)
            End Try
        End If

    End Sub

    Private Sub CmdEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdEdit.Click

        SetEditUp()

    End Sub

    Private Sub MasterDataGridView_RowHeaderMouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellMouseEventArgs) Handles MasterDataGridView.RowHeaderMouseDoubleClick

        SetEditUp()

    End Sub

    ''' <summary>
    ''' Only orders whose trimmed status is O can be edited. Billing and ship-to accounts are
    ''' located through their binding sources. An early exit happens if either is not found, for
    ''' example after being deleted or filtered out.
    ''' </summary>
    Private Sub SetEditUp()

        Dim v_CustNoA As String
        Dim v_filter As String

        If Trim(C_statcodeTextBox.Text) <> "O" Then
            v_Msg = "This Order has already been Posted... Consider Refresh without saving changes to data store... "
            v_MsgIcon = 3
            p_GetOkOnly()
            Exit Sub
        End If

        ClearFilter()
        vp_AddOn = False
        vp_PostShipment2 = False
        vp_UpdTotals = False
        vp_InputHasChg = False
        ' The details snapshot is taken before the account checks. An early exit below leaves the
        ' snapshot taken without entering edit mode.
        CloneDetails("S", C_invnoTextBox.Text)
        vp_AddingNewOrder = False
        vp_AddingNewOrderSet = False
        v_CustNoA = "ZXZXZX"
        ' Replaces any name, number or phone filter on billing with this fixed expression, so the
        ' order's account can be found.
        v_filter = "(c_custno NOT LIKE '" + v_CustNoA + "')"
        m_BillFilterCustNo.Text = ""
        m_BillFilterName.Text = ""
        m_TypeIDFilterPhone.Text = ""
        BillingBindingSource.Filter = v_filter
        BillingBindingSource.Position = BillingBindingSource.Find("c_custno", C_custnoTextBox.Text)

        ' A failed Find is detected by comparing the order's customer number with the billing row
        ' the binding now shows.
        If C_custnoTextBox.Text = BillingC_custnoTextBox.Text Then
        Else
            v_Msg = "Billing Account NOT found... Check that the account has not been deleted or set to In-Active..."
            v_MsgIcon = 3
            p_GetOkOnly()
            Exit Sub
        End If
        ShipToBindingSource.Position = ShipToBindingSource.Find("c_shipno", C_shipnoTextBox.Text)
        If C_shipnoTextBox.Text = ShipToC_shipnoTextBox.Text Then
        Else
            v_Msg = "ShipTo Account NOT found... Check that the account has not been deleted or set to In-Active..."
            v_MsgIcon = 3
            p_GetOkOnly()
            Exit Sub
        End If

        ' While editing, the billing account is locked but the ship-to account can still be
        ' changed. In add mode both are unlocked.
        BillingDataGridView.Enabled = False
        ShipToDataGridView.Enabled = True

        SetUpShipToVars(False)
        CmdSetShipTo.Enabled = False
        CmdTypeOrder.Enabled = False
        m_BillFilterCustNo.Enabled = False
        m_BillFilterName.Enabled = False
        m_TypeIDFilterPhone.Enabled = False

        SetTabsOnOff(True, True, False, True, False, False, True)
        CmdsOnOff(False, False, False, True)
        SetActiveTabsOff()
        vp_TabsOnOff(2, 0) = True
        vp_FillDetails = True
        TabControl1.SelectedTab = Header
        InputsOnOff(True)
        ' Set True only after every check has passed. Earlier exits leave it False from the reset
        ' above.
        vp_InputHasChg = True

    End Sub

    ''' <summary>
    ''' "Empty" clears slots 0-49. "AddCode" writes the current invoice into the first empty slot;
    ''' when all 50 are full, nothing is recorded. Any other ID does nothing.
    ''' </summary>
    Private Sub f_SetUpDelete(ByVal v_SetID As String)

        Dim pt1 As Integer

        If v_SetID = "Empty" Then
            For pt1 = 0 To 49
                vp_DeletedCodes(pt1) = ""
            Next
        ElseIf v_SetID = "AddCode" Then
            For pt1 = 0 To 49
                If ValidationUtilities.f_IsStringEmpty(vp_DeletedCodes(pt1)) Then
                    vp_DeletedCodes(pt1) = C_invnoTextBox.Text
                    Exit For
                End If
            Next
        End If

    End Sub

    ''' <summary>
    ''' Entries in slots 50-99 are laid out as trimmed invoice + "Yes" or "-No" + order type +
    ''' add-on text. Example: invoice 12345678, printed, type S, no add-on gives "12345678YesS".
    ''' </summary>
    Private Sub f_SetUpPrintUpd(ByVal v_SetID As String, ByVal v_Print As Boolean)

        Dim pt1 As Integer
        Dim pt2 As Integer
        Dim v_Found As Boolean
        Dim v_PrintStr As String
        Dim v_AddOnStr As String

        If v_SetID = "Empty" Then
            For pt1 = 50 To 99
                vp_DeletedCodes(pt1) = ""
            Next
            Exit Sub
        ElseIf v_SetID = "AddCode" Then
            v_PrintStr = "-No"
            If v_Print = True Then
                v_PrintStr = "Yes"
            End If
            v_AddOnStr = ""
            ' Add-on text is appended only for add-on orders. Otherwise the entry ends at the
            ' order type.
            If vp_AddOn = True Then
                v_AddOnStr = Trim(C_addonTextBox.Text)
            End If
            v_Found = True
            ' A match compares the first 8 characters of a slot with the whole invoice text box
            ' value. A found entry is rewritten only when printing is requested.
            For pt2 = 50 To 99
                If ValidationUtilities.f_IsStringEmpty(vp_DeletedCodes(pt2)) = False _
                    AndAlso Mid(vp_DeletedCodes(pt2), 1, 8) = C_invnoTextBox.Text Then
                    If v_Print = True Then
                        vp_DeletedCodes(pt2) = Trim(C_invnoTextBox.Text) & v_PrintStr & C_typeorderTextBox.Text & v_AddOnStr
                    End If
                    v_Found = False
                    Exit For
                End If
            Next
            ' Not found: the entry goes into the first empty slot. With all 50 slots full it is
            ' dropped.
            If v_Found = True Then
                For pt1 = 50 To 99
                    If ValidationUtilities.f_IsStringEmpty(vp_DeletedCodes(pt1)) Then
                        vp_DeletedCodes(pt1) = Trim(C_invnoTextBox.Text) & v_PrintStr & C_typeorderTextBox.Text & v_AddOnStr
                        Exit For
                    End If
                Next
            End If
        End If
        ' Reached for "AddCode" and unknown IDs, but not for "Empty", which returns earlier.
        vp_AddOn = False

    End Sub

    ''' <summary>
    ''' Any change to the order number, customer number or filter type refilters the grid at once.
    ''' </summary>
    Private Sub AnySearch_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles m_TypeIDFilterCustNo.TextChanged, m_TypeIDFilterOrderNo.TextChanged, m_FilterType.SelectedIndexChanged

        SetFilter(True)

    End Sub

    Private Sub m_TypeIDFilterName_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles m_TypeIDFilterName.TextChanged

        Dim pt1 As Short = 0

        ' A trailing space skips refiltering, so typing "Acme " waits until "Acme C" is entered.
        ' Empty text refilters.
        If CType(sender, System.Windows.Forms.TextBox).Name.StartsWith("m_TypeIDFilterName") Then
            pt1 = Len(m_TypeIDFilterName.Text)
            If (pt1 > 0 AndAlso Mid(m_TypeIDFilterName.Text, pt1, 1) = " ") Then
            Else
                SetFilter(True)
            End If
        Else
            SetFilter(True)
        End If

    End Sub

End Class
