Imports EvmeRel.ValidationUtilities
Imports System.Drawing.Printing

Partial Public Class OrderUpdates
    Inherits System.Windows.Forms.Form

#Region "Load Item Aloc"

    ''' <summary>
    ''' Rows are matched on the item key taken from f_ReturnValuesC(20, 1), while the order fills
    ''' use the item number from f_ReturnValuesC(19, 1), so both values must describe the same item.
    ''' </summary>
    Private Sub pp_LoadItemAloc()

        UpdTitle.Text = "Loading Current Item Alocation"
        ' Refresh repaints the label at once, because the fills and loops below run on the UI
        ' thread before the form gets to repaint.
        UpdTitle.Refresh()

        'Initiate local variables
        Dim l_c_aloc, l_total_aloc, l_total_ob As Decimal
        ' If the item key is empty, nothing is loaded and both totals are passed on as zero.
        l_c_aloc = 0.0
        l_total_aloc = 0.0
        l_total_ob = 0.0
        Dim l_itemno As String = f_ReturnValuesC(19, 1)
        Dim l_itemkey As String = f_ReturnValuesC(20, 1)

        'Check
        If Not f_IsStringEmpty(l_itemkey) Then

            'Load All Orders where Item is present
            DetailsTableAdapter.FillByItemNo(Me.OrdersDataSet.Details, l_itemno, "O")
            DetailKitTableAdapter.FillByItemNo(Me.OrdersDataSet.DetailKit, l_itemno, "O")

            DetailsTableAdapterPO.FillByAlocSet(Me.InventoryDataSet.Details, l_itemkey, "O")

            ' Only lines whose class is not Misc are counted, and quote (Q) and return (R) order
            ' types are skipped.
            For Each l_row_details As Object In Me.OrdersDataSet.Details.Rows
                If Trim(l_row_details.c_class) <> "Misc" Then
                    If l_row_details.c_invtkeyid = l_itemkey And l_row_details.c_typeorder <> "Q" And l_row_details.c_typeorder <> "R" Then
                        ' On a failed parse, TryParse sets l_c_aloc to zero, so the previous row's
                        ' value is never added again. For example, allocations "2.5" and "abc"
                        ' total 2.50.
                        Decimal.TryParse(l_row_details.c_aloc, l_c_aloc)
                        l_total_aloc = l_total_aloc + l_c_aloc
                    End If
                End If
            Next

            For Each l_row_details As Object In Me.OrdersDataSet.DetailKit.Rows
                If Trim(l_row_details.c_class) <> "Misc" Then
                    If l_row_details.c_invtkeyid = l_itemkey And l_row_details.c_typeorder <> "Q" And l_row_details.c_typeorder <> "R" Then
                        Decimal.TryParse(l_row_details.c_aloc, l_c_aloc)
                        l_total_aloc = l_total_aloc + l_c_aloc
                    End If
                End If
            Next

            For Each l_row_details As Object In Me.InventoryDataSet.Details.Rows
                If Trim(l_row_details.c_class) <> "Misc" Then
                    ' This loop fills the separate backorder total and filters rows by
                    ' f_IsThisCharPresent on "OB", not by the Q/R exclusions.
                    If l_row_details.c_invtkeyid = l_itemkey And f_IsThisCharPresent("OB", l_row_details.c_typeorder) = True Then
                        Decimal.TryParse(l_row_details.c_aloc, l_c_aloc)
                        l_total_ob = l_total_ob + l_c_aloc
                    End If
                End If
            Next

        End If

        ' N2 gives two decimals with group separators, so 1234.5 becomes "1,234.50" under an en-US
        ' culture.
        p_PassValuesC(21, l_total_aloc.ToString("N2"))
        p_PassValuesC(22, l_total_ob.ToString("N2"))

    End Sub

#End Region

End Class
