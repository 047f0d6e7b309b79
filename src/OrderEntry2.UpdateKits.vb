Imports System.Data.SqlClient
Imports System.Math
Imports System.Net.Mail
Imports Microsoft.Reporting.WinForms

Partial Public Class OrderEntry2
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Works through the deleted-code slots 600 to 699. Each slot holds an 8-character invoice
    ''' number followed by a kit item number. For each kit it marks stale DetailKit rows with status
    ''' "D", then either rescales the kit's existing component rows or rebuilds them from the BomKit
    ''' table. Afterwards it gives back the allocation held by rows marked "D", removes those rows,
    ''' and re-applies allocation and on-hand changes for every invoice named in the slots.
    ''' DetailKit edits are made in memory only.
    ''' </summary>
    Private Sub SubUpdateKits()

        Dim v_AllFilled As Boolean = True
        ' Only slot 600 is tested before the method bails out, so if slot 600 is empty nothing is
        ' processed, even when later slots hold codes. The main loop below skips empty slots one
        ' at a time.
        If ValidationUtilities.f_IsStringEmpty(vp_DeletedCodes(600)) Then v_AllFilled = False
        If Not v_AllFilled Then Exit Sub

        ' Reloads the in-memory DetailKit table through the adapter's status query with "O". Every
        ' later step reads and edits only this table, so kit rows the query does not return are
        ' never marked, rescaled or deleted here.
        DetailKitTableAdapter.FillByStatOnly(OrdersDataSet.DetailKit, "O")

        Dim v_DetailsData As DataTable = OrdersDataSet.Details
        Dim v_MasterData As DataTable = OrdersDataSet.Master
        Dim vx_DetailKitData As DataTable = OrdersDataSet.DetailKit
        ' A detached row from DetailKit's schema, filled field by field when a component is
        ' rebuilt. It is not part of the table until Rows.Add is called.
        Dim vx_DetailKitRowData As DataRow = OrdersDataSet.DetailKit.NewRow

        Dim v_BomkitData As DataTable = InventoryDataSet.BomKit

        Dim v_KitInvno As String = ""
        Dim v_KitItemno As String = ""

        ' Staging grid for rebuilt components. The first index is the component (one per matching
        ' BomKit row), the second is a field slot (0 to 83 are used). Slot 0 holds the new key,
        ' and an empty slot 0 marks the end of the list when rows are inserted.
        Dim vx_KeyIdString(100, 100) As String
        Dim vx_Invno As String = ""
        Dim vx_CurItemno As String = ""
        Dim v_CurLen As Int16 = 0
        Dim v_AllLoop As Boolean = True
        Dim v_AllDone As Boolean = True
        Dim v_InHouse As Boolean = False
        Dim v_KitIsFound As Boolean = False
        Dim v_SplitIsFound As Boolean = False
        Dim v_TypeOrder As String = ""
        Dim v_KitStat As String = ""
        Dim v_LineStat As String = ""
        Dim v_KitIsSplit As Boolean = False
        Dim v_KitDue As Decimal = 0.0
        Dim v_Dterequire As String = ""
        Dim v_DteShip As String = ""
        Dim v_KitQtyOrd As Decimal = 0.0
        Dim v_Balance As Decimal = 0.0
        Dim v_ShipBuydone As Boolean = False
        Dim v_ShipStatus As Boolean = False
        Dim v_QtinoutKit As Decimal = 0.0
        Dim v_AllKitNewSubtotal As Decimal = 0.0
        Dim v_KitIsCustom As Boolean = False
        Dim v_KitCustno As String = ""
        Dim v_KitshiptoZip As String = ""
        Dim v_KitShipFrom As String = ""
        Dim v_EachQty As Decimal = 0.0
        Dim v_KitQtyorder As Decimal = 0.0
        Dim v_KitInvokeyid As Decimal = 0.0
        Dim v_ComponentCount As Int16 = 0
        Dim v_ComponentCount1 As Int16 = 0
        Dim v_CompoNo As String = ""
        Dim v_KeyOk As Boolean = False
        Dim v_Unique As Boolean = True
        ' Letter placed at position 9 of a rebuilt component key. "X" means no letter has been
        ' chosen yet; it is reset for each deleted code and becomes "A" on first use.
        Dim v_UniqueItem As String = "X"
        Dim v_KitLineCust As String = ""
        Dim v_KitLineShipto As String = ""
        Dim v_Warehouse As String = ""

        v_AllDone = True
        Dim v_Msg1 As String = ""


        ' One pass per deleted-code slot. Empty slots are skipped, so filled slots need not be
        ' contiguous after slot 600.
        For i As Integer = 600 To 699
            v_UniqueItem = "X"
            If ValidationUtilities.f_IsStringEmpty(vp_DeletedCodes(i)) Then
            Else
                ' The code is split by position: characters 1 to 8 are the invoice number and the
                ' rest is the kit item number. For example, a trimmed code of length 14 gives an
                ' 8-character invoice and a 6-character item taken from position 9.
                v_CurLen = Len(Trim(vp_DeletedCodes(i)))
                v_KitInvno = Mid(vp_DeletedCodes(i), 1, 8)
                v_KitItemno = Mid(vp_DeletedCodes(i), 9, v_CurLen - 8)

                ' v_KitIsFound starts True and is set False once the invoice's master row is
                ' found. A True value after the scan therefore means the order master is gone.
                v_KitIsFound = True
                v_KitIsCustom = False
                v_InHouse = False
                v_SplitIsFound = False

                ' Rows already marked Deleted are skipped because reading their current values
                ' would throw. The first live master row with this invoice number supplies the
                ' order type, status, warehouse and in-house flag used for the rest of this kit.
                For Each row As DataRow In v_MasterData.Rows
                    If row.RowState <> DataRowState.Deleted Then
                        If row("c_invno") = v_KitInvno Then
                            v_KitIsFound = False
                            v_TypeOrder = row("c_typeorder")
                            v_KitStat = row("c_statcode")
                            v_Warehouse = row("c_warehouse")
                            If row("c_inhouse") = True Then
                                v_InHouse = True
                            End If
                            v_SplitIsFound = True
                            Exit For
                        End If
                    End If
                Next
                'Erase all kit item lines and kit assembly
                If v_KitIsFound Then
                    ' The master row is absent, so every kit row for the whole invoice is marked
                    ' "D". The cleanup phase later releases their allocation and removes them.
                    For Each row As Object In vx_DetailKitData.Rows
                        If row.c_invno = v_KitInvno Then
                            v_AllDone = False
                            row.c_statcode = "D"
                        End If
                    Next

                End If

                'Update all wip lines and kit in and out if split
                If v_SplitIsFound Then
                    ' From here v_KitIsFound is reused with the same inverted sense: it stays True
                    ' only if no live detail line matches the invoice and kit item.
                    v_KitIsFound = True
                    v_KitIsCustom = False
                    ' Orders of type "Q" skip all kit maintenance. Their kit rows are neither
                    ' marked nor rebuilt here, and the cleanup phase also ignores "Q" rows when
                    ' adjusting inventory.
                    If Not v_TypeOrder = "Q" Then
                        For Each row As DataRow In v_DetailsData.Rows
                            If row.RowState <> DataRowState.Deleted Then
                                ' The detail item number is trimmed before it is compared, so
                                ' trailing blanks in the stored value still match the item taken
                                ' from the deleted code.
                                If (row("c_invno") = v_KitInvno) And (Trim(row("c_itemno")) = v_KitItemno) Then
                                    v_KitIsFound = False
                                    ' The detail line's c_aloc is the kit quantity that every
                                    ' component quantity is multiplied by below. If it does not
                                    ' parse, the value is zero and all rescaled quantities and
                                    ' subtotals become zero.
                                    Decimal.TryParse(row("c_aloc"), v_QtinoutKit)
                                    v_LineStat = row("c_sortkey")
                                    v_ShipBuydone = row("c_done")
                                    v_Dterequire = row("c_dterequire")
                                    v_DteShip = ""
                                    If Not IsDBNull(row("c_dteship")) Then
                                        v_DteShip = row("c_dteship")
                                    End If
                                    v_ShipStatus = row("c_ship")
                                    v_KitCustno = row("c_custno")
                                    v_KitshiptoZip = row("c_shipno")
                                    v_KitShipFrom = row("c_shipfrom")
                                    ' v_KitItemno now holds the detail line's stored item number,
                                    ' untrimmed. The reinsert comparison and the BomKit lookup
                                    ' below use this stored form.
                                    v_KitItemno = row("c_itemno")
                                    ' A kit is rebuilt only when it is a "Custom Kit", or when the
                                    ' order is in-house and the line is "Finish-BOM". Other kit
                                    ' types are left as they are.
                                    If Trim(row("c_type")) = "Custom Kit" Then v_KitIsCustom = True
                                    If v_InHouse Then
                                        If Trim(row("c_type")) = "Finish-BOM" Then
                                            v_KitIsCustom = True
                                            Exit For
                                        End If
                                    End If
                                    Exit For
                                End If
                            End If
                        Next

                        'For Each kit item
                        If v_KitIsFound Then

                            ' No live detail line exists for this kit, so only the kit rows whose
                            ' trimmed item key matches this kit are marked "D". In this case
                            ' v_KitIsCustom is still False, so no rebuild follows.
                            For Each row As Object In vx_DetailKitData.Rows
                                If (row.c_invno = v_KitInvno) And (Trim(row.c_itemkey) = v_KitItemno) Then
                                    v_AllDone = False
                                    row.c_statcode = "D"
                                End If
                            Next

                        End If

                        ' v_KitIsSplit starts True and is cleared as soon as an existing component
                        ' row for this kit is found. The BomKit rebuild therefore runs only when
                        ' the kit has no component rows left in DetailKit.
                        If v_KitIsCustom Then
                            v_KitIsSplit = True
                            v_ComponentCount = 0
                            v_ComponentCount1 = 0
                            v_AllKitNewSubtotal = 0
                            'reinsert kit item lines to vx_DetailKitData
                            For Each row As Object In vx_DetailKitData.Rows
                                ' Matching rows are reset to the master status, so any "D" mark
                                ' they carry is overwritten. They survive the purge below and take
                                ' the detail line's dates and flags.
                                If (row.c_invno = v_KitInvno) And (row.c_itemkey = v_KitItemno) Then
                                    v_AllDone = False
                                    v_KitIsSplit = False
                                    row.c_statcode = v_KitStat
                                    row.c_typeorder = v_TypeOrder
                                    row.c_dterequire = v_Dterequire
                                    row.c_dteship = v_DteShip
                                    row.c_done = v_ShipBuydone
                                    row.c_ship = v_ShipStatus
                                    ' c_aloc3 holds the per-kit component quantity. Rebuilt rows
                                    ' store the BomKit quantity there, so a later split can
                                    ' rescale those rows the same way.
                                    Decimal.TryParse(row.c_aloc3, v_EachQty)
                                    ' Worked example: kit quantity 3 with 2 per kit gives an order
                                    ' quantity of 6. With c_footage 1.5 the balance is 9.00, and
                                    ' with c_totprice 4.25 the subtotal is 25.50.
                                    v_KitQtyorder = v_QtinoutKit * v_EachQty
                                    Decimal.TryParse(row.c_footage, v_Balance)
                                    v_Balance = v_KitQtyorder * v_Balance
                                    Decimal.TryParse(row.c_totprice, v_KitDue)
                                    v_KitDue = v_KitDue * v_KitQtyorder
                                    ' Quantities and money are written back as text in "N2"
                                    ' format. Values of 1000 or more therefore carry group
                                    ' separators, which are later read again with
                                    ' Decimal.TryParse.
                                    row.c_subtotal = v_KitDue.ToString("N2")
                                    row.c_qtyord = v_KitQtyorder.ToString("N2")
                                    row.c_qtyship = v_KitQtyorder.ToString("N2")
                                    row.c_aloc = v_Balance.ToString("N2")
                                    row.c_usage = v_Balance.ToString("N2")
                                    row.c_footage2 = v_Balance.ToString("N2")

                                End If
                            Next

                            'reinsert Assembly
                            If v_KitIsSplit Then
                                ' Only slot 0 of each staging row is cleared. That is enough
                                ' because insertion stops at the first empty slot 0, and every
                                ' field of a used row is rewritten before it is read.
                                For i1 As Integer = 0 To 99 Step 1
                                    vx_KeyIdString(i1, 0) = ""
                                Next

                                v_ComponentCount = 0
                                ' Each BomKit row whose c_itemkey equals the kit item becomes one
                                ' component, in table order. That order fixes the 3-digit sequence
                                ' in the component keys.
                                For Each rowb As DataRow In v_BomkitData.Rows
                                    If rowb("c_itemkey") = v_KitItemno Then
                                        ' The component number is left-padded and its last three
                                        ' digits are kept. Example: count 0 gives "00001", length
                                        ' 5, so Mid from position 3 gives "001". Count 11 gives
                                        ' "000012", length 6, so Mid from position 4 gives "012".
                                        v_CompoNo = v_ComponentCount + 1
                                        v_CompoNo = "0000" + Trim(v_CompoNo)
                                        v_ComponentCount1 = Len(Trim(v_CompoNo))
                                        ' All components of one kit share the letter chosen here.
                                        ' Rebuilt rows are added only after every component is
                                        ' staged, so the search below sees only rows already in
                                        ' the table. Any letter advanced for an earlier component
                                        ' carries forward.
                                        If v_UniqueItem = "X" Then v_UniqueItem = "A"
                                        ' Key layout: invoice number, one letter, then the 3-digit
                                        ' component number. For example, invoice "00001234" with
                                        ' letter A and component 1 gives "00001234A001". Position
                                        ' 9 of c_keyid is therefore the letter.
                                        v_Msg1 = v_KitInvno + v_UniqueItem + Mid(v_CompoNo, v_ComponentCount1 - 2, 3)
                                        v_Unique = True
                                        ' Repeats until a pass finds no existing row of this
                                        ' invoice whose c_keyid position 9 equals the current
                                        ' letter. Each hit advances the letter and restarts the
                                        ' scan.
                                        While v_Unique
                                            v_Unique = False
                                            For Each rowc As Object In vx_DetailKitData.Rows
                                                v_Unique = False
                                                ' Only rows of the same invoice are checked. Keys
                                                ' are scoped by invoice number, so another invoice
                                                ' may use the same letter.
                                                If (rowc.c_invno = v_KitInvno) And (Mid(rowc.c_keyid, 9, 1) = v_UniqueItem) Then
                                                    Select Case Mid(rowc.c_keyid, 9, 1)
                                                        Case "A"
                                                            v_UniqueItem = "B"
                                                        Case "B"
                                                            v_UniqueItem = "C"
                                                        Case "C"
                                                            v_UniqueItem = "D"
                                                        Case "D"
                                                            v_UniqueItem = "E"
                                                        Case "E"
                                                            v_UniqueItem = "F"
                                                        Case "F"
                                                            v_UniqueItem = "G"
                                                        Case "G"
                                                            v_UniqueItem = "H"
                                                        Case "H"
                                                            v_UniqueItem = "I"
                                                        Case "I"
                                                            v_UniqueItem = "J"
                                                        Case "J"
                                                            v_UniqueItem = "K"
                                                        Case "K"
                                                            v_UniqueItem = "L"
                                                        Case "L"
                                                            v_UniqueItem = "M"
                                                        Case "M"
                                                            v_UniqueItem = "N"
                                                        Case "N"
                                                            v_UniqueItem = "O"
                                                        Case "O"
                                                            v_UniqueItem = "P"
                                                        Case "P"
                                                            v_UniqueItem = "Q"
                                                        Case "Q"
                                                            v_UniqueItem = "R"
                                                        Case "R"
                                                            v_UniqueItem = "S"
                                                        Case "S"
                                                            v_UniqueItem = "T"
                                                        Case "T"
                                                            v_UniqueItem = "U"
                                                        Case "U"
                                                            v_UniqueItem = "V"
                                                        Case "V"
                                                            v_UniqueItem = "W"
                                                        Case "W"
                                                            ' "X" is skipped in the sequence because it serves
                                                            ' as the "no letter chosen" marker.
                                                            v_UniqueItem = "Y"
                                                        Case "Y"
                                                            v_UniqueItem = "Z"
                                                        Case "Z"
                                                            ' After "Z" the sequence moves on to digits "0" to
                                                            ' "9", giving 35 possible letters for one invoice.
                                                            v_UniqueItem = "0"
                                                        Case "0"
                                                            v_UniqueItem = "1"
                                                        Case "1"
                                                            v_UniqueItem = "2"
                                                        Case "2"
                                                            v_UniqueItem = "3"
                                                        Case "3"
                                                            v_UniqueItem = "4"
                                                        Case "4"
                                                            v_UniqueItem = "5"
                                                        Case "5"
                                                            v_UniqueItem = "6"
                                                        Case "6"
                                                            v_UniqueItem = "7"
                                                        Case "7"
                                                            v_UniqueItem = "8"
                                                        Case "8"
                                                            v_UniqueItem = "9"
                                                        Case "9"
                                                            ' When the letter is already at "9" and still taken,
                                                            ' the user is shown an OK-only message naming the
                                                            ' kit. Exit For then leaves the scan while v_Unique
                                                            ' is False, so the while loop ends and the key built
                                                            ' earlier is kept.
                                                            DeclareSystemVar.v_Msg = "ERROR trying to set Assembly KeyID - Aborting Kit " + v_KitItemno + Chr(13) + "Kit Assembly will not be correct when printing work order..."
                                                            DeclareSystemVar.v_MsgIcon = 1
                                                            Call Main.p_GetOkOnly()
                                                            Exit For
                                                    End Select
                                                    ' The key is rebuilt with the new letter. v_Unique
                                                    ' is set True so the outer while runs another full
                                                    ' scan against the new letter.
                                                    v_Msg1 = v_KitInvno + v_UniqueItem + Mid(v_CompoNo, v_ComponentCount1 - 2, 3)
                                                    v_Unique = True
                                                    Exit For
                                                End If
                                            Next

                                        End While

                                        ' Slot order is the layout the insert loop reads back. For
                                        ' example, slot 0 becomes c_keyid, 13 becomes c_aloc3, 17
                                        ' becomes c_footage, 73 becomes c_sortkey and 74 becomes
                                        ' c_itemkey. Changing one side requires the same change on
                                        ' the other.
                                        vx_KeyIdString(v_ComponentCount, 0) = v_Msg1
                                        vx_KeyIdString(v_ComponentCount, 1) = v_KitInvno
                                        vx_KeyIdString(v_ComponentCount, 2) = v_Warehouse
                                        vx_KeyIdString(v_ComponentCount, 3) = v_KitCustno
                                        vx_KeyIdString(v_ComponentCount, 4) = v_KitshiptoZip
                                        vx_KeyIdString(v_ComponentCount, 5) = rowb("c_itemno")
                                        vx_KeyIdString(v_ComponentCount, 6) = rowb("c_descrip")
                                        ' Slot 7 holds the BomKit quantity, but the insert loop
                                        ' writes c_qtyord from the scaled quantity instead. Slot
                                        ' 13 carries the same BomKit quantity into c_aloc3 as the
                                        ' per-kit multiplier.
                                        vx_KeyIdString(v_ComponentCount, 7) = rowb("c_qtyord")
                                        vx_KeyIdString(v_ComponentCount, 8) = "0.00"
                                        vx_KeyIdString(v_ComponentCount, 9) = "0.00"
                                        vx_KeyIdString(v_ComponentCount, 10) = ""
                                        If Not IsDBNull(rowb("c_chopsize")) Then
                                            vx_KeyIdString(v_ComponentCount, 10) = (rowb("c_chopsize"))
                                        End If
                                        vx_KeyIdString(v_ComponentCount, 11) = "0.00"
                                        vx_KeyIdString(v_ComponentCount, 12) = "0.00"
                                        vx_KeyIdString(v_ComponentCount, 13) = rowb("c_qtyord")
                                        vx_KeyIdString(v_ComponentCount, 14) = ""
                                        ' Slots 15 and 18 are staged but not written as stored.
                                        ' c_usage and c_footage2 are set from the scaled balance
                                        ' during insertion.
                                        vx_KeyIdString(v_ComponentCount, 15) = rowb("c_footage2")
                                        vx_KeyIdString(v_ComponentCount, 16) = v_ShipStatus
                                        vx_KeyIdString(v_ComponentCount, 17) = rowb("c_footage")
                                        vx_KeyIdString(v_ComponentCount, 18) = rowb("c_footage2")
                                        vx_KeyIdString(v_ComponentCount, 19) = rowb("c_discamt")
                                        vx_KeyIdString(v_ComponentCount, 20) = rowb("c_disc")
                                        vx_KeyIdString(v_ComponentCount, 21) = rowb("c_uom")
                                        vx_KeyIdString(v_ComponentCount, 22) = rowb("c_class")
                                        vx_KeyIdString(v_ComponentCount, 23) = rowb("c_type")
                                        vx_KeyIdString(v_ComponentCount, 24) = rowb("c_typesale")
                                        vx_KeyIdString(v_ComponentCount, 25) = v_TypeOrder
                                        vx_KeyIdString(v_ComponentCount, 26) = v_KitStat
                                        vx_KeyIdString(v_ComponentCount, 27) = rowb("c_left1")
                                        vx_KeyIdString(v_ComponentCount, 28) = rowb("c_left2")
                                        vx_KeyIdString(v_ComponentCount, 29) = rowb("c_left3")
                                        vx_KeyIdString(v_ComponentCount, 30) = rowb("c_right1")
                                        vx_KeyIdString(v_ComponentCount, 31) = rowb("c_right2")
                                        vx_KeyIdString(v_ComponentCount, 32) = rowb("c_right3")
                                        vx_KeyIdString(v_ComponentCount, 33) = rowb("c_runitprice")
                                        vx_KeyIdString(v_ComponentCount, 34) = rowb("c_funitprice")
                                        vx_KeyIdString(v_ComponentCount, 35) = rowb("c_totprice")
                                        vx_KeyIdString(v_ComponentCount, 36) = "0.00"
                                        vx_KeyIdString(v_ComponentCount, 37) = "0.00"
                                        vx_KeyIdString(v_ComponentCount, 38) = "0.00"
                                        vx_KeyIdString(v_ComponentCount, 39) = "False"
                                        vx_KeyIdString(v_ComponentCount, 40) = "0.00"
                                        vx_KeyIdString(v_ComponentCount, 41) = "0.00"
                                        vx_KeyIdString(v_ComponentCount, 42) = "0.00"
                                        vx_KeyIdString(v_ComponentCount, 43) = "0.00"
                                        vx_KeyIdString(v_ComponentCount, 44) = "0.00"
                                        vx_KeyIdString(v_ComponentCount, 45) = v_Dterequire
                                        vx_KeyIdString(v_ComponentCount, 46) = "KIT"
                                        vx_KeyIdString(v_ComponentCount, 47) = ""
                                        vx_KeyIdString(v_ComponentCount, 48) = ""
                                        vx_KeyIdString(v_ComponentCount, 49) = ""
                                        If Not IsDBNull(rowb("c_comt1")) Then
                                            vx_KeyIdString(v_ComponentCount, 47) = rowb("c_comt1")
                                        End If
                                        If Not IsDBNull(rowb("c_comt2")) Then
                                            vx_KeyIdString(v_ComponentCount, 48) = rowb("c_comt2")
                                        End If
                                        If Not IsDBNull(rowb("c_comt3")) Then
                                            vx_KeyIdString(v_ComponentCount, 49) = rowb("c_comt3")
                                        End If
                                        vx_KeyIdString(v_ComponentCount, 50) = v_KitShipFrom
                                        vx_KeyIdString(v_ComponentCount, 51) = rowb("c_cost")
                                        vx_KeyIdString(v_ComponentCount, 52) = "False"
                                        vx_KeyIdString(v_ComponentCount, 53) = "N"
                                        vx_KeyIdString(v_ComponentCount, 54) = "N"
                                        vx_KeyIdString(v_ComponentCount, 55) = "N"
                                        vx_KeyIdString(v_ComponentCount, 56) = "Y"
                                        vx_KeyIdString(v_ComponentCount, 57) = "False"
                                        vx_KeyIdString(v_ComponentCount, 58) = "Y"
                                        vx_KeyIdString(v_ComponentCount, 59) = "0.00"
                                        vx_KeyIdString(v_ComponentCount, 60) = "0.00"
                                        vx_KeyIdString(v_ComponentCount, 61) = "0.00"
                                        vx_KeyIdString(v_ComponentCount, 62) = "0.00"
                                        vx_KeyIdString(v_ComponentCount, 63) = "0.00"
                                        vx_KeyIdString(v_ComponentCount, 64) = "0"
                                        vx_KeyIdString(v_ComponentCount, 65) = "0"
                                        vx_KeyIdString(v_ComponentCount, 66) = "0"
                                        vx_KeyIdString(v_ComponentCount, 67) = "0"
                                        vx_KeyIdString(v_ComponentCount, 68) = "0"
                                        vx_KeyIdString(v_ComponentCount, 69) = rowb("c_altqty")
                                        vx_KeyIdString(v_ComponentCount, 70) = rowb("c_altid")
                                        vx_KeyIdString(v_ComponentCount, 71) = rowb("c_outsidecut")
                                        vx_KeyIdString(v_ComponentCount, 72) = "True"
                                        vx_KeyIdString(v_ComponentCount, 73) = v_LineStat
                                        vx_KeyIdString(v_ComponentCount, 74) = rowb("c_itemkey")
                                        vx_KeyIdString(v_ComponentCount, 75) = v_ShipBuydone
                                        vx_KeyIdString(v_ComponentCount, 76) = ""
                                        vx_KeyIdString(v_ComponentCount, 77) = rowb("c_invtkeyid")
                                        vx_KeyIdString(v_ComponentCount, 78) = v_DteShip
                                        vx_KeyIdString(v_ComponentCount, 79) = "False"
                                        vx_KeyIdString(v_ComponentCount, 80) = "None"
                                        vx_KeyIdString(v_ComponentCount, 81) = "False"
                                        vx_KeyIdString(v_ComponentCount, 82) = "0.00"
                                        vx_KeyIdString(v_ComponentCount, 83) = "0"
                                        v_ComponentCount = v_ComponentCount + 1
                                    End If
                                Next

                                'Insert Each Component
                                If ValidationUtilities.f_IsStringEmpty(vx_KeyIdString(0, 0)) Then
                                Else
                                    ' Rows are inserted until the first staging row with an empty
                                    ' key, up to 100 rows.
                                    For i2 As Integer = 0 To 99
                                        If ValidationUtilities.f_IsStringEmpty(vx_KeyIdString(i2, 0)) Then
                                            Exit For
                                        End If
                                        ' The scaling is the same as for existing rows: order
                                        ' quantity = kit quantity × per-kit quantity, and balance
                                        ' = order quantity × footage. For example, kit 4 × per-kit
                                        ' 0.5 gives 2, and 2 × footage 12 gives 24.00 in c_aloc,
                                        ' c_usage and c_footage2.
                                        Decimal.TryParse(vx_KeyIdString(i2, 13), v_EachQty)
                                        v_KitQtyorder = v_QtinoutKit * v_EachQty
                                        Decimal.TryParse(vx_KeyIdString(i2, 17), v_Balance)
                                        v_Balance = v_KitQtyorder * v_Balance

                                        'Create new blank detailKit row
                                        vx_DetailKitRowData("c_keyid") = vx_KeyIdString(i2, 0)
                                        vx_DetailKitRowData("c_invno") = vx_KeyIdString(i2, 1)
                                        vx_DetailKitRowData("c_warehouse") = vx_KeyIdString(i2, 2)
                                        vx_DetailKitRowData("c_custno") = vx_KeyIdString(i2, 3)
                                        vx_DetailKitRowData("c_shipno") = vx_KeyIdString(i2, 4)
                                        vx_DetailKitRowData("c_itemno") = vx_KeyIdString(i2, 5)
                                        vx_DetailKitRowData("c_descrip") = vx_KeyIdString(i2, 6)
                                        vx_DetailKitRowData("c_qtyord") = v_KitQtyorder.ToString("N2")
                                        vx_DetailKitRowData("c_qtyship") = v_KitQtyorder.ToString("N2")
                                        vx_DetailKitRowData("c_qtyback") = vx_KeyIdString(i2, 9)
                                        vx_DetailKitRowData("c_chopsize") = vx_KeyIdString(i2, 10)
                                        vx_DetailKitRowData("c_aloc") = v_Balance.ToString("N2")
                                        vx_DetailKitRowData("c_aloc2") = vx_KeyIdString(i2, 12)
                                        vx_DetailKitRowData("c_aloc3") = vx_KeyIdString(i2, 13)
                                        vx_DetailKitRowData("c_location") = vx_KeyIdString(i2, 14)
                                        vx_DetailKitRowData("c_usage") = v_Balance.ToString("N2")
                                        vx_DetailKitRowData("c_ship") = vx_KeyIdString(i2, 16)
                                        vx_DetailKitRowData("c_footage") = vx_KeyIdString(i2, 17)
                                        vx_DetailKitRowData("c_footage2") = v_Balance.ToString("N2")
                                        vx_DetailKitRowData("c_discamt") = vx_KeyIdString(i2, 19)
                                        vx_DetailKitRowData("c_disc") = vx_KeyIdString(i2, 20)
                                        vx_DetailKitRowData("c_uom") = vx_KeyIdString(i2, 21)
                                        vx_DetailKitRowData("c_class") = vx_KeyIdString(i2, 22)
                                        vx_DetailKitRowData("c_type") = vx_KeyIdString(i2, 23)
                                        vx_DetailKitRowData("c_typesale") = vx_KeyIdString(i2, 24)
                                        vx_DetailKitRowData("c_typeorder") = vx_KeyIdString(i2, 25)
                                        vx_DetailKitRowData("c_statcode") = vx_KeyIdString(i2, 26)
                                        vx_DetailKitRowData("c_left1") = vx_KeyIdString(i2, 27)
                                        vx_DetailKitRowData("c_left2") = vx_KeyIdString(i2, 28)
                                        vx_DetailKitRowData("c_left3") = vx_KeyIdString(i2, 29)
                                        vx_DetailKitRowData("c_right1") = vx_KeyIdString(i2, 30)
                                        vx_DetailKitRowData("c_right2") = vx_KeyIdString(i2, 31)
                                        vx_DetailKitRowData("c_right3") = vx_KeyIdString(i2, 32)
                                        vx_DetailKitRowData("c_runitprice") = vx_KeyIdString(i2, 33)
                                        vx_DetailKitRowData("c_funitprice") = vx_KeyIdString(i2, 34)
                                        vx_DetailKitRowData("c_totprice") = vx_KeyIdString(i2, 35)
                                        ' The subtotal is the BomKit total price times the scaled
                                        ' order quantity. The staged subtotal slot 36 is not used.
                                        Decimal.TryParse(vx_KeyIdString(i2, 35), v_KitDue)
                                        v_KitDue = v_KitDue * v_KitQtyorder
                                        vx_DetailKitRowData("c_subtotal") = v_KitDue.ToString("N2")
                                        vx_DetailKitRowData("c_sltax") = vx_KeyIdString(i2, 37)
                                        vx_DetailKitRowData("c_totsale") = vx_KeyIdString(i2, 38)
                                        vx_DetailKitRowData("c_salestax") = vx_KeyIdString(i2, 39)
                                        vx_DetailKitRowData("c_sttax") = vx_KeyIdString(i2, 40)
                                        vx_DetailKitRowData("c_cttax") = vx_KeyIdString(i2, 41)
                                        vx_DetailKitRowData("c_cytax") = vx_KeyIdString(i2, 42)
                                        vx_DetailKitRowData("c_taxable") = vx_KeyIdString(i2, 43)
                                        vx_DetailKitRowData("c_wholesale") = vx_KeyIdString(i2, 44)
                                        vx_DetailKitRowData("c_dterequire") = vx_KeyIdString(i2, 45)
                                        vx_DetailKitRowData("c_discdep") = vx_KeyIdString(i2, 46)
                                        vx_DetailKitRowData("c_comt1") = vx_KeyIdString(i2, 47)
                                        vx_DetailKitRowData("c_comt2") = vx_KeyIdString(i2, 48)
                                        vx_DetailKitRowData("c_comt3") = vx_KeyIdString(i2, 49)
                                        vx_DetailKitRowData("c_shipfrom") = vx_KeyIdString(i2, 50)
                                        vx_DetailKitRowData("c_cost") = vx_KeyIdString(i2, 51)
                                        vx_DetailKitRowData("c_discounton") = vx_KeyIdString(i2, 52)
                                        vx_DetailKitRowData("c_discid1") = vx_KeyIdString(i2, 53)
                                        vx_DetailKitRowData("c_discid2") = vx_KeyIdString(i2, 54)
                                        vx_DetailKitRowData("c_discid3") = vx_KeyIdString(i2, 55)
                                        vx_DetailKitRowData("c_discid4") = vx_KeyIdString(i2, 56)
                                        vx_DetailKitRowData("c_discid5") = vx_KeyIdString(i2, 57)
                                        vx_DetailKitRowData("c_discid6") = vx_KeyIdString(i2, 58)
                                        vx_DetailKitRowData("c_aprice1") = vx_KeyIdString(i2, 59)
                                        vx_DetailKitRowData("c_aprice2") = vx_KeyIdString(i2, 60)
                                        vx_DetailKitRowData("c_aprice3") = vx_KeyIdString(i2, 61)
                                        vx_DetailKitRowData("c_aprice4") = vx_KeyIdString(i2, 62)
                                        vx_DetailKitRowData("c_aprice5") = vx_KeyIdString(i2, 63)
                                        vx_DetailKitRowData("c_aqty1") = vx_KeyIdString(i2, 64)
                                        vx_DetailKitRowData("c_aqty2") = vx_KeyIdString(i2, 65)
                                        vx_DetailKitRowData("c_aqty3") = vx_KeyIdString(i2, 66)
                                        vx_DetailKitRowData("c_aqty4") = vx_KeyIdString(i2, 67)
                                        vx_DetailKitRowData("c_aqty5") = vx_KeyIdString(i2, 68)
                                        vx_DetailKitRowData("c_altqty") = vx_KeyIdString(i2, 69)
                                        vx_DetailKitRowData("c_altid") = vx_KeyIdString(i2, 70)
                                        vx_DetailKitRowData("c_outsidecut") = vx_KeyIdString(i2, 71)
                                        ' Rebuilt rows are flagged as sort-locked and take the
                                        ' detail line's c_sortkey, so they sort with the kit line
                                        ' they belong to.
                                        vx_DetailKitRowData("c_sortlock") = vx_KeyIdString(i2, 72)
                                        vx_DetailKitRowData("c_sortkey") = vx_KeyIdString(i2, 73)
                                        vx_DetailKitRowData("c_itemkey") = vx_KeyIdString(i2, 74)
                                        vx_DetailKitRowData("c_done") = vx_KeyIdString(i2, 75)
                                        vx_DetailKitRowData("c_addon") = vx_KeyIdString(i2, 76)
                                        vx_DetailKitRowData("c_invtkeyid") = vx_KeyIdString(i2, 77)
                                        vx_DetailKitRowData("c_dteship") = vx_KeyIdString(i2, 78)
                                        vx_DetailKitRowData("c_done2") = vx_KeyIdString(i2, 79)
                                        vx_DetailKitRowData("c_spare1") = vx_KeyIdString(i2, 80)
                                        vx_DetailKitRowData("c_spare2") = vx_KeyIdString(i2, 81)
                                        vx_DetailKitRowData("c_spare3") = vx_KeyIdString(i2, 82)
                                        vx_DetailKitRowData("c_spare4") = vx_KeyIdString(i2, 83)

                                        ' After Rows.Add the row belongs to DetailKit and cannot
                                        ' be added again, so a fresh detached row is created for
                                        ' the next component.
                                        v_AllDone = False
                                        'Add New row to DetailKit
                                        vx_DetailKitData.Rows.Add(vx_DetailKitRowData)

                                        'Fields to reset
                                        vx_DetailKitRowData = OrdersDataSet.DetailKit.NewRow

                                    Next
                                End If

                            End If
                        End If

                    End If '(Not v_TypeOrder = "Q") Then
                End If '(v_SplitIsFound) Then
            End If
        Next

        'Clean up and Update Kit in and out
        If v_AllDone Then
        Else
            ' This phase runs only if some DetailKit row was marked, rescaled or added above. It
            ' releases allocation for rows marked "D", purges them, and then re-applies allocation
            ' for the surviving rows of each affected invoice.
            Dim v_KitAlocqty As Decimal = 0
            Dim v_KitAlocqty2 As Decimal = 0
            Dim v_KitOnHand As Decimal = 0
            Dim v_CurKeyId As String = ""

            ' Only "D" rows that are not Misc, not of type "Q" or "R", and still hold a positive
            ' c_aloc2 give allocation back. Rows with nothing in c_aloc2 have nothing to undo.
            For Each row As DataRow In vx_DetailKitData.Rows
                If (row("c_statcode") = "D") And (Trim(row("c_class")) <> "Misc") _
                And (row("c_typeorder") <> "Q") And (row("c_typeorder") <> "R") _
                And ValidationUtilities.f_IsGreaterThanZeroDec(row("c_aloc2")) Then
                    ' c_aloc2 is treated as the quantity currently counted in the item's allocated
                    ' total. c_aloc is passed along to the inventory log only.
                    v_CurKeyId = row("c_invtkeyid")
                    Decimal.TryParse(row("c_aloc"), v_KitAlocqty)
                    Decimal.TryParse(row("c_aloc2"), v_KitAlocqty2)
                    'Fetch Qty Allocated from ItemMast
                    InventoryBindingSource.Position = InventoryBindingSource.Find("c_keyid", v_CurKeyId)
                    ' The inventory binding source is repositioned with Find. The edit happens
                    ' only when the bound key text box shows the wanted key, which confirms the
                    ' current record is that item.
                    If ItemC_keyidTextBox.Text = v_CurKeyId Then
                        Decimal.TryParse(ItemC_alocTextBox.Text, v_KitOnHand)
                        ' The item's allocated total is reduced by the row's c_aloc2 and floored
                        ' at zero. For example, allocated 10 with c_aloc2 12 gives 0.00, not -2.
                        v_KitOnHand = v_KitOnHand - v_KitAlocqty2
                        If v_KitOnHand < 0 Then v_KitOnHand = 0
                        ItemC_alocTextBox.Text = v_KitOnHand.ToString("N2")
                        InventoryBindingSource.EndEdit()
                        ' The change is recorded through f_SetInvtItemAryUpd with step "1" and
                        ' code "D", passing both c_aloc and c_aloc2 as "N2" text.
                        Call f_SetInvtItemAryUpd("AddCode", "1", v_CurKeyId, v_KitAlocqty.ToString("N2"), v_KitAlocqty2.ToString("N2"), "", "", "D", "na")
                    End If
                End If
            Next

            ' Rows are deleted one per pass, and the scan restarts after each delete. This way the
            ' Rows collection is never changed while For Each is still walking it. Deleting an
            ' added row removes it from the collection, while a loaded row stays in place with a
            ' Deleted state.
            v_AllLoop = True
            While v_AllLoop
                v_AllLoop = False
                For Each rowx As DataRow In vx_DetailKitData.Rows
                    v_AllLoop = False
                    ' Rows in the Deleted state cannot be read, so they are skipped. This also
                    ' keeps rows deleted in an earlier pass from being counted again.
                    If Not rowx.RowState = DataRowState.Deleted Then
                        If rowx("c_statcode") = "D" Then
                            rowx.Delete()
                            v_AllLoop = True
                            Exit For
                        End If
                    End If
                Next
            End While

            ' Builds a list of distinct invoice numbers from the deleted-code slots, so each
            ' invoice's inventory is adjusted once even when several kits of that invoice were
            ' processed.
            Dim v_AllInvoicesDeleted(100) As String
            v_AllLoop = True
            For i As Integer = 600 To 699
                If Not ValidationUtilities.f_IsStringEmpty(vp_DeletedCodes(i)) Then
                    v_KitInvno = Mid(vp_DeletedCodes(i), 1, 8)
                    v_AllLoop = True
                    ' v_AllLoop is reused here as "not yet listed". A matching entry already in
                    ' the list clears it.
                    For i1 As Integer = 0 To 99
                        If Not ValidationUtilities.f_IsStringEmpty(v_AllInvoicesDeleted(i1)) Then
                            If Trim(v_AllInvoicesDeleted(i1)) = v_KitInvno Then
                                v_AllLoop = False
                                Exit For
                            End If
                        End If
                    Next
                    ' The invoice goes into the first empty slot. Slots 0 to 99 are searched.
                    If v_AllLoop = True Then
                        For i1 As Integer = 0 To 99
                            If ValidationUtilities.f_IsStringEmpty(v_AllInvoicesDeleted(i1)) Then
                                v_AllInvoicesDeleted(i1) = v_KitInvno
                                Exit For
                            End If
                        Next
                    End If
                End If
            Next

            Dim v_WhsId1 As String = ""
            Dim v_FoundWip As Boolean = False
            Dim v_QtyOnDett As Decimal = 0.0
            Dim v_QtyOnDetb As Decimal = 0.0
            Dim v_QtyOnDett2 As Decimal = 0.0
            Dim v_WhId As String = "na" ' 1 - Newly allocated split quantity deducted from Inventory
            Dim v_OrdId As String = "na" ' 2 - Newly allocated split quantity added to order

            ' For each listed invoice, every live kit row not marked "D" is re-applied to
            ' inventory using the quantities set above.
            For i As Integer = 0 To 99
                If ValidationUtilities.f_IsStringEmpty(v_AllInvoicesDeleted(i)) Then
                Else
                    v_KitInvno = Mid(v_AllInvoicesDeleted(i), 1, 8)
                    v_KitStat = ""
                    'Loop Thru each KitInvno
                    For Each row As DataRow In vx_DetailKitData.Rows
                        ' v_FoundWip is reset for every row and then cleared by each rule that
                        ' excludes the row from the inventory update.
                        v_FoundWip = True
                        If Not row.RowState = DataRowState.Deleted Then
                            If (row("c_statcode") <> "D") And (row("c_invno") = v_KitInvno) Then
                                v_CurKeyId = row("c_invtkeyid")
                                Decimal.TryParse(row("c_aloc"), v_KitAlocqty)
                                Decimal.TryParse(row("c_aloc2"), v_KitAlocqty2)
                                Decimal.TryParse(row("c_usage"), v_QtyOnDett)
                                ' The old c_aloc2 has already been read into v_KitAlocqty2 and is
                                ' needed for the delta below. Only after that is c_aloc2 reset. It
                                ' then copies c_aloc for types other than "Q" and "R", so it
                                ' records the allocation about to be applied.
                                row("c_aloc2") = "0.00"
                                v_TypeOrder = row("c_typeorder")
                                ' v_KitStat is set before the exclusion checks. After the row loop
                                ' it therefore holds the status of the invoice's last live row,
                                ' even when that row was excluded, and this decides whether
                                ' SubUpdateKitsInvty runs.
                                v_KitStat = row("c_statcode")
                                Dim v_KitClass As String = row("c_class")
                                v_LineStat = row("c_type")

                                If Not v_TypeOrder = "Q" And Not v_TypeOrder = "R" Then row("c_aloc2") = row("c_aloc")
                                ' The row is excluded from the inventory update when it is a "R"
                                ' order still in "O" status, a Misc class row, or a "Q" order.
                                If (v_TypeOrder = "R") And (v_KitStat = "O") Then v_FoundWip = False
                                If Trim(v_KitClass) = "Misc" Then v_FoundWip = False
                                If v_TypeOrder = "Q" Then v_FoundWip = False

                                If v_FoundWip Then
                                    InventoryBindingSource.Position = InventoryBindingSource.Find("c_keyid", v_CurKeyId)
                                    ' If Find does not land on this item's key, the row is left
                                    ' out of the inventory update.
                                    If Not ItemC_keyidTextBox.Text = v_CurKeyId Then
                                        v_FoundWip = False
                                    End If
                                End If
                                'If kit line allocated, update inventory
                                If v_FoundWip Then
                                    v_WhId = "O" ' 1 - Newly allocated split quantity deducted from Inventory
                                    v_OrdId = "O" ' 2 - Newly allocated split quantity added to order 
                                    ' Allocation comes from the item's allocated text box and
                                    ' on-hand from its on-hand text box, both read as they stand
                                    ' after any earlier rows' edits in this pass.
                                    Decimal.TryParse(ItemC_alocTextBox.Text, v_KitOnHand)
                                    Decimal.TryParse(ItemC_onhandTextBox.Text, v_QtyOnDetb)

                                    ' For a posted ("P") "R" or "S" order, on-hand is reduced by
                                    ' the row's c_usage. For example, on-hand 50 with usage 8
                                    ' becomes 42.00 in both cases. Only the warehouse code passed
                                    ' to the log differs.
                                    If (v_TypeOrder = "R") And (v_KitStat = "P") Then
                                        v_WhId = "R"
                                        v_QtyOnDetb = v_QtyOnDetb + (v_QtyOnDett * -1)
                                    End If
                                    If (v_TypeOrder = "S") And (v_KitStat = "P") Then
                                        v_WhId = "S"
                                        v_QtyOnDetb = v_QtyOnDetb - v_QtyOnDett
                                    End If
                                    ' Allocation changes only for orders that are not "R". Open
                                    ' rows swap the old allocation for the new one, and other
                                    ' statuses only give back the old allocation and log order
                                    ' code "S".
                                    If Not v_TypeOrder = "R" Then
                                        If v_KitStat = "O" Then
                                            v_OrdId = "O"
                                            ' Worked example: allocated 20, old c_aloc2 5 and new
                                            ' c_aloc 8 give 20 − 5 + 8 = 23.00. Results below zero
                                            ' are set to zero.
                                            v_KitOnHand = v_KitOnHand - v_KitAlocqty2 + v_KitAlocqty
                                        Else
                                            v_KitOnHand = v_KitOnHand - v_KitAlocqty2
                                            v_OrdId = "S"
                                        End If
                                        If v_KitOnHand < 0 Then v_KitOnHand = 0
                                    End If
                                    ' Both text boxes are written and EndEdit commits them to the
                                    ' current inventory record. The on-hand value is written back
                                    ' even when the status branches above left it unchanged.
                                    ItemC_alocTextBox.Text = v_KitOnHand.ToString("N2")
                                    ItemC_onhandTextBox.Text = v_QtyOnDetb.ToString("N2")
                                    InventoryBindingSource.EndEdit()
                                    ' The change is recorded with step "2", both allocation
                                    ' figures, the usage, and the warehouse and order codes chosen
                                    ' above. Both codes are "O" unless a branch changed them.
                                    Call f_SetInvtItemAryUpd("AddCode", "2", v_CurKeyId, v_KitAlocqty.ToString("N2"), v_KitAlocqty2.ToString("N2"), v_QtyOnDett.ToString("N2"), "", v_WhId, v_OrdId)
                                    ' The row takes its location and cost from the current
                                    ' inventory record, replacing the BomKit cost staged during a
                                    ' rebuild.
                                    row("c_location") = ItemC_locationTextBox.Text
                                    row("c_cost") = ItemC_costTextBox.Text

                                    ' For posted rows the period is worked out from the ship date.
                                    ' v_WhsId1 keeps the value from the last posted row processed,
                                    ' and is not cleared between invoices.
                                    If v_KitStat = "P" Then
                                        v_WhsId1 = Main.f_ReturnPeriod(row("c_dteship"))
                                    End If
                                End If 'If v_FoundWip Then
                            End If 'If row("c_invno") = v_KitInvno Then
                        End If 'If Not row.RowState = DataRowState.Deleted Then
                    Next 'For Each row As DataRow In vx_DetailKitData.Rows
                    ' Invoice-level inventory follow-up runs only when the last live row of the
                    ' invoice is posted. It passes the invoice number and the period found above.
                    If v_KitStat = "P" Then Call SubUpdateKitsInvty(v_KitInvno, v_WhsId1)
                End If
            Next

        End If

    End Sub


End Class
