Partial Public Class ShipOrdersUnDo
    Inherits System.Windows.Forms.Form

#Region "Transactions"
    '****************************************************************
    'UpdateMasterRecord
    '****************************************************************
    Private Sub SubUpdCustBal()

        'CALL UPDATE MODULE AND UPDATE THIS RECORD
        'AFTER UPD'IG CUST-BAL WE MUST RELOAD TOTALS FROM BILLING
        Dim v_WasAnyUpdated As Decimal : v_WasAnyUpdated = 0.0
        ' Walks every account queued in v_cCalCustBalance, asks OrderUpdates to recalculate its
        ' balance, then reloads the debit, credit and alert results into matching rows of
        ' CustomerDataSet.Billing. Nothing happens unless slot 0 of v_cCalCustBalance holds a
        ' code, so the queue is expected to be filled from the front.
        Dim v_TempAcctNo As String = ""
        Dim v_debit As Decimal : v_debit = 0.0
        Dim v_credit As Decimal : v_credit = 0.0
        Dim v_balance As Decimal : v_balance = 0.0

        '==========================ONLY RUN THIS IF NEEDED=================
        ' #Override the Account balance with New Aging Calcs
        If Not ValidationUtilities.f_IsStringEmpty(v_cCalCustBalance(0)) Then

            ' Slot 9 carries vp_GLprogCode to the update form before the CalCustBal pass runs.
            Call p_PassValuesC(9, vp_GLprogCode)
            Using OrderUpdatesForm As New OrderUpdates
                ' The recalculation can run up to three times: once with slot 8 set to "N", then
                ' with "E" after each "NOGOOD" result, reusing the same form instance.
                OrderUpdatesForm.ReceiveVars("CalCustBal", Date.Now, NoAry)
                OrderUpdatesForm.TopLevel = True
                Call p_PassValuesC(8, "N")

                OrderUpdatesForm.ShowDialog()
                ' Slot 8 is read back after each dialog closes; any value other than "NOGOOD"
                ' counts as success and skips the retries below.
                If Trim(f_ReturnValuesC(8, 1)) = "NOGOOD" Then
                    Call p_PassValuesC(8, "E")
                    OrderUpdatesForm.ShowDialog()
                End If
                'USE IT FOR CALCULATED ACCOUNTS
                If Trim(f_ReturnValuesC(8, 1)) = "NOGOOD" Then
                    Call p_PassValuesC(8, "E")
                    OrderUpdatesForm.ShowDialog()
                End If

                ' After the third failure each queued code of exactly seven trimmed characters is
                ' cut to its first six and reported. The shortened code stays in
                ' v_cCalCustBalance, so the reload loop below looks it up by the six-character
                ' form.
                If Trim(f_ReturnValuesC(8, 1)) = "NOGOOD" Then
                    For p_Counter As Short = 0 To (50 - 1)
                        If Not ValidationUtilities.f_IsStringEmpty(v_cCalCustBalance(p_Counter)) Then
                            If Len(Trim(v_cCalCustBalance(p_Counter))) = 7 Then
                                v_cCalCustBalance(p_Counter) = Mid(v_cCalCustBalance(p_Counter), 1, 6)

                                v_Msg = "Unable to update Account Balance - (" & Trim(v_cCalCustBalance(p_Counter)) & ") This can be fixed by accessing this account and selecting ReSet (Aging) or by running Global ReSet Balance (Utility)..."
                                v_MsgIcon = 4
                                Call p_GetOkOnly() 'MUST BE BEFORE PASSSNGvariables
                            End If
                        End If
                    Next
                End If
            End Using

            ' Totals start at zero. On each pass Decimal.TryParse overwrites them, and a value
            ' that fails to parse becomes 0 instead of keeping the previous account's figure.
            v_debit = CDec(0) : v_credit = CDec(0) : v_balance = CDec(0)

            With Me.CustomerDataSet.Billing
                For p_Counter As Integer = 0 To 49
                    If Not ValidationUtilities.f_IsStringEmpty(v_cCalCustBalance(p_Counter)) Then
                        ' Slot 20 sends the account code to LoadCustBal. Slots 20 to 23 then
                        ' return the account number, debit, credit and the credit alert flag.
                        Call p_PassValuesC(20, v_cCalCustBalance(p_Counter))
                        Using OrderUpdatesForm As New OrderUpdates
                            OrderUpdatesForm.ReceiveVars("LoadCustBal", Date.Now, NoAry)
                            OrderUpdatesForm.TopLevel = True
                            OrderUpdatesForm.ShowDialog()
                        End Using
                        ''WE ARE USING THIS TABLE FOR ALL UPDATES
                        v_TempAcctNo = Trim(f_ReturnValuesC(20, 1))
                        Decimal.TryParse(f_ReturnValuesC(21, 1), v_debit)
                        Decimal.TryParse(f_ReturnValuesC(22, 1), v_credit)
                        ' The combined balance is debit plus credit. For example, a debit of
                        ' 150.00 and a credit of -40.00 give 110.00.
                        v_balance = v_debit + v_credit

                        ' Only the first Billing row whose c_custno equals the returned account
                        ' exactly is updated. Amounts are written as culture-formatted "N2" text,
                        ' so 1234.5 shows as 1,234.50 in an en-US culture.
                        For Each row In .Rows
                            If row.c_custno = v_TempAcctNo Then
                                row.c_balance = v_debit.ToString("N2")
                                row.c_pbalance = v_credit.ToString("N2")
                                row.c_cbalance = v_balance.ToString("N2")

                                ' The alert is cleared first so an account whose flag comes back
                                ' as anything but "Y" loses a previously set alert.
                                row.c_crdalert = False
                                If Trim(f_ReturnValuesC(23, 1)) = "Y" Then
                                    row.c_crdalert = True
                                End If
                                Exit For
                            End If
                        Next
                    End If
                Next

            End With
        End If

    End Sub

    '************************************************************
    'Print
    '************************************************************
    Private Sub SubUpdPrtQue()
        ' Builds the print queue in v_cLostSalesUpdAry (500 rows of code and action) from
        ' vp_DeletedCodes, then flushes it through OrderUpdates with retries.
        Dim cWhereClause As String = "" : Dim p_Counter As Integer = 0
        'CLEAR OUT THE PRINT QUE ARRAY
        For p_Counter = 0 To (500 - 1)
            ' Both columns are cleared for all 500 rows so the empty-slot search below starts from
            ' row 0 each call.
            v_cLostSalesUpdAry(p_Counter, 0) = ""
            v_cLostSalesUpdAry(p_Counter, 1) = ""
        Next
        Dim cCodeToAdd As String = ""
        Dim iKountNextEmptyItem As Integer = 0
        'UPDATE PRINT QUE FIRST
        For p_Counter = 50 To (100 - 1)
            ' Indexes 50 to 99 of vp_DeletedCodes are queued before indexes 0 to 49, which
            ' f_SetUpDelete fills, so they occupy the lower rows of the print queue.
            If Not ValidationUtilities.f_IsStringEmpty(vp_DeletedCodes(p_Counter)) Then
                cCodeToAdd = ""
                For iKountNextEmptyItem = 0 To (500 - 1)
                    If ValidationUtilities.f_IsStringEmpty(v_cLostSalesUpdAry(iKountNextEmptyItem, 0)) Then
                        ' Only the first eight characters of the stored code are queued, each
                        ' marked "U" in the second column.
                        v_cLostSalesUpdAry(iKountNextEmptyItem, 0) = Mid(vp_DeletedCodes(p_Counter), 1, 8)
                        v_cLostSalesUpdAry(iKountNextEmptyItem, 1) = "U"
                        Exit For
                    End If
                Next
            End If
        Next

        For p_Counter = 0 To (50 - 1)
            If Not ValidationUtilities.f_IsStringEmpty(vp_DeletedCodes(p_Counter)) Then
                cCodeToAdd = ""
                For iKountNextEmptyItem = 0 To (500 - 1)
                    If ValidationUtilities.f_IsStringEmpty(v_cLostSalesUpdAry(iKountNextEmptyItem, 0)) Then
                        v_cLostSalesUpdAry(iKountNextEmptyItem, 0) = Mid(vp_DeletedCodes(p_Counter), 1, 8)
                        v_cLostSalesUpdAry(iKountNextEmptyItem, 1) = "U"
                        Exit For
                    End If
                Next
            End If
        Next
        'CALL UPDATE MODULE AND UPDATE THIS RECORD
        If Not ValidationUtilities.f_IsStringEmpty(v_cLostSalesUpdAry(0, 0)) Then
            ' Up to six attempts (p_TrdInsert 0 to 5) are made. The loop stops on the first
            ' attempt that does not report "NOGOOD".
            For p_TrdInsert As Short = 0 To 5
                ' Slot 8 is reset to "GOOD" before every attempt so a failure left from the
                ' previous try is not read as this try's result.
                Call p_PassValuesC(8, "GOOD")

                Using OrderUpdatesForm As New OrderUpdates
                    OrderUpdatesForm.ReceiveVars("UpdPrintQue", Date.Now, NoAry)
                    OrderUpdatesForm.TopLevel = True
                    OrderUpdatesForm.ShowDialog()
                End Using

                If Trim(f_ReturnValuesC(8, 1)) <> "NOGOOD" Then
                    Exit For
                Else
                    ' Attempts 0 to 4 prepare the retry question in v_Msg and v_MsgIcon. The sixth
                    ' failure shows the give-up message through p_GetOkOnly.
                    If p_TrdInsert < 5 Then
                        v_Msg = "Unable to update PrintQue, most likely another user has updated the table before you did... The system is designed to try at least 5 times before giving up, so you should select YES to try again... Would you like to try to update again?"
                        v_MsgIcon = 3
                        If v_ans = "No" Then
                        End If
                    Else
                        v_Msg = "Unable to update one or more Orders into the Print Queue, you should record this transaction... Make sure it gets printed..."
                        v_MsgIcon = 1
                        Call p_GetOkOnly() 'MUST BE BEFORE PASSSNGvariables
                    End If
                End If
            Next
        End If
    End Sub

    ''**************************************************************************************
    '**** add supplier code to the control and prevent program from crashing
    ''**************************************************************************************
    Private Sub AnyDataGridView_DataError(sender As Object, e As DataGridViewDataErrorEventArgs)

        ' Shows v_DataGridMessage instead of the grid's default data error dialog. The event
        ' arguments are left as they arrive.
        v_Msg = v_DataGridMessage
        v_MsgIcon = 3
        Call p_GetOkOnly()
    End Sub

    ''' <summary>
    ''' Keeps the 500-row by 10-column v_cInventoryUpdAry queue. "Empty" clears it, "AddCode"
    ''' appends one item, "Update" sends the queue through OrderUpdates, and any other cDoWhat
    ''' returns without changes.
    ''' </summary>
    Private Sub f_SetInvtItemAryUpd(ByVal cDoWhat As String, ByVal cUpdCode As String, ByVal cItemKey As String, ByVal cValue1 As String, ByVal cValue2 As String, ByVal cValue3 As String, ByVal cValue4 As String, ByVal cUpdCode2 As String, ByVal cUpdCode3 As String)
        Dim v_WhichItem As Integer = 0
        Dim p_Counter As Integer = 0
        'cDoWhat=  ADDS A CODE TO THE ARRAY
        'cDoWhat = Empty = TO EMPTY THE ARRAY
        'cDoWhat = UPDATE = TO UPDATE THE RECORDS IN THE SYSTEM

        For p_Counter = 0 To (500 - 1)
            ' Finds the first row whose code column is empty; "AddCode" writes there, so rows stay
            ' contiguous from index 0.
            If v_cInventoryUpdAry(p_Counter, 0) = "" Then
                v_WhichItem = p_Counter
                Exit For
            End If
        Next

        Select Case Trim(cDoWhat)
            Case "Empty"
                ' All ten columns are cleared, including column 8, which AddCode never sets.
                For p_Counter = 0 To (500 - 1)
                    v_cInventoryUpdAry(p_Counter, 0) = ""
                    v_cInventoryUpdAry(p_Counter, 1) = ""
                    v_cInventoryUpdAry(p_Counter, 2) = ""
                    v_cInventoryUpdAry(p_Counter, 3) = ""
                    v_cInventoryUpdAry(p_Counter, 4) = ""
                    v_cInventoryUpdAry(p_Counter, 5) = ""
                    v_cInventoryUpdAry(p_Counter, 6) = ""
                    v_cInventoryUpdAry(p_Counter, 7) = ""
                    v_cInventoryUpdAry(p_Counter, 8) = ""
                    v_cInventoryUpdAry(p_Counter, 9) = ""
                Next
            Case "AddCode"
                v_cInventoryUpdAry(v_WhichItem, 0) = cUpdCode '.Code
                v_cInventoryUpdAry(v_WhichItem, 1) = cItemKey '.ItemKey
                v_cInventoryUpdAry(v_WhichItem, 2) = cValue1 '.cValue1
                v_cInventoryUpdAry(v_WhichItem, 3) = cValue2 '.cValue2
                v_cInventoryUpdAry(v_WhichItem, 4) = cValue3 '.cValue3
                v_cInventoryUpdAry(v_WhichItem, 5) = cValue4 '.cValue4
                v_cInventoryUpdAry(v_WhichItem, 6) = cUpdCode2 'MAYBE ONLY HAVE 2 UPDS
                v_cInventoryUpdAry(v_WhichItem, 7) = cUpdCode3 'MAYBE ONLY HAVE 2 UPDS
                ' Column 9 is set to "U" for every added item, marking it as a row to apply.
                v_cInventoryUpdAry(v_WhichItem, 9) = "U" 'Telling us to update a file
            Case "Update"
                'CALL UPDATE MODULE AND UPDATE THIS RECORD
                If Not ValidationUtilities.f_IsStringEmpty(v_cInventoryUpdAry(0, 0)) Then
                    ' Runs only when row 0 has a code. It uses the same six-attempt pattern as
                    ' SubUpdPrtQue, with slot 8 reset to "GOOD" before each UpdItems pass and read
                    ' back afterward.
                    For p_TrdInsert As Short = 0 To 5
                        Call p_PassValuesC(8, "GOOD")
                        Using OrderUpdatesForm As New OrderUpdates
                            OrderUpdatesForm.ReceiveVars("UpdItems", Date.Now, NoAry)
                            OrderUpdatesForm.TopLevel = True
                            OrderUpdatesForm.ShowDialog()
                        End Using

                        If Trim(f_ReturnValuesC(8, 1)) <> "NOGOOD" Then
                            Exit For
                        Else
                            ' Attempts below 5 only prepare a retry question; the sixth failure
                            ' shows the inventory failure message.
                            If p_TrdInsert < 5 Then
                                v_Msg = "Unable to update General Journal, most likely another user has updated the table before you did... The system is designed to try at least 5 times before giving up, so you should select YES to try again... Would you like to try to update again?"
                                v_MsgIcon = 3
                                If v_ans = "No" Then
                                End If
                            Else
                                v_Msg = "Unable to update one or more Inventory Items, you should record this transaction... Please contact System Administrator..."
                                v_MsgIcon = 1
                                Call p_GetOkOnly() 'MUST BE BEFORE PASSSNGvariables
                            End If
                        End If
                    Next
                End If
            Case Else
                Exit Sub
        End Select
    End Sub

    Private Sub f_SetTrackOrdersAryUpd(ByVal cDoWhat As String, ByVal cUpdCode As String)
        'CREATING SUBROUTINE TO SKIP OVER EDIT PRC IF WE ARE UPDATING (.ITEMS)
        'DOWHAT=OPTION TO TURN SKIP ON OF OFF (ON=ADD, OFF=EMPTY) AND(UPD=TRANSACTION)
        Select Case Trim(cDoWhat)
            ' Clears all 14 columns of the 50 rows in v_cTrackOrderUpdAry and leaves at once.
            Case "Empty"
                For p_Counter As Integer = 0 To (50 - 1)
                    v_cTrackOrderUpdAry(p_Counter, 0) = ""
                    v_cTrackOrderUpdAry(p_Counter, 1) = ""
                    v_cTrackOrderUpdAry(p_Counter, 2) = ""
                    v_cTrackOrderUpdAry(p_Counter, 3) = ""
                    v_cTrackOrderUpdAry(p_Counter, 4) = ""
                    v_cTrackOrderUpdAry(p_Counter, 5) = ""
                    v_cTrackOrderUpdAry(p_Counter, 6) = ""
                    v_cTrackOrderUpdAry(p_Counter, 7) = ""
                    v_cTrackOrderUpdAry(p_Counter, 8) = ""
                    v_cTrackOrderUpdAry(p_Counter, 9) = ""
                    v_cTrackOrderUpdAry(p_Counter, 10) = ""
                    v_cTrackOrderUpdAry(p_Counter, 11) = ""
                    v_cTrackOrderUpdAry(p_Counter, 12) = ""
                    v_cTrackOrderUpdAry(p_Counter, 13) = ""
                Next
                Exit Sub

            Case "AddCode"
                ' The invoice number is trimmed for matching, but column 0 stores the untrimmed
                ' text box value.
                Dim cThisInvNo As String = Trim(C_invnoTextBox.Text)
                Dim iFoundExistingItem As Integer = 0 : Dim iFoundEmptyItem As Integer = 0

                ' The scan stops at the first row holding this invoice or the first empty row,
                ' whichever comes first. A repeat AddCode for the same order therefore overwrites
                ' its earlier row instead of adding a second.
                For p_Counter As Integer = 0 To (50 - 1)
                    If Trim(v_cTrackOrderUpdAry(p_Counter, 0)) = cThisInvNo Then 'found a match to existing item in ary
                        iFoundEmptyItem = p_Counter

                        Exit For
                    End If
                    If Trim(v_cTrackOrderUpdAry(p_Counter, 0)) = "" Then 'found an empty item in ary
                        iFoundEmptyItem = p_Counter
                        Exit For
                    End If
                Next

                'END SECTION TO CK IF ITEM IS ALREADY IN ARRAY
                v_cTrackOrderUpdAry(iFoundEmptyItem, 0) = C_invnoTextBox.Text
                ' Columns 1 to 13 snapshot the order's current screen fields. Column 8 holds the
                ' first three characters of v_UserSelName and column 11 starts as "Good".
                v_cTrackOrderUpdAry(iFoundEmptyItem, 1) = C_custnoTextBox.Text
                v_cTrackOrderUpdAry(iFoundEmptyItem, 2) = C_dteaddedTextBox.Text
                v_cTrackOrderUpdAry(iFoundEmptyItem, 3) = C_dteupdatedTextBox.Text
                v_cTrackOrderUpdAry(iFoundEmptyItem, 4) = C_totsaleTextBox.Text
                v_cTrackOrderUpdAry(iFoundEmptyItem, 5) = C_typeorderTextBox.Text
                v_cTrackOrderUpdAry(iFoundEmptyItem, 6) = C_statcodeTextBox.Text
                v_cTrackOrderUpdAry(iFoundEmptyItem, 7) = C_userctTextBox.Text
                v_cTrackOrderUpdAry(iFoundEmptyItem, 8) = Mid(v_UserSelName, 1, 3)

                v_cTrackOrderUpdAry(iFoundEmptyItem, 9) = C_companyTextBox.Text
                v_cTrackOrderUpdAry(iFoundEmptyItem, 10) = C_warehouseTextBox.Text
                v_cTrackOrderUpdAry(iFoundEmptyItem, 11) = "Good"
                v_cTrackOrderUpdAry(iFoundEmptyItem, 12) = C_discbalTextBox.Text
                v_cTrackOrderUpdAry(iFoundEmptyItem, 13) = C_routeTextBox.Text

                ' Column 3 is written in order, with later rules winning: an order type containing
                ' "C" uses the confirm date, a status containing "P" then uses the ship date, and
                ' cUpdCode "D" finally uses today's date.
                If Main.f_IsThisCharPresent("C", C_typeorderTextBox.Text) Then
                    Call f_ReturnStrDate(True, C_dteconfirmDateTimePicker.Value)
                    v_cTrackOrderUpdAry(iFoundEmptyItem, 3) = v_StrToDayDate 'UPDATE TRACKING FILE
                End If
                'INSERT DATE WHEN SHIPPED
                If Main.f_IsThisCharPresent("P", C_statcodeTextBox.Text) Then
                    Call f_ReturnStrDate(True, C_dteshipDateTimePicker.Value)
                    v_cTrackOrderUpdAry(iFoundEmptyItem, 3) = v_StrToDayDate 'UPDATE TRACKING FILE
                End If

                ' A "D" code also forces the status column to "D", whatever the status box holds.
                If cUpdCode = "D" Then
                    v_cTrackOrderUpdAry(iFoundEmptyItem, 6) = "D"
                    Call f_ReturnStrDate(True, Date.Now)
                    v_cTrackOrderUpdAry(iFoundEmptyItem, 3) = v_StrToDayDate 'UPDATE TRACKING FILE
                End If

            Case "UnDoCode"
                Dim cThisInvNo2 As String = Trim(C_invnoTextBox.Text)
                ' Marks the matching row "Skip" in column 11 without removing it. The search stops
                ' at the first empty row because AddCode fills rows from the front.
                For p_Counter As Integer = 0 To (50 - 1)
                    If Trim(v_cTrackOrderUpdAry(p_Counter, 0)) = cThisInvNo2 Then 'found a match to existing item in ary
                        v_cTrackOrderUpdAry(p_Counter, 11) = "Skip"
                        Exit Sub
                    End If
                    If v_cTrackOrderUpdAry(p_Counter, 0) = "" Then 'found an empty item in ary
                        Exit Sub
                    End If
                Next

            Case "Update"
                If Not ValidationUtilities.f_IsStringEmpty(v_cTrackOrderUpdAry(0, 0)) Then
                    Dim p_TrdInsert As Integer = 0
                    ' The track-order flush goes through GLUpdates with "TrackOrderUpd" in a
                    ' single attempt, with no retry loop.
                    Using GLUpdatesForm As New GLUpdates
                        GLUpdatesForm.ReceiveVars("TrackOrderUpd")
                        GLUpdatesForm.TopLevel = True
                        GLUpdatesForm.ShowDialog()
                    End Using
                    ' The result is read from slot 9, not slot 8, and only its first six
                    ' characters are compared with "NOGOOD".
                    If Mid(f_ReturnValuesC(9, 1), 1, 6) = "NOGOOD" Then
                        v_Msg = "Unable to Update TrackOrders... Check with administrator..."
                        v_MsgIcon = 1
                        Call p_GetOkOnly() 'MUST BE BEFORE PASSSNGvariables
                    End If
                End If

        End Select

    End Sub

    '*************************************************************************
    'SubUpdateDeleted
    '*************************************************************************
    Private Sub f_SetUpDelete(ByVal v_SetID As String)
        ' Indexes 0 to 49 of vp_DeletedCodes hold deleted order numbers. "Empty" clears only that
        ' range, leaving the 50 to 99 and 500 to 599 ranges intact.
        If v_SetID = "Empty" Then
            For p_Counter As Integer = 0 To (50 - 1)
                vp_DeletedCodes(p_Counter) = ""
            Next
            Exit Sub
        End If
        If v_SetID = "AddCode" Then
            ' Stores the current invoice number in the first empty slot, with no duplicate check.
            ' When all 50 slots are taken, nothing is stored.
            For p_Counter As Integer = 0 To (50 - 1)
                If ValidationUtilities.f_IsStringEmpty(vp_DeletedCodes(p_Counter)) Then
                    vp_DeletedCodes(p_Counter) = C_invnoTextBox.Text
                    Exit Sub
                End If
            Next
        End If
    End Sub
    '****************************************************************
    'UpdateFile
    '****************************************************************

    Private Sub SubLostSales(ByVal cInvNo As String)

        ' Moving the binding source makes DetailC_invnoTextBox show each detail row in turn.
        ' f_SetLostSalesAryUpd("AddCode", "3") is called once per detail line whose trimmed
        ' invoice number equals cInvNo.
        Me.DetailsBindingSource.MoveFirst()

        For p_Counter As Integer = 0 To Me.DetailsBindingSource.Count - 1 'Change to match tablename with identity
            If Trim(DetailC_invnoTextBox.Text) = Trim(cInvNo) Then
                Call f_SetLostSalesAryUpd("AddCode", "3")
            End If
            Me.DetailsBindingSource.MoveNext()
        Next
        ' Returns to the first detail row so the bound controls are left on a known record after
        ' the scan.
        Me.DetailsBindingSource.MoveFirst()

    End Sub

    ''' <summary>
    ''' The lost-sales queue for this screen's current line (Main.p_SetLostSalesAryUpd).
    ''' </summary>
    Private Sub f_SetLostSalesAryUpd(ByVal cDoWhat As String, ByVal cUpdCode As String)
        p_SetLostSalesAryUpd(cDoWhat, cUpdCode, DetailsBindingSource, DetailC_discid6TextBox, OrdersDataSet.LostSales)
    End Sub
    '************************************************************
    'p_SetApplyMast 
    '**********************************************************************
    'THIS IS USED TO SET OTHER TRANSACTION OPTIONS
    'THIS WILL BE USED TO CK WHEN ALL VARIABLES ARE INPUTTED
    'THEREFORE, AS LONG AS THERE IS ONE BLANK, THEN WON'T TURN ON
    'WHEN NEEDED, IT WILL BE TURNED ON BY:  SUB SetApplyMast
    '**********************************************************************
    Private Sub p_SetApplyMast()
        Dim p_Counter As Integer = 0
        ' Runs only after vp_InputHasChg is set; before that, neither the Apply button nor the
        ' updated date is changed.
        If vp_InputHasChg = True Then
            ' cFoundBlank stays True only when none of the five check boxes is Indeterminate and
            ' both the terms and ship-via boxes have text. Any gap turns it False.
            Dim cFoundBlank As Boolean = True

            If C_cashdiscCheckBox.CheckState = CheckState.Indeterminate Then
                cFoundBlank = False
            End If
            If C_salestaxCheckBox.CheckState = CheckState.Indeterminate Then
                cFoundBlank = False
            End If

            If C_taxitemCheckBox.CheckState = CheckState.Indeterminate Then
                cFoundBlank = False
            End If

            If C_shippingCheckBox.CheckState = CheckState.Indeterminate Then
                cFoundBlank = False
            End If

            If C_inhouseCheckBox.CheckState = CheckState.Indeterminate Then
                cFoundBlank = False
            End If

            If ValidationUtilities.f_IsStringEmpty(C_termsComboBox.Text) Then
                cFoundBlank = False
            End If

            If ValidationUtilities.f_IsStringEmpty(C_shipviaComboBox.Text) Then
                cFoundBlank = False
            End If

            ' With every field filled, Apply is enabled and C_dteupdatedTextBox is stamped with
            ' the string date that f_GetStrDate leaves in v_StrToDayDate.
            If cFoundBlank Then
                vp_IsApplyOn = True
                CmdApply.Enabled = True
                Call f_GetStrDate(True)
                C_dteupdatedTextBox.Text = v_StrToDayDate
            Else
                'MAKE SURE IF APPLY YEN, THEN WE TURN OF (GAVE BACK OPTION TO EXIT
                If CmdApply.Enabled = True Then
                    ' Apply is turned off again as soon as a field goes blank, which also sets
                    ' vp_IsApplyOn back to False.
                    CmdApply.Enabled = False
                    vp_IsApplyOn = False
                End If

            End If
        End If
    End Sub

    Private Sub SetUpShipToVars(ByVal DoWhat As Boolean)
        ' Each ship-to vendor box that f_IsEnull flags is set to DBNull.Value.ToString, which is
        ' an empty string.
        If ValidationUtilities.f_IsEnull(ShipToC_mdvendorTextBox.Text) Then 'Added 1.6.28
            ShipToC_mdvendorTextBox.Text = System.DBNull.Value.ToString
        End If
        If ValidationUtilities.f_IsEnull(ShipToC_mbvendorTextBox.Text) Then 'Added 1.6.28
            ShipToC_mbvendorTextBox.Text = System.DBNull.Value.ToString
        End If
        If ValidationUtilities.f_IsEnull(ShipToC_glvendorTextBox.Text) Then 'Added 1.6.28
            ShipToC_glvendorTextBox.Text = System.DBNull.Value.ToString
        End If
        If ValidationUtilities.f_IsEnull(ShipToC_fbvendorTextBox.Text) Then 'Added 1.6.28
            ShipToC_fbvendorTextBox.Text = System.DBNull.Value.ToString
        End If

        If DoWhat = True Then
            vp_UpdTotals = True
            C_userctTextBox.Text = Mid(v_UserSelName, 1, 3)
            C_custnoTextBox.Text = BillingC_custnoTextBox.Text
            C_shipnoTextBox.Text = ShipToC_shipnoTextBox.Text
            ' When the trimmed address is longer than 100 characters, the text is cut to its first
            ' 99.
            If CShort(Len(Trim(C_addressTextBox.Text))) > 100 Then
                C_addressTextBox.Text = Mid(C_addressTextBox.Text, 1, 99)
            End If

            Call f_GetStrDate(True)
            ' Character 49 of v_UserDefaults holds the default number of days until the order is
            ' required. A value the digit check rejects becomes "0", so the required date is
            ' today.
            Dim v_UserReqDays As String = Mid(v_UserDefaults, 49, 1)
            If Not Main.f_IsThisCharPresent("0123456789", v_UserReqDays) Then
                v_UserReqDays = "0"
            End If
            Dim v_UserReqDate As Short = 0
            Short.TryParse(v_UserReqDays, v_UserReqDate)
            ' For example, a stored "3" sets the picker to three days from now before
            ' f_ReturnMidNightOrDay adjusts its time.
            C_dterequireDateTimePicker.Value = Date.Now.AddDays(v_UserReqDate)
            Call f_ReturnStrDate(False, C_dterequireDateTimePicker.Value)
            C_dterequireDateTimePicker.Value = f_ReturnMidNightOrDay(True, C_dterequireDateTimePicker.Value)

            C_inhouseCheckBox.CheckState = System.Windows.Forms.CheckState.Unchecked
            C_cashdiscCheckBox.CheckState = System.Windows.Forms.CheckState.Checked
            C_taxitemCheckBox.CheckState = System.Windows.Forms.CheckState.Unchecked
            ' New orders start with cash discount on and in-house, sales tax, shipping and quote
            ' conversion off. The tax-item flag copies the billing account's setting.
            If BillingC_taxitemCheckBox.CheckState = CheckState.Checked Then
                C_taxitemCheckBox.CheckState = System.Windows.Forms.CheckState.Checked
            End If
            C_salestaxCheckBox.CheckState = System.Windows.Forms.CheckState.Unchecked
            C_shippingCheckBox.CheckState = System.Windows.Forms.CheckState.Unchecked
            C_convquoteCheckBox.CheckState = System.Windows.Forms.CheckState.Unchecked

        End If
    End Sub
    Private Sub m_ShipToDone_Click(sender As System.Object, e As System.EventArgs)
        Call CmdsForPanel(True)
    End Sub
    Private Sub C_dteshipDateTimePicker_ValueChanged(sender As System.Object, e As System.EventArgs) Handles C_dteshipDateTimePicker.ValueChanged
        'IF THEY HAVE STARTED TYPING, THEN P_SETAPPLY
        If vp_InputHasChg Then
            ' p_SetApplyMast checks vp_InputHasChg itself as well, so this outer test only avoids
            ' the call.
            Call p_SetApplyMast()
        End If

    End Sub
    Private Sub C_dteconfirmDateTimePicker_ValueChanged(sender As System.Object, e As System.EventArgs) Handles C_dteconfirmDateTimePicker.ValueChanged
        'IF THEY HAVE STARTED TYPING, THEN P_SETAPPLY
        If vp_InputHasChg Then
            Call p_SetApplyMast()
        End If
    End Sub
    '*******************************************************************************
    '*******************************************************************************

    Private Sub f_SetUpBackOrd(ByVal v_SetID As String)
        ' Indexes 500 to 599 of vp_DeletedCodes hold back orders. "Empty" clears only that range.
        If v_SetID = "Empty" Then
            For p_Counter As Integer = 500 To (600 - 1)
                vp_DeletedCodes(p_Counter) = ""
            Next
            Exit Sub
        End If
        If v_SetID = "AddCode" Then
            ' An order is added at most once. Its first eight stored characters are compared with
            ' the untrimmed invoice box, and a match cancels the add.
            Dim bProceedWithAddCodeToBO As Boolean = True
            For p_Counter As Integer = 500 To (600 - 1)
                If Not ValidationUtilities.f_IsStringEmpty(vp_DeletedCodes(p_Counter)) Then
                    If Mid(vp_DeletedCodes(p_Counter), 1, 8) = C_invnoTextBox.Text Then
                        bProceedWithAddCodeToBO = False
                        Exit For
                    End If
                End If
            Next

            If bProceedWithAddCodeToBO Then
                ' The trimmed invoice number goes into the first empty back-order slot. When all
                ' 100 slots are used, nothing is stored.
                For p_Counter As Integer = 500 To (600 - 1)
                    If ValidationUtilities.f_IsStringEmpty(vp_DeletedCodes(p_Counter)) Then
                        vp_DeletedCodes(p_Counter) = Trim(C_invnoTextBox.Text)
                        Exit Sub
                    End If
                Next
            End If
        End If
    End Sub

    '*******************************************************************************
    Private Sub m_GetNextPanelOrdNo_Validated(ByVal sender As Object, e As EventArgs) Handles m_GetNextPanelOrdNo.Validated
        Dim nLength As Short = 0
        m_GetNextSearch.Enabled = False
        ' The search button stays disabled unless a non-blank order number was entered.
        If ValidationUtilities.f_IsStringEmpty(m_GetNextPanelOrdNo.Text) Then
            m_GetNextPanelOrdNo.Text = ""
            Exit Sub
        End If

        Dim cThisField As String = Trim(m_GetNextPanelOrdNo.Text)
        ' Left-pads with zeros and keeps the last eight characters. For example, "123" becomes
        ' "0000000123" with length 10, and Mid from position 3 gives "00000123". Longer input
        ' keeps only its last eight characters.
        cThisField = "0000000" & cThisField
        nLength = Len(cThisField)
        m_GetNextPanelOrdNo.Text = Mid(cThisField, (nLength - 7), 8)
        m_GetNextPanelOrdNo.Refresh()
        m_GetNextSearch.Enabled = True
        m_GetNextSearch.Focus()

    End Sub

    Private Sub m_GetNextSearch_Click(sender As System.Object, e As System.EventArgs) Handles m_GetNextSearch.Click
        ' m_DataTablesUpd is set just before TrdLoadTables runs for the order number entered in
        ' the panel.
        m_DataTablesUpd = "123456789012TL"
        Call TrdLoadTables()
    End Sub

#End Region

End Class
