Imports System.Data.SqlClient
Partial Public Class EditOrders
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs the checks only while vp_InputHasChg is set. A terms choice is either refused and
    ''' reverted, or accepted and followed by the discount and link refresh.
    ''' </summary>
    Private Sub C_termsComboBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C_termsComboBox.SelectedIndexChanged
        If vp_InputHasChg Then
            Dim vl_IsValidEntry As Boolean
            vl_IsValidEntry = False
            ' Only users whose 41st option character is N are checked against the lock list. For
            ' all other users vl_IsValidEntry stays False and the choice is accepted.
            If GetChar(v_UsersOptions, 41) = "N" Then
                For vl_Index As Integer = 0 To 74
                    ' The lock list ends at the first empty entry.
                    If f_IsStringEmpty(vp_LockTermsAry(vl_Index)) Then Exit For
                    If Trim(vp_LockTermsAry(vl_Index)) = Trim(C_termsComboBox.Text) Then
                        vl_IsValidEntry = True
                        Exit For
                    End If
                Next
            End If
            ' A True value here means the chosen terms matched a locked entry, so the choice is
            ' refused.
            If vl_IsValidEntry Then
                v_Msg = "Security Restriction – This user account does not have permissions to select this Terms.. Please contact Administrator..."
                v_MsgIcon = 3
                p_GetOkOnly()
                ' Clearing the flag around the revert keeps the SelectedIndexChanged raised by the
                ' revert from running this check again.
                vp_InputHasChg = False
                C_termsComboBox.SelectedIndex = vp_oldTermsIndex
                vp_InputHasChg = True
            Else
                vp_oldTermsIndex = C_termsComboBox.SelectedIndex
                CalCashDiscount()
                SetUp_SelCC_Link()
                '...ServerTasks setup to create 008 Web Order be converted to Confirm Order
                If Mid(C_termsComboBox.Text, 1, 3) = "008" AndAlso v_ClientLicenseID = "001248" AndAlso C_arcodeTextBox.Text = "A" Then
                    ' For one license, terms starting with 008 on an account whose arcode is A
                    ' prepare the web order for confirmation, then call CmdsOnOff with only its
                    ' fourth flag true.
                    TestForWebOrders("C")
                    CmdsOnOff(False, False, False, True, False)
                End If
            End If
        End If
    End Sub

    Private Sub C_termsComboBox_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C_termsComboBox.Enter
        ' Enter fires before the user changes the selection, so this holds the last accepted
        ' index.
        vp_oldTermsIndex = C_termsComboBox.SelectedIndex
    End Sub

