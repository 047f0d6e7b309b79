Option Explicit On

Imports System
Imports System.Diagnostics
Imports EvmeRel.ValidationUtilities
Imports System.Data
Imports System.Data.SqlClient
Imports EvmeRel.ReportingServices
Imports Microsoft.Reporting.WinForms

Partial Public Class ShipOrders
    Inherits System.Windows.Forms.Form

#Region " SubUpdateInvt "

    '***********************************************************************
    '* "SubUpdateInvt" Procedure
    '***********************************************************************
    Private Sub SubUpdateInvt()
        ' Declared as Object so the typed detail columns can be reached by late-bound member
        ' access in the first loop.
        Dim mrow As Object
        Dim mrowtemp As DataRow
        Dim Ordersrows As DataTable
        Dim vl_DelCode As String

        Ordersrows = Me.OrdersDataSet.Details

        '1. Process Custom Kit Codes
        vl_DelCode = ""
        ' Every detail row whose invoice matches a queued code is flagged "D" here, so the later
        ' steps can find it without knowing which code it came from.
        For vl_Index As Integer = 0 To 49
            If Not f_IsStringEmpty(vp_DeletedCodes(vl_Index)) Then
                vl_DelCode = vp_DeletedCodes(vl_Index)

                For Each mrow In Ordersrows.Rows
                    If mrow.c_invno = vl_DelCode Then
                        mrow.c_statcode = "D"

                        ' Kit-type lines are handed to f_SetUpKits before their rows are deleted
                        ' in step 3.
                        If Trim(CStr(mrow.c_type)) = "Custom Kit" Or _
                        Trim(CStr(mrow.c_type)) = "Finish-BOM" Or _
                        Trim(CStr(mrow.c_type)) = "Custom Frame" Then
                            f_SetUpKits("AddCode", CStr(mrow.c_invno), CStr(mrow.c_itemno))
                        End If
                    End If
                Next mrow

            End If
        Next vl_Index

        Dim vl_InvtKeyIDChanged As String = ""
        Dim vl_InvtQtyOld As Decimal = 0.0
        Dim vl_InvtQtyNew As Decimal = 0.0
        Dim vl_alocNew As Decimal = 0.0
        Dim vl_TypeOrder As String = ""
        Dim vl_StatCode As String = ""

        '2. Process Detail Items where the Statcode="D"
        For Each mrowtemp In Ordersrows.Rows
            ' Only stock lines un-allocate: Misc class and Q or R order types are skipped, and so
            ' is any line whose c_aloc2 is not above zero. This also picks up rows already marked
            ' "D" before step 1.
            If (mrowtemp.Item("c_statcode") = "D") And (Trim(CStr(mrowtemp.Item("c_class"))) <> "Misc") And (mrowtemp.Item("c_typeorder") <> "Q") And (mrowtemp.Item("c_typeorder") <> "R") And f_IsGreaterThanZeroDec(CStr(mrowtemp.Item("c_aloc2"))) Then

                vl_InvtKeyIDChanged = CStr(mrowtemp.Item("c_invtkeyid"))
                ' TryParse leaves the target at 0 when the text is not numeric, so a bad quantity
                ' counts as zero.
                Decimal.TryParse(CStr(mrowtemp.Item("c_aloc")), vl_InvtQtyOld)
                Decimal.TryParse(CStr(mrowtemp.Item("c_aloc2")), vl_InvtQtyNew)

                InventoryTableAdapter.FillByKeyID(Me.InventoryDataSet.Inventory, vl_InvtKeyIDChanged)
                InventoryBindingSource.Position = InventoryBindingSource.Find("c_keyid", vl_InvtKeyIDChanged)

                ' The text box shows the requested key only when FillByKeyID returned the row and
                ' Find positioned on it; otherwise the line is left alone.
                If (ItemC_keyidTextBox.Text = vl_InvtKeyIDChanged) Then

                    Decimal.TryParse(ItemC_alocTextBox.Text, vl_alocNew)
                    ' Takes the line's allocation back out of the item, floored at zero; for
                    ' example, 10.00 allocated minus 4 gives 6.00, while 3.00 minus 4 gives 0.00.
                    vl_alocNew = vl_alocNew - vl_InvtQtyNew
                    If vl_alocNew < 0.0 Then
                        vl_alocNew = 0.0
                    End If
                    ItemC_alocTextBox.Text = vl_alocNew.ToString("N2")

                    ' Commits the text-box edit into the current Inventory row of the dataset.
                    InventoryBindingSource.EndEdit()

                    ' Records the change with mode "1" and status "D"; the blank arguments are the
                    ' usage and a field this path does not use.
                    f_SetInvtItemAryUpd("AddCode", "1", vl_InvtKeyIDChanged, vl_InvtQtyOld.ToString("N2"), vl_InvtQtyNew.ToString("N2"), "", "", "D", "na")
                End If

            End If
        Next mrowtemp

        '3. Delete Detail Items and Custom Kit Item where the StatCode"D"
        Dim vl_DeleteFound As Boolean = True
        ' Each pass deletes at most one row and then starts the enumeration again, because
        ' deleting a newly added row removes it from the collection and would break a running For
        ' Each. The loop ends after a full pass that finds no live "D" row.
        While vl_DeleteFound
            vl_DeleteFound = False
            For Each mrowtemp In Ordersrows.Rows
                ' Reading Item on a row already in the Deleted state throws, so those rows must be
                ' skipped before c_statcode is checked.
                If Not mrowtemp.RowState = DataRowState.Deleted Then
                    If mrowtemp.Item("c_statcode") = "D" Then
                        mrowtemp.Delete()
                        vl_DeleteFound = True
                        Exit For
                    End If
                End If
            Next mrowtemp
        End While

        '4. Process Details
        Dim vl_ProcessFlg As Boolean = False
        Dim vl_Type As String = ""
        Dim vl_KitFlg As Boolean = False
        Dim vl_InvtAlocQty As Decimal = 0.0
        Dim vl_InvtAlocQty2 As Decimal = 0.0
        Dim vl_UseQty As Decimal = 0.0
        Dim vl_CostQty As Decimal = 0.0
        Dim vl_OcstValue As String = ""

        Dim vl_DateValue As String = ""
        Dim vl_DescValue As String = ""
        Dim vl_WorkFrom As String = ""
        Dim vl_Status As String = "0"
        Dim vl_DoneFlg As String = "N"

        For vl_Index As Integer = 50 To 99
            If Not f_IsStringEmpty(vp_DeletedCodes(vl_Index)) Then
                ' Only the first 8 characters are used as the invoice number.
                vl_DelCode = Mid(vp_DeletedCodes(vl_Index), 1, 8)
                vl_KitFlg = False
                vl_ProcessFlg = True

                ' Positions the header so the customer, ship date and other header boxes show this
                ' invoice; if the box shows a different number, the invoice was not found and is
                ' skipped. An in-house invoice sets the kit flag for its Finish-BOM lines.
                MasterBindingSource.Position = MasterBindingSource.Find("c_invno", vl_DelCode)
                If C_invnoTextBox.Text <> vl_DelCode Then
                    vl_ProcessFlg = False
                ElseIf C_inhouseCheckBox.CheckState = CheckState.Checked Then
                    vl_KitFlg = True
                End If

                If vl_ProcessFlg Then
                    For Each mrowtemp In Ordersrows.Rows
                        ' The flag is reset for every detail row, so one skipped line does not
                        ' block the rest of the invoice.
                        vl_ProcessFlg = True
                        If Not mrowtemp.RowState = DataRowState.Deleted Then
                            If mrowtemp.Item("c_statcode") <> "D" And mrowtemp.Item("c_invno") = vl_DelCode Then
                                vl_InvtKeyIDChanged = CStr(mrowtemp.Item("c_invtkeyid"))
                                Decimal.TryParse(CStr(mrowtemp.Item("c_aloc")), vl_InvtQtyOld)
                                Decimal.TryParse(CStr(mrowtemp.Item("c_aloc2")), vl_InvtQtyNew)
                                Decimal.TryParse(CStr(mrowtemp.Item("c_usage")), vl_UseQty)
                                Decimal.TryParse(CStr(mrowtemp.Item("c_cost")), vl_CostQty)
                                vl_WorkFrom = Mid(CStr(mrowtemp.Item("c_shipfrom")), 1, 3)

                                ' The quantities used below were captured before this reset, so
                                ' the math still uses the previous c_aloc2.
                                mrowtemp.Item("c_aloc2") = "0.00"
                                mrowtemp.Item("c_aloc3") = "0.00"
                                vl_TypeOrder = CStr(mrowtemp.Item("c_typeorder"))
                                vl_StatCode = CStr(mrowtemp.Item("c_statcode"))

                                ' Together with the inner If, this copies c_aloc into c_aloc2 for
                                ' every order type except Q and R, which keep 0.00.
                                Select Case vl_TypeOrder
                                    Case Is <> "Q"
                                        If vl_TypeOrder <> "R" Then
                                            mrowtemp.Item("c_aloc2") = mrowtemp.Item("c_aloc")
                                        End If
                                End Select
                                ' R lines still open and all Q lines get their allocation fields
                                ' reset but no kit or inventory work.
                                If vl_TypeOrder = "R" And vl_StatCode = "O" Then
                                    vl_ProcessFlg = False
                                End If
                                If vl_TypeOrder = "Q" Then
                                    vl_ProcessFlg = False
                                End If

                                Dim vl_c_class As String = CStr(mrowtemp.Item("c_class"))
                                vl_Type = CStr(mrowtemp.Item("c_type"))

                                If vl_ProcessFlg Then
                                    If Trim(vl_Type) = "Custom Kit" Or _
                                    Trim(vl_Type) = "Custom Frame" Then
                                        f_SetUpKits("AddCode", CStr(mrowtemp.Item("c_invno")), CStr(mrowtemp.Item("c_itemno")))
                                    End If
                                    ' The kit is registered before the Misc check, so Misc kit
                                    ' lines are still set up even though they skip inventory.
                                    If Trim(vl_c_class) = "Misc" Then vl_ProcessFlg = False
                                End If

                                If vl_ProcessFlg Then
                                    ' Loads the line's inventory item fresh; a missing item stops
                                    ' processing for this line only.
                                    InventoryTableAdapter.FillByKeyID(Me.InventoryDataSet.Inventory, vl_InvtKeyIDChanged)
                                    InventoryBindingSource.Position = InventoryBindingSource.Find("c_keyid", vl_InvtKeyIDChanged)
                                    If ItemC_keyidTextBox.Text <> vl_InvtKeyIDChanged Then
                                        vl_ProcessFlg = False
                                    End If
                                End If


                                If vl_ProcessFlg Then
                                    ' Defaults used for lines that match neither the R/P nor the
                                    ' S/P case below.
                                    vl_Status = "O"
                                    vl_DoneFlg = "O"
                                    If vl_KitFlg And Trim(vl_Type) = "Finish-BOM" Then
                                        f_SetUpKits("AddCode", CStr(mrowtemp.Item("c_invno")), CStr(mrowtemp.Item("c_itemno")))
                                    End If
                                    Decimal.TryParse(ItemC_alocTextBox.Text, vl_InvtAlocQty)
                                    Decimal.TryParse(ItemC_onhandTextBox.Text, vl_InvtAlocQty2)

                                    ' Posted R lines take their usage out of on-hand; for example,
                                    ' 20.00 on hand with a usage of 5 leaves 15.00.
                                    If vl_TypeOrder = "R" And vl_StatCode = "P" Then
                                        vl_Status = "R"
                                        vl_InvtAlocQty2 = vl_InvtAlocQty2 + (vl_UseQty * -1)
                                    End If
                                    ' When vl_KitFlg is set and the line is a Finish-BOM, usage is
                                    ' added to on-hand and a costed debit/credit pair is posted.
                                    ' Any other posted S line takes its usage out of on-hand.
                                    If vl_TypeOrder = "S" And vl_StatCode = "P" Then
                                        If vl_KitFlg And Trim(vl_Type) = "Finish-BOM" Then
                                            vl_Status = "A"
                                            vl_InvtAlocQty2 = vl_InvtAlocQty2 + vl_UseQty
                                            vl_DateValue = C_dteshipDateTimePicker.Value.ToLongDateString
                                            vl_DescValue = C_custnoTextBox.Text & ", Finish-BOM, " & C_userspTextBox.Text & " - " & Trim(CStr(mrowtemp.Item("c_itemno")))
                                            vl_CostQty = vl_CostQty * vl_UseQty
                                            vl_OcstValue = vl_CostQty.ToString("N2")
                                            Call Main.f_SetJournalEntry("M", vp_GLprogCode, "W", "6", vl_DelCode, vl_OcstValue, vl_DateValue, vl_DescValue, "D")
                                            Call Main.f_SetJournalEntry("S", vp_GLprogCode, "W", "4", vl_DelCode, vl_OcstValue, vl_DateValue, vl_DescValue, "C")
                                        Else
                                            vl_Status = "S"
                                            vl_InvtAlocQty2 = vl_InvtAlocQty2 - vl_UseQty
                                        End If
                                        ' Journal posting happens only when the first three
                                        ' characters of c_shipfrom differ from those of the
                                        ' company number and the fifth flag in v_cAllowJournalPost
                                        ' is "Y".
                                        If vl_WorkFrom <> Mid(DeclareSystemVar.v_CompNo, 1, 3) And Mid(DeclareSystemVar.v_cAllowJournalPost, 5, 1) = "Y" Then
                                            ' This call fills v_StrToDayDate from the ship date,
                                            ' so it must come before that value is read.
                                            Call Main.f_ReturnStrDate(True, C_dteshipDateTimePicker.Value)
                                            vl_DateValue = DeclareSystemVar.v_StrToDayDate
                                            vl_DescValue = C_custnoTextBox.Text & ",RS - " & Trim(CStr(mrowtemp.Item("c_shipfrom"))) & " - " & Trim(CStr(mrowtemp.Item("c_itemno")))
                                            ' The posted amount is cost times usage; for example,
                                            ' a cost of 2.50 and a usage of 4 give "10.00".
                                            vl_CostQty = vl_CostQty * vl_UseQty
                                            vl_OcstValue = vl_CostQty.ToString("N2")
                                            ' Each pair debits and credits the same amount, so the
                                            ' four entries balance.
                                            Call Main.f_SetJournalEntry("M", vp_GLprogCode, "W", "6", vl_DelCode, vl_OcstValue, vl_DateValue, vl_DescValue, "D")
                                            Call Main.f_SetJournalEntry("S", vp_GLprogCode, "W", "4", vl_DelCode, vl_OcstValue, vl_DateValue, vl_DescValue, "C")
                                            ' The second pair uses a description that leads with
                                            ' the ship-from location instead of the customer.
                                            vl_DescValue = Trim(CStr(mrowtemp.Item("c_shipfrom"))) & " - " & Trim(CStr(mrowtemp.Item("c_itemno"))) & " - " & C_custnoTextBox.Text
                                            Call Main.f_SetJournalEntry("S", vp_GLprogCode, "W", "4", vl_DelCode, vl_OcstValue, vl_DateValue, vl_DescValue, "D")
                                            Call Main.f_SetJournalEntry("S", vp_GLprogCode, "W", "6", vl_DelCode, vl_OcstValue, vl_DateValue, vl_DescValue, "C")
                                        End If
                                    End If
                                    ' R lines leave the allocated quantity unchanged.
                                    If vl_TypeOrder <> "R" Then
                                        If vl_StatCode = "O" Then
                                            ' An open line swaps its old allocation for the new
                                            ' one; for example, 10 allocated with old 4 and new 3
                                            ' gives 10 − 3 + 4 = 11. A posted line simply releases
                                            ' the new amount, so 10 − 3 = 7.
                                            vl_InvtAlocQty = vl_InvtAlocQty - vl_InvtQtyNew + vl_InvtQtyOld
                                            vl_DoneFlg = "O"
                                        Else
                                            vl_InvtAlocQty = vl_InvtAlocQty - vl_InvtQtyNew
                                            vl_DoneFlg = "P"
                                        End If

                                        If vl_InvtAlocQty < 0.0 Then
                                            vl_InvtAlocQty = 0.0
                                        End If
                                    End If
                                    ItemC_alocTextBox.Text = vl_InvtAlocQty.ToString("N2")
                                    ItemC_onhandTextBox.Text = vl_InvtAlocQty2.ToString("N2")

                                    ' Commits both quantities to the inventory row, then discards
                                    ' any pending edit on the current header row.
                                    InventoryBindingSource.EndEdit()
                                    MasterBindingSource.CancelEdit()

                                    ' Records the change with mode "2", passing the old and new
                                    ' allocation, the usage, and the status and done flag chosen
                                    ' above.
                                    f_SetInvtItemAryUpd("AddCode", "2", vl_InvtKeyIDChanged, vl_InvtQtyOld.ToString("N2"), vl_InvtQtyNew.ToString("N2"), vl_UseQty.ToString("N2"), "", vl_Status, vl_DoneFlg)
                                End If

                            End If
                        End If
                    Next mrowtemp
                End If
            End If
        Next vl_Index


    End Sub
#End Region

End Class
