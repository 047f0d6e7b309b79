Option Explicit On

Imports System
Imports System.Data
Imports System.Windows.Forms
Imports System.Drawing

Partial Public Class OrderEntry3
    Inherits System.Windows.Forms.Form

#Region " Update Methods "



    ''' <summary>
    ''' Runs four passes over the order's Details rows, in this order. First it marks lines of the
    ''' listed invoices "D" and sets up their kits. Then it reverses the allocation of "D" lines and
    ''' deletes those rows. Last it re-applies allocation and on-hand for the invoices in slots
    ''' 50–99. The second pass depends on the marks set by the first, and the deletion must come
    ''' after that pass because it still reads those rows.
    ''' </summary>
    Private Sub SubUpdateInvt()
        'If a claim was made for this orders' deleted items in the Item Return screen, handle those items now.

        Dim Xtable As DataTable
        ' All passes work on this same table and change its rows in place, so a status set in one
        ' pass is seen by the later ones.
        Xtable = OrdersDataSet.Details

        Dim vl_invno As String
        vl_invno = "" '8

        Dim vl_invtkeyid As String

        Dim vl_aloc2 As Decimal
        vl_aloc2 = 0 '100, With 17,6
        Dim vl_alocM As Decimal 'hold aloc field before subtraction of aloc2
        vl_alocM = 0
        Dim vl_onhand As Decimal 'onhand
        vl_onhand = 0

        Dim vl_type As String
        vl_type = "" '20
        Dim vl_class As String
        vl_class = "" '20
        Dim vl_statcode As String
        vl_statcode = ""
        Dim vl_typeorder As String
        vl_typeorder = 0 '1

        Dim vl_UsageQty As Decimal = 0 '100, With 9,2

        Dim vl_AmtAdd As String
        vl_AmtAdd = "" '100
        Dim vl_UpcCost As Decimal = 0 '100, With 9,2

        Dim vl_TransDate As String = ""
        Dim vl_TransNote As String = ""

        Dim vl_shipfrom As String = ""

        Dim vl_ActionIndicator As String = ""

        Dim vl_ActionIndicator2 As String = ""

        Dim vl_Last1Processed As Boolean

        Dim vl_InHouse As Boolean = False


        'Add new for reverse BOM Kit
        Dim vl_aloc_4 As Decimal


        'Process Auto Deleted Codes.
        For loopindex As Integer = 0 To 49

            If ValidationUtilities.f_IsStringEmpty(vp_DeletedCodes(loopindex)) = False Then

                vl_invno = vp_DeletedCodes(loopindex)

                ' A modal SetShipTo dialog opens for each non-empty code before its lines are
                ' marked, so the loop waits for the user every time; Using disposes the form once
                ' it closes.
                Using SSTShipTo As New SetShipTo
                    SSTShipTo.ReceiveVars(vl_invno, False, "S")
                    SSTShipTo.TopLevel = True
                    SSTShipTo.ShowDialog()
                End Using

                'see if this order includes this deleted item to be auto processed.
                For Each x1Row As Object In Xtable.Rows
                    ' The rows are typed as Object, so c_invno, c_statcode and c_type are resolved
                    ' late at run time. The invoice match is an exact string comparison.
                    If x1Row.c_invno = vl_invno Then
                        ' Every matching line gets "D", which both the allocation-reversal pass
                        ' and the delete loop below key on.
                        x1Row.c_statcode = "D"

                        ' Finish-BOM lines get kit setup here whatever the in-house flag; in the
                        ' later pass they get it only for in-house orders.
                        If Trim(x1Row.c_type) = "Custom Kit" Or Trim(x1Row.c_type) = "Finish-BOM" Or Trim(x1Row.c_type) = "Custom Frame" Then
                            'for each item in the deleted order, handle it as if it was scanned.
                            f_SetUpKits("AddCode", x1Row.c_invno, x1Row.c_itemno)
                        End If
                    End If
                Next

            End If
        Next

        'Cycle thru all items in this order.
        'If an item code found has been sent back in a return, then handle it as if it was scanned.

        vl_invtkeyid = ""

        vl_alocM = 0
        vl_aloc2 = 0
        vl_aloc_4 = 0

        vl_typeorder = ""
        vl_statcode = ""

        For Each xRow2 As DataRow In Xtable.Rows

            ' A "D" line is reversed only if it is not class Misc, not typeorder Q or R, and its
            ' c_aloc2 is above zero, so a line with c_aloc2 of 0 is skipped. And does not
            ' short-circuit, so every field is read on every row.
            If xRow2("c_statcode") = "D" And Trim(xRow2("c_class")) <> "Misc" And xRow2("c_typeorder") <> "Q" And xRow2("c_typeorder") <> "R" And ValidationUtilities.f_IsGreaterThanZeroDec(xRow2("c_aloc2")) Then

                vl_invtkeyid = xRow2("c_invtkeyid")
                ' TryParse leaves 0 when the field does not parse, so a blank c_aloc is passed on
                ' as "0.00".
                Decimal.TryParse(xRow2("c_aloc"), vl_alocM)
                Decimal.TryParse(xRow2("c_aloc2"), vl_aloc2)

                ' Mode "1" with status "D" hands the line's allocation values, formatted N2, to
                ' the item update; under the current culture 1234.5 becomes "1,234.50".
                f_SetInvtItemAryUpd("AddCode", "1", vl_invtkeyid, vl_alocM.ToString("N2"), vl_aloc2.ToString("N2"), "", "", "D", "na")

            End If
        Next

        'DElete any kits from this order that we added from above.
        Dim AddedDeleted As Boolean = True

        ' Deleting a row during For Each can change the collection, so each deletion leaves the
        ' loop and starts again from the top. The While ends after a full pass finds nothing to
        ' delete. Rows already marked deleted are skipped, because reading an item from a deleted
        ' row throws.
        While AddedDeleted
            AddedDeleted = False
            For Each xRow1 As DataRow In Xtable.Rows
                If xRow1.RowState <> DataRowState.Deleted Then
                    If xRow1.Item("c_statcode") = "D" Then
                        xRow1.Delete()
                        AddedDeleted = True
                        Exit For 'Reset index on foreach
                    End If
                End If
            Next
        End While

        vl_Last1Processed = False

        vl_type = ""

        vl_InHouse = False

        vl_onhand = 0

        vl_UsageQty = 0

        vl_AmtAdd = "" '100
        vl_UpcCost = 0 '100, With 9,2

        vl_TransDate = ""
        vl_TransNote = ""

        vl_shipfrom = ""

        vl_ActionIndicator = "0"
        vl_ActionIndicator2 = "N"

        'Cycle thru non-deleted codes we just added
        For loopindex = 50 To 99

            If ValidationUtilities.f_IsStringEmpty(vp_DeletedCodes(loopindex)) = False Then

                ' Only the first eight characters are taken as the invoice number, so any suffix
                ' on a slot 50–99 code is ignored.
                vl_invno = Mid(vp_DeletedCodes(loopindex), 1, 8)

                vl_InHouse = False

                'Make sure we grab all items from this invno, jump back to beginning of item table.
                vl_Last1Processed = True

                ' The text box bound to the current master record is checked next, instead of
                ' Find's result, to confirm the move reached this invoice; if it did not, the
                ' whole invoice is skipped.
                MasterBindingSource.Position = MasterBindingSource.Find("c_invno", vl_invno)

                If Not (C_invnoTextBox.Text = vl_invno) Then
                    vl_Last1Processed = False
                ElseIf C_inhouseCheckBox.CheckState = CheckState.Checked Then
                    ' The in-house flag is read from the record just positioned, so this check
                    ' must come after the move.
                    vl_InHouse = True

                End If

                If vl_Last1Processed Then

                    For Each xRow As DataRow In Xtable.Rows

                        'Make sure we grab all items from this invno, jump back to beginning of item table.
                        vl_Last1Processed = True

                        If xRow.RowState <> DataRowState.Deleted Then

                            ' Only live lines of this invoice that are not "D" are re-applied.
                            If xRow.Item("c_statcode") <> "D" And xRow.Item("c_invno") = vl_invno Then

                                ' The values are read before c_aloc2 is cleared, so the
                                ' calculations below use the prior c_aloc2. A field that does not
                                ' parse keeps 0.
                                vl_invtkeyid = xRow.Item("c_invtkeyid")
                                Decimal.TryParse(xRow.Item("c_aloc"), vl_alocM)
                                Decimal.TryParse(xRow.Item("c_aloc2"), vl_aloc2)
                                Decimal.TryParse(xRow.Item("c_usage"), vl_UsageQty)
                                Decimal.TryParse(xRow.Item("c_cost"), vl_UpcCost)

                                vl_shipfrom = Mid(xRow.Item("c_shipfrom"), 1, 3)

                                ' Both fields are zeroed; then, for typeorder other than Q or R,
                                ' c_aloc2 is set to c_aloc, so only Q and R lines stay at 0.00.
                                xRow.Item("c_aloc2") = "0.00"
                                xRow.Item("c_aloc3") = "0.00"

                                vl_typeorder = xRow.Item("c_typeorder")
                                vl_statcode = xRow.Item("c_statcode")
                                vl_class = xRow.Item("c_class")
                                vl_type = xRow.Item("c_type")

                                If vl_typeorder <> "Q" And vl_typeorder <> "R" Then
                                    xRow.Item("c_aloc2") = xRow.Item("c_aloc")
                                End If

                                ' Lines with typeorder R and status O, and all typeorder Q lines,
                                ' are skipped from here on.
                                If vl_typeorder = "R" And vl_statcode = "O" Then '7/21/2011
                                    vl_Last1Processed = False
                                End If

                                If vl_typeorder = "Q" Then
                                    vl_Last1Processed = False
                                End If

                                If vl_Last1Processed Then

                                    If Trim(vl_type) = "Custom Kit" Or Trim(vl_type) = "Custom Frame" Then
                                        ' Kit setup runs before the Misc check, so Misc kit lines
                                        ' still get kit processing but no stock change.
                                        f_SetUpKits("AddCode", xRow.Item("c_invno"), xRow.Item("c_itemno"))
                                    End If

                                    If Trim(vl_class) = "Misc" Then
                                        vl_Last1Processed = False
                                    End If

                                    If vl_Last1Processed Then
                                        ' The inventory item is loaded by key and then found in
                                        ' the binding source; if the bound key text does not
                                        ' match, the item was not found and the line is skipped,
                                        ' so f_SetInvtItemAryUpd is not called for it.
                                        InventoryTableAdapter.FillByKeyID(Me.InventoryDataSet.Inventory, vl_invtkeyid)
                                        InventoryBindingSource.Position = InventoryBindingSource.Find("c_keyid", vl_invtkeyid)

                                        If Not (ItemC_keyidTextBox.Text = vl_invtkeyid) Then
                                            vl_Last1Processed = False
                                        End If

                                    End If

                                End If

                                If vl_Last1Processed Then
                                    vl_ActionIndicator = "O"
                                    vl_ActionIndicator2 = "O"

                                    If vl_InHouse And Trim(vl_type) = "Finish-BOM" Then
                                        f_SetUpKits("AddCode", xRow.Item("c_invno"), xRow.Item("c_itemno"))
                                    End If

                                    ' The current allocated and on-hand values come from the text
                                    ' boxes bound to the inventory record loaded above.
                                    Decimal.TryParse(ItemC_alocTextBox.Text, vl_aloc_4)
                                    Decimal.TryParse(ItemC_onhandTextBox.Text, vl_onhand)

                                    'adjust Reverse BOM kit
                                    If vl_typeorder = "R" And vl_statcode = "P" Then
                                        vl_ActionIndicator = "R"
                                        vl_onhand += (vl_UsageQty * -1)
                                    End If

                                    'adjust alocated field based on statcode and typeorder field.
                                    If vl_typeorder = "S" And vl_statcode = "P" Then

                                        If vl_InHouse And Trim(vl_type) = "Finish-BOM" Then
                                            vl_ActionIndicator = "A"
                                            vl_onhand += vl_UsageQty
                                            vl_TransDate = C_dteshipDateTimePicker.Value.ToLongDateString
                                            vl_TransNote = Me.C_custnoTextBox.Text & ", Finish-BOM, " & Me.C_userspTextBox.Text & " - " & Trim(xRow.Item("c_itemno"))

                                            ' The unit cost becomes an extended cost: c_cost 5.25
                                            ' times usage 4 gives 21.00, which is posted as the
                                            ' text "21.00".
                                            vl_UpcCost = vl_UpcCost * vl_UsageQty

                                            vl_AmtAdd = vl_UpcCost.ToString("N2")

                                            'Create Dr/Cr for payroll
                                            Main.f_SetJournalEntry("M", vp_GLprogCode, "W", "6", vl_invno, vl_AmtAdd, vl_TransDate, vl_TransNote, "D")
                                            Main.f_SetJournalEntry("S", vp_GLprogCode, "W", "4", vl_invno, vl_AmtAdd, vl_TransDate, vl_TransNote, "C")

                                        Else
                                            vl_ActionIndicator = "S"
                                            vl_onhand -= vl_UsageQty
                                        End If

                                        ' Runs when the first three characters of c_shipfrom
                                        ' differ from those of v_CompNo and the fifth character of
                                        ' v_cAllowJournalPost is "Y".
                                        If vl_shipfrom <> Mid(DeclareSystemVar.v_CompNo, 1, 3) And Mid(DeclareSystemVar.v_cAllowJournalPost, 5, 1) = "Y" Then

                                            Main.f_ReturnStrDate(True, C_dteshipDateTimePicker.Value)
                                            ' The date string is read from
                                            ' DeclareSystemVar.v_StrToDayDate right after
                                            ' Main.f_ReturnStrDate is called with the ship date,
                                            ' so that call must stay first.
                                            vl_TransDate = DeclareSystemVar.v_StrToDayDate
                                            vl_TransNote = Me.C_custnoTextBox.Text & ",RS - " & Trim(xRow.Item("c_shipfrom")) & " - " & Trim(xRow.Item("c_itemno"))

                                            If Not (vl_InHouse And Trim(vl_type) = "Finish-BOM") Then
                                                vl_UpcCost = vl_UpcCost * vl_UsageQty
                                            End If

                                            vl_AmtAdd = vl_UpcCost.ToString("N2")

                                            'Set up journal entries
                                            Main.f_SetJournalEntry("M", vp_GLprogCode, "W", "6", vl_invno, vl_AmtAdd, vl_TransDate, vl_TransNote, "D")
                                            Main.f_SetJournalEntry("S", vp_GLprogCode, "W", "4", vl_invno, vl_AmtAdd, vl_TransDate, vl_TransNote, "C")

                                            'Create Dr/Cr for payroll
                                            vl_TransNote = Trim(xRow.Item("c_shipfrom")) & " - " & Trim(xRow.Item("c_itemno")) & " - " & Me.C_custnoTextBox.Text
                                            ' The second pair posts the same amount with a note
                                            ' that puts the ship-from location first.
                                            Main.f_SetJournalEntry("S", vp_GLprogCode, "W", "4", vl_invno, vl_AmtAdd, vl_TransDate, vl_TransNote, "D")
                                            Main.f_SetJournalEntry("S", vp_GLprogCode, "W", "6", vl_invno, vl_AmtAdd, vl_TransDate, vl_TransNote, "C")
                                        End If
                                    End If

                                    'Recalc allocated field
                                    'If statcode field = 'O' and typeorder <> "R", subtract op_aloc2 value from alocfield and add the aloc value.
                                    'Else if typeorder <> "R", subtract op_aloc2 value from alocfield.

                                    If vl_typeorder <> "R" Then
                                        If vl_statcode = "O" Then
                                            vl_aloc_4 = vl_aloc_4 - vl_aloc2 + vl_alocM
                                            vl_ActionIndicator2 = "O"
                                        Else
                                            vl_aloc_4 -= vl_aloc2
                                            vl_ActionIndicator2 = "P"
                                        End If

                                        'If for some reason the value is negative set the aloc value to 0.
                                        If Convert.ToDouble(vl_aloc_4) < 0 Then

                                            vl_aloc_4 = 0

                                        End If

                                    End If

                                    ' The new values are written into the bound text boxes, and
                                    ' EndEdit commits them to the InventoryDataSet row; this
                                    ' method does not call the table adapter's Update.
                                    ItemC_alocTextBox.Text = vl_aloc_4.ToString("N2")
                                    ItemC_onhandTextBox.Text = vl_onhand.ToString("N2")

                                    InventoryBindingSource.EndEdit()
                                    ' Discards any uncommitted edit on the current order record,
                                    ' so the repositioning above leaves it unchanged.
                                    MasterBindingSource.CancelEdit()

                                    ' Mode "2" sends the line's values as they were before c_aloc2
                                    ' was cleared, together with its usage and the two indicators
                                    ' set above.
                                    f_SetInvtItemAryUpd("AddCode", "2", vl_invtkeyid, vl_alocM.ToString("N2"), vl_aloc2.ToString("N2"), vl_UsageQty.ToString("N2"), "", vl_ActionIndicator, vl_ActionIndicator2)

                                End If

                            End If

                        End If

                    Next

                End If

            End If

        Next

    End Sub
#End Region


End Class