#Region "Order Type Conversion"

    ''' <summary>
    ''' Does nothing when OnOff is False. Clearing the change flags first keeps binding updates
    ''' caused by the new filters from being handled as user edits.
    ''' </summary>
    Private Sub UnFilterAll(ByVal OnOff As Boolean)
        If OnOff Then
            vp_InputHasChg = False
            vp_InputHasChgCell = False
            Dim vl_Filter As String
            ' Each NOT LIKE filter replaces any narrower filter with one that every key other than
            ' the literal passes, so all loaded rows become visible again.
            vl_Filter = "(c_itemno NOT LIKE 'XXZXZXZXDXZZDFX')"
            InventoryBindingSource.Filter = vl_Filter
            vl_Filter = "(c_invno NOT LIKE 'XXZXZXZX')"
            MasterBindingSource.Filter = vl_Filter
            InvoiceBindingSource.Filter = vl_Filter
            vl_Filter = "(c_invno NOT LIKE 'XXZXZXZX')"
            DetailsBindingSource.Filter = vl_Filter
            vl_Filter = "(c_custno NOT LIKE 'XXZXZX')"
            BillingBindingSource.Filter = vl_Filter
        End If
    End Sub

    ''' <summary>
    ''' Rewrites every live detail line of the current invoice to the target type and status. It
    ''' also sets vp_IsChops, starts back-order setup, and prepares lines for a confirm order.
    ''' </summary>
    Private Sub SubUpdOrdType(ByVal vp_ConVertTo As String, ByVal vp_StatCode As String)
        Dim vl_DataTable As DataTable
        Dim vl_SQLstr As String
        vl_DataTable = OrdersDataSet.Details
        vl_SQLstr = ""
        ' Only rows whose invoice number equals the trimmed invoice box text are changed. Rows
        ' already marked D are left alone.
        vl_SQLstr = Trim(C_invnoTextBox.Text)
        vp_IsChops = False
        ' vl_Row is typed as Object here, so the typed-row properties are resolved at run time.
        For Each vl_Row In vl_DataTable.Rows
            If vl_Row.c_invno = vl_SQLstr And vl_Row.c_statcode <> "D" Then
                vl_Row.c_typeorder = vp_ConVertTo
                vl_Row.c_statcode = vp_StatCode
                ' Moving to status P stamps each line's ship date with the require date.
                If vp_StatCode = "P" Then vl_Row.c_dteship = C_dterequireDateTimePicker.Value
                ' f_SetUpBackOrd is called once for each qualifying line that has a back-ordered
                ' quantity above zero.
                If vp_ConVertTo = "S" And vp_StatCode = "P" AndAlso f_IsGreaterThanZeroDec(vl_Row.c_qtyback) Then
                    f_SetUpBackOrd("AddCode")
                End If
                If Trim(vl_Row.c_type) = "Moulding" And (Trim(vl_Row.c_typesale) = "Chop" Or Trim(vl_Row.c_typesale) = "Join") Then
                    vp_IsChops = True
                End If
                If Trim(vl_Row.c_type) = "Custom Kit" Or Trim(vl_Row.c_type) = "Finish-BOM" Then
                    vp_IsChops = True
                End If
                '... This has no effect on web orders at this time
                If vp_CreateConfirmOrder And C_typeorderTextBox.Text = "C" Then
                    ' The condition does not change inside the loop. So whenever a confirm order
                    ' is being created, vp_IsChops always ends False, whatever the lines hold.
                    vp_IsChops = False
                    ' A line flagged Y ships its full ordered quantity. The flag is then set to N,
                    ' so running the conversion again does not copy the quantity again.
                    If vl_Row.c_discid6 = "Y" Then vl_Row.c_qtyship = vl_Row.c_qtyord
                    vl_Row.c_discid6 = "N"
                    vl_Row.c_done = True
                    If m_LoadOutCheckBox.CheckState = CheckState.Checked Then
                        vl_Row.c_ship = True
                    Else
                        vl_Row.c_ship = False
                    End If
                End If
                ' Open W or B conversions carry the picked require date onto every line.
                If f_IsThisCharPresent("WB", vp_ConVertTo) And vp_StatCode = "O" AndAlso _
                    (C_typeorderTextBox.Text = "W" Or C_typeorderTextBox.Text = "B") Then
                    vl_Row.c_dterequire = C_dterequireDateTimePicker.Value
                End If
            End If
        Next
    End Sub

#End Region

