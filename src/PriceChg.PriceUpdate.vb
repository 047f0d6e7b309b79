Partial Public Class PriceChg
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs the global change over the in-memory Inventory table. It reads the criteria and rates,
    ''' then visits each warehouse code in turn. For every matching, non-discontinued row, each
    ''' column with a nonzero rate is recalculated through p_CalValue. Changed rows are counted and
    ''' stamped, and the grid is left editable for manual edits before apply.
    ''' </summary>
    Private Sub UpdCmdUpdate_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles UpdCmdUpdate.Click

        p_ProGressBar(True, "(1) Updating Inventory Global Price Change...", 2)

        ' Paired with SetFilter(False) after the loop, so the scan runs with the filter switched
        ' on.
        If vp_IsMoreWarehouse Then
            SetFilter(True)
        End If

        Dim SearchBindingSource As DataTable
        SearchBindingSource = Me.InventoryDataSet.Inventory

        Dim G_VEND As String
        ' Only the first 6 characters of c_vendno are compared with this value.
        G_VEND = Trim(C_vendnoTextBox.Text)
        Dim G_LINE1 As String
        Dim G_LINE2 As String
        G_LINE1 = Trim(C_catalog1TextBox.Text)
        ' G_LINE1 must equal catalog characters 1 to 3. G_LINE2 must equal characters 4 to 6,
        ' unless G_LINE2 is blank, in which case any value passes.
        G_LINE2 = Trim(C_catalog2TextBox.Text)

        Dim G_TYPE As String
        G_TYPE = Trim(C_updtypeTextBox.Text)
        Dim G_BASE As String
        ' Picks which regular price ("1" to "5") becomes C_LINE_PRICE, the starting value for type
        ' 4. Any other value leaves C_LINE_PRICE as it was for the previous matching row.
        G_BASE = Trim(C_baseTextBox.Text)

        Dim UPCOUNT As Integer
        UPCOUNT = 0
        ' The shown count restarts at zero each run and then climbs live as rows change.
        C_updcountTextBox.Text = UPCOUNT.ToString("N0")

        Dim G_RATECOST As Decimal
        Dim G_RATE1 As Decimal
        Dim G_RATE2 As Decimal
        Dim G_RATE3 As Decimal
        Dim G_RATE4 As Decimal
        Dim G_RATE5 As Decimal
        Dim G_ALTRATE1 As Decimal
        Dim G_ALTRATE2 As Decimal
        Dim G_ALTRATE3 As Decimal
        Dim G_ALTRATE4 As Decimal
        Dim G_CURVALUE As Decimal
        Dim G_UPVALUE As Decimal
        Dim C_LINE_PRICE As Decimal

        Dim HasChg As Boolean
        Dim G_WHA As String

        G_RATECOST = 0
        G_RATE1 = 0
        G_RATE2 = 0
        G_RATE3 = 0
        G_RATE4 = 0
        G_RATE5 = 0
        G_ALTRATE1 = 0
        G_ALTRATE2 = 0
        G_ALTRATE3 = 0
        G_ALTRATE4 = 0
        G_CURVALUE = 0
        G_UPVALUE = 0
        C_LINE_PRICE = 0

        HasChg = False

        ' Decimal.TryParse yields 0 for blank or invalid text, and a zero rate makes the loop skip
        ' that column entirely.
        Decimal.TryParse(C_ratecostTextBox.Text, G_RATECOST)
        Decimal.TryParse(C_rate1TextBox.Text, G_RATE1)
        Decimal.TryParse(C_rate2TextBox.Text, G_RATE2)
        Decimal.TryParse(C_rate3TextBox.Text, G_RATE3)
        Decimal.TryParse(C_rate4TextBox.Text, G_RATE4)
        Decimal.TryParse(C_rate5TextBox.Text, G_RATE5)
        Decimal.TryParse(C_altrate1TextBox.Text, G_ALTRATE1)
        Decimal.TryParse(C_altrate2TextBox.Text, G_ALTRATE2)
        Decimal.TryParse(C_altrate3TextBox.Text, G_ALTRATE3)
        Decimal.TryParse(C_altrate4TextBox.Text, G_ALTRATE4)
        Decimal.TryParse(C_upvalueTextBox.Text, G_UPVALUE)

        p_ProGressBar(False, "(2) Updating Inventory Global Price Change...", 1)

        G_WHA = ""

        ' At most 50 warehouse codes are used, and the first code whose first 3 characters are
        ' empty ends the list.
        For WH_INDEX As Short = 0 To 49
            If Mid(v_cWarehouseCodes(WH_INDEX), 1, 3) = "" Then
                Exit For
            End If
            G_WHA = Mid(v_cWarehouseCodes(WH_INDEX), 1, 3)

            ' The whole table is scanned once for each warehouse code, but only rows whose
            ' c_warehouse equals the current code go on.
            For Each row In SearchBindingSource.Rows
                If row.c_warehouse = G_WHA Then
                    If Mid(row.c_vendno, 1, 6) = G_VEND And Mid(row.c_catalog, 1, 3) = G_LINE1 AndAlso (ValidationUtilities.f_IsStringEmpty(G_LINE2) = True Or Mid(row.c_catalog, 4, 3) = G_LINE2) AndAlso row.c_discontinued = False Then
                        ' Reset for each row so the count and date stamp reflect only this row's
                        ' changes.
                        HasChg = False
                        Select Case G_BASE
                            Case "1"
                                Decimal.TryParse(row.c_price1, C_LINE_PRICE)
                            Case "2"
                                Decimal.TryParse(row.c_price2, C_LINE_PRICE)
                            Case "3"
                                Decimal.TryParse(row.c_price3, C_LINE_PRICE)
                            Case "4"
                                Decimal.TryParse(row.c_price4, C_LINE_PRICE)
                            Case "5"
                                Decimal.TryParse(row.c_price5, C_LINE_PRICE)
                        End Select

                        ' Cost changes only when the type passes the "124" check, so type 3 never
                        ' touches cost. Type 4 starts from the base price rather than the current
                        ' cost. Passing "C" keeps round-up away from cost. For example, a cost of
                        ' 10.00 at rate 0.05 with type 1 gives 10.5, stored with four decimals.
                        If G_RATECOST <> 0.0 Then
                            Decimal.TryParse(row.c_cost, G_CURVALUE)
                            vp_GlobalRate = G_RATECOST
                            vp_GlobalValue = G_CURVALUE
                            If f_IsThisCharPresent("124", G_TYPE) = True Then
                                If G_TYPE = "4" Then
                                    vp_GlobalValue = C_LINE_PRICE
                                End If
                                p_CalValue(G_TYPE, "C")
                                ' Compared with the row's own old value so that a recalculation
                                ' giving the same number is not counted as a change.
                                If G_CURVALUE <> vp_GlobalReturn Then
                                    row.c_cost = vp_GlobalReturn.ToString("N4")
                                    HasChg = True
                                End If
                            End If
                        End If
                        ' For type 3, every price is figured from the cost. Because type 3 skipped
                        ' the cost block above, this reads the stored, unchanged cost.
                        If G_TYPE = "3" Then Decimal.TryParse(row.c_cost, C_LINE_PRICE)
                        ' For types 3 and 4, the new price is figured from C_LINE_PRICE (the cost
                        ' or the base price), but the change test still compares with this
                        ' column's own old value. For example, with type 4, base "1", price1 20.00
                        ' and rate 0.10, the result is 22.00. C_LINE_PRICE was read before any
                        ' price changed, so every column here uses the original base price.
                        If G_RATE1 <> 0.0 Then
                            Decimal.TryParse(row.c_price1, G_CURVALUE)
                            vp_GlobalRate = G_RATE1
                            vp_GlobalValue = G_CURVALUE
                            If f_IsThisCharPresent("34", G_TYPE) = True Then
                                vp_GlobalValue = C_LINE_PRICE
                            End If
                            p_CalValue(G_TYPE, "P")
                            If G_CURVALUE <> vp_GlobalReturn Then
                                row.c_price1 = vp_GlobalReturn.ToString("N2")
                                HasChg = True
                            End If
                        End If

                        ' Same steps as price1, applied to price2 with G_RATE2.
                        If G_RATE2 <> 0.0 Then
                            Decimal.TryParse(row.c_price2, G_CURVALUE)
                            vp_GlobalRate = G_RATE2
                            vp_GlobalValue = G_CURVALUE
                            If f_IsThisCharPresent("34", G_TYPE) = True Then
                                vp_GlobalValue = C_LINE_PRICE
                            End If
                            p_CalValue(G_TYPE, "P")
                            If G_CURVALUE <> vp_GlobalReturn Then
                                row.c_price2 = vp_GlobalReturn.ToString("N2")
                                HasChg = True
                            End If
                        End If

                        ' Same steps for price3 with G_RATE3.
                        If G_RATE3 <> 0.0 Then
                            Decimal.TryParse(row.c_price3, G_CURVALUE)
                            vp_GlobalRate = G_RATE3
                            vp_GlobalValue = G_CURVALUE
                            If f_IsThisCharPresent("34", G_TYPE) = True Then
                                vp_GlobalValue = C_LINE_PRICE
                            End If
                            p_CalValue(G_TYPE, "P")
                            If G_CURVALUE <> vp_GlobalReturn Then
                                row.c_price3 = vp_GlobalReturn.ToString("N2")
                                HasChg = True
                            End If
                        End If

                        ' Same steps for price4 with G_RATE4.
                        If G_RATE4 <> 0.0 Then
                            Decimal.TryParse(row.c_price4, G_CURVALUE)
                            vp_GlobalRate = G_RATE4
                            vp_GlobalValue = G_CURVALUE
                            If f_IsThisCharPresent("34", G_TYPE) = True Then
                                vp_GlobalValue = C_LINE_PRICE
                            End If
                            p_CalValue(G_TYPE, "P")
                            If G_CURVALUE <> vp_GlobalReturn Then
                                row.c_price4 = vp_GlobalReturn.ToString("N2")
                                HasChg = True
                            End If
                        End If

                        ' Same steps for price5 with G_RATE5.
                        If G_RATE5 <> 0.0 Then
                            Decimal.TryParse(row.c_price5, G_CURVALUE)
                            vp_GlobalRate = G_RATE5
                            vp_GlobalValue = G_CURVALUE
                            If f_IsThisCharPresent("34", G_TYPE) = True Then
                                vp_GlobalValue = C_LINE_PRICE
                            End If
                            p_CalValue(G_TYPE, "P")
                            If G_CURVALUE <> vp_GlobalReturn Then
                                row.c_price5 = vp_GlobalReturn.ToString("N2")
                                HasChg = True
                            End If
                        End If

                        ' The four alternate prices follow the same rules as the regular prices,
                        ' each with its own rate. They take their starting value from C_LINE_PRICE
                        ' for types 3 and 4, and they are rounded when round-up is checked.
                        If G_ALTRATE1 <> 0.0 Then
                            Decimal.TryParse(row.c_altprice1, G_CURVALUE)
                            vp_GlobalRate = G_ALTRATE1
                            vp_GlobalValue = G_CURVALUE
                            If f_IsThisCharPresent("34", G_TYPE) = True Then
                                vp_GlobalValue = C_LINE_PRICE
                            End If
                            p_CalValue(G_TYPE, "P")
                            If G_CURVALUE <> vp_GlobalReturn Then
                                row.c_altprice1 = vp_GlobalReturn.ToString("N2")
                                HasChg = True
                            End If
                        End If

                        If G_ALTRATE2 <> 0.0 Then
                            Decimal.TryParse(row.c_altprice2, G_CURVALUE)
                            vp_GlobalRate = G_ALTRATE2
                            vp_GlobalValue = G_CURVALUE
                            If f_IsThisCharPresent("34", G_TYPE) = True Then
                                vp_GlobalValue = C_LINE_PRICE
                            End If
                            p_CalValue(G_TYPE, "P")
                            If G_CURVALUE <> vp_GlobalReturn Then
                                row.c_altprice2 = vp_GlobalReturn.ToString("N2")
                                HasChg = True
                            End If
                        End If

                        If G_ALTRATE3 <> 0.0 Then
                            Decimal.TryParse(row.c_altprice3, G_CURVALUE)
                            vp_GlobalRate = G_ALTRATE3
                            vp_GlobalValue = G_CURVALUE
                            If f_IsThisCharPresent("34", G_TYPE) = True Then
                                vp_GlobalValue = C_LINE_PRICE
                            End If
                            p_CalValue(G_TYPE, "P")
                            If G_CURVALUE <> vp_GlobalReturn Then
                                row.c_altprice3 = vp_GlobalReturn.ToString("N2")
                                HasChg = True
                            End If
                        End If

                        If G_ALTRATE4 <> 0.0 Then
                            Decimal.TryParse(row.c_altprice4, G_CURVALUE)
                            vp_GlobalRate = G_ALTRATE4
                            vp_GlobalValue = G_CURVALUE
                            If f_IsThisCharPresent("34", G_TYPE) = True Then
                                vp_GlobalValue = C_LINE_PRICE
                            End If
                            p_CalValue(G_TYPE, "P")
                            If G_CURVALUE <> vp_GlobalReturn Then
                                row.c_altprice4 = vp_GlobalReturn.ToString("N2")
                                HasChg = True
                            End If
                        End If

                        ' A row counts once however many of its columns changed, and only changed
                        ' rows get c_dteprcchg set to the current date and time.
                        If HasChg = True Then
                            UPCOUNT = UPCOUNT + 1
                            row.c_dteprcchg = Date.Now
                            C_updcountTextBox.Text = UPCOUNT.ToString("N0")
                            vp_HasInvtChg = True
                        End If

                    End If
                End If
            Next
        Next

        ' Turns the filter back off; it was switched on before the scan.
        If vp_IsMoreWarehouse Then
            SetFilter(False)
        End If

        p_ProGressBar(False, "Finalizing Inventory Global Price Change...", 0)

        v_WorkProGressBar.Hide()

        ' If anything changed, the commands are set to (False, True, True); if nothing changed,
        ' they are set to (True, False, False) and vp_HasUpdatedInvt is cleared.
        If vp_HasInvtChg Then
            vp_HasUpdatedInvt = True
            vp_WhatCmdOn = "FFF"
            CmdsOnOffInvt(False, True, True)
        Else
            vp_HasUpdatedInvt = False
            CmdsOnOffInvt(True, False, False)
        End If

        ' The grid opens for manual edits after the update, and apply makes it read-only again.
        Me.InventoryDataGridView.ReadOnly = False

    End Sub

    ''' <summary>
    ''' DoWhat "1", "3" or "4" applies a percentage: value + value × rate, so 19.37 at 0.10 gives
    ''' 21.307. DoWhat "2" adds the rate as a fixed amount: 19.37 + 1.50 gives 20.87. A negative
    ''' result becomes 0. When sType is "P" and round-up is checked, the result is rounded to the
    ''' nearest whole number and the up value is added, so 21.307 becomes 21 + 0.99 = 21.99. Any
    ''' other DoWhat, such as a blank type, returns vp_GlobalValue unchanged.
    ''' </summary>
    Private Sub p_CalValue(ByVal DoWhat As String, ByVal sType As String)
        Dim G_PRICE As Decimal
        G_PRICE = 0
        ' Re-read on every call; blank or invalid text gives 0, so rounding then adds nothing.
        Decimal.TryParse(C_upvalueTextBox.Text, G_PRICE)
        Dim G_VALUE As Decimal
        G_VALUE = 0
        Dim G_RETVALUE As Decimal
        G_RETVALUE = 0
        vp_GlobalReturn = vp_GlobalValue
        If f_IsThisCharPresent("134", DoWhat) = True Then
            G_VALUE = vp_GlobalValue * vp_GlobalRate
            G_RETVALUE = vp_GlobalValue + G_VALUE
            ' This clamp stops a large negative rate, such as -1.5, from producing a negative
            ' price or cost.
            If G_RETVALUE < 0.0 Then G_RETVALUE = 0
            vp_GlobalReturn = G_RETVALUE
            If sType = "P" AndAlso C_roundupCheckBox.CheckState = CheckState.Checked Then
                ' Formatting with "N0" in the current culture and parsing the text back is what
                ' rounds the value to whole units, for example 21.6 to 22.
                Decimal.TryParse(vp_GlobalReturn.ToString("N0"), G_VALUE)
                vp_GlobalReturn = G_VALUE + G_PRICE
            End If
        End If
        If f_IsThisCharPresent("2", DoWhat) = True Then
            G_VALUE = vp_GlobalRate
            G_RETVALUE = vp_GlobalValue + G_VALUE
            ' The same floor at zero applies to fixed amounts, so a -5.00 change on 3.00 gives 0.
            If G_RETVALUE < 0.0 Then G_RETVALUE = 0
            vp_GlobalReturn = G_RETVALUE
            If sType = "P" AndAlso C_roundupCheckBox.CheckState = CheckState.Checked Then
                Decimal.TryParse(vp_GlobalReturn.ToString("N0"), G_VALUE)
                vp_GlobalReturn = G_VALUE + G_PRICE
            End If
        End If

    End Sub

    ''' <summary>
    ''' Locks the grid and, when more warehouses are in use, asks whether to copy manual edits to
    ''' the other warehouse items. It then marks the changes applied, sets every command to False
    ''' and shows the update date.
    ''' </summary>
    Private Sub UpdCmdApply_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles UpdCmdApply.Click

        Me.InventoryDataGridView.ReadOnly = True

        If vp_IsMoreWarehouse Then
            v_Msg = "If you made price changes manually within the browse window, would you like to update those same changes to the other warehouse items?"
            v_MsgIcon = 3
            ' The message text and icon are passed through v_Msg and v_MsgIcon, and the answer is
            ' read back from v_ans.
            p_GetYesNo()
            If v_ans = "Yes" Then
                ManUpdateItems()
            End If
        End If

        ' Clearing vp_HasUpdatedInvt while setting vp_HasInvtUpdated marks that the pending update
        ' has now been applied.
        vp_HasUpdatedInvt = False
        vp_HasInvtUpdated = True
        vp_WhatCmdOn = "FTT"
        CmdsOnOffInvt(False, False, False)
        ' C_dteupdatedTextBox takes v_StrToDayDate, which is read right after f_GetStrDate(True)
        ' runs, so this call must stay first.
        f_GetStrDate(True)
        C_dteupdatedTextBox.Text = v_StrToDayDate

    End Sub

End Class
