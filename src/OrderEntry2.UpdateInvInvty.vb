Imports System.IO

Partial Public Class OrderEntry2
    Inherits System.Windows.Forms.Form

    'Called by most of the TextChanged events to update the invtty-r01 file for certain inventory items that this form has allocated, received, or reversed; it only updates one inventory item
    Private Sub SubUpdateInvInvty(ThisInvNo As String, ThisPeriod As String)
        ' Inventory rows are edited in place, so the changes stay in the dataset until the queued
        ' save runs.
        Dim InvTb As DataTable = InventoryDataSet.Inventory
        Dim Itemtb As DataTable = OrdersDataSet.Details
        Dim ThisInvtPartNo As String = ThisInvNo
        Dim ThisAloc As Decimal = 0
        Dim ThisCurt As Decimal = 0
        Dim ThisCurtq As Decimal = 0
        Dim ThisAlocq As Decimal = 0
        Dim ThisPeriod2 As String = ThisPeriod
        Dim ThisInvtRec As String = ""

        ' Every non-deleted line with a matching item number adds its own amounts in turn, so two
        ' lines for the same item both raise the totals during one call.
        For Each TmpRow As DataRow In Itemtb.Rows 'Step through the order detail lines
            ' Reading any field of a row marked Deleted throws DeletedRowInaccessibleException, so
            ' such rows must be skipped before c_invno is read.
            If TmpRow.RowState = DataRowState.Deleted Then Continue For 'Ignore any deleted ors
            If TmpRow("c_invno") = ThisInvtPartNo Then 'Update aloc qty from Details table, only that's all we know for now
                ' The line is linked to its inventory record through c_invtkeyid, not through the
                ' item number, and that key is what the inner loop matches against c_keyid.
                ThisInvtRec = TmpRow("c_invtkeyid")
                ' If the subtotal does not parse, TryParse sets ThisAloc to 0, so that line adds
                ' no amount.
                Decimal.TryParse(TmpRow("c_subtotal"), ThisAloc)
                Decimal.TryParse(TmpRow("c_aloc"), ThisAlocq)
                ' For Misc lines the shipped quantity replaces the allocated quantity read just
                ' above; if c_qtyship does not parse, ThisAlocq becomes 0 instead of keeping the
                ' c_aloc value.
                If Trim(TmpRow("c_class")) = "Misc" Then Decimal.TryParse(TmpRow("c_qtyship"), ThisAlocq)

                'Update pd01
                For Each TmpRow2 In InvTb.Rows 'Step through the inventory file invtty-r01
                    If TmpRow2.c_keyid = ThisInvtRec Then
                        ' The period must be an exact two-digit string from "01" to "13"; any
                        ' other value, such as "1", matches no case, so no period column is read
                        ' here or written below.
                        Select Case ThisPeriod2
                            Case "01"
                                Decimal.TryParse(TmpRow2.c_curt01, ThisCurt)
                                Decimal.TryParse(TmpRow2.c_curtq01, ThisCurtq)
                            Case "02"
                                Decimal.TryParse(TmpRow2.c_curt02, ThisCurt)
                                Decimal.TryParse(TmpRow2.c_curtq02, ThisCurtq)
                            Case "03"
                                Decimal.TryParse(TmpRow2.c_curt03, ThisCurt)
                                Decimal.TryParse(TmpRow2.c_curtq03, ThisCurtq)
                            Case "04"
                                Decimal.TryParse(TmpRow2.c_curt04, ThisCurt)
                                Decimal.TryParse(TmpRow2.c_curtq04, ThisCurtq)
                            Case "05"
                                Decimal.TryParse(TmpRow2.c_curt05, ThisCurt)
                                Decimal.TryParse(TmpRow2.c_curtq05, ThisCurtq)
                            Case "06"
                                Decimal.TryParse(TmpRow2.c_curt06, ThisCurt)
                                Decimal.TryParse(TmpRow2.c_curtq06, ThisCurtq)
                            Case "07"
                                Decimal.TryParse(TmpRow2.c_curt07, ThisCurt)
                                Decimal.TryParse(TmpRow2.c_curtq07, ThisCurtq)
                            Case "08"
                                Decimal.TryParse(TmpRow2.c_curt08, ThisCurt)
                                Decimal.TryParse(TmpRow2.c_curtq08, ThisCurtq)
                            Case "09"
                                Decimal.TryParse(TmpRow2.c_curt09, ThisCurt)
                                Decimal.TryParse(TmpRow2.c_curtq09, ThisCurtq)
                            Case "10"
                                Decimal.TryParse(TmpRow2.c_curt10, ThisCurt)
                                Decimal.TryParse(TmpRow2.c_curtq10, ThisCurtq)
                            Case "11"
                                Decimal.TryParse(TmpRow2.c_curt11, ThisCurt)
                                Decimal.TryParse(TmpRow2.c_curtq11, ThisCurtq)
                            Case "12"
                                Decimal.TryParse(TmpRow2.c_curt12, ThisCurt)
                                Decimal.TryParse(TmpRow2.c_curtq12, ThisCurtq)
                            Case "13"
                                Decimal.TryParse(TmpRow2.c_curt13, ThisCurt)
                                Decimal.TryParse(TmpRow2.c_curtq13, ThisCurtq)
                        End Select


                        ' The line's amounts are added to the stored period totals, for example a
                        ' stored "1,200.00" plus a subtotal of 150.50 gives 1350.50.
                        ThisCurt = ThisCurt + ThisAloc
                        ThisCurtq = ThisCurtq + ThisAlocq

                        ' Totals are written back as N2 text with group separators, such as
                        ' "1,350.50"; Decimal.TryParse's default number style accepts those
                        ' separators under the same culture, so the next call can read the value
                        ' again.
                        Select Case ThisPeriod2
                            Case "01"
                                TmpRow2.c_curt01 = ThisCurt.ToString("N2")
                                TmpRow2.c_curtq01 = ThisCurtq.ToString("N2")
                            Case "02"
                                TmpRow2.c_curt02 = ThisCurt.ToString("N2")
                                TmpRow2.c_curtq02 = ThisCurtq.ToString("N2")
                            Case "03"
                                TmpRow2.c_curt03 = ThisCurt.ToString("N2")
                                TmpRow2.c_curtq03 = ThisCurtq.ToString("N2")
                            Case "04"
                                TmpRow2.c_curt04 = ThisCurt.ToString("N2")
                                TmpRow2.c_curtq04 = ThisCurtq.ToString("N2")
                            Case "05"
                                TmpRow2.c_curt05 = ThisCurt.ToString("N2")
                                TmpRow2.c_curtq05 = ThisCurtq.ToString("N2")
                            Case "06"
                                TmpRow2.c_curt06 = ThisCurt.ToString("N2")
                                TmpRow2.c_curtq06 = ThisCurtq.ToString("N2")
                            Case "07"
                                TmpRow2.c_curt07 = ThisCurt.ToString("N2")
                                TmpRow2.c_curtq07 = ThisCurtq.ToString("N2")
                            Case "08"
                                TmpRow2.c_curt08 = ThisCurt.ToString("N2")
                                TmpRow2.c_curtq08 = ThisCurtq.ToString("N2")
                            Case "09"
                                TmpRow2.c_curt09 = ThisCurt.ToString("N2")
                                TmpRow2.c_curtq09 = ThisCurtq.ToString("N2")
                            Case "10"
                                TmpRow2.c_curt10 = ThisCurt.ToString("N2")
                                TmpRow2.c_curtq10 = ThisCurtq.ToString("N2")
                            Case "11"
                                TmpRow2.c_curt11 = ThisCurt.ToString("N2")
                                TmpRow2.c_curtq11 = ThisCurtq.ToString("N2")
                            Case "12"
                                TmpRow2.c_curt12 = ThisCurt.ToString("N2")
                                TmpRow2.c_curtq12 = ThisCurtq.ToString("N2")
                            Case "13"
                                TmpRow2.c_curt13 = ThisCurt.ToString("N2")
                                TmpRow2.c_curtq13 = ThisCurtq.ToString("N2")
                        End Select
                        ' The stamp is local machine time and is set even when the period matched
                        ' no case above.
                        TmpRow2.c_lstsync = DateTime.Now 'dont need to but nice to know
                        'Setup AddCode array for InvtPdates write process
                        f_SetInvtItemAryUpd("AddCode", "3", ThisInvtRec, ThisPeriod, ThisAloc.ToString("N2"), ThisAlocq.ToString("N2"), "", "na", "na")
                        ' Only the first inventory row with the matching key is updated; later
                        ' rows with the same key are not touched for this line.
                        Exit For
                    End If
                Next
            End If

        Next
    End Sub


End Class