#Region "Update INvt"

    ''' <summary>
    ''' Works in four passes over the detail table. It marks the lines of deleted invoices D,
    ''' releases their allocation from inventory, removes the D rows, and then re-applies allocation
    ''' and on-hand changes for the invoices in the upper half of vp_DeletedCodes. Inventory values
    ''' are edited through the bound item text boxes, so each change depends on FillByKeyID and the
    ''' binding position landing on the requested item.
    ''' </summary>
    Private Sub SubUpdateInvt()
        Dim vl_DataTable As DataTable
        Dim vl_SQLstr As String
        vl_DataTable = OrdersDataSet.Details
        vl_SQLstr = ""
        '...removed kits for deleted items
        For vl_LoopCnt As Integer = 0 To 49
            If Not f_IsStringEmpty(vp_DeletedCodes(vl_LoopCnt)) Then
                vl_SQLstr = vp_DeletedCodes(vl_LoopCnt)
                For Each vl_Row In vl_DataTable.Rows
                    If vl_Row.RowState <> DataRowState.Deleted AndAlso vl_Row.c_invno = vl_SQLstr Then
                        vl_Row.c_statcode = "D"
                        ' Kit, Finish-BOM and frame lines also hand their invoice and item to
                        ' f_SetUpKits.
                        If Trim(vl_Row.c_type) = "Custom Kit" Or Trim(vl_Row.c_type) = "Finish-BOM" Or Trim(vl_Row.c_type) = "Custom Frame" Then
                            f_SetUpKits("AddCode", vl_Row.c_invno, vl_Row.c_itemno)
                        End If
                    End If
                Next
            End If
        Next vl_LoopCnt

        Dim vl_Str As String
        Dim vl_Dec1, vl_Dec2, vl_Dec3 As Decimal
        vl_Str = ""
        vl_Dec1 = 0.0 : vl_Dec2 = 0.0 : vl_Dec3 = 0.0
        Dim vl_ConVertTo, vl_StatCode As String
        vl_ConVertTo = ""
        vl_StatCode = ""
        For Each vl_Row As DataRow In vl_DataTable.Rows
            ' Only D lines that are not Misc, not of type Q or R, and have an aloc2 above zero
            ' release stock.
            If vl_Row.RowState <> DataRowState.Deleted AndAlso (vl_Row("c_statcode") = "D" And Trim(vl_Row("c_class")) <> "Misc" _
                And vl_Row("c_typeorder") <> "Q" And vl_Row("c_typeorder") <> "R" _
                And f_IsGreaterThanZeroDec(vl_Row("c_aloc2"))) Then
                vl_Str = vl_Row("c_invtkeyid")
                ' TryParse leaves 0 when a value does not parse, so a blank field releases nothing
                ' instead of failing.
                Decimal.TryParse(vl_Row("c_aloc"), vl_Dec1)
                Decimal.TryParse(vl_Row("c_aloc2"), vl_Dec2)
                InventoryTableAdapter.FillByKeyID(Me.InventoryDataSet.Inventory, vl_Str)
                Me.InventoryBindingSource.Position = InventoryBindingSource.Find("c_keyid", vl_Str)
                ' The key box check confirms the item was found. When Find fails, the current item
                ' differs and the line is skipped.
                If ItemC_keyidTextBox.Text = vl_Str Then
                    Decimal.TryParse(ItemC_alocTextBox.Text, vl_Dec3)
                    ' Example: allocated 10.00 with aloc2 4 gives 6.00. An aloc2 of 12 would give
                    ' -2, which is clamped to 0.00.
                    vl_Dec3 = vl_Dec3 - vl_Dec2
                    If vl_Dec3 < 0 Then vl_Dec3 = 0
                    ItemC_alocTextBox.Text = vl_Dec3.ToString("N2")
                    Me.InventoryBindingSource.EndEdit()
                    ' Records the item key and both allocation figures with pass code 1 and action
                    ' D.
                    f_SetInvtItemAryUpd("AddCode", "1", vl_Str, vl_Dec1.ToString("N2"), vl_Dec2.ToString("N2"), "", "", "D", "na")
                End If
            End If
        Next

        '...delete the detail rows marked as deleted
        Dim vl_Deleted As Boolean
        vl_Deleted = True
        ' Rows are deleted one at a time and the scan restarts after each delete. Delete on a
        ' newly added row removes it from the collection, which would break a For Each that is
        ' still running.
        While vl_Deleted
            vl_Deleted = False
            For Each vl_Row As DataRow In vl_DataTable.Rows
                ' Rows already marked Deleted are skipped, because reading a field of a deleted
                ' row throws.
                If vl_Row.RowState <> DataRowState.Deleted AndAlso vl_Row("c_statcode") = "D" Then
                    vl_Row.Delete()
                    vl_Deleted = True
                    Exit For
                End If
            Next
        End While

        Dim vl_Str4, vl_UnitCost, vl_LoadDate, vl_UI As String
        Dim vl_Dec4, vl_Dec7, vl_Dec8 As Decimal
        Dim vl_Exists, vl_IsChops As Boolean
        vl_Exists = False
        vl_Str4 = ""
        vl_IsChops = False
        vl_Dec4 = 0.0 : vl_Dec7 = 0.0
        vl_UnitCost = ""
        vl_Dec8 = 0.0
        vl_LoadDate = ""
        vl_UI = ""

        Dim vl_ShipFrom As String = ""
        Dim vl_A_L_O_C As String = "0"
        Dim vl_UpDdiff As String = "N"

        For vl_LoopCnt = 50 To 99
            If Not f_IsStringEmpty(vp_DeletedCodes(vl_LoopCnt)) Then
                ' Only the first eight characters are used as the invoice number.
                vl_SQLstr = Mid(vp_DeletedCodes(vl_LoopCnt), 1, 8)
                vl_IsChops = False
                vl_Exists = True
                Me.MasterBindingSource.Position = MasterBindingSource.Find("c_invno", vl_SQLstr)
                ' If Find cannot position the master on that invoice, the whole code is skipped.
                If C_invnoTextBox.Text <> vl_SQLstr Then vl_Exists = False
                ' An in-house order is what lets its Finish-BOM lines be re-kitted and their usage
                ' added back to on-hand below.
                If vl_Exists And C_inhouseCheckBox.CheckState = CheckState.Checked Then vl_IsChops = True
                If vl_Exists Then
                    For Each vl_Row As DataRow In vl_DataTable.Rows
                        ' vl_Exists is reset for each row, so one skipped line does not cause the
                        ' next line to be skipped.
                        vl_Exists = True
                        If vl_Row.RowState <> DataRowState.Deleted AndAlso (vl_Row("c_statcode") <> "D" And vl_Row("c_invno") = vl_SQLstr) Then
                            vl_Str = vl_Row("c_invtkeyid")
                            Decimal.TryParse(vl_Row("c_aloc"), vl_Dec1)
                            ' vl_Dec2 keeps the line's previous aloc2 before it is overwritten
                            ' below. The allocation arithmetic later depends on this order.
                            Decimal.TryParse(vl_Row("c_aloc2"), vl_Dec2)
                            Decimal.TryParse(vl_Row("c_usage"), vl_Dec7)
                            Decimal.TryParse(vl_Row("c_cost"), vl_Dec8)
                            vl_ShipFrom = Mid(vl_Row("c_shipfrom"), 1, 3)
                            vl_Row("c_aloc2") = "0.00"
                            vl_Row("c_aloc3") = "0.00"
                            vl_ConVertTo = vl_Row("c_typeorder")
                            vl_StatCode = vl_Row("c_statcode")
                            Dim vl_Group As String = vl_Row("c_class")
                            vl_Str4 = vl_Row("c_type")
                            ' Lines other than Q and R now carry their full c_aloc as the new
                            ' aloc2. Q and R lines keep 0.00.
                            If vl_ConVertTo <> "Q" And vl_ConVertTo <> "R" Then vl_Row("c_aloc2") = vl_Row("c_aloc")
                            ' Open R lines and all Q lines do not touch inventory.
                            If vl_ConVertTo = "R" And vl_StatCode = "O" Then vl_Exists = False
                            If vl_ConVertTo = "Q" Then vl_Exists = False

                            If vl_Exists AndAlso (Trim(vl_Str4) = "Custom Kit" Or Trim(vl_Str4) = "Custom Frame") Then
                                Call f_SetUpKits("AddCode", vl_Row("c_invno"), vl_Row("c_itemno"))
                            End If

                            ' Misc lines do not touch inventory either, although their aloc2 has
                            ' already been reset.
                            If Trim(vl_Group) = "Misc" Then vl_Exists = False
                            If vl_Exists Then
                                InventoryTableAdapter.FillByKeyID(Me.InventoryDataSet.Inventory, vl_Str)
                                InventoryBindingSource.Position = InventoryBindingSource.Find("c_keyid", vl_Str)
                                If ItemC_keyidTextBox.Text <> vl_Str Then vl_Exists = False
                            End If
                            If vl_Exists Then
                                ' These are defaults that stand unless a branch below changes
                                ' them. R lines keep their allocation unchanged and report O.
                                vl_A_L_O_C = "O" : vl_UpDdiff = "O"

                                'if deleting finish-bm then restore kit components
                                If vl_IsChops And (Trim(vl_Str4) = "Finish-BOM") Then
                                    Call f_SetUpKits("AddCode", vl_Row("c_invno"), vl_Row("c_itemno"))
                                End If

                                Decimal.TryParse(ItemC_alocTextBox.Text, vl_Dec3)
                                Decimal.TryParse(ItemC_onhandTextBox.Text, vl_Dec4)
                                ' R with status P takes usage out of on hand. Example: on hand 50
                                ' and usage 3 give 47, with code R.
                                If vl_ConVertTo = "R" And vl_StatCode = "P" Then ' Move From Reject to Repair
                                    vl_A_L_O_C = "R"
                                    vl_Dec4 = vl_Dec4 + (vl_Dec7 * -1)
                                End If
                                If vl_ConVertTo = "S" And vl_StatCode = "P" Then
                                    If vl_IsChops And (Trim(vl_Str4) = "Finish-BOM") Then
                                        vl_A_L_O_C = "A"
                                        vl_Dec4 = vl_Dec4 + vl_Dec7
                                        vl_LoadDate = C_dterequireDateTimePicker.Value.ToLongDateString
                                        vl_UI = C_custnoTextBox.Text & ", Finish-BOM, " & C_userspTextBox.Text
                                        vl_Dec8 = vl_Dec8 * vl_Dec7
                                        vl_UnitCost = vl_Dec8.ToString("N2")
                                        Call f_SetJournalEntry("M", vp_GLprogCode, "W", "6", vl_SQLstr, vl_UnitCost, vl_LoadDate, vl_UI, "D")
                                        Call f_SetJournalEntry("S", vp_GLprogCode, "W", "4", vl_SQLstr, vl_UnitCost, vl_LoadDate, vl_UI, "C")
                                    Else
                                        ' S with status P also lowers on hand by usage, with code
                                        ' S.
                                        vl_A_L_O_C = "S"
                                        vl_Dec4 = vl_Dec4 - vl_Dec7
                                    End If
                                    ' When the line ships from a location whose first three
                                    ' characters differ from v_CompNo, four entries of cost times
                                    ' usage are posted. The first debit-credit pair uses the
                                    ' Reverse ShipFrom text and the second pair uses the plain
                                    ' ship-from text. Example: cost 2.50 and usage 4 post 10.00
                                    ' each.
                                    If vl_ShipFrom <> Mid(v_CompNo, 1, 3) Then
                                        f_ReturnStrDate(True, C_dterequireDateTimePicker.Value)
                                        ' The journal date is read from v_StrToDayDate after
                                        ' f_ReturnStrDate runs on the require date.
                                        vl_LoadDate = v_StrToDayDate
                                        vl_UI = "Reverse ShipFrom - " & Trim(vl_Row("c_shipfrom")) & " - " & Trim(vl_Row("c_itemno")) & " - " & C_custnoTextBox.Text
                                        vl_Dec8 = vl_Dec8 * vl_Dec7
                                        vl_UnitCost = vl_Dec8.ToString("N2")
                                        Call f_SetJournalEntry("M", vp_GLprogCode, "W", "6", vl_SQLstr, vl_UnitCost, vl_LoadDate, vl_UI, "D")
                                        Call f_SetJournalEntry("S", vp_GLprogCode, "W", "4", vl_SQLstr, vl_UnitCost, vl_LoadDate, vl_UI, "C")
                                        vl_UI = Trim(vl_Row("c_shipfrom")) & " - " & Trim(vl_Row("c_itemno")) & " - " & C_custnoTextBox.Text
                                        Call f_SetJournalEntry("S", vp_GLprogCode, "W", "4", vl_SQLstr, vl_UnitCost, vl_LoadDate, vl_UI, "D")
                                        Call f_SetJournalEntry("S", vp_GLprogCode, "W", "6", vl_SQLstr, vl_UnitCost, vl_LoadDate, vl_UI, "C")
                                    End If
                                End If
                                If vl_ConVertTo <> "R" Then
                                    If vl_StatCode = "O" Then
                                        ' For open lines the result is allocated minus old aloc2
                                        ' plus current aloc, for example 20 - 5 + 8 = 23. Other
                                        ' statuses only release the old aloc2, for example 20 - 5
                                        ' = 15. Any result below zero becomes 0.
                                        vl_Dec3 = vl_Dec3 - vl_Dec2 + vl_Dec1
                                        vl_UpDdiff = "O"
                                    Else
                                        vl_Dec3 = vl_Dec3 - vl_Dec2
                                        vl_UpDdiff = "P"
                                    End If
                                    If vl_Dec3 < 0 Then vl_Dec3 = 0
                                End If
                                ' Writing through the bound text boxes and then calling EndEdit
                                ' pushes the values into the current Inventory row.
                                ItemC_alocTextBox.Text = vl_Dec3.ToString("N2")
                                ItemC_onhandTextBox.Text = vl_Dec4.ToString("N2")
                                Me.InventoryBindingSource.EndEdit()
                                Me.MasterBindingSource.CancelEdit()
                                ' Records pass code 2 with the key, the aloc, the previous aloc2,
                                ' the usage, the movement code and the allocation mode.
                                f_SetInvtItemAryUpd("AddCode", "2", vl_Str, vl_Dec1.ToString("N2"), vl_Dec2.ToString("N2"), _
                                vl_Dec7.ToString("N2"), "", vl_A_L_O_C, vl_UpDdiff)
                            End If
                        End If
                    Next
                End If
            End If
        Next vl_LoopCnt

    End Sub
#End Region

End Class
