Option Explicit On
Option Infer On

Imports System.Data.OleDb
Partial Public Class OrderEntry
    Inherits System.Windows.Forms.Form

    Private Sub SubUpdateInvInvty(ByVal ThisInvNo As String, ByVal ThisPeriod As String)
        Dim InventoryTable As DataTable = Me.InventoryDataSet.Inventory
        Dim DetailsTable As DataTable = Me.OrdersDataSet.Details
        Dim CurrInvNo As String = ThisInvNo
        Dim ThisQtyShip As Decimal = 0
        Dim ThisAlloc As Decimal = 0
        Dim CurrPeriod As String = ThisPeriod
        Dim ThisKeyid As String = ""

        'Update Inventory file for Sales
        For Each detailrow As DataRow In DetailsTable.Rows
            ' Reading fields of a deleted DataRow throws, so such rows must be skipped before any
            ' column access.
            If detailrow.RowState = DataRowState.Deleted Then Continue For
            If detailrow("c_invno") = CurrInvNo Then
                ThisKeyid = detailrow("c_invtkeyid")
                ' On a failed parse, TryParse sets the value to 0.
                Decimal.TryParse(detailrow("c_subtotal"), ThisQtyShip)
                Decimal.TryParse(detailrow("c_aloc"), ThisAlloc)
                ' This overwrites the c_aloc value, and a failed parse leaves ThisAlloc at 0.
                If Trim(detailrow("c_class")) = "Misc" Then Decimal.TryParse(detailrow("c_qtyship"), ThisAlloc)
                ' N2 uses the current culture, so 1234.5 becomes "1,234.50" under en-US.
                Call f_SetInvtItemAryUpd("AddCode", "3", ThisKeyid, CurrPeriod, ThisQtyShip.ToString("N2"), ThisAlloc.ToString("N2"), "", "na", "na")
            End If
        Next
    End Sub


End Class
