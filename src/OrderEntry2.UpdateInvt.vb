Partial Public Class OrderEntry2
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Works in four passes over the order details: mark lines of deleted orders with status D,
    ''' release their allocated stock, remove the marked rows, then undo allocation, on-hand and
    ''' journal effects for the lines of changed orders. Each inventory change is also recorded
    ''' through f_SetInvtItemAryUpd, with "1" for deleted lines and "2" for changed ones.
    ''' </summary>
    Private Sub SubUpdateInvt()
        Dim DetailsTable As DataTable = OrdersDataSet.Details

        Dim i As Integer
        Dim DeletedCode As String = ""

        Dim c_invtkeyid As String

        Dim c_aloc_Chg As Decimal
        Dim c_aloc_Orig As Decimal
        Dim c_aloc_New As Decimal
        Dim w_typeorder_Orig As String
        Dim w_statcode_Orig As String
        Dim DetailsChanged As Boolean
        Dim c_type As String
        Dim HasKitBeenFinished As Boolean
        Dim c_usage As Decimal   'number of kits
        Dim c_cost As Decimal  'cost of a kit
        Dim JournDate As String
        Dim JournDesc As String
        Dim v_shipfrom As String
        Dim Total_Dbl As Decimal  'total cost of the inventory components
        Dim w_cost As String  'cost of kits to use for journaling
        Dim NewitmOnhand As Decimal
        Dim w_onhand_Type As String
        Dim w_aloc_Type As String
        Dim v_class As String

        ' An empty slot is skipped, so the array may be sparse; every row whose c_invno equals the
        ' code is marked, including kit lines.
        For i = 0 To 49
            If Not f_IsStringEmpty(vp_DeletedCodes(i)) Then
                DeletedCode = vp_DeletedCodes(i)
                ' Row is typed Object, so c_invno, c_statcode and c_type are resolved late at run
                ' time against the typed details row.
                For Each Row As Object In DetailsTable.Rows
                    If Row.RowState <> DataRowState.Deleted AndAlso Row.c_invno = DeletedCode Then
                        Row.c_statcode = "D"
                        ' Check to see if the deleted code has a Custom or Finish-BOM kit type; if so update the c_statcode 
                        ' for the components as "D" for deleted;  If component has been deleted we don't want to make them available
                        If Trim(Row.c_type) = "Custom Kit" Or Trim(Row.c_type) = "Finish-BOM" Then
                            ' Kit lines get an extra f_SetUpKits call here so their components are
                            ' handled along with the deleted kit.
                            f_SetUpKits("AddCode", Row.c_invno, Row.c_itemno)
                        End If
                    End If
                Next
            End If        'if deleted code is not empty after trimming
        Next              'Loop each of the Deleted Codes

        'Loop through and restore the allocated quantities of Inventory to zero so that the inventory can be used on another Order
        'Delete the Detail line items
        'Set flag to TRUE so that Loop will be entered.
        c_invtkeyid = ""
        c_aloc_Chg = 0.0
        c_aloc_Orig = 0.0
        c_aloc_New = 0.0
        w_typeorder_Orig = ""
        w_statcode_Orig = ""

        ' Only marked lines release allocation, and only if they are not Misc class, not type Q or
        ' R, and have an original allocation above zero; VB's And evaluates every part, so each
        ' column is read for every row that is not in Deleted state.
        For Each Row As DataRow In DetailsTable.Rows
            If Row.RowState <> DataRowState.Deleted AndAlso Row("c_statcode") = "D" And Trim(Row("c_class")) <> "Misc" And Row("c_typeorder") <> "Q" And Row("c_typeorder") <> "R" And f_IsGreaterThanZeroDec(Row("c_aloc2")) Then
                c_invtkeyid = Row("c_invtkeyid")
                'Convert String values to Type Decimal. If null, set equal to 0.0

                Decimal.TryParse(Row("c_aloc"), c_aloc_Chg)
                ' TryParse leaves 0 when a value cannot be parsed, so a blank original allocation
                ' releases nothing.
                Decimal.TryParse(Row("c_aloc2"), c_aloc_Orig)

                'Point InventoryBindingSource to Code Record
                'Loop through the Inventory DataTable to find the matching Record

                InventoryBindingSource.Position = InventoryBindingSource.Find("c_keyid", c_invtkeyid)

                ' If Find does not land on the key, the key text box holds a different record, and
                ' the comparison keeps that record from being changed.
                If ItemC_keyidTextBox.Text = c_invtkeyid Then
                    Decimal.TryParse(ItemC_alocTextBox.Text, c_aloc_New)
                    ' Example: 10 allocated on the item and 4 on the line leaves 6; a line
                    ' original of 12 would give -2, clamped to 0.
                    c_aloc_New = c_aloc_New - c_aloc_Orig
                    If c_aloc_New < 0.0 Then c_aloc_New = 0.0

                    'Update Screen and Table for Allocated Qty
                    ItemC_alocTextBox.Text = c_aloc_New.ToString("N2")
                    ' Commits the edited text box value into the inventory row before the change
                    ' is recorded.
                    InventoryBindingSource.EndEdit()
                    f_SetInvtItemAryUpd("AddCode", "1", c_invtkeyid, c_aloc_Chg.ToString("N2"), c_aloc_Orig.ToString("N2"), "", "", "D", "na")
                End If    'Found matching code and qtys
            End If
        Next

        'Delete the Detail line items
        Dim FoundDeleted As Boolean = True
        ' Row.Delete on an added row removes it from the collection and invalidates the
        ' enumerator, so the scan exits after each delete and starts over until a full pass finds
        ' nothing.
        While FoundDeleted = True
            FoundDeleted = False
            For Each Row As DataRow In DetailsTable.Rows
                ' Rows that already existed stay in the collection with state Deleted, and reading
                ' their columns would throw.
                If Row.RowState <> DataRowState.Deleted Then
                    If Row("c_statcode") = "D" Then
                        Row.Delete()
                        FoundDeleted = True
                        Exit For
                    End If
                End If
            Next
        End While


        'Now process all others codes entered by the user
        DetailsChanged = False
        c_type = ""
        HasKitBeenFinished = False
        c_usage = 0.0      'number of kits
        c_cost = 0.0        'cost of a kit
        JournDate = ""
        JournDesc = ""
        v_shipfrom = ""
        Total_Dbl = 0.0     'total cost of the inventory components
        w_cost = ""         'cost of kits to use for journaling
        NewitmOnhand = 0.0
        w_onhand_Type = "0"
        w_aloc_Type = "N"

        ' Second half of the array: orders whose details were changed.
        For i = 50 To 99
            If Not f_IsStringEmpty(vp_DeletedCodes(i)) Then
                ' Only the first eight characters are the order code; whatever follows is ignored
                ' here.
                DeletedCode = Mid(vp_DeletedCodes(i), 1, 8)

                HasKitBeenFinished = False
                DetailsChanged = True

                'Point Screen to Code Record
                'Loop through the Master DataTable to find the matching Record
                MasterBindingSource.Position = MasterBindingSource.Find("c_invno", DeletedCode)
                ' A missed Find leaves the master on some other order, so no lines are processed;
                ' a checked in-house box marks the order's kit as finished.
                If C_invnoTextBox.Text <> DeletedCode Then
                    DetailsChanged = False
                ElseIf C_inhouseCheckBox.CheckState = CheckState.Checked Then
                    HasKitBeenFinished = True
                End If

                If DetailsChanged Then
                    For Each Row As DataRow In DetailsTable.Rows
                        ' Reset for every row, because the exemptions below clear the flag for a
                        ' single line.
                        DetailsChanged = True

                        '#5.1
                        If Row.RowState <> DataRowState.Deleted Then
                            If Row("c_statcode") <> "D" And Row("c_invno") = DeletedCode Then
                                c_invtkeyid = Row("c_invtkeyid")
                                'Convert String values to Type Decimal. If null, set equal to 0.0

                                Decimal.TryParse(Row("c_aloc"), c_aloc_Chg)
                                Decimal.TryParse(Row("c_aloc2"), c_aloc_Orig)
                                Decimal.TryParse(Row("c_usage"), c_usage)
                                Decimal.TryParse(Row("c_cost"), c_cost)
                                v_shipfrom = Mid(Row("c_shipfrom"), 1, 3)

                                ' Both original columns are cleared, and then for types other than
                                ' Q and R c_aloc2 is overwritten with c_aloc; the original values
                                ' were already captured in the local variables above.
                                Row("c_aloc2") = "0.00"       'Original Allocated Set to Zero so that the Update Criteria SQL statement is met
                                Row("c_aloc3") = "0.00"       'Original Allocated Set to Zero so that the Update Criteria SQL statement is met

                                w_typeorder_Orig = Row("c_typeorder")
                                w_statcode_Orig = Row("c_statcode")
                                v_class = Row("c_class")
                                c_type = Row("c_type")

                                ' Set up some Flags for certain conditions
                                If w_typeorder_Orig <> "Q" And w_typeorder_Orig <> "R" Then
                                    Row("c_aloc2") = Row("c_aloc")        'Set Original Allocated Qty to New Allocated Qty - So as not to update the QtyOrdered
                                End If

                                If w_typeorder_Orig = "R" And w_statcode_Orig = "O" Then     'A Returned Item on Order was deleted; we don't want to affect inventory
                                    DetailsChanged = False
                                End If

                                If w_typeorder_Orig = "Q" Then      'An Addl Charge is being processed
                                    DetailsChanged = False
                                End If

                                If DetailsChanged Then                  'All exemptions have been applied
                                    ' The Custom Kit call comes before the Misc exemption, so a
                                    ' Misc kit line still reaches f_SetUpKits.
                                    If Trim(c_type) = "Custom Kit" Then                'Item being processed is a Kit
                                        f_SetUpKits("AddCode", Row("c_invno"), Row("c_itemno"))
                                    End If
                                End If

                                If Trim(v_class) = "Misc" Then
                                    DetailsChanged = False
                                End If

                                If DetailsChanged Then 'Data is coming from the Inventory record on the screen
                                    ' Lines whose key cannot be positioned on are skipped rather
                                    ' than applied to the wrong record.
                                    InventoryBindingSource.Position = InventoryBindingSource.Find("c_keyid", c_invtkeyid)
                                    If ItemC_keyidTextBox.Text <> c_invtkeyid Then 'This is a repeat code and/or item
                                        DetailsChanged = False
                                    End If
                                End If

                                If DetailsChanged Then
                                    ' Default change types, replaced below for returned or shipped
                                    ' lines and for allocation status.
                                    w_onhand_Type = "O"
                                    w_aloc_Type = "O"
                                    ' A Finish-BOM line only reaches f_SetUpKits when the order's
                                    ' kit is marked finished.
                                    If HasKitBeenFinished And Trim(c_type) = "Finish-BOM" Then
                                        f_SetUpKits("AddCode", Row("c_invno"), Row("c_itemno"))
                                    End If

                                    Decimal.TryParse(ItemC_alocTextBox.Text, c_aloc_New)
                                    Decimal.TryParse(ItemC_onhandTextBox.Text, NewitmOnhand)

                                    ' A processed return is taken back out of stock: on-hand 20
                                    ' with usage 3 becomes 17, type R.
                                    If w_typeorder_Orig = "R" And w_statcode_Orig = "P" Then
                                        w_onhand_Type = "R"
                                        NewitmOnhand = NewitmOnhand + (c_usage * -1)
                                    End If

                                    ' For a processed shipment, a finished Finish-BOM kit adds its
                                    ' usage back to stock and posts a debit and credit pair for
                                    ' cost times usage; other items subtract usage. Example: cost
                                    ' 12.50 and usage 4 post "50.00".
                                    If w_typeorder_Orig = "S" And w_statcode_Orig = "P" Then    'Ship (QtyShipped)
                                        If HasKitBeenFinished And Trim(c_type) = "Finish-BOM" Then
                                            w_onhand_Type = "A"
                                            NewitmOnhand = NewitmOnhand + c_usage
                                            JournDate = C_dteshipDateTimePicker.Value.ToLongDateString()
                                            JournDesc = C_custnoTextBox.Text & ", Finish-BOM, " & C_userspTextBox.Text
                                            Total_Dbl = c_cost * c_usage
                                            w_cost = Total_Dbl.ToString("N2")
                                            f_SetJournalEntry("M", vp_GLprogCode, "W", "6", DeletedCode, w_cost, JournDate, JournDesc, "D")
                                            f_SetJournalEntry("S", vp_GLprogCode, "W", "4", DeletedCode, w_cost, JournDate, JournDesc, "C")
                                        Else
                                            w_onhand_Type = "S"
                                            NewitmOnhand = NewitmOnhand - c_usage
                                        End If

                                        ' Compares the first three characters of the ship-from
                                        ' location with the company number; when they differ, four
                                        ' more entries are posted for the shipment.
                                        If v_shipfrom <> Mid(v_CompNo, 1, 3) Then       'Reverse journal entries if drawn down from another location
                                            f_ReturnStrDate(True, C_dteshipDateTimePicker.Value)
                                            ' The journal date is taken from v_StrToDayDate right
                                            ' after f_ReturnStrDate is given the ship date, so the
                                            ' call must come first.
                                            JournDate = v_StrToDayDate
                                            JournDesc = "Reverse ShipFrom - " & Trim(Row("c_shipfrom")) & " - " & Trim(Row("c_itemno")) & " - " & C_custnoTextBox.Text
                                            Total_Dbl = c_cost * c_usage
                                            w_cost = Total_Dbl.ToString("N2")
                                            ' Same account arguments and debit and credit order as
                                            ' the finished-kit pair, with a description starting
                                            ' "Reverse ShipFrom".
                                            f_SetJournalEntry("M", vp_GLprogCode, "W", "6", DeletedCode, w_cost, JournDate, JournDesc, "D")
                                            f_SetJournalEntry("S", vp_GLprogCode, "W", "4", DeletedCode, w_cost, JournDate, JournDesc, "C")
                                            'And reverse it for the other Location and shipper
                                            JournDesc = Trim(Row("c_shipfrom")) & " - " & Trim(Row("c_itemno")) & " - " & C_custnoTextBox.Text
                                            ' Second pair: the debit and credit swap between the
                                            ' "4" and "6" arguments, and the description names the
                                            ' ship-from location without the prefix.
                                            f_SetJournalEntry("S", vp_GLprogCode, "W", "4", DeletedCode, w_cost, JournDate, JournDesc, "D")
                                            f_SetJournalEntry("S", vp_GLprogCode, "W", "6", DeletedCode, w_cost, JournDate, JournDesc, "C")
                                        End If
                                    End If
                                    If w_typeorder_Orig <> "R" Then
                                        If w_statcode_Orig = "O" Then
                                            c_aloc_New = c_aloc_New - c_aloc_Orig + c_aloc_Chg
                                            w_aloc_Type = "O"
                                        Else
                                            c_aloc_New = c_aloc_New - c_aloc_Orig
                                            w_aloc_Type = "P"
                                        End If
                                        ' Allocation never goes below zero.
                                        If c_aloc_New < 0.0 Then c_aloc_New = 0.0
                                    End If

                                    'Update Screen and Table for Allocated Qty

                                    ItemC_alocTextBox.Text = c_aloc_New.ToString("N2")
                                    ' On-hand is written even when unchanged, because both text
                                    ' boxes are committed together by the next EndEdit.
                                    ItemC_onhandTextBox.Text = NewitmOnhand.ToString("N2")

                                    InventoryBindingSource.EndEdit()
                                    ' Discards any pending edit on the current order record, which
                                    ' was positioned only to read its fields.
                                    MasterBindingSource.CancelEdit()
                                    ' The line's changed and original allocation and its usage are
                                    ' recorded with the on-hand and allocation types worked out
                                    ' above.
                                    f_SetInvtItemAryUpd("AddCode", "2", c_invtkeyid,
                                                        c_aloc_Chg.ToString("N2"),
                                                        c_aloc_Orig.ToString("N2"), c_usage.ToString("N2"), "",
                                                        w_onhand_Type, w_aloc_Type)
                                End If    'Found matching code and qtys
                            End If
                        End If    'Row state is not equal to Deleted; items with this state should not be processed
                    Next    'Detail line items
                End If    'Order Details were changed or a Kit was Completed

            End If   'not empty string
        Next     'End Summary Layer loop

    End Sub 'End SubUpdateInvt


End Class
