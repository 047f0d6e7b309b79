Imports VB = Microsoft.VisualBasic
Imports System.Data.SqlClient

Partial Public Class OrderEntry
    Inherits System.Windows.Forms.Form

#Region " Declare Variables and Aries Used "

#End Region

#Region "Suboutines and Functions"

    ''' <summary>
    ''' Runs in a fixed order: mark the lines of the first group, release their allocations,
    ''' physically delete every marked row, then reverse quantities for the orders in the second
    ''' group; the last step only finds undeleted rows because the deletion pass ran first.
    ''' </summary>
    Private Sub SubUpdateInvt()
        'P. Parameters         
        'L. Local Variables        
        'C. Calling Variables       
        'A. Action Statements and Major decisions    
        'E. Explanation / Example      

        'pp. ******************************************************
        'pp.        SubUpdateInvt() - SubUpdateInvt()   *
        'pp. ******************************************************

        'L. Input Data Table
        Dim myInputDataTable As DataTable = OrdersDataSet.Details

        'L. Inventory Item Key ID
        Dim vl_InvtKeyId As String

        'L. Sales Order Number
        Dim vl_ShipTo As String = ""

        'L. Allocation, Allocation 2, Inventory Allocation,
        '   Usage Quantity, Updated Usage Quantity, 
        '   On-Hand Quantity, On-Hand Cost
        Dim vl_AlocTmp As Decimal
        Dim vl_Aloc2Tmp As Decimal
        Dim vl_InvtAloc2 As Decimal
        Dim vl_UsageTmp As Decimal
        Dim vl_UpdUsageTmp As Decimal
        Dim vl_OnhandTmp As Decimal
        ' Starts as the line's unit cost from c_cost and is multiplied by the usage quantity to
        ' give the extended cost sent to the journal.
        Dim vl_OnhandCost As Decimal

        'L. Journal Entry Date, Journal Entry Reference
        Dim vl_DateTmp As String
        Dim vl_RefTmp As String

        'L. Order Type (e.g. Q, R, S, or T), Ship From Code, Status Code (e.g. O for open or P for posted)
        Dim vl_CodeTmp As String
        Dim vl_SaleCodeTmp As String
        Dim vl_SaleStatTmp As String

        'L. Type, Inventory Item Class
        Dim vl_Type As String
        Dim vl_Class As String

        'L. Boolean to Retrieve Kits to Update Inventory
        Dim vl_FulfillOrder As Boolean

        'L. Boolean to Detect Changes in Master Table, Clean up Deleted Rows
        Dim vl_JustDetex As Boolean
        Dim vl_ContinueDelete As Boolean

        'L. Extended Cost as Text
        Dim vl_PriceSoldStr As String

        'L. Old and New Quantity Updated
        Dim vl_OldNewQty As String

        'L. Old and New Status Updated
        Dim vl_OldNewStat As String

        'L. Count for common for loops
        Dim vl_LoopCount As Integer

        'PP Beginning of code

        'pp. Begin processing vp_DeletedCodes() comment first dimension rows.

        For vl_LoopCount = 0 To 49
            ' First group: each non-empty code is an invoice number; every matching line is marked
            ' "D", and Custom Kit, Finish-BOM and Custom Frame lines are also passed to
            ' f_SetUpKits with "AddCode".
            If Not ValidationUtilities.f_IsStringEmpty(vp_DeletedCodes(vl_LoopCount)) Then
                vl_ShipTo = vp_DeletedCodes(vl_LoopCount)
                ' The dialog is modal, so marking this code's lines waits until the user closes
                ' it; it is shown once per non-empty code.
                Using ShipTo_Form As New SetShipTo
                    ShipTo_Form.ReceiveVars(vl_ShipTo, False, "S")
                    ShipTo_Form.TopLevel = True
                    ShipTo_Form.ShowDialog()
                End Using

                'pp. Retrieving all deleted code
                For Each ItemRow In myInputDataTable.Rows
                    With ItemRow
                        If .RowState <> DataRowState.Deleted AndAlso .c_invno = vl_ShipTo Then
                            .c_statcode = "D"
                            If Trim(.c_type) = "Custom Kit" _
                                Or Trim(.c_type) = "Finish-BOM" _
                                Or Trim(.c_type) = "Custom Frame" Then
                                f_SetUpKits("AddCode", .c_invno, .c_itemno)
                            End If
                        End If
                    End With
                Next
            End If
        Next

        vl_InvtKeyId = ""
        vl_AlocTmp = 0
        vl_Aloc2Tmp = 0
        vl_InvtAloc2 = 0
        vl_CodeTmp = ""
        vl_SaleStatTmp = ""

        'pp. Check for adjustment in master table
        'pp. If there is a decrease in quantity then subtract change

        For Each ItemRow As DataRow In myInputDataTable.Rows
            With ItemRow
                ' Only marked lines that are not Misc class, not order type Q or R, and have
                ' c_aloc2 above zero give back inventory allocation here.
                If .RowState <> DataRowState.Deleted AndAlso (.Item("c_statcode") = "D" _
                   And Trim(.Item("c_class")) <> "Misc" _
                   And .Item("c_typeorder") <> "Q" _
                   And .Item("c_typeorder") <> "R" _
                   And ValidationUtilities.f_IsGreaterThanZeroDec(.Item("c_aloc2"))) Then

                    vl_InvtKeyId = .Item("c_invtkeyid")
                    ' Decimal.TryParse leaves zero when the text does not parse, so a bad value
                    ' releases nothing.
                    Decimal.TryParse(.Item("c_aloc"), vl_AlocTmp)
                    Decimal.TryParse(.Item("c_aloc2"), vl_Aloc2Tmp)
                    InventoryBindingSource.Position = _
                        InventoryBindingSource.Find("c_keyid", vl_InvtKeyId)
                    If ItemC_keyidTextBox.Text = vl_InvtKeyId Then
                        Decimal.TryParse(ItemC_alocTextBox.Text, vl_InvtAloc2)
                        'pp. This occurs when change is made in detail table and
                        '   master table isn't saved but allocate changes are not converted
                        vl_InvtAloc2 = vl_InvtAloc2 - vl_Aloc2Tmp
                        If vl_InvtAloc2 < 0 Then
                            vl_InvtAloc2 = 0
                        End If
                        ItemC_alocTextBox.Text = vl_InvtAloc2.ToString("N2")
                        InventoryBindingSource.EndEdit()

                        'pp. Common Set Inventory Item Array Update
                        f_SetInvtItemAryUpd("AddCode", "1", vl_InvtKeyId, vl_AlocTmp.ToString("N2"), vl_Aloc2Tmp.ToString("N2"), _
                        "", "", "D", "na")

                    End If
                End If
            End With
        Next

        'pp. End of Check for adjustment in master and detail table

        'pp. Clean up column C_statcode - mark row state to delete status of 'D'

        vl_ContinueDelete = True

        ' Deleting a row can remove it from the Rows collection being enumerated, so each pass
        ' deletes one row and restarts, ending when a full pass finds no undeleted "D" row.
        Do While vl_ContinueDelete
            vl_ContinueDelete = False
            For Each vl_ItemRow As DataRow In myInputDataTable.Rows
                ' Rows already in Deleted state are skipped because reading their current values
                ' throws.
                If Not vl_ItemRow.RowState = DataRowState.Deleted Then
                    If vl_ItemRow.Item("c_statcode") = "D" Then
                        vl_ItemRow.Delete()
                        vl_ContinueDelete = True
                        Exit For
                    End If
                End If
            Next
        Loop

        vl_JustDetex = False
        vl_Type = ""
        vl_FulfillOrder = False
        vl_OnhandTmp = 0
        vl_UsageTmp = 0
        vl_PriceSoldStr = ""
        vl_OnhandCost = 0
        vl_DateTmp = ""
        vl_RefTmp = ""
        vl_SaleCodeTmp = ""
        ' Defaults for the quantity and status codes sent with each update; they become "O" for
        ' each line that is actually reversed.
        vl_OldNewQty = "0"
        vl_OldNewStat = "N"

        'pp. For 50 deleted rows

        For vl_LoopCount = 50 To 99
            If Not ValidationUtilities.f_IsStringEmpty(vp_DeletedCodes(vl_LoopCount)) Then
                ' Second group: only the first 8 characters are the order number; for example
                ' "12345678XYZ" gives "12345678".
                vl_ShipTo = Mid(vp_DeletedCodes(vl_LoopCount), 1, 8)

                vl_FulfillOrder = False
                vl_JustDetex = True

                ' If the master row is not found, C_invnoTextBox shows some other order and no
                ' line of this order is touched.
                MasterBindingSource.Position = MasterBindingSource.Find("c_invno", vl_ShipTo)
                If C_invnoTextBox.Text <> vl_ShipTo Then
                    vl_JustDetex = False
                Else
                    ' An in-house order is what lets Finish-BOM lines be re-kitted and have their
                    ' usage added back to on-hand below.
                    If C_inhouseCheckBox.CheckState = CheckState.Checked Then
                        vl_FulfillOrder = True
                    End If
                End If

                If vl_JustDetex Then
                    For Each vl_ItemRow As DataRow In myInputDataTable.Rows
                        With vl_ItemRow
                            ' Reset for each row because the checks below turn it off per line.
                            vl_JustDetex = True
                            ' AndAlso stops the Item reads on deleted rows, which would throw.
                            If Not .RowState = DataRowState.Deleted _
                                AndAlso (.Item("c_statcode") <> "D" _
                                And .Item("c_invno") = vl_ShipTo) Then

                                vl_InvtKeyId = .Item("c_invtkeyid")
                                ' Old c_aloc2 is kept in vl_Aloc2Tmp before the row is overwritten
                                ' just below.
                                Decimal.TryParse(.Item("c_aloc"), vl_AlocTmp)
                                Decimal.TryParse(.Item("c_aloc2"), vl_Aloc2Tmp)
                                Decimal.TryParse(.Item("c_usage"), vl_UsageTmp)
                                Decimal.TryParse(.Item("c_cost"), vl_OnhandCost)
                                vl_SaleCodeTmp = Mid(.Item("c_shipfrom"), 1, 3)

                                ' Both allocation columns are cleared, then for types other than Q
                                ' and R c_aloc2 is reset to the line's c_aloc.
                                .Item("c_aloc2") = "0.00"
                                .Item("c_aloc3") = "0.00"
                                vl_CodeTmp = .Item("c_typeorder")
                                vl_SaleStatTmp = .Item("c_statcode")
                                vl_Class = .Item("c_class")
                                vl_Type = .Item("c_type")

                                If vl_CodeTmp <> "Q" And vl_CodeTmp <> "R" Then
                                    .Item("c_aloc2") = .Item("c_aloc")
                                End If
                                ' Open R lines and all Q lines change nothing in inventory; posted
                                ' R lines continue.
                                If vl_CodeTmp = "R" And vl_SaleStatTmp = "O" Then
                                    vl_JustDetex = False
                                End If

                                If vl_CodeTmp = "Q" Then
                                    vl_JustDetex = False
                                End If

                                ' The kit call comes before the Misc test, so a Misc Custom Kit or
                                ' Custom Frame line is still passed to f_SetUpKits.
                                If vl_JustDetex Then
                                    If Trim(vl_Type) = "Custom Kit" _
                                        Or Trim(vl_Type) = "Custom Frame" Then
                                        f_SetUpKits("AddCode", .Item("c_invno"), .Item("c_itemno"))
                                    End If
                                End If

                                If Trim(vl_Class) = "Misc" Then
                                    vl_JustDetex = False
                                End If

                                If vl_JustDetex Then
                                    InventoryBindingSource.Position = _
                                        InventoryBindingSource.Find("c_keyid", vl_InvtKeyId)
                                    ' A missing inventory key stops all quantity and allocation
                                    ' changes for this line.
                                    If ItemC_keyidTextBox.Text <> vl_InvtKeyId Then
                                        vl_JustDetex = False
                                    End If
                                End If

                                If vl_JustDetex Then
                                    vl_OldNewQty = "O"
                                    vl_OldNewStat = "O"

                                    ' Finish-BOM lines are re-kitted only for in-house orders and
                                    ' only once the Misc and inventory checks have passed.
                                    If vl_FulfillOrder = True And Trim(vl_Type) = "Finish-BOM" Then
                                        f_SetUpKits("AddCode", .Item("c_invno"), .Item("c_itemno"))
                                    End If

                                    Decimal.TryParse(ItemC_alocTextBox.Text, vl_InvtAloc2)
                                    Decimal.TryParse(ItemC_onhandTextBox.Text, vl_OnhandTmp)

                                    ' Posted returns take the usage off on-hand: on-hand 20.00
                                    ' with usage 3.00 becomes 17.00.
                                    If vl_CodeTmp = "R" And vl_SaleStatTmp = "P" Then
                                        vl_OldNewQty = "R"
                                        vl_UpdUsageTmp = vl_UsageTmp * -1
                                        vl_OnhandTmp = vl_OnhandTmp + vl_UpdUsageTmp
                                    End If

                                    If vl_CodeTmp = "S" And vl_SaleStatTmp = "P" Then
                                        ' In-house Finish-BOM adds usage back to on-hand and posts
                                        ' a pair of entries of the same amount, last argument "D"
                                        ' then "C"; for example cost 2.50 × usage 4 gives "10.00".
                                        If vl_FulfillOrder = True And Trim(vl_Type) = "Finish-BOM" Then
                                            vl_OldNewQty = "A"
                                            vl_OnhandTmp = vl_OnhandTmp + vl_UsageTmp
                                            vl_DateTmp = C_dteshipDateTimePicker.Value.ToLongDateString()
                                            vl_RefTmp = C_custnoTextBox.Text _
                                                & ", Finish-BOM, " & C_userspTextBox.Text _
                                            & " - " & Trim(.Item("c_itemno"))
                                            vl_OnhandCost = vl_OnhandCost * vl_UsageTmp
                                            vl_PriceSoldStr = vl_OnhandCost.ToString("N2")

                                            f_SetJournalEntry("M", vp_GLprogCode, _
                                                       "W", "6", vl_ShipTo, vl_PriceSoldStr, _
                                                   vl_DateTmp, vl_RefTmp, "D")

                                            f_SetJournalEntry("S", vp_GLprogCode, _
                                                "W", "4", vl_ShipTo, vl_PriceSoldStr, _
                                            vl_DateTmp, vl_RefTmp, "C")

                                        Else
                                            ' Other posted sales take the usage off on-hand
                                            ' instead.
                                            vl_OldNewQty = "S"
                                            vl_OnhandTmp = vl_OnhandTmp - vl_UsageTmp
                                        End If

                                        ' Extra entries are made only when the line's ship-from
                                        ' prefix differs from the first three characters of
                                        ' v_CompNo and the fifth character of v_cAllowJournalPost
                                        ' is "Y".
                                        If vl_SaleCodeTmp <> Mid(v_CompNo, 1, 3) _
                                            And Mid(v_cAllowJournalPost, 5, 1) = "Y" Then

                                            ' v_StrToDayDate is read straight after this call with
                                            ' the ship date, and it becomes the entry date.
                                            f_ReturnStrDate(True, C_dteshipDateTimePicker.Value)
                                            vl_DateTmp = v_StrToDayDate

                                            vl_RefTmp = C_custnoTextBox.Text & ",RS - " _
                                            & Trim(.Item("c_shipfrom")) _
                                            & " - " & Trim(.Item("c_itemno"))
                                            Decimal.TryParse(.Item("c_cost"), vl_OnhandCost)
                                            vl_OnhandCost = vl_OnhandCost * vl_UsageTmp
                                            vl_PriceSoldStr = vl_OnhandCost.ToString("N2")

                                            f_SetJournalEntry("M", vp_GLprogCode, _
                                                       "W", "6", vl_ShipTo, vl_PriceSoldStr, _
                                                   vl_DateTmp, vl_RefTmp, "D")

                                            f_SetJournalEntry("S", vp_GLprogCode, _
                                                "W", "4", vl_ShipTo, vl_PriceSoldStr, _
                                            vl_DateTmp, vl_RefTmp, "C")

                                            ' The second pair uses the same amount with the
                                            ' reference reordered and the "D"/"C" accounts swapped
                                            ' from the first pair.
                                            vl_RefTmp = Trim(.Item("c_shipfrom")) _
                                            & " - " & Trim(.Item("c_itemno")) _
                                            & " - " & C_custnoTextBox.Text
                                            f_SetJournalEntry("S", vp_GLprogCode, _
                                                "W", "4", vl_ShipTo, vl_PriceSoldStr, _
                                            vl_DateTmp, vl_RefTmp, "D")

                                            f_SetJournalEntry("S", vp_GLprogCode, _
                                                "W", "6", vl_ShipTo, vl_PriceSoldStr, _
                                            vl_DateTmp, vl_RefTmp, "C")
                                        End If
                                    End If

                                    'pp. Q and R are for Back Orders and Returns
                                    'pp. R is for returning goods
                                    'pp. Q is for Back Orders

                                    If vl_CodeTmp <> "R" Then
                                        ' Example: inventory allocation 10.00, old c_aloc2 4.00,
                                        ' c_aloc 6.00; an open line gives 12.00 and a posted line
                                        ' gives 6.00; R lines leave allocation as read.
                                        If vl_SaleStatTmp = "O" Then
                                            'pp. Replace sales order quantity on hand with next aloc 2

                                            vl_InvtAloc2 = vl_InvtAloc2 - vl_Aloc2Tmp
                                            vl_InvtAloc2 = vl_InvtAloc2 + vl_AlocTmp
                                            vl_OldNewStat = "O"
                                        Else
                                            vl_InvtAloc2 = vl_InvtAloc2 - vl_Aloc2Tmp
                                            vl_OldNewStat = "P"
                                        End If

                                        If vl_InvtAloc2 < 0 Then
                                            vl_InvtAloc2 = 0
                                        End If
                                    End If

                                    ' EndEdit commits the inventory row, while CancelEdit drops
                                    ' any pending edit on the current master row.
                                    ItemC_alocTextBox.Text = vl_InvtAloc2.ToString("N2")
                                    ItemC_onhandTextBox.Text = vl_OnhandTmp.ToString("N2")
                                    InventoryBindingSource.EndEdit()
                                    MasterBindingSource.CancelEdit()

                                    'pp. Common Set Inventory Item Array Update
                                    f_SetInvtItemAryUpd("AddCode", "2", vl_InvtKeyId, vl_AlocTmp.ToString("N2"), vl_Aloc2Tmp.ToString("N2"), _
                                    vl_UsageTmp.ToString("N2"), "", vl_OldNewQty, vl_OldNewStat)

                                End If

                            End If
                        End With
                    Next
                End If
            End If
        Next 'pp. next deleted code

    End Sub

#End Region

End Class
