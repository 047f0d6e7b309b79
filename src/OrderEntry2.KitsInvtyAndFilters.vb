Partial Public Class OrderEntry2
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Adds each kit-detail line of invoice ThisInvNo into its inventory item's sales amount and
    ''' quantity for one period. ThisPeriod must be a two-digit string from "01" to "13" to pick a
    ''' pair of period columns. The totals are stored as "N2" text, so each update parses the text,
    ''' adds to it, and writes it back formatted. This method changes only the in-memory tables.
    ''' </summary>
    Private Sub SubUpdateKitsInvty(ThisInvNo As String, ThisPeriod As String)
        Dim DtbInventory As DataTable
        ' Declared As Object, so the c_keyid, c_curtNN and c_curtqNN columns are reached by late
        ' binding. A misspelled column name fails only at run time.
        Dim ThisRowInvty As Object
        Dim DtbKitDet As DataTable

        DtbInventory = InventoryDataSet.Inventory
        DtbKitDet = OrdersDataSet.DetailKit
        Dim ThisInvKeyId As String = ThisInvNo
        ' These accumulators are reused across kit lines. TryParse sets its output to zero when
        ' the text does not parse, so a blank subtotal adds nothing.
        Dim ThisSubT As Decimal = 0.0R
        Dim ThisCurrAmtSls As Decimal = 0.0R
        Dim ThisCurrQtySls As Decimal = 0.0R
        Dim ThisDtlKitKeyId As String = ""
        Dim ThisIAQtyAloc As Decimal = 0.0R
        Dim ThisPeriodLcl As String = ThisPeriod
        ' Deleted rows are skipped because reading their current values throws
        ' DeletedRowInaccessibleException.
        For Each ThisRow As System.Data.DataRow In DtbKitDet.Rows
            If Not ThisRow.RowState = DataRowState.Deleted Then
                If ThisRow.Item("c_invno") = ThisInvKeyId Then
                    ThisDtlKitKeyId = ThisRow.Item("c_invtkeyid")
                    Decimal.TryParse(ThisRow.Item("c_subtotal"), ThisSubT)
                    ' Quantity normally comes from the allocated amount. Misc-class lines take the
                    ' shipped quantity instead, and if c_qtyship does not parse, the quantity
                    ' becomes zero rather than keeping c_aloc.
                    Decimal.TryParse(ThisRow.Item("c_aloc"), ThisIAQtyAloc)
                    If Trim(ThisRow.Item("c_class")) = "Misc" Then
                        Decimal.TryParse(ThisRow.Item("c_qtyship"), ThisIAQtyAloc)
                    End If
                    ' Scans linearly for the inventory row whose c_keyid equals the line's
                    ' c_invtkeyid. Exit For stops at the first match, so later rows with the same
                    ' key are not updated. A key with no match leaves inventory unchanged.
                    For Each ThisRowInvty In DtbInventory.Rows
                        If ThisRowInvty.c_keyid = ThisDtlKitKeyId Then
                            ' Reads the period's current running totals. For example, period "03"
                            ' reads c_curt03 for the amount and c_curtq03 for the quantity.
                            Select Case ThisPeriodLcl
                                Case "01"
                                    Decimal.TryParse(ThisRowInvty.c_curt01, ThisCurrAmtSls)
                                    Decimal.TryParse(ThisRowInvty.c_curtq01, ThisCurrQtySls)
                                Case "02"
                                    Decimal.TryParse(ThisRowInvty.c_curt02, ThisCurrAmtSls)
                                    Decimal.TryParse(ThisRowInvty.c_curtq02, ThisCurrQtySls)
                                Case "03"
                                    Decimal.TryParse(ThisRowInvty.c_curt03, ThisCurrAmtSls)
                                    Decimal.TryParse(ThisRowInvty.c_curtq03, ThisCurrQtySls)
                                Case "04"
                                    Decimal.TryParse(ThisRowInvty.c_curt04, ThisCurrAmtSls)
                                    Decimal.TryParse(ThisRowInvty.c_curtq04, ThisCurrQtySls)
                                Case "05"
                                    Decimal.TryParse(ThisRowInvty.c_curt05, ThisCurrAmtSls)
                                    Decimal.TryParse(ThisRowInvty.c_curtq05, ThisCurrQtySls)
                                Case "06"
                                    Decimal.TryParse(ThisRowInvty.c_curt06, ThisCurrAmtSls)
                                    Decimal.TryParse(ThisRowInvty.c_curtq06, ThisCurrQtySls)
                                Case "07"
                                    Decimal.TryParse(ThisRowInvty.c_curt07, ThisCurrAmtSls)
                                    Decimal.TryParse(ThisRowInvty.c_curtq07, ThisCurrQtySls)
                                Case "08"
                                    Decimal.TryParse(ThisRowInvty.c_curt08, ThisCurrAmtSls)
                                    Decimal.TryParse(ThisRowInvty.c_curtq08, ThisCurrQtySls)
                                Case "09"
                                    Decimal.TryParse(ThisRowInvty.c_curt09, ThisCurrAmtSls)
                                    Decimal.TryParse(ThisRowInvty.c_curtq09, ThisCurrQtySls)
                                Case "10"
                                    Decimal.TryParse(ThisRowInvty.c_curt10, ThisCurrAmtSls)
                                    Decimal.TryParse(ThisRowInvty.c_curtq10, ThisCurrQtySls)
                                Case "11"
                                    Decimal.TryParse(ThisRowInvty.c_curt11, ThisCurrAmtSls)
                                    Decimal.TryParse(ThisRowInvty.c_curtq11, ThisCurrQtySls)
                                Case "12"
                                    Decimal.TryParse(ThisRowInvty.c_curt12, ThisCurrAmtSls)
                                    Decimal.TryParse(ThisRowInvty.c_curtq12, ThisCurrQtySls)
                                Case "13"
                                    Decimal.TryParse(ThisRowInvty.c_curt13, ThisCurrAmtSls)
                                    Decimal.TryParse(ThisRowInvty.c_curtq13, ThisCurrQtySls)
                            End Select

                            ' For example, if c_curt03 holds "1,200.00" and the line subtotal is
                            ' 50.25, the new amount is 1250.25 and is stored as "1,250.25".
                            ' Decimal.TryParse accepts the group separator that N2 writes in the
                            ' same culture, so the next update can read the value back.
                            ThisCurrAmtSls = ThisCurrAmtSls + ThisSubT
                            ThisCurrQtySls = ThisCurrQtySls + ThisIAQtyAloc
                            ' Writes back to the same column pair read above. N2 rounds to two
                            ' places, so each stored total is rounded before the next line adds to
                            ' it.
                            Select Case ThisPeriodLcl
                                Case "01"
                                    ThisRowInvty.c_curt01 = ThisCurrAmtSls.ToString("N2")
                                    ThisRowInvty.c_curtq01 = ThisCurrQtySls.ToString("N2")
                                Case "02"
                                    ThisRowInvty.c_curt02 = ThisCurrAmtSls.ToString("N2")
                                    ThisRowInvty.c_curtq02 = ThisCurrQtySls.ToString("N2")
                                Case "03"
                                    ThisRowInvty.c_curt03 = ThisCurrAmtSls.ToString("N2")
                                    ThisRowInvty.c_curtq03 = ThisCurrQtySls.ToString("N2")
                                Case "04"
                                    ThisRowInvty.c_curt04 = ThisCurrAmtSls.ToString("N2")
                                    ThisRowInvty.c_curtq04 = ThisCurrQtySls.ToString("N2")
                                Case "05"
                                    ThisRowInvty.c_curt05 = ThisCurrAmtSls.ToString("N2")
                                    ThisRowInvty.c_curtq05 = ThisCurrQtySls.ToString("N2")
                                Case "06"
                                    ThisRowInvty.c_curt06 = ThisCurrAmtSls.ToString("N2")
                                    ThisRowInvty.c_curtq06 = ThisCurrQtySls.ToString("N2")
                                Case "07"
                                    ThisRowInvty.c_curt07 = ThisCurrAmtSls.ToString("N2")
                                    ThisRowInvty.c_curtq07 = ThisCurrQtySls.ToString("N2")
                                Case "08"
                                    ThisRowInvty.c_curt08 = ThisCurrAmtSls.ToString("N2")
                                    ThisRowInvty.c_curtq08 = ThisCurrQtySls.ToString("N2")
                                Case "09"
                                    ThisRowInvty.c_curt09 = ThisCurrAmtSls.ToString("N2")
                                    ThisRowInvty.c_curtq09 = ThisCurrQtySls.ToString("N2")
                                Case "10"
                                    ThisRowInvty.c_curt10 = ThisCurrAmtSls.ToString("N2")
                                    ThisRowInvty.c_curtq10 = ThisCurrQtySls.ToString("N2")
                                Case "11"
                                    ThisRowInvty.c_curt11 = ThisCurrAmtSls.ToString("N2")
                                    ThisRowInvty.c_curtq11 = ThisCurrQtySls.ToString("N2")
                                Case "12"
                                    ThisRowInvty.c_curt12 = ThisCurrAmtSls.ToString("N2")
                                    ThisRowInvty.c_curtq12 = ThisCurrQtySls.ToString("N2")
                                Case "13"
                                    ThisRowInvty.c_curt13 = ThisCurrAmtSls.ToString("N2")
                                    ThisRowInvty.c_curtq13 = ThisCurrQtySls.ToString("N2")
                            End Select
                            ' Stamps the inventory row with the local time of this change.
                            ThisRowInvty.c_lstsync = Date.Now
                            ' Passes this line's increments, not the new totals, along with the
                            ' item key and period.
                            f_SetInvtItemAryUpd("AddCode", "3", ThisDtlKitKeyId, ThisPeriodLcl, ThisSubT.ToString("N2"), ThisIAQtyAloc.ToString("N2"), "", "na", "na")
                            Exit For
                        End If
                    Next
                End If
            End If
        Next
    End Sub
    ''' <summary>
    ''' Runs on every keystroke or binding change in the billing customer number.
    ''' </summary>
    Private Sub ShipToSetFilter_TextChanged(sender As Object, e As EventArgs) Handles BillingC_custnoTextBox.TextChanged
        ShipToSetFilter()
    End Sub
    ''' <summary>
    ''' Rebuilds the ship-to filter from BillingC_custnoTextBox and sets CmdSetShipTo to reflect
    ''' whether any ship-to rows remain.
    ''' </summary>
    Private Sub ShipToSetFilter()
        ' sub determines which selected row and tab to apply filter
        Try
            ' Single quotes are doubled so the typed customer number cannot end the filter's
            ' string literal. No % is appended, so the pattern must match the whole c_custno.
            Dim ThisStr = "(c_custno LIKE '" & BillingC_custnoTextBox.Text.Replace("'", "''") & "' AND c_active = True)"
            ' Used when the box is empty. It shows every active ship-to row except those whose
            ' c_custno equals this literal.
            Dim ThisStr2 = "(c_custno NOT LIKE " & "'" & "XXZXZ" & "'" & " AND c_active = True)"
            If BillingC_custnoTextBox.Text = "" Then
                ShipToBindingSource.Filter = ThisStr2
            Else
                ShipToBindingSource.Filter = ThisStr
            End If
            ' Clears the order-from field only while a new order is being entered, so an existing
            ' order's value stays as loaded.
            If vp_AddingNewOrder Then
                C_orderfromTextBox.Text = ""
            End If
            ' Defaults to disabled so an empty result leaves the button off. For example, a
            ' customer number with no active ship-to rows gives Count 0.
            CmdSetShipTo.Enabled = False
            If ShipToBindingSource.Count > 0 Then
                CmdSetShipTo.Enabled = True
            End If

        Catch ex As Exception
            ' A malformed filter raises an exception that is shown to the user. CmdSetShipTo then
            ' keeps whatever state it had before.
            MessageBox.Show(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' All three search boxes share one handler, so typing in any of them rebuilds the billing
    ''' filter from all three.
    ''' </summary>
    Private Sub BillingSetFilter_TextChanged(sender As Object, e As EventArgs) Handles m_BillFilterCustNo.TextChanged, m_BillFilterName.TextChanged, m_TypeIDFilterPhone.TextChanged
        BillingSetFilter()
    End Sub
    ''' <summary>
    ''' Filters the billing list by the highest-priority non-blank search box, as a starts-with
    ''' match on active customers.
    ''' </summary>
    Private Sub BillingSetFilter()
        ' sub determines which selected row and tab to apply filter
        If BillingDataGridView.Enabled Then
            ' Nothing happens while the grid is disabled. Otherwise the ship-to button stays off
            ' until the closing customer-number check.
            CmdSetShipTo.Enabled = False
            Try
                ' Records which box supplied the text: 0 is name, 1 is customer number, 2 is phone
                ' and 3 is none.
                Dim SearchFieldId As Int16 = 0
                Dim ThisSearchStr As String = Trim(m_BillFilterName.Text)
                ' Name wins. For example, name "ac" with customer number "10" filters on c_company
                ' LIKE 'ac%' and ignores "10".
                If Len(ThisSearchStr) = 0 Then
                    ThisSearchStr = Trim(m_BillFilterCustNo.Text)
                    SearchFieldId = 1
                End If
                If Len(ThisSearchStr) = 0 Then
                    ThisSearchStr = Trim(m_TypeIDFilterPhone.Text)
                    SearchFieldId = 2
                End If
                If Len(ThisSearchStr) = 0 Then
                    SearchFieldId = 3
                End If
                ' Doubling single quotes keeps the text inside the literal. The trailing % makes
                ' every search a starts-with match.
                Dim ThisStr As String = ThisSearchStr.Replace("'", "''") & "%"
                Dim ThisStr5 As String = ""
                ' Applied when all three boxes are blank. This literal differs from the one in
                ' ShipToSetFilter.
                Dim ThisStr6 = "(c_custno NOT LIKE " & "'" & "XXZXZZ" & "'" & " AND c_active = True)"
                If SearchFieldId = 0 Then
                    ThisStr5 = "(c_active = True AND c_company LIKE '" & ThisStr & "')"
                End If
                If SearchFieldId = 1 Then
                    ThisStr5 = "(c_custno LIKE '" & ThisStr & "' AND c_active = True)"
                End If
                If SearchFieldId = 2 Then
                    ThisStr5 = "(c_locphone LIKE '" & ThisStr & "' AND c_active = True)"
                End If
                If SearchFieldId = 3 Then
                    ' With no search text, the list shows every active billing row except the
                    ' excluded literal.
                    BillingBindingSource.Filter = ThisStr6
                Else
                    BillingBindingSource.Filter = ThisStr5
                End If

            Catch ex As Exception
                MessageBox.Show(ex.Message)
            End Try
            ' Checked after the filter, even one that failed, so the button follows whether a
            ' customer number is currently shown.
            If Not ValidationUtilities.f_IsStringEmpty(BillingC_custnoTextBox.Text) Then
                CmdSetShipTo.Enabled = True
            End If
        End If

    End Sub

End Class
