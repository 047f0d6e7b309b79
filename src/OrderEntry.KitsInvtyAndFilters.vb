Imports EvmeRel.ValidationUtilities
Partial Public Class OrderEntry
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Adds each DetailKit line for ThisInvNo to the one Inventory row that shares its c_invtkeyid.
    ''' Only the pair of period columns named by ThisPeriod ("01" to "13") changes. For any other
    ''' period string neither Select Case matches, so the only change to the row is c_lstsync.
    ''' </summary>
    Private Sub SubUpdateKitsInvty(ByVal ThisInvNo As String, ByVal ThisPeriod As String)
        Dim DtInv As DataTable = InventoryDataSet.Inventory
        Dim DtKit As DataTable = OrdersDataSet.DetailKit

        Dim vpwInvNo As String = ThisInvNo
        Dim vpwCurItemQty As Decimal = 0.0
        Dim vpwCurItemCost As Decimal = 0.0
        Dim vpwNewItemQty As Decimal = 0.0
        Dim vpwNewItemCost As Decimal = 0.0
        Dim vpwPeriod As String = ThisPeriod
        Dim vpwKeyId As String = ""
        ' Every non-deleted kit row whose c_invno matches is applied in turn. If two rows point at
        ' the same inventory key, both amounts are added to that key's totals.
        For Each DtiRow As DataRow In DtKit.Rows
            ' Reading a column of a deleted row throws DeletedRowInaccessibleException, so such
            ' rows are skipped before any field is read.
            If DtiRow.RowState = DataRowState.Deleted Then Continue For
            If DtiRow("c_invno") = vpwInvNo Then
                vpwKeyId = DtiRow("c_invtkeyid")
                ' Decimal.TryParse sets the target to 0 when parsing fails. A blank or non-numeric
                ' field therefore adds 0 rather than a value carried over from the previous kit
                ' row.
                Decimal.TryParse(DtiRow("c_subtotal"), vpwCurItemCost)
                Decimal.TryParse(DtiRow("c_aloc"), vpwNewItemQty)
                ' Trim lets a padded class value such as "Misc   " match. For Misc lines the
                ' shipped quantity replaces the c_aloc amount parsed just above.
                If Trim(DtiRow("c_class")) = "Misc" Then ' misc only
                    Decimal.TryParse(DtiRow("c_qtyship"), vpwNewItemQty) ' revert for misc items
                End If
                ' Called before the inventory row is touched, with the kit line's amounts as N2
                ' text. The method itself is not shown.
                f_SetInvtItemAryUpd("AddCode", "3", vpwKeyId, vpwPeriod, vpwCurItemCost.ToString("N2"), vpwNewItemQty.ToString("N2"), "", "na", "na")
                ' A linear scan; its cost grows with the Inventory row count for each matching kit
                ' line.
                For Each DtvRow In DtInv.Rows
                    If DtvRow.c_keyid = vpwKeyId Then
                        ' Loads the current totals for the period. c_curtNN goes into
                        ' vpwCurItemQty and c_curtqNN into vpwNewItemCost, whatever the variable
                        ' names suggest.
                        Select Case vpwPeriod '  9/17 add to cost of goods sold
                            Case "01"
                                Decimal.TryParse(DtvRow.c_curt01, vpwCurItemQty)
                                Decimal.TryParse(DtvRow.c_curtq01, vpwNewItemCost)
                            Case "02"
                                Decimal.TryParse(DtvRow.c_curt02, vpwCurItemQty)
                                Decimal.TryParse(DtvRow.c_curtq02, vpwNewItemCost)
                            Case "03"
                                Decimal.TryParse(DtvRow.c_curt03, vpwCurItemQty)
                                Decimal.TryParse(DtvRow.c_curtq03, vpwNewItemCost)
                            Case "04"
                                Decimal.TryParse(DtvRow.c_curt04, vpwCurItemQty)
                                Decimal.TryParse(DtvRow.c_curtq04, vpwNewItemCost)
                            Case "05"
                                Decimal.TryParse(DtvRow.c_curt05, vpwCurItemQty)
                                Decimal.TryParse(DtvRow.c_curtq05, vpwNewItemCost)
                            Case "06"
                                Decimal.TryParse(DtvRow.c_curt06, vpwCurItemQty)
                                Decimal.TryParse(DtvRow.c_curtq06, vpwNewItemCost)
                            Case "07"
                                Decimal.TryParse(DtvRow.c_curt07, vpwCurItemQty)
                                Decimal.TryParse(DtvRow.c_curtq07, vpwNewItemCost)
                            Case "08"
                                Decimal.TryParse(DtvRow.c_curt08, vpwCurItemQty)
                                Decimal.TryParse(DtvRow.c_curtq08, vpwNewItemCost)
                            Case "09"
                                Decimal.TryParse(DtvRow.c_curt09, vpwCurItemQty)
                                Decimal.TryParse(DtvRow.c_curtq09, vpwNewItemCost)
                            Case "10"
                                Decimal.TryParse(DtvRow.c_curt10, vpwCurItemQty)
                                Decimal.TryParse(DtvRow.c_curtq10, vpwNewItemCost)
                            Case "11"
                                Decimal.TryParse(DtvRow.c_curt11, vpwCurItemQty)
                                Decimal.TryParse(DtvRow.c_curtq11, vpwNewItemCost)
                            Case "12"
                                Decimal.TryParse(DtvRow.c_curt12, vpwCurItemQty)
                                Decimal.TryParse(DtvRow.c_curtq12, vpwNewItemCost)
                            Case "13"
                                Decimal.TryParse(DtvRow.c_curt13, vpwCurItemQty)
                                Decimal.TryParse(DtvRow.c_curtq13, vpwNewItemCost)
                        End Select
                        ' Example: c_subtotal "12.50", c_aloc "3", period "04", c_curt04 "100.00",
                        ' c_curtq04 "7.00". This gives 112.50 and 10.00, which are written back as
                        ' "112.50" and "10.00".
                        vpwCurItemQty = vpwCurItemQty + vpwCurItemCost
                        vpwNewItemCost = vpwNewItemCost + vpwNewItemQty
                        ' The columns are stored as N2 text, which includes group separators
                        ' (1234.5 becomes "1,234.50" in en-US). Decimal.TryParse's default number
                        ' style accepts those separators, so the next read parses the stored text
                        ' back correctly.
                        Select Case vpwPeriod ' 9/17 add all to cost of goods sold, qty outs and cost
                            Case "01"
                                DtvRow.c_curt01 = vpwCurItemQty.ToString("N2")
                                DtvRow.c_curtq01 = vpwNewItemCost.ToString("N2")
                            Case "02"
                                DtvRow.c_curt02 = vpwCurItemQty.ToString("N2")
                                DtvRow.c_curtq02 = vpwNewItemCost.ToString("N2")
                            Case "03"
                                DtvRow.c_curt03 = vpwCurItemQty.ToString("N2")
                                DtvRow.c_curtq03 = vpwNewItemCost.ToString("N2")
                            Case "04"
                                DtvRow.c_curt04 = vpwCurItemQty.ToString("N2")
                                DtvRow.c_curtq04 = vpwNewItemCost.ToString("N2")
                            Case "05"
                                DtvRow.c_curt05 = vpwCurItemQty.ToString("N2")
                                DtvRow.c_curtq05 = vpwNewItemCost.ToString("N2")
                            Case "06"
                                DtvRow.c_curt06 = vpwCurItemQty.ToString("N2")
                                DtvRow.c_curtq06 = vpwNewItemCost.ToString("N2")
                            Case "07"
                                DtvRow.c_curt07 = vpwCurItemQty.ToString("N2")
                                DtvRow.c_curtq07 = vpwNewItemCost.ToString("N2")
                            Case "08"
                                DtvRow.c_curt08 = vpwCurItemQty.ToString("N2")
                                DtvRow.c_curtq08 = vpwNewItemCost.ToString("N2")
                            Case "09"
                                DtvRow.c_curt09 = vpwCurItemQty.ToString("N2")
                                DtvRow.c_curtq09 = vpwNewItemCost.ToString("N2")
                            Case "10"
                                DtvRow.c_curt10 = vpwCurItemQty.ToString("N2")
                                DtvRow.c_curtq10 = vpwNewItemCost.ToString("N2")
                            Case "11"
                                DtvRow.c_curt11 = vpwCurItemQty.ToString("N2")
                                DtvRow.c_curtq11 = vpwNewItemCost.ToString("N2")
                            Case "12"
                                DtvRow.c_curt12 = vpwCurItemQty.ToString("N2")
                                DtvRow.c_curtq12 = vpwNewItemCost.ToString("N2")
                            Case "13"
                                DtvRow.c_curt13 = vpwCurItemQty.ToString("N2")
                                DtvRow.c_curtq13 = vpwNewItemCost.ToString("N2")
                        End Select
                        ' Stamps the row with local time. This also happens when the period
                        ' matched no case.
                        DtvRow.c_lstsync = Date.Now
                        ' Repeats the earlier call with the same arguments, now after the
                        ' inventory row has been updated.
                        f_SetInvtItemAryUpd("AddCode", "3", vpwKeyId, vpwPeriod, vpwCurItemCost.ToString("N2"), vpwNewItemQty.ToString("N2"), "", "na", "na")
                        ' Stops at the first inventory row with this key. Any later duplicates of
                        ' the key are never updated.
                        Exit For
                    End If
                Next
            End If
        Next
    End Sub
    ''' <summary>
    ''' Any change to the billing customer number, typed or set through a binding, refilters the
    ''' ship-to list.
    ''' </summary>
    Private Sub ShipToSetFilter_TextChanged(sender As Object, e As EventArgs) _
        Handles BillingC_custnoTextBox.TextChanged
        ShipToSetFilter()
    End Sub
    Private Sub ShipToSetFilter()
        Try
            ' Quotes are doubled so a customer number containing ' stays inside the string
            ' literal. No wildcard is added, so LIKE matches only the whole customer number.
            Dim vpwFilter As String = "(c_custno LIKE '" & Replace(BillingC_custnoTextBox.Text, "'", "''") & "' AND c_active = True)"
            ' Used when no customer number is entered. It shows every active ship-to except those
            ' with the custno 'XXZXZ'.
            Dim vpwShipToFilter As String = "(c_custno NOT LIKE 'XXZXZ' AND c_active = True)"
            If BillingC_custnoTextBox.Text = "" Then
                ShipToBindingSource.Filter = vpwShipToFilter
            Else
                ShipToBindingSource.Filter = vpwFilter
            End If
            ' Runs after the filter is set, so the order-from box is cleared even when the new
            ' filter matches nothing.
            If vp_AddingNewOrder = True Then
                C_orderfromTextBox.Text = ""
            End If
            ' The button is first disabled and then enabled only when the filtered view has at
            ' least one row. A customer with no active ship-to addresses leaves it off.
            CmdSetShipTo.Enabled = False
            If ShipToBindingSource.Count > 0 Then
                CmdSetShipTo.Enabled = True
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' One handler serves all three billing filter boxes. Only the name box gets the trailing-space
    ''' check.
    ''' </summary>
    Private Sub BillingSetFilter_TextChanged(sender As Object, e As EventArgs) _
        Handles m_BillFilterCustNo.TextChanged, m_BillFilterName.TextChanged, m_TypeIDFilterPhone.TextChanged
        ' When the name box text ends in a space, the refilter is skipped, for example on "Acme ".
        ' Trim would strip that space anyway, so the filter waits for the next word.
        If CType(sender, TextBox).Name.StartsWith("m_BillFilterName") Then
            Dim FilterLen As Int16 = 0
            FilterLen = Len(m_BillFilterName.Text)
            If FilterLen > 0 AndAlso Mid(m_BillFilterName.Text, FilterLen, 1) = " " Then
                Exit Sub
            End If
        End If
        BillingSetFilter()
    End Sub
    ''' <summary>
    ''' Only one filter box drives the billing filter at a time. Name wins over customer number, and
    ''' customer number wins over phone. When all three are blank after trimming, FilterOn reaches 3
    ''' and the blank filter is used.
    ''' </summary>
    Private Sub BillingSetFilter()
        ' While the grid is disabled, typing changes neither the filter nor the ship-to button.
        If BillingDataGridView.Enabled Then
            ' Disabled before filtering and turned back on below only when a billing customer
            ' number is present.
            CmdSetShipTo.Enabled = False
            Try
                Dim FilterOn As Int16 = 0
                Dim FilterString As String
                FilterString = Trim(m_BillFilterName.Text)
                If Len(FilterString) = 0 Then
                    FilterString = Trim(m_BillFilterCustNo.Text)
                    FilterOn = 1
                End If
                ' Each check runs only when every box tested before it trimmed to empty, so
                ' FilterOn ends at the first box that has text.
                If Len(FilterString) = 0 Then
                    FilterString = Trim(m_TypeIDFilterPhone.Text)
                    FilterOn = 2
                End If
                If Len(FilterString) = 0 Then
                    FilterOn = 3
                End If
                ' The % is appended so each filter is a starts-with match. Typing "Sm" in the name
                ' box matches the active companies "Smith" and "Smyth".
                Dim searchstrbegin As String = Replace(FilterString, "'", "''") + "%"
                Dim TheFilter As String = ""
                ' The blank filter shows all active billing rows except custno 'XXZXZZ'.
                Dim BlankFilter As String = "(c_custno NOT LIKE 'XXZXZZ' AND c_active = True)"
                If FilterOn = 0 Then
                    TheFilter = "(c_active = True AND c_company LIKE '" & searchstrbegin & "')"
                End If
                If FilterOn = 1 Then
                    TheFilter = "(c_custno LIKE '" & searchstrbegin & "' AND c_active = True)"
                End If
                If FilterOn = 2 Then
                    TheFilter = "(c_locphone LIKE '" & searchstrbegin & "' AND c_active = True)"
                End If
                ' When FilterOn is 3, TheFilter stays "" and BlankFilter is applied instead.
                If FilterOn = 3 Then
                    BillingBindingSource.Filter = BlankFilter
                Else
                    BillingBindingSource.Filter = TheFilter
                End If
            Catch ex As Exception
                MessageBox.Show(ex.Message)
            End Try
            ' Runs after the filter even if filtering threw. The button depends on the bound
            ' customer number box, not on how many rows the filter left.
            If Not f_IsStringEmpty(BillingC_custnoTextBox.Text) Then
                CmdSetShipTo.Enabled = True
            End If
        End If
    End Sub
End Class
