Partial Public Class ShipOrders
    Inherits System.Windows.Forms.Form

    Private Sub SubUpdateInvInvty(ByVal ThisInvNo As String,
    ByVal ThisPeriod As String)

        Dim dt_Details As DataTable = Me.OrdersDataSet.Details

        Dim ThisInvt As String = ThisInvNo
        Dim SubtotSum As Decimal = 0
        Dim QtySum As Decimal = 0
        Dim ThisPerd As String = ThisPeriod
        Dim ThisKeyid As String = ""

        For Each ItemDtlRow As DataRow In dt_Details.Rows
            ' Deleted rows are skipped because reading their current values throws.
            If ItemDtlRow.RowState <> DataRowState.Deleted Then
                If ItemDtlRow("c_invno") = ThisInvt Then
                    ThisKeyid = ItemDtlRow("c_invtkeyid")
                    ' A failed TryParse sets the output to zero, so a bad value gives 0 rather
                    ' than the previous row's figure.
                    Decimal.TryParse(ItemDtlRow("c_subtotal"), SubtotSum)
                    Decimal.TryParse(ItemDtlRow("c_aloc"), QtySum)
                    ' Misc items replace the allocated quantity with the shipped one, e.g. aloc 5
                    ' and qtyship 3 queue 3.
                    If Trim(ItemDtlRow("c_class")) = "Misc" Then
                        Decimal.TryParse(ItemDtlRow("c_qtyship"), QtySum)
                    End If
                    ' N2 adds group separators, so 1234.5 is passed as "1,234.50" in the current
                    ' culture.
                    f_SetInvtItemAryUpd("AddCode", "3", ThisKeyid, ThisPerd,
                        SubtotSum.ToString("N2"), QtySum.ToString("N2"),
                        "", "na", "na") 'store item rcd data to ary.
                End If
            End If
        Next

    End Sub

End Class
