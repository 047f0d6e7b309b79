Partial Public Class OrderUpdates
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Walks v_cInventoryUpdAry, where column 0 is the change type ("1", "2" or "3"), column 1 the
    ''' item key and column 9 the status. For each entry still marked "U", it reloads that item's
    ''' row, changes its allocated, on-hand or period totals, saves, and sets the status to "D". A
    ''' failed save sets it back to "U". Main.p_PassValuesC is given "GOOD" before the loop and
    ''' "NOGOOD" on each failed save.
    ''' </summary>
    Private Sub pp_UpdInventory()
        'updating inventory (onhand, allocated, open POs, curt)

        'labels
        UpdTitle.Text = "Updating Inventory Items"
        ' Refresh repaints the label at once, because the loop runs on the UI thread and would
        ' otherwise keep the new text from showing until it ends.
        UpdTitle.Refresh()

        'variables
        Dim lv_updqty As Decimal
        Dim lv_oldqty As Decimal
        Dim lv_onhand As Decimal
        Dim lv_alloc As Decimal
        Dim lv_open As Decimal
        Dim lv_updkeyw As String
        Dim lv_updkeyid As String
        ' lv_updcurt and lv_updcurtq are the amount and quantity to apply to one period total;
        ' lv_updkeyw picks the period, "01" to "13".
        Dim lv_updcurt As Decimal
        Dim lv_updcurtq As Decimal
        Dim lv_oldcurt As Decimal
        Dim lv_oldcurtq As Decimal
        ' Set only when an entry changed a row; it decides whether the entry is saved and marked
        ' done.
        Dim lv_upddtl As Boolean

        'initializing values
        lv_updqty = 0
        lv_oldqty = 0
        lv_onhand = 0
        lv_alloc = 0
        lv_open = 0
        lv_updkeyw = ""
        lv_updkeyid = ""
        lv_updcurt = 0
        lv_updcurtq = 0
        lv_oldcurt = 0
        lv_oldcurtq = 0
        lv_upddtl = False

        'data tables
        Dim l_DTInventory As DataTable = Me.InventoryDataSet.Inventory

        'initialize update status field
        Main.p_PassValuesC(8, "GOOD")

        'updating the appropriate entries in the db & CoreF's memory data arrays
        If Not ValidationUtilities.f_IsStringEmpty(v_cInventoryUpdAry(0, 0)) Then

            'reading the db array of update items
            For x = 0 To 499
                ' The queue is read in order and ends at the first blank type, so no entry after a
                ' blank row is ever processed; it holds at most 500 entries.
                If Trim(v_cInventoryUpdAry(x, 0)) = "" Then Exit For
                ' Reset for every entry, so an entry that is not "U", has an unknown type or
                ' matches no row is neither saved nor re-marked.
                lv_upddtl = False
                lv_updkeyid = v_cInventoryUpdAry(x, 1)

                'for the update status in the db
                If v_cInventoryUpdAry(x, 9) = "U" Then
                    'update from stock (pick, break, adjust cost, etc) - updates occur on the order level
                    'matching order line to the dataset
                    Me.InventoryDataSet.Inventory.Clear()
                    ' Clearing first leaves only this key's rows in the table, so the save below
                    ' sends just this entry's change. l_DTInventory refers to this same table, so
                    ' the loop below sees the new rows.
                    Me.InventoryTableAdapter.FillByKeyID(Me.InventoryDataSet.Inventory, lv_updkeyid)

                    ' r is typed Object, so c_keyid and the other column members are bound at run
                    ' time and a wrong name fails only when it is reached.
                    For Each r As Object In l_DTInventory.Rows
                        If r.c_keyid = lv_updkeyid Then
                            Select Case v_cInventoryUpdAry(x, 0)

                                Case "1"    'allocating stock
                                    ' TryParse sets the value to 0 when the text does not parse,
                                    ' so a blank or bad quantity counts as zero rather than
                                    ' raising an error.
                                    Decimal.TryParse(v_cInventoryUpdAry(x, 2), lv_updqty)
                                    Decimal.TryParse(v_cInventoryUpdAry(x, 3), lv_oldqty)
                                    Decimal.TryParse(r.c_aloc, lv_alloc)
                                    If v_cInventoryUpdAry(x, 6) = "D" Then  'the order line is being deleted
                                        ' Deleting the order line takes back its old quantity;
                                        ' otherwise the old quantity is swapped for the new.
                                        ' Example: allocated 10, old 3, new 5 gives 12, or 7 on
                                        ' delete.
                                        lv_alloc -= lv_oldqty
                                    Else
                                        lv_alloc = (lv_alloc - lv_oldqty) + lv_updqty
                                    End If
                                    ' Allocated stock is never stored below zero; a larger release
                                    ' just empties it.
                                    If lv_alloc < 0 Then lv_alloc = 0
                                    ' "N2" writes two decimals with group separators, such as
                                    ' "1,234.50". The TryParse calls read such text back because
                                    ' their default style accepts thousands separators.
                                    r.c_aloc = lv_alloc.ToString("N2")
                                    lv_upddtl = True

                                ' Column 4 is the quantity moved in or out of stock. Column 6 sets
                                ' the on-hand change: "R" and "S" subtract it and "A" adds it.
                                ' Column 7 sets the allocation change: "P" removes the old
                                ' quantity, "O" swaps old for new and "A" adds the new. Any other
                                ' code leaves that amount as it was.
                                Case "2"    'allocating stock and adjusting cost
                                    Decimal.TryParse(v_cInventoryUpdAry(x, 2), lv_updqty)
                                    Decimal.TryParse(v_cInventoryUpdAry(x, 3), lv_oldqty)
                                    Decimal.TryParse(v_cInventoryUpdAry(x, 4), lv_open)
                                    Decimal.TryParse(r.c_aloc, lv_alloc)
                                    Decimal.TryParse(r.c_onhand, lv_onhand)
                                    If v_cInventoryUpdAry(x, 6) = "R" Then
                                        ' Multiplying by -1 makes "R" subtract, just as "S" does.
                                        lv_onhand += lv_open * -1
                                    End If
                                    If v_cInventoryUpdAry(x, 6) = "A" Then
                                        lv_onhand += lv_open
                                    End If
                                    If v_cInventoryUpdAry(x, 6) = "S" Then
                                        ' Example: on hand 20 and quantity 5 gives 15 for "S" and
                                        ' 25 for "A".
                                        lv_onhand -= lv_open
                                    End If
                                    If v_cInventoryUpdAry(x, 7) = "P" Then
                                        lv_alloc -= lv_oldqty
                                    End If
                                    If v_cInventoryUpdAry(x, 7) = "O" Then
                                        lv_alloc = (lv_alloc - lv_oldqty) + lv_updqty
                                    End If
                                    If v_cInventoryUpdAry(x, 7) = "A" Then
                                        lv_alloc += lv_updqty
                                    End If
                                    ' Only allocated stock is floored at zero; on hand can be
                                    ' stored as a negative amount.
                                    If lv_alloc < 0 Then lv_alloc = 0
                                    r.c_aloc = lv_alloc.ToString("N2")
                                    r.c_onhand = lv_onhand.ToString("N2")
                                    lv_upddtl = True

                                ' Column 2 names the period, column 3 the amount and column 4 the
                                ' quantity to apply to that period's pair of totals.
                                Case "3"    'last issue updates
                                    lv_updkeyw = v_cInventoryUpdAry(x, 2)
                                    Decimal.TryParse(v_cInventoryUpdAry(x, 3), lv_updcurt)
                                    Decimal.TryParse(v_cInventoryUpdAry(x, 4), lv_updcurtq)
                                    ' Zeroed so a period code outside "01" to "13" starts from 0
                                    ' instead of the previous entry's totals. No column is written
                                    ' for such a code, but the row still gets a new sync date and
                                    ' is saved.
                                    lv_oldcurtq = 0
                                    lv_oldcurt = 0
                                    Select Case lv_updkeyw
                                        Case "01"
                                            Decimal.TryParse(r.c_curt01, lv_oldcurt)
                                            Decimal.TryParse(r.c_curtq01, lv_oldcurtq)

                                        Case "02"
                                            Decimal.TryParse(r.c_curt02, lv_oldcurt)
                                            Decimal.TryParse(r.c_curtq02, lv_oldcurtq)

                                        Case "03"
                                            Decimal.TryParse(r.c_curt03, lv_oldcurt)
                                            Decimal.TryParse(r.c_curtq03, lv_oldcurtq)

                                        Case "04"
                                            Decimal.TryParse(r.c_curt04, lv_oldcurt)
                                            Decimal.TryParse(r.c_curtq04, lv_oldcurtq)

                                        Case "05"
                                            Decimal.TryParse(r.c_curt05, lv_oldcurt)
                                            Decimal.TryParse(r.c_curtq05, lv_oldcurtq)

                                        Case "06"
                                            Decimal.TryParse(r.c_curt06, lv_oldcurt)
                                            Decimal.TryParse(r.c_curtq06, lv_oldcurtq)

                                        Case "07"
                                            Decimal.TryParse(r.c_curt07, lv_oldcurt)
                                            Decimal.TryParse(r.c_curtq07, lv_oldcurtq)

                                        Case "08"
                                            Decimal.TryParse(r.c_curt08, lv_oldcurt)
                                            Decimal.TryParse(r.c_curtq08, lv_oldcurtq)

                                        Case "09"
                                            Decimal.TryParse(r.c_curt09, lv_oldcurt)
                                            Decimal.TryParse(r.c_curtq09, lv_oldcurtq)

                                        Case "10"
                                            Decimal.TryParse(r.c_curt10, lv_oldcurt)
                                            Decimal.TryParse(r.c_curtq10, lv_oldcurtq)

                                        Case "11"
                                            Decimal.TryParse(r.c_curt11, lv_oldcurt)
                                            Decimal.TryParse(r.c_curtq11, lv_oldcurtq)

                                        Case "12"
                                            Decimal.TryParse(r.c_curt12, lv_oldcurt)
                                            Decimal.TryParse(r.c_curtq12, lv_oldcurtq)

                                        Case "13"
                                            Decimal.TryParse(r.c_curt13, lv_oldcurt)
                                            Decimal.TryParse(r.c_curtq13, lv_oldcurtq)

                                    End Select
                                    ' "D" backs the amounts out and any other code adds them.
                                    ' Example: totals 100.00 and 4.00 with an update of 25 and 1
                                    ' become 125.00 and 5.00, or 75.00 and 3.00 on delete. Neither
                                    ' total is floored at zero.
                                    If v_cInventoryUpdAry(x, 6) = "D" Then  'deleteing curt entry from the inventory file
                                        lv_oldcurt -= lv_updcurt
                                        lv_oldcurtq -= lv_updcurtq
                                    Else
                                        lv_oldcurt += lv_updcurt
                                        lv_oldcurtq += lv_updcurtq
                                    End If
                                    ' Writes back to the same period pair it read from, so both
                                    ' Select blocks must list the same keys.
                                    Select Case lv_updkeyw
                                        Case "01"
                                            r.c_curt01 = lv_oldcurt.ToString("N2")
                                            r.c_curtq01 = lv_oldcurtq.ToString("N2")

                                        Case "02"
                                            r.c_curt02 = lv_oldcurt.ToString("N2")
                                            r.c_curtq02 = lv_oldcurtq.ToString("N2")

                                        Case "03"
                                            r.c_curt03 = lv_oldcurt.ToString("N2")
                                            r.c_curtq03 = lv_oldcurtq.ToString("N2")

                                        Case "04"
                                            r.c_curt04 = lv_oldcurt.ToString("N2")
                                            r.c_curtq04 = lv_oldcurtq.ToString("N2")

                                        Case "05"
                                            r.c_curt05 = lv_oldcurt.ToString("N2")
                                            r.c_curtq05 = lv_oldcurtq.ToString("N2")

                                        Case "06"
                                            r.c_curt06 = lv_oldcurt.ToString("N2")
                                            r.c_curtq06 = lv_oldcurtq.ToString("N2")

                                        Case "07"
                                            r.c_curt07 = lv_oldcurt.ToString("N2")
                                            r.c_curtq07 = lv_oldcurtq.ToString("N2")

                                        Case "08"
                                            r.c_curt08 = lv_oldcurt.ToString("N2")
                                            r.c_curtq08 = lv_oldcurtq.ToString("N2")

                                        Case "09"
                                            r.c_curt09 = lv_oldcurt.ToString("N2")
                                            r.c_curtq09 = lv_oldcurtq.ToString("N2")

                                        Case "10"
                                            r.c_curt10 = lv_oldcurt.ToString("N2")
                                            r.c_curtq10 = lv_oldcurtq.ToString("N2")

                                        Case "11"
                                            r.c_curt11 = lv_oldcurt.ToString("N2")
                                            r.c_curtq11 = lv_oldcurtq.ToString("N2")

                                        Case "12"
                                            r.c_curt12 = lv_oldcurt.ToString("N2")
                                            r.c_curtq12 = lv_oldcurtq.ToString("N2")

                                        Case "13"
                                            r.c_curt13 = lv_oldcurt.ToString("N2")
                                            r.c_curtq13 = lv_oldcurtq.ToString("N2")

                                    End Select
                                    ' Only period updates stamp the sync date; the allocation
                                    ' cases leave c_lstsync unchanged.
                                    r.c_lstsync = Date.Now              'updates the last sync date to now
                                    lv_upddtl = True

                            End Select

                        End If
                    Next
                End If

                ' The save runs once per entry, after every matching row has been changed.
                If lv_upddtl = True Then
                    Try
                        ' Clear removes rows without marking them deleted, so UpdateAll sends only
                        ' the edits made for this entry and deletes nothing.
                        Me.TableAdapterManagerInvt.UpdateAll(Me.InventoryDataSet)

                        ' "D" keeps the entry out of later runs, because only "U" entries are
                        ' applied.
                        v_cInventoryUpdAry(x, 9) = "D"

                    Catch ex As Exception
                        ' The error is not raised further. The loop goes on with the next entry,
                        ' and this one stays "U" so a later run applies it again.
                        Main.p_PassValuesC(8, "NOGOOD")
                        v_cInventoryUpdAry(x, 9) = "U"
                    End Try
                End If

            Next

        End If

    End Sub

End Class
