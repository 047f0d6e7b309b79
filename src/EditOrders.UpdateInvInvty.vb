Option Compare Binary

Partial Public Class EditOrders
    Inherits System.Windows.Forms.Form

#Region "Private Sub EdtSub_ADep()->SubUpdateInvInvty(String,String)"
    ''' <summary>
    ''' Adds each detail line of one order into its inventory item's running totals for one period.
    ''' ThisInvNo selects detail rows whose c_invno equals it exactly; under Option Compare Binary
    ''' the match is case sensitive. ThisPeriod must be a two-digit text from "01" to "13". Each
    ''' call adds again, so calling it twice for the same order doubles the amounts.
    ''' </summary>
    Private Sub SubUpdateInvInvty(ByVal ThisInvNo As String, ByVal ThisPeriod As String)
        ' Inventory rows get their totals and sync stamp here; Details rows are only read.
        Dim ThisDtaTb As DataTable = Me.InventoryDataSet.Inventory, ThisDtlTb As DataTable = Me.OrdersDataSet.Details
        ' ThisSubTotal and ThisAlocQty live outside the loop, but TryParse writes 0 on failure, so
        ' a bad value never carries over from the previous detail line.
        Dim ThisTkt4InvNo As String = ThisInvNo, ThisSubTotal As Decimal = 0, ThisCurtTkt As Decimal = 0
        Dim ThisCurtQty As Decimal = 0, ThisAlocQty As Decimal = 0
        Dim ThisPeriod2Use As String = ThisPeriod, ThisInvtIDKy As String = ""
        For Each ThisDtlRow As DataRow In ThisDtlTb.Rows
            ' A deleted DataRow throws when its fields are read, so such lines are skipped and add
            ' nothing.
            If ThisDtlRow.RowState <> DataRowState.Deleted Then
                If ThisDtlRow("c_invno") = ThisTkt4InvNo Then
                    ' The inventory key from this detail line picks the Inventory row to update
                    ' below.
                    ThisInvtIDKy = ThisDtlRow("c_invtkeyid")
                    ' Text that fails to parse counts as 0, so the line still adds its other
                    ' value.
                    Decimal.TryParse(ThisDtlRow("c_subtotal"), ThisSubTotal)
                    Decimal.TryParse(ThisDtlRow("c_aloc"), ThisAlocQty)
                    'update aloc qty even if qtyship is not bemg updated
                    If Trim(ThisDtlRow("c_class")) = "Misc" Then
                        ' For "Misc" lines the shipped quantity replaces the allocated quantity.
                        ' If c_qtyship does not parse, the quantity becomes 0 rather than falling
                        ' back to c_aloc.
                        Decimal.TryParse(ThisDtlRow("c_qtyship"), ThisAlocQty)
                    End If
                    'F_SetInvtItemAryUpD:: actionCode, invty-upd-code, key-id, trans-period, ubttl-Amount, ubttl-Qty, ubttl-3, reas, rtn-Acky
                    f_SetInvtItemAryUpd("AddCode", "3", ThisInvtIDKy, ThisPeriod2Use, ThisSubTotal.ToString("N2"), ThisAlocQty.ToString("N2"), "", "na", "na")

                    ' The rows are typed as Object, so members such as c_keyid and c_curt01 are
                    ' late bound. They are resolved at run time on the typed row.
                    For Each ThisDtlSubRow As Object In ThisDtaTb.Rows
                        If ThisDtlSubRow.c_keyid = ThisInvtIDKy Then
                            ' The period text picks which pair of columns is read. A value outside
                            ' "01"–"13", such as "1", matches no case. No period column is then
                            ' read or written, though the row is still stamped and reported.
                            Select Case ThisPeriod2Use
                                Case "01"
                                    ' Stored totals are N2 text with group separators, such as
                                    ' "1,200.00". Decimal.TryParse allows thousands separators
                                    ' under the current culture, so the text reads back as 1200.
                                    Decimal.TryParse(ThisDtlSubRow.c_curt01, ThisCurtTkt)
                                    Decimal.TryParse(ThisDtlSubRow.c_curtq01, ThisCurtQty)
                                Case "02"
                                    Decimal.TryParse(ThisDtlSubRow.c_curt02, ThisCurtTkt)
                                    Decimal.TryParse(ThisDtlSubRow.c_curtq02, ThisCurtQty)
                                Case "03"
                                    Decimal.TryParse(ThisDtlSubRow.c_curt03, ThisCurtTkt)
                                    Decimal.TryParse(ThisDtlSubRow.c_curtq03, ThisCurtQty)
                                Case "04"
                                    Decimal.TryParse(ThisDtlSubRow.c_curt04, ThisCurtTkt)
                                    Decimal.TryParse(ThisDtlSubRow.c_curtq04, ThisCurtQty)
                                Case "05"
                                    Decimal.TryParse(ThisDtlSubRow.c_curt05, ThisCurtTkt)
                                    Decimal.TryParse(ThisDtlSubRow.c_curtq05, ThisCurtQty)
                                Case "06"
                                    Decimal.TryParse(ThisDtlSubRow.c_curt06, ThisCurtTkt)
                                    Decimal.TryParse(ThisDtlSubRow.c_curtq06, ThisCurtQty)
                                Case "07"
                                    Decimal.TryParse(ThisDtlSubRow.c_curt07, ThisCurtTkt)
                                    Decimal.TryParse(ThisDtlSubRow.c_curtq07, ThisCurtQty)
                                Case "08"
                                    Decimal.TryParse(ThisDtlSubRow.c_curt08, ThisCurtTkt)
                                    Decimal.TryParse(ThisDtlSubRow.c_curtq08, ThisCurtQty)
                                Case "09"
                                    Decimal.TryParse(ThisDtlSubRow.c_curt09, ThisCurtTkt)
                                    Decimal.TryParse(ThisDtlSubRow.c_curtq09, ThisCurtQty)
                                Case "10"
                                    Decimal.TryParse(ThisDtlSubRow.c_curt10, ThisCurtTkt)
                                    Decimal.TryParse(ThisDtlSubRow.c_curtq10, ThisCurtQty)
                                Case "11"
                                    Decimal.TryParse(ThisDtlSubRow.c_curt11, ThisCurtTkt)
                                    Decimal.TryParse(ThisDtlSubRow.c_curtq11, ThisCurtQty)
                                Case "12"
                                    Decimal.TryParse(ThisDtlSubRow.c_curt12, ThisCurtTkt)
                                    Decimal.TryParse(ThisDtlSubRow.c_curtq12, ThisCurtQty)
                                Case "13"
                                    Decimal.TryParse(ThisDtlSubRow.c_curt13, ThisCurtTkt)
                                    Decimal.TryParse(ThisDtlSubRow.c_curtq13, ThisCurtQty)
                            End Select
                            ' With a stored "1,200.00" and a subtotal of 50.25, the total becomes
                            ' 1250.25. With a stored quantity of 4 and an allocation of 3, the
                            ' quantity becomes 7.
                            ThisCurtTkt += ThisSubTotal
                            ThisCurtQty += ThisAlocQty
                            ' This switch must name the same columns as the first one, or one
                            ' period would be read and another written.
                            Select Case ThisPeriod2Use 'switch chkng 4 N resetting value 4 field usage
                                Case "01"
                                    ' The sum is written back as N2 text, so each addition rounds
                                    ' to two decimals. For example, 1250.25 is stored as
                                    ' "1,250.25".
                                    ThisDtlSubRow.c_curt01 = ThisCurtTkt.ToString("N2")
                                    ThisDtlSubRow.c_curtq01 = ThisCurtQty.ToString("N2")
                                Case "02"
                                    ThisDtlSubRow.c_curt02 = ThisCurtTkt.ToString("N2")
                                    ThisDtlSubRow.c_curtq02 = ThisCurtQty.ToString("N2")
                                Case "03"
                                    ThisDtlSubRow.c_curt03 = ThisCurtTkt.ToString("N2")
                                    ThisDtlSubRow.c_curtq03 = ThisCurtQty.ToString("N2")
                                Case "04"
                                    ThisDtlSubRow.c_curt04 = ThisCurtTkt.ToString("N2")
                                    ThisDtlSubRow.c_curtq04 = ThisCurtQty.ToString("N2")
                                Case "05"
                                    ThisDtlSubRow.c_curt05 = ThisCurtTkt.ToString("N2")
                                    ThisDtlSubRow.c_curtq05 = ThisCurtQty.ToString("N2")
                                Case "06"
                                    ThisDtlSubRow.c_curt06 = ThisCurtTkt.ToString("N2")
                                    ThisDtlSubRow.c_curtq06 = ThisCurtQty.ToString("N2")
                                Case "07"
                                    ThisDtlSubRow.c_curt07 = ThisCurtTkt.ToString("N2")
                                    ThisDtlSubRow.c_curtq07 = ThisCurtQty.ToString("N2")
                                Case "08"
                                    ThisDtlSubRow.c_curt08 = ThisCurtTkt.ToString("N2")
                                    ThisDtlSubRow.c_curtq08 = ThisCurtQty.ToString("N2")
                                Case "09"
                                    ThisDtlSubRow.c_curt09 = ThisCurtTkt.ToString("N2")
                                    ThisDtlSubRow.c_curtq09 = ThisCurtQty.ToString("N2")
                                Case "10"
                                    ThisDtlSubRow.c_curt10 = ThisCurtTkt.ToString("N2")
                                    ThisDtlSubRow.c_curtq10 = ThisCurtQty.ToString("N2")
                                Case "11"
                                    ThisDtlSubRow.c_curt11 = ThisCurtTkt.ToString("N2")
                                    ThisDtlSubRow.c_curtq11 = ThisCurtQty.ToString("N2")
                                Case "12"
                                    ThisDtlSubRow.c_curt12 = ThisCurtTkt.ToString("N2")
                                    ThisDtlSubRow.c_curtq12 = ThisCurtQty.ToString("N2")
                                Case "13"
                                    ThisDtlSubRow.c_curt13 = ThisCurtTkt.ToString("N2")
                                    ThisDtlSubRow.c_curtq13 = ThisCurtQty.ToString("N2")
                            End Select
                            ' The local time is stamped on every matched inventory row, even when
                            ' the period matched no column.
                            ThisDtlSubRow.c_lstsync = Date.Now
                            'F_SetInvtItemAryUpd:: actionCode, invty-upd-code, key-id, trans-period, ubttl-Amount, ubttl-Qty, ubttl-3, reas, rtn-Acky
                            f_SetInvtItemAryUpd("AddCode", "3", ThisInvtIDKy, ThisPeriod2Use, ThisSubTotal.ToString("N2"), ThisAlocQty.ToString("N2"), "", "na", "na")
                            ' Only the first inventory row with this key is updated; later rows
                            ' with the same key keep their old totals.
                            Exit For
                        End If  'invty row().c_keyid = ThisInvtIDKy
                    Next
                End If  'If ThisDtlRow("c_invno") = ThisTkt4InvNo, associated invty row & upd
            End If  'If ThisDtlRow.RowState<>DataRowState.Deleted
        Next
    End Sub
#End Region
End Class
