Partial Public Class ShipOrders
    Inherits Form


    ''' <summary>
    ''' SubUpdateKits reads the order codes held in vp_DeletedCodes slots 600 to 699 and brings the
    ''' DetailKit rows in OrdersDataSet into line with the current Master and Details tables. It
    ''' works in two phases. First, for each code, it marks kit rows D, refreshes and rescales
    ''' existing rows, or builds new part rows from BomKit. Then, only if something changed, it
    ''' returns allocations for rows marked D and removes those rows. Last, it re-applies allocation
    ''' and on-hand for the surviving rows of each affected invoice through the inventory controls
    ''' and f_SetInvtItemAryUpd.
    ''' </summary>
    Private Sub SubUpdateKits()
        'Carry forward to master inventory file
        Dim v_AddSelect As Boolean = True

        ' Only slot 600 is tested. If it is empty, the routine does nothing, whatever the later
        ' slots hold.
        If ValidationUtilities.f_IsStringEmpty(vp_DeletedCodes(600)) Then
            v_AddSelect = False
        End If

        If v_AddSelect Then

            ' Kit rows are loaded by the first three characters of v_CompNo and status O. That
            ' same prefix is written to c_warehouse on every part built below, so new parts belong
            ' to the set this fill selects.
            DetailKitTableAdapter.FillByStatCode(OrdersDataSet.DetailKit, Mid(v_CompNo, 1, 3), "O")

            Dim mv_DetailsTable As DataTable
            mv_DetailsTable = OrdersDataSet.Details
            Dim mv_MasterTable As DataTable
            mv_MasterTable = OrdersDataSet.Master
            Dim mv_KitTable As DataTable
            mv_KitTable = OrdersDataSet.DetailKit
            Dim mv_OriginRow As DataRow
            ' One detached row is prepared in advance and replaced by a fresh NewRow after each
            ' add, because a DataRow can belong to a table only once.
            mv_OriginRow = OrdersDataSet.DetailKit.NewRow

            Dim mv_BomTable As DataTable
            mv_BomTable = InventoryDataSet.BomKit

            ' This is a scratch grid for parts built from the bill of materials. Each row is one
            ' part, and columns 0 to 83 line up with DetailKit columns in the order they are
            ' copied out. An empty column 0 marks the end of the list. The read-out loop stops at
            ' row 99, so at most 100 parts per kit are added.
            Dim mv_Ary1(100, 100) As String
            Dim v_InvNo As String = ""
            Dim v_ItemNo As String = ""
            Dim v_Len As Short = 0
            Dim v_AddInvRec As Boolean = False
            Dim v_AddKitRec As Boolean = False
            Dim v_AddKitParts As Boolean = False
            Dim v_IsThisKit As Boolean = False
            Dim v_AddKitItems As Boolean = False
            Dim v_TypeOrder As String = ""
            Dim v_StatCode As String = ""
            Dim v_Sortkey As String = ""
            Dim v_Wholesale As Boolean = False
            ' v_Aloc2 holds the per-kit factor being applied, parsed from c_aloc3 or from the
            ' grid.
            Dim v_Aloc2 As Decimal = 0
            Dim v_Done As Boolean = False
            Dim v_DueDate As String = ""
            Dim v_ShipDate As String = ""
            ' v_OriginAloc holds the quantity taken from the parent detail line. Every per-kit
            ' factor is multiplied by it.
            Dim v_OriginAloc As Decimal = 0
            Dim v_OriginFootage As Decimal = 0
            Dim v_Subtotal As Decimal = 0
            Dim v_BomKit As String = ""
            Dim v_KitAloc As Decimal = 0
            Dim v_KitQty As Decimal = 0
            Dim v_AssmbKeyID As String = ""

            Dim v_KitCntr As Short = 0, v_KitLen As Short = 0
            ' "X" means no assembly letter has been chosen yet for the current code. It is reset
            ' for each code and never produced by the letter sequence below, so it can serve as
            ' that marker.
            Dim v_KitAssbKeyID As String = "X"

            ' v_AddSelect2 drives the two rescan loops below. Each pass clears it, and a pass that
            ' finds work sets it again.
            Dim v_AddSelect2 As Boolean = True
            Dim v_CustNo As String = "", v_ShipNo As String = ""
            Dim v_ShipFrom As String
            Dim v_Ship As Boolean = False

            v_ShipFrom = ""

            ' From here on, v_AddSelect is reused as a "kit table changed" flag. The second phase
            ' runs only when some row was marked, refreshed or added.
            v_AddSelect = False

            For I_Cnt = 600 To 699
                v_KitAssbKeyID = "X"

                ' Empty slots are skipped, so after the first slot the codes need not be
                ' contiguous.
                If ValidationUtilities.f_IsStringEmpty(vp_DeletedCodes(I_Cnt)) Then Continue For

                ' Each code is an 8-character invoice number followed by the item number:
                ' "12345678FR20" gives invoice "12345678" and item "FR20". A trimmed code of
                ' exactly eight characters gives an empty item number. A shorter one gives Mid a
                ' negative length, which raises an ArgumentException.
                v_Len = Len(Trim(vp_DeletedCodes(I_Cnt)))
                v_InvNo = Mid(vp_DeletedCodes(I_Cnt), 1, 8)
                v_ItemNo = Mid(vp_DeletedCodes(I_Cnt), 9, v_Len - 8)
                ' v_AddInvRec True means "parent not found yet" until the master search below
                ' clears it.
                v_AddInvRec = True
                v_IsThisKit = False
                v_AddKitRec = False
                v_Wholesale = False

                ' Deleted master rows are skipped because reading their current values throws. A
                ' live master row for the invoice means the order still exists. Its order type,
                ' status and in-house flag are kept for the kit rows, and v_IsThisKit lets the
                ' item-level checks run. Only the first match is used.
                For Each mv_MstRow As DataRow In mv_MasterTable.Rows
                    If mv_MstRow.RowState <> DataRowState.Deleted Then
                        If mv_MstRow.Item("c_invno") = v_InvNo Then
                            v_AddInvRec = False
                            v_TypeOrder = mv_MstRow.Item("c_typeorder")
                            v_StatCode = mv_MstRow.Item("c_statcode")
                            If mv_MstRow.Item("c_inhouse") = True Then
                                v_Wholesale = True
                            End If
                            v_IsThisKit = True
                            Exit For
                        End If
                    End If
                Next

                ' No live master row means the whole invoice is gone, so every kit row for that
                ' invoice is marked D, whatever its item. The rows are only removed after all
                ' codes are processed.
                If v_AddInvRec Then
                    'Remove kit detail records from kit file too
                    For Each mv_FileTableRow In mv_KitTable.Rows
                        If mv_FileTableRow.c_invno = v_InvNo Then
                            v_AddSelect = True
                            mv_FileTableRow.c_statcode = "D"
                        End If
                    Next
                End If

                ' v_AddInvRec is rearmed so that it now means "detail line not found". v_AddKitRec
                ' and v_AddKitParts start False for each code.
                If v_IsThisKit Then
                    v_AddInvRec = True
                    v_AddKitRec = False
                    v_AddKitParts = False
                    ' When the master's order type is Q, nothing more is done for this code: no
                    ' marking and no rebuilding.
                    If v_TypeOrder <> "Q" Then
                        ' This looks for the live detail line with the same invoice and trimmed
                        ' item number. If it is found, the line was changed rather than removed,
                        ' and its quantity, sort key, dates, flags, customer and shipping fields
                        ' are captured for the kit rows.
                        For Each mv_DtlRow As DataRow In mv_DetailsTable.Rows
                            If mv_DtlRow.RowState <> DataRowState.Deleted Then
                                If mv_DtlRow.Item("c_invno") = v_InvNo And
                                            Trim(mv_DtlRow.Item("c_itemno")) = v_ItemNo Then
                                    v_AddInvRec = False
                                    Decimal.TryParse(mv_DtlRow.Item("c_aloc"), v_OriginAloc)
                                    Decimal.TryParse(mv_DtlRow.Item("c_qtyord"), v_OriginAloc)
                                    v_Sortkey = mv_DtlRow.Item("c_sortkey")
                                    v_Done = mv_DtlRow.Item("c_done")
                                    v_DueDate = mv_DtlRow.Item("c_dterequire")
                                    ' The ship date becomes an empty string when the detail row
                                    ' holds DBNull, so kit rows never receive a null here.
                                    v_ShipDate = ""
                                    If Not IsDBNull(mv_DtlRow.Item("c_dteship")) Then
                                        v_ShipDate = mv_DtlRow.Item("c_dteship")
                                    End If
                                    v_Ship = mv_DtlRow.Item("c_ship")
                                    v_CustNo = mv_DtlRow.Item("c_custno")
                                    v_ShipNo = mv_DtlRow.Item("c_shipno")
                                    v_ShipFrom = mv_DtlRow.Item("c_shipfrom")
                                    ' v_ItemNo is replaced with the untrimmed c_itemno. The
                                    ' kit-row match and BOM lookup below therefore compare against
                                    ' the exact stored value, padding included.
                                    v_ItemNo = mv_DtlRow.Item("c_itemno")
                                    ' Only these line types carry kit rows: Custom Kit and Custom
                                    ' Frame always, and Finish-BOM only when the master is flagged
                                    ' in-house. Custom Frame also sets v_AddKitParts, which stops
                                    ' the quantity and subtotal of existing rows from being
                                    ' rescaled.
                                    If Trim(mv_DtlRow.Item("c_type")) = "Custom Kit" Then
                                        v_AddKitRec = True
                                    End If
                                    If Trim(mv_DtlRow.Item("c_type")) = "Custom Frame" Then
                                        v_AddKitRec = True
                                        v_AddKitParts = True
                                    End If

                                    If v_Wholesale = True Then
                                        If Trim(mv_DtlRow.Item("c_type")) = "Finish-BOM" Then
                                            v_AddKitRec = True
                                        End If
                                    End If

                                    Exit For
                                End If
                            End If
                        Next
                        ' The code's detail line no longer exists, so only that item's kit rows
                        ' are marked D. Here the kit item key is trimmed before it is compared
                        ' with the trimmed item number from the code.
                        If v_AddInvRec Then
                            For Each mv_FileTableRow In mv_KitTable.Rows
                                If mv_FileTableRow.c_invno = v_InvNo And
                                            Trim(mv_FileTableRow.c_itemkey) = v_ItemNo Then
                                    v_AddSelect = True
                                    mv_FileTableRow.c_statcode = "D"
                                End If
                            Next
                        End If

                        ' If any kit row already exists for this invoice and item, it is refreshed
                        ' in place and v_AddKitItems is cleared. The bill of materials is
                        ' therefore expanded only for kits that have no rows yet.
                        If v_AddKitRec Then
                            v_AddKitItems = True

                            For Each mv_FileTableRow In mv_KitTable.Rows
                                If mv_FileTableRow.c_invno = v_InvNo And
                                    mv_FileTableRow.c_itemkey = v_ItemNo Then
                                    v_AddSelect = True
                                    v_AddKitItems = False
                                    ' Status, order type, dates and the done and ship flags follow
                                    ' the parent, so a changed order header or line is reflected
                                    ' on every part.
                                    mv_FileTableRow.c_statcode = v_StatCode
                                    mv_FileTableRow.c_typeorder = v_TypeOrder
                                    mv_FileTableRow.c_dterequire = v_DueDate
                                    mv_FileTableRow.c_dteship = v_ShipDate
                                    mv_FileTableRow.c_done = v_Done
                                    mv_FileTableRow.c_ship = v_Ship

                                    'Get orig factors and compute items
                                    Decimal.TryParse(mv_FileTableRow.c_aloc3, v_Aloc2)
                                    ' c_aloc3 holds the part's per-kit factor. With a line
                                    ' quantity of 3 and a factor of 2, the kit quantity is 6. A
                                    ' per-unit footage of 1.5 then gives 9.00 for c_aloc, c_usage
                                    ' and c_footage2, and a c_totprice of 4.00 gives a subtotal of
                                    ' 24.00. A value that fails to parse leaves the TryParse
                                    ' target at 0, so the product becomes 0.
                                    v_KitQty = v_OriginAloc * v_Aloc2
                                    Decimal.TryParse(mv_FileTableRow.c_footage, v_OriginFootage)
                                    v_OriginFootage = v_KitQty * v_OriginFootage
                                    Decimal.TryParse(mv_FileTableRow.c_totprice, v_Subtotal)
                                    v_Subtotal = v_Subtotal * v_KitQty
                                    'Set fields that need to be adjusted per order qty aloc
                                    mv_FileTableRow.c_aloc = v_OriginFootage.ToString("N2")
                                    mv_FileTableRow.c_usage = v_OriginFootage.ToString("N2")
                                    mv_FileTableRow.c_footage2 = v_OriginFootage.ToString("N2")
                                    ' Custom Frame parts keep their stored quantity and subtotal.
                                    ' Only allocation, usage and footage are rescaled.
                                    If v_AddKitParts = False Then
                                        mv_FileTableRow.c_subtotal = v_Subtotal.ToString("N2")
                                        mv_FileTableRow.c_qtyord = v_KitQty.ToString("N2")
                                        mv_FileTableRow.c_qtyship = v_KitQty.ToString("N2")
                                    End If
                                End If
                            Next

                            ' This builds new part rows from every BomKit row whose c_itemkey
                            ' equals the item, collects them in the grid, and then writes them to
                            ' the kit table.
                            If v_AddKitItems Then
                                'Add Kit Item Parts record(s)

                                For J_Cntr = 0 To 99
                                    ' Only column 0 is cleared because it alone marks which rows
                                    ' are used. The other columns of a reused row are overwritten
                                    ' before they are read. The grid is shared by all codes in
                                    ' this call.
                                    mv_Ary1(J_Cntr, 0) = ""
                                Next J_Cntr

                                ' v_KitCntr counts the matched BOM rows and numbers the assembly
                                ' keys from 1.
                                v_KitCntr = 0

                                For Each mv_BomRow As DataRow In mv_BomTable.Rows
                                    If mv_BomRow.Item("c_itemkey") = v_ItemNo Then
                                        'Set kit assembly keyid
                                        v_BomKit = CStr(v_KitCntr + 1)
                                        v_BomKit = "0000" & Trim(v_BomKit)
                                        v_KitLen = Len(Trim(v_BomKit))
                                        ' The letter is chosen on the first part only. Later parts
                                        ' of the same kit keep it, so all parts of one kit share a
                                        ' letter.
                                        If v_KitAssbKeyID = "X" Then
                                            v_KitAssbKeyID = "A"
                                        End If
                                        v_AssmbKeyID = v_InvNo & v_KitAssbKeyID & Mid(v_BomKit, v_KitLen - 2, 3)
                                        'Before saving determine if this one exists and increment if so
                                        v_AddSelect2 = True
                                        ' Any existing row of the same invoice whose 9th key
                                        ' character equals the current letter forces the next
                                        ' letter and a fresh scan of the table. This repeats until
                                        ' no row uses the letter. This kit's parts are added only
                                        ' after the whole bill is read, so they never collide with
                                        ' each other. A second kit on the same invoice sees them
                                        ' and moves on to B.
                                        While v_AddSelect2
                                            v_AddSelect2 = False
                                            For Each mv_DtlRow In mv_KitTable.Rows
                                                v_AddSelect2 = False
                                                If mv_DtlRow.c_invno = v_InvNo And
                                                                Mid(CStr(mv_DtlRow.c_keyid), 9, 1) = v_KitAssbKeyID Then
                                                    ' Letters advance from A through W, skip X because
                                                    ' it is the "not chosen" marker, then continue with
                                                    ' Y, Z and the digits 0 through 9. That gives 35
                                                    ' assembly codes per invoice.
                                                    Select Case Mid(CStr(mv_DtlRow.c_keyid), 9, 1)
                                                        Case "A"
                                                            v_KitAssbKeyID = "B"
                                                        Case "B"
                                                            v_KitAssbKeyID = "C"
                                                        Case "C"
                                                            v_KitAssbKeyID = "D"
                                                        Case "D"
                                                            v_KitAssbKeyID = "E"
                                                        Case "E"
                                                            v_KitAssbKeyID = "F"
                                                        Case "F"
                                                            v_KitAssbKeyID = "G"
                                                        Case "G"
                                                            v_KitAssbKeyID = "H"
                                                        Case "H"
                                                            v_KitAssbKeyID = "I"
                                                        Case "I"
                                                            v_KitAssbKeyID = "J"
                                                        Case "J"
                                                            v_KitAssbKeyID = "K"
                                                        Case "K"
                                                            v_KitAssbKeyID = "L"
                                                        Case "L"
                                                            v_KitAssbKeyID = "M"
                                                        Case "M"
                                                            v_KitAssbKeyID = "N"
                                                        Case "N"
                                                            v_KitAssbKeyID = "O"
                                                        Case "O"
                                                            v_KitAssbKeyID = "P"
                                                        Case "P"
                                                            v_KitAssbKeyID = "Q"
                                                        Case "Q"
                                                            v_KitAssbKeyID = "R"
                                                        Case "R"
                                                            v_KitAssbKeyID = "S"
                                                        Case "S"
                                                            v_KitAssbKeyID = "T"
                                                        Case "T"
                                                            v_KitAssbKeyID = "U"
                                                        Case "U"
                                                            v_KitAssbKeyID = "V"
                                                        Case "V"
                                                            v_KitAssbKeyID = "W"
                                                        Case "W"
                                                            v_KitAssbKeyID = "Y"
                                                        Case "Y"
                                                            v_KitAssbKeyID = "Z"
                                                        Case "Z"
                                                            v_KitAssbKeyID = "0"
                                                        Case "0"
                                                            v_KitAssbKeyID = "1"
                                                        Case "1"
                                                            v_KitAssbKeyID = "2"
                                                        Case "2"
                                                            v_KitAssbKeyID = "3"
                                                        Case "3"
                                                            v_KitAssbKeyID = "4"
                                                        Case "4"
                                                            v_KitAssbKeyID = "5"
                                                        Case "5"
                                                            v_KitAssbKeyID = "6"
                                                        Case "6"
                                                            v_KitAssbKeyID = "7"
                                                        Case "7"
                                                            v_KitAssbKeyID = "8"
                                                        Case "8"
                                                            v_KitAssbKeyID = "9"
                                                        Case "9"
                                                            ' When 9 is already taken, the user is shown the
                                                            ' message, the scan ends with v_AddSelect2 still
                                                            ' False, and the part keeps the key that was built
                                                            ' on 9.
                                                            v_Msg = "ERROR trying to set Assembly KeyID - Aborting Kit " & v_ItemNo &
                                                                "" & vbCr &
                                                                "Kit Assembly will not be correct when printing work order..."
                                                            v_MsgIcon = 1
                                                            Call Main.p_GetOkOnly()
                                                            Exit For
                                                        Case Else
                                                    End Select
                                                    ' The key is rebuilt with the new letter and the
                                                    ' same three digits before the table is scanned
                                                    ' again.
                                                    v_AssmbKeyID = v_InvNo & v_KitAssbKeyID & Mid(v_BomKit, v_KitLen - 2, 3)
                                                    v_AddSelect2 = True
                                                    Exit For
                                                End If

                                            Next
                                        End While
                                        'Okay now add this kitpart record with this unique assemblykeyid
                                        mv_Ary1(v_KitCntr, 0) = v_AssmbKeyID
                                        mv_Ary1(v_KitCntr, 1) = v_InvNo
                                        ' The warehouse is the same three-character prefix of
                                        ' v_CompNo that was used to load the kit rows.
                                        mv_Ary1(v_KitCntr, 2) = Mid(v_CompNo, 1, 3)
                                        mv_Ary1(v_KitCntr, 3) = v_CustNo
                                        mv_Ary1(v_KitCntr, 4) = v_ShipNo
                                        mv_Ary1(v_KitCntr, 5) = CStr(mv_BomRow.Item("c_itemno"))
                                        mv_Ary1(v_KitCntr, 6) = CStr(mv_BomRow.Item("c_descrip"))
                                        ' c_qtyord is stored twice. Column 7 keeps it as read.
                                        ' Column 13 becomes c_aloc3, the per-kit factor that is
                                        ' multiplied by the line quantity when the row is written.
                                        mv_Ary1(v_KitCntr, 7) = CStr(mv_BomRow.Item("c_qtyord"))
                                        mv_Ary1(v_KitCntr, 8) = "0.00"
                                        mv_Ary1(v_KitCntr, 9) = "0.00"
                                        mv_Ary1(v_KitCntr, 10) = ""
                                        ' A null chop size or comment becomes an empty string,
                                        ' because CStr on DBNull throws.
                                        If Not IsDBNull(mv_BomRow.Item("c_chopsize")) Then
                                            mv_Ary1(v_KitCntr, 10) = CStr(mv_BomRow.Item("c_chopsize"))
                                        End If
                                        mv_Ary1(v_KitCntr, 11) = "0.00"
                                        mv_Ary1(v_KitCntr, 12) = "0.00"
                                        mv_Ary1(v_KitCntr, 13) = CStr(mv_BomRow.Item("c_qtyord"))
                                        mv_Ary1(v_KitCntr, 14) = ""
                                        mv_Ary1(v_KitCntr, 15) = CStr(mv_BomRow.Item("c_footage2"))
                                        ' The grid holds strings, so Boolean values stored in it
                                        ' become "True" or "False".
                                        mv_Ary1(v_KitCntr, 16) = CStr(v_Ship)
                                        ' Column 17 is the per-unit footage that is scaled into
                                        ' c_aloc, c_usage and c_footage2 on write-out, while
                                        ' c_footage itself keeps the unscaled value.
                                        mv_Ary1(v_KitCntr, 17) = CStr(mv_BomRow.Item("c_footage"))
                                        mv_Ary1(v_KitCntr, 18) = CStr(mv_BomRow.Item("c_footage2"))
                                        mv_Ary1(v_KitCntr, 19) = CStr(mv_BomRow.Item("c_discamt"))
                                        mv_Ary1(v_KitCntr, 20) = CStr(mv_BomRow.Item("c_disc"))
                                        mv_Ary1(v_KitCntr, 21) = CStr(mv_BomRow.Item("c_uom"))
                                        mv_Ary1(v_KitCntr, 22) = CStr(mv_BomRow.Item("c_class"))
                                        mv_Ary1(v_KitCntr, 23) = CStr(mv_BomRow.Item("c_type"))
                                        mv_Ary1(v_KitCntr, 24) = CStr(mv_BomRow.Item("c_typesale"))
                                        mv_Ary1(v_KitCntr, 25) = v_TypeOrder
                                        mv_Ary1(v_KitCntr, 26) = v_StatCode
                                        mv_Ary1(v_KitCntr, 27) = CStr(mv_BomRow.Item("c_left1"))
                                        mv_Ary1(v_KitCntr, 28) = CStr(mv_BomRow.Item("c_left2"))
                                        mv_Ary1(v_KitCntr, 29) = CStr(mv_BomRow.Item("c_left3"))
                                        mv_Ary1(v_KitCntr, 30) = CStr(mv_BomRow.Item("c_right1"))
                                        mv_Ary1(v_KitCntr, 31) = CStr(mv_BomRow.Item("c_right2"))
                                        mv_Ary1(v_KitCntr, 32) = CStr(mv_BomRow.Item("c_right3"))
                                        mv_Ary1(v_KitCntr, 33) = CStr(mv_BomRow.Item("c_runitprice"))
                                        mv_Ary1(v_KitCntr, 34) = CStr(mv_BomRow.Item("c_funitprice"))
                                        ' Column 35 keeps the unit total price. The row's subtotal
                                        ' is recomputed from it on write-out.
                                        mv_Ary1(v_KitCntr, 35) = CStr(mv_BomRow.Item("c_totprice"))
                                        mv_Ary1(v_KitCntr, 36) = "0.00"
                                        mv_Ary1(v_KitCntr, 37) = "0.00"
                                        mv_Ary1(v_KitCntr, 38) = "0.00"
                                        mv_Ary1(v_KitCntr, 39) = False
                                        mv_Ary1(v_KitCntr, 40) = "0.00"
                                        mv_Ary1(v_KitCntr, 41) = "0.00"
                                        mv_Ary1(v_KitCntr, 42) = "0.00"
                                        mv_Ary1(v_KitCntr, 43) = "0.00"
                                        mv_Ary1(v_KitCntr, 44) = "0.00"
                                        mv_Ary1(v_KitCntr, 45) = v_DueDate
                                        mv_Ary1(v_KitCntr, 46) = "KIT"
                                        mv_Ary1(v_KitCntr, 47) = ""
                                        mv_Ary1(v_KitCntr, 48) = ""
                                        mv_Ary1(v_KitCntr, 49) = ""
                                        If Not IsDBNull(mv_BomRow.Item("c_comt1")) Then
                                            mv_Ary1(v_KitCntr, 47) = mv_BomRow.Item("c_comt1")
                                        End If
                                        If Not IsDBNull(mv_BomRow.Item("c_comt2")) Then
                                            mv_Ary1(v_KitCntr, 48) = mv_BomRow.Item("c_comt2")
                                        End If
                                        If Not IsDBNull(mv_BomRow.Item("c_comt3")) Then
                                            mv_Ary1(v_KitCntr, 49) = mv_BomRow.Item("c_comt3")
                                        End If
                                        mv_Ary1(v_KitCntr, 50) = v_ShipFrom
                                        mv_Ary1(v_KitCntr, 51) = CStr(mv_BomRow.Item("c_cost"))
                                        mv_Ary1(v_KitCntr, 52) = False
                                        mv_Ary1(v_KitCntr, 53) = "N"
                                        mv_Ary1(v_KitCntr, 54) = "N"
                                        mv_Ary1(v_KitCntr, 55) = "N"
                                        mv_Ary1(v_KitCntr, 56) = "Y"
                                        mv_Ary1(v_KitCntr, 57) = "False"
                                        mv_Ary1(v_KitCntr, 58) = "Y"
                                        mv_Ary1(v_KitCntr, 59) = "0.00"
                                        mv_Ary1(v_KitCntr, 60) = "0.00"
                                        mv_Ary1(v_KitCntr, 61) = "0.00"
                                        mv_Ary1(v_KitCntr, 62) = "0.00"
                                        mv_Ary1(v_KitCntr, 63) = "0.00"
                                        mv_Ary1(v_KitCntr, 64) = "0"
                                        mv_Ary1(v_KitCntr, 65) = "0"
                                        mv_Ary1(v_KitCntr, 66) = "0"
                                        mv_Ary1(v_KitCntr, 67) = "0"
                                        mv_Ary1(v_KitCntr, 68) = "0"
                                        mv_Ary1(v_KitCntr, 69) = CStr(mv_BomRow.Item("c_altqty"))
                                        mv_Ary1(v_KitCntr, 70) = CStr(mv_BomRow.Item("c_altid"))
                                        mv_Ary1(v_KitCntr, 71) = CStr(mv_BomRow.Item("c_outsidecut"))
                                        mv_Ary1(v_KitCntr, 72) = "True"
                                        ' The sort key, done flag, due date and ship date all come
                                        ' from the parent detail line, so the parts sort and track
                                        ' with it.
                                        mv_Ary1(v_KitCntr, 73) = v_Sortkey
                                        mv_Ary1(v_KitCntr, 74) = CStr(mv_BomRow.Item("c_itemkey"))
                                        mv_Ary1(v_KitCntr, 75) = v_Done
                                        mv_Ary1(v_KitCntr, 76) = ""
                                        mv_Ary1(v_KitCntr, 77) = CStr(mv_BomRow.Item("c_invtkeyid"))
                                        mv_Ary1(v_KitCntr, 78) = v_ShipDate
                                        mv_Ary1(v_KitCntr, 79) = "False"
                                        mv_Ary1(v_KitCntr, 80) = "None"
                                        mv_Ary1(v_KitCntr, 81) = "False"
                                        mv_Ary1(v_KitCntr, 82) = "0.00"
                                        mv_Ary1(v_KitCntr, 83) = "0"
                                        v_KitCntr = v_KitCntr + 1
                                    End If
                                Next

                                ' This Continue For moves on to the next code in the outer loop
                                ' when the bill of materials had no rows for the item.
                                If ValidationUtilities.f_IsStringEmpty(mv_Ary1(0, 0)) Then Continue For
                                ' The same scaling is used as for existing rows. With a line
                                ' quantity of 2, a BOM quantity of 3 and a per-unit footage of
                                ' 4.5, c_qtyord and c_qtyship become 6.00, and c_aloc, c_usage and
                                ' c_footage2 become 27.00. A unit price of 1.25 gives a subtotal
                                ' of 7.50. The first empty key ends the list.
                                For I_Cntr = 0 To 99
                                    If ValidationUtilities.f_IsStringEmpty(mv_Ary1(I_Cntr, 0)) Then
                                        Exit For
                                    End If
                                    Decimal.TryParse(CStr(mv_Ary1(I_Cntr, 13)), v_Aloc2)
                                    v_KitQty = v_OriginAloc * v_Aloc2
                                    Decimal.TryParse(CStr(mv_Ary1(I_Cntr, 17)), v_OriginFootage)
                                    v_OriginFootage = v_KitQty * v_OriginFootage
                                    mv_OriginRow.Item("c_keyid") = CStr(mv_Ary1(I_Cntr, 0))
                                    mv_OriginRow.Item("c_invno") = CStr(mv_Ary1(I_Cntr, 1))
                                    mv_OriginRow.Item("c_warehouse") = CStr(mv_Ary1(I_Cntr, 2))
                                    mv_OriginRow.Item("c_custno") = CStr(mv_Ary1(I_Cntr, 3))
                                    mv_OriginRow.Item("c_shipno") = CStr(mv_Ary1(I_Cntr, 4))
                                    mv_OriginRow.Item("c_itemno") = CStr(mv_Ary1(I_Cntr, 5))
                                    mv_OriginRow.Item("c_descrip") = CStr(mv_Ary1(I_Cntr, 6))
                                    mv_OriginRow.Item("c_qtyord") = CStr(v_KitQty.ToString("N2"))
                                    mv_OriginRow.Item("c_qtyship") = CStr(v_KitQty.ToString("N2"))
                                    mv_OriginRow.Item("c_qtyback") = CStr(mv_Ary1(I_Cntr, 9))
                                    mv_OriginRow.Item("c_chopsize") = CStr(mv_Ary1(I_Cntr, 10))
                                    mv_OriginRow.Item("c_aloc") = CStr(v_OriginFootage.ToString("N2"))
                                    ' c_aloc2 starts at 0.00 on new parts. The allocation step
                                    ' later in this call therefore adds their full c_aloc, then
                                    ' records it in c_aloc2 unless the order type is Q or R.
                                    mv_OriginRow.Item("c_aloc2") = CStr(mv_Ary1(I_Cntr, 12))
                                    mv_OriginRow.Item("c_aloc3") = CStr(mv_Ary1(I_Cntr, 13))
                                    mv_OriginRow.Item("c_location") = CStr(mv_Ary1(I_Cntr, 14))
                                    mv_OriginRow.Item("c_usage") = CStr(v_OriginFootage.ToString("N2"))
                                    mv_OriginRow.Item("c_ship") = CStr(mv_Ary1(I_Cntr, 16))
                                    mv_OriginRow.Item("c_footage") = CStr(mv_Ary1(I_Cntr, 17))
                                    mv_OriginRow.Item("c_footage2") = CStr(v_OriginFootage.ToString("N2"))
                                    mv_OriginRow.Item("c_discamt") = CStr(mv_Ary1(I_Cntr, 19))
                                    mv_OriginRow.Item("c_disc") = CStr(mv_Ary1(I_Cntr, 20))
                                    mv_OriginRow.Item("c_uom") = CStr(mv_Ary1(I_Cntr, 21))
                                    mv_OriginRow.Item("c_class") = CStr(mv_Ary1(I_Cntr, 22))
                                    mv_OriginRow.Item("c_type") = CStr(mv_Ary1(I_Cntr, 23))
                                    mv_OriginRow.Item("c_typesale") = CStr(mv_Ary1(I_Cntr, 24))
                                    mv_OriginRow.Item("c_typeorder") = CStr(mv_Ary1(I_Cntr, 25))
                                    mv_OriginRow.Item("c_statcode") = CStr(mv_Ary1(I_Cntr, 26))
                                    mv_OriginRow.Item("c_left1") = CStr(mv_Ary1(I_Cntr, 27))
                                    mv_OriginRow.Item("c_left2") = CStr(mv_Ary1(I_Cntr, 28))
                                    mv_OriginRow.Item("c_left3") = CStr(mv_Ary1(I_Cntr, 29))
                                    mv_OriginRow.Item("c_right1") = CStr(mv_Ary1(I_Cntr, 30))
                                    mv_OriginRow.Item("c_right2") = CStr(mv_Ary1(I_Cntr, 31))
                                    mv_OriginRow.Item("c_right3") = CStr(mv_Ary1(I_Cntr, 32))
                                    mv_OriginRow.Item("c_runitprice") = CStr(mv_Ary1(I_Cntr, 33))
                                    mv_OriginRow.Item("c_funitprice") = CStr(mv_Ary1(I_Cntr, 34))
                                    mv_OriginRow.Item("c_totprice") = CStr(mv_Ary1(I_Cntr, 35))
                                    Decimal.TryParse(mv_Ary1(I_Cntr, 35), v_Subtotal)
                                    v_Subtotal = v_Subtotal * v_KitQty
                                    mv_OriginRow.Item("c_subtotal") = CStr(v_Subtotal.ToString("N2"))
                                    mv_OriginRow.Item("c_sltax") = CStr(mv_Ary1(I_Cntr, 37))
                                    mv_OriginRow.Item("c_totsale") = CStr(mv_Ary1(I_Cntr, 38))
                                    mv_OriginRow.Item("c_salestax") = CStr(mv_Ary1(I_Cntr, 39))
                                    mv_OriginRow.Item("c_sttax") = CStr(mv_Ary1(I_Cntr, 40))
                                    mv_OriginRow.Item("c_cttax") = CStr(mv_Ary1(I_Cntr, 41))
                                    mv_OriginRow.Item("c_cytax") = CStr(mv_Ary1(I_Cntr, 42))
                                    mv_OriginRow.Item("c_taxable") = CStr(mv_Ary1(I_Cntr, 43))
                                    mv_OriginRow.Item("c_wholesale") = CStr(mv_Ary1(I_Cntr, 44))
                                    mv_OriginRow.Item("c_dterequire") = CStr(mv_Ary1(I_Cntr, 45))
                                    mv_OriginRow.Item("c_discdep") = CStr(mv_Ary1(I_Cntr, 46))
                                    mv_OriginRow.Item("c_comt1") = CStr(mv_Ary1(I_Cntr, 47))
                                    mv_OriginRow.Item("c_comt2") = CStr(mv_Ary1(I_Cntr, 48))
                                    mv_OriginRow.Item("c_comt3") = CStr(mv_Ary1(I_Cntr, 49))
                                    mv_OriginRow.Item("c_shipfrom") = CStr(mv_Ary1(I_Cntr, 50))
                                    mv_OriginRow.Item("c_cost") = CStr(mv_Ary1(I_Cntr, 51))
                                    mv_OriginRow.Item("c_discounton") = CStr(mv_Ary1(I_Cntr, 52))
                                    mv_OriginRow.Item("c_discid1") = CStr(mv_Ary1(I_Cntr, 53))
                                    mv_OriginRow.Item("c_discid2") = CStr(mv_Ary1(I_Cntr, 54))
                                    mv_OriginRow.Item("c_discid3") = CStr(mv_Ary1(I_Cntr, 55))
                                    mv_OriginRow.Item("c_discid4") = CStr(mv_Ary1(I_Cntr, 56))
                                    mv_OriginRow.Item("c_discid5") = CStr(mv_Ary1(I_Cntr, 57))
                                    mv_OriginRow.Item("c_discid6") = CStr(mv_Ary1(I_Cntr, 58))
                                    mv_OriginRow.Item("c_aprice1") = CStr(mv_Ary1(I_Cntr, 59))
                                    mv_OriginRow.Item("c_aprice2") = CStr(mv_Ary1(I_Cntr, 60))
                                    mv_OriginRow.Item("c_aprice3") = CStr(mv_Ary1(I_Cntr, 61))
                                    mv_OriginRow.Item("c_aprice4") = CStr(mv_Ary1(I_Cntr, 62))
                                    mv_OriginRow.Item("c_aprice5") = CStr(mv_Ary1(I_Cntr, 63))
                                    mv_OriginRow.Item("c_aqty1") = CStr(mv_Ary1(I_Cntr, 64))
                                    mv_OriginRow.Item("c_aqty2") = CStr(mv_Ary1(I_Cntr, 65))
                                    mv_OriginRow.Item("c_aqty3") = CStr(mv_Ary1(I_Cntr, 66))
                                    mv_OriginRow.Item("c_aqty4") = CStr(mv_Ary1(I_Cntr, 67))
                                    mv_OriginRow.Item("c_aqty5") = CStr(mv_Ary1(I_Cntr, 68))
                                    mv_OriginRow.Item("c_altqty") = CStr(mv_Ary1(I_Cntr, 69))
                                    mv_OriginRow.Item("c_altid") = CStr(mv_Ary1(I_Cntr, 70))
                                    mv_OriginRow.Item("c_outsidecut") = CStr(mv_Ary1(I_Cntr, 71))
                                    mv_OriginRow.Item("c_sortlock") = CStr(mv_Ary1(I_Cntr, 72))
                                    mv_OriginRow.Item("c_sortkey") = CStr(mv_Ary1(I_Cntr, 73))
                                    mv_OriginRow.Item("c_itemkey") = CStr(mv_Ary1(I_Cntr, 74))
                                    mv_OriginRow.Item("c_done") = CStr(mv_Ary1(I_Cntr, 75))
                                    mv_OriginRow.Item("c_addon") = CStr(mv_Ary1(I_Cntr, 76))
                                    mv_OriginRow.Item("c_invtkeyid") = CStr(mv_Ary1(I_Cntr, 77))
                                    mv_OriginRow.Item("c_dteship") = CStr(mv_Ary1(I_Cntr, 78))
                                    mv_OriginRow.Item("c_done2") = CStr(mv_Ary1(I_Cntr, 79))
                                    mv_OriginRow.Item("c_spare1") = CStr(mv_Ary1(I_Cntr, 80))
                                    mv_OriginRow.Item("c_spare2") = CStr(mv_Ary1(I_Cntr, 81))
                                    mv_OriginRow.Item("c_spare3") = CStr(mv_Ary1(I_Cntr, 82))
                                    mv_OriginRow.Item("c_spare4") = CStr(mv_Ary1(I_Cntr, 83))

                                    ' Setting v_AddSelect here makes the second phase run.
                                    v_AddSelect = True
                                    ' Once added, the row belongs to the table. The next iteration
                                    ' fills a new one.
                                    mv_KitTable.Rows.Add(mv_OriginRow)
                                    mv_OriginRow = OrdersDataSet.DetailKit.NewRow
                                Next
                            End If

                        End If
                    End If

                End If
            Next

            ' The second phase runs only if some kit row was marked, refreshed or added above.
            If v_AddSelect Then

                v_KitAloc = 0
                v_OriginAloc = 0
                Dim v_QtyOpen As Decimal = 0
                Dim v_OnHand As Decimal = 0

                ' A row marked D gives back its c_aloc2 to the inventory item named in
                ' c_invtkeyid. This is skipped when the class is Misc, when the order type is Q or
                ' R, or when nothing was allocated.
                For Each mv_KitRow As DataRow In mv_KitTable.Rows
                    If mv_KitRow.Item("c_statcode") = "D" And
                            Trim(mv_KitRow.Item("c_class")) <> "Misc" And
                            mv_KitRow.Item("c_typeorder") <> "Q" And
                            mv_KitRow.Item("c_typeorder") <> "R" And
                            ValidationUtilities.f_IsGreaterThanZeroDec(mv_KitRow.Item("c_aloc2")) Then
                        v_AssmbKeyID = mv_KitRow.Item("c_invtkeyid")
                        Decimal.TryParse(mv_KitRow.Item("c_aloc"), v_KitAloc)
                        Decimal.TryParse(mv_KitRow.Item("c_aloc2"), v_OriginAloc)
                        ' The item is loaded by key and the binding source is moved to it. The
                        ' bound key textbox is then compared with the key, so an item that was not
                        ' found is skipped rather than a different item being changed.
                        InventoryTableAdapter.FillByKeyID(InventoryDataSet.Inventory, v_AssmbKeyID)
                        InventoryBindingSource.Position =
                            InventoryBindingSource.Find("c_keyid", v_AssmbKeyID)
                        If ItemC_keyidTextBox.Text = v_AssmbKeyID Then
                            Decimal.TryParse(ItemC_alocTextBox.Text, v_QtyOpen)
                            ' Open allocation drops by the row's c_aloc2 and stops at zero. For
                            ' example, 10.00 with 4.00 returned gives 6.00, and 10.00 with 12.00
                            ' returned gives 0.00.
                            v_QtyOpen = v_QtyOpen - v_OriginAloc
                            If Convert.ToDouble(v_QtyOpen) < 0 Then
                                v_QtyOpen = 0
                            End If
                            ItemC_alocTextBox.Text = v_QtyOpen.ToString("N2")
                            ' EndEdit commits the pending edit on the current inventory row before
                            ' the change is recorded.
                            InventoryBindingSource.EndEdit()
                            ' f_SetInvtItemAryUpd receives code "1", the item key, both quantities
                            ' and status D for this return.
                            Call f_SetInvtItemAryUpd("AddCode", "1", v_AssmbKeyID, v_KitAloc.ToString("N2"), v_OriginAloc.ToString("N2"),
                                             "", "", "D", "na")
                        End If
                    End If
                Next

                'Remove kit part detail lines with status code D
                v_AddSelect2 = True
                ' Deleting an Added row removes it from the collection, which would break the
                ' enumeration. So each pass deletes one row, exits and rescans until a pass finds
                ' none. Rows that were loaded from the database stay in the table in the Deleted
                ' state and are skipped by the RowState check.
                While v_AddSelect2
                    v_AddSelect2 = False
                    For Each mv_KitRow As DataRow In mv_KitTable.Rows
                        v_AddSelect2 = False
                        If mv_KitRow.RowState <> DataRowState.Deleted Then
                            If mv_KitRow.Item("c_statcode") = "D" Then
                                mv_KitRow.Delete()
                                v_AddSelect2 = True
                                Exit For
                            End If
                        End If
                    Next
                End While

                'Need to return kit qty aloc per kit parts
                Dim v_AryINvNo(100) As String
                ' This collects each invoice number from the codes once, in first-seen order, into
                ' the first empty slot. For example, two codes for "12345678" and one for
                ' "87654321" give the list "12345678", "87654321".
                Dim v_AddSelect5 As Boolean = True

                For I_Cnt = 600 To 699
                    If Not ValidationUtilities.f_IsStringEmpty(vp_DeletedCodes(I_Cnt)) Then
                        v_InvNo = Mid(vp_DeletedCodes(I_Cnt), 1, 8)
                        v_AddSelect5 = True
                        For J1 = 0 To 99
                            If Not ValidationUtilities.f_IsStringEmpty((v_AryINvNo(J1))) Then
                                If Trim(v_AryINvNo(J1)) = v_InvNo Then
                                    v_AddSelect5 = False
                                    Exit For
                                End If
                            End If
                        Next
                        If v_AddSelect5 Then
                            For J1 = 0 To 99
                                If ValidationUtilities.f_IsStringEmpty(v_AryINvNo(J1)) Then
                                    v_AryINvNo(J1) = v_InvNo
                                    Exit For
                                End If
                            Next J1
                        End If
                    End If
                Next

                'Loop through kit part invnos and return item aloc qty etc
                Dim v_InhouseCode As String = "", v_AddInhouse As Boolean = False
                Dim v_Usage As Decimal = 0
                ' "na" is the default until a row reaches inventory. Each updated row resets both
                ' codes to "O" before applying its own case.
                Dim v_OnHandUpd As String = "na"
                Dim v_AlocUpd As String = "na"

                ' For each affected invoice, every surviving kit row re-applies its allocation and
                ' on-hand usage to its inventory item.
                For I_Cntr = 0 To 99
                    If Not ValidationUtilities.f_IsStringEmpty((v_AryINvNo(I_Cntr))) Then
                        v_InvNo = Mid(v_AryINvNo(I_Cntr), 1, 8)
                        v_StatCode = ""
                        For Each mv_KitRow As DataRow In mv_KitTable.Rows
                            ' v_AddInhouse is rearmed for every row, so each row's checks start
                            ' from "update inventory".
                            v_AddInhouse = True
                            If mv_KitRow.RowState <> DataRowState.Deleted Then
                                If mv_KitRow.Item("c_statcode") <> "D" And
                                        mv_KitRow.Item("c_invno") = v_InvNo Then

                                    v_AssmbKeyID = mv_KitRow.Item("c_invtkeyid")
                                    Decimal.TryParse(mv_KitRow.Item("c_aloc"), v_KitAloc)
                                    Decimal.TryParse(mv_KitRow.Item("c_aloc2"), v_OriginAloc)
                                    Decimal.TryParse(mv_KitRow.Item("c_usage"), v_Usage)
                                    ' c_aloc2 records what this row now holds allocated. It is
                                    ' reset to 0.00 and, except for Q and R orders, set to c_aloc,
                                    ' so the next run returns exactly this amount. The old value
                                    ' was read into v_OriginAloc first.
                                    mv_KitRow.Item("c_aloc2") = "0.00"
                                    v_TypeOrder = mv_KitRow.Item("c_typeorder")
                                    v_StatCode = mv_KitRow.Item("c_statcode")
                                    Dim v_ClassCode As String = mv_KitRow.Item("c_class")
                                    Dim v_TypeCode As String = mv_KitRow.Item("c_type")
                                    If v_TypeOrder <> "Q" And v_TypeOrder <> "R" Then
                                        mv_KitRow.Item("c_aloc2") = mv_KitRow.Item("c_aloc")
                                    End If
                                    ' Inventory is not touched for R orders still at status O, for
                                    ' Misc class rows, or for Q orders.
                                    If v_TypeOrder = "R" And v_StatCode = "O" Then
                                        v_AddInhouse = False
                                    End If
                                    If Trim(v_ClassCode) = "Misc" Then
                                        v_AddInhouse = False
                                    End If
                                    If v_TypeOrder = "Q" Then
                                        v_AddInhouse = False
                                    End If
                                    If v_AddInhouse Then
                                        InventoryTableAdapter.FillByKeyID(InventoryDataSet.Inventory, v_AssmbKeyID)
                                        InventoryBindingSource.Position =
                                            InventoryBindingSource.Find("c_keyid", v_AssmbKeyID)
                                        ' A row whose item key cannot be found is left out of the
                                        ' inventory update.
                                        If ItemC_keyidTextBox.Text <> v_AssmbKeyID Then
                                            v_AddInhouse = False
                                        End If
                                    End If

                                    If v_AddInhouse Then
                                        v_OnHandUpd = "O" 'Always update original write on back orders...
                                        v_AlocUpd = "O" 'Always update original write on back orders...
                                        Decimal.TryParse(ItemC_alocTextBox.Text, v_QtyOpen)
                                        Decimal.TryParse(ItemC_onhandTextBox.Text, v_OnHand)
                                        ' For R orders at status P, on-hand is lowered by the
                                        ' row's usage and the on-hand update code becomes R.
                                        ' Adding usage times -1 turns 50 into 44 for a usage of 6.
                                        If v_TypeOrder = "R" And v_StatCode = "P" Then
                                            'Transfer Order - adjust item onhand in old location
                                            'Actually add back on to these items qty onhand.
                                            v_OnHandUpd = "R"
                                            v_OnHand = v_OnHand + (v_Usage * -1)
                                        End If
                                        ' S orders at status P also take the usage out of on-hand,
                                        ' with update code S.
                                        If v_TypeOrder = "S" And v_StatCode = "P" Then
                                            'Outside order - adjust inventory onhand in old location
                                            'Actually we take these item qty's out of on-hand once purchases.
                                            v_OnHandUpd = "S"
                                            'Remove from onhand
                                            v_OnHand = v_OnHand - v_Usage
                                        End If
                                        ' R orders leave open allocation unchanged. For other
                                        ' orders at status O, the old allocation is swapped for
                                        ' the new: 20.00 open, with 6.00 held before and 9.00 now,
                                        ' gives 23.00. At any other status the old amount is only
                                        ' released, so 20.00 becomes 14.00, and the allocation
                                        ' code becomes P. Negative results are clamped to zero.
                                        If v_TypeOrder <> "R" Then
                                            If v_StatCode = "O" Then
                                                v_AlocUpd = "O" 'Always update original write on back orders...
                                                'Keep adjusting original qty aloc for each work order created...
                                                v_QtyOpen = v_QtyOpen - v_OriginAloc + v_KitAloc
                                            Else
                                                v_QtyOpen = v_QtyOpen - v_OriginAloc
                                                v_AlocUpd = "P"
                                            End If
                                            If Convert.ToDouble(v_QtyOpen) < 0 Then
                                                v_QtyOpen = 0
                                            End If
                                        End If
                                        ' Both textbox values are written back even when
                                        ' unchanged. They are then committed and recorded with
                                        ' code "2", along with the usage and the two update codes.
                                        ItemC_alocTextBox.Text = v_QtyOpen.ToString("N2")
                                        ItemC_onhandTextBox.Text = v_OnHand.ToString("N2")
                                        InventoryBindingSource.EndEdit()
                                        Call f_SetInvtItemAryUpd("AddCode", "2", v_AssmbKeyID, v_KitAloc.ToString("N2"), v_OriginAloc.ToString("N2"),
                                                         v_Usage.ToString("N2"), "", v_OnHandUpd, v_AlocUpd)
                                        ' The row's location is copied from the item unless the
                                        ' item's location is ZNULL, in which case it is stored
                                        ' empty. The item's cost replaces the row's cost.
                                        mv_KitRow.Item("c_location") = ""
                                        If Trim(ItemC_locationTextBox.Text) <> "ZNULL" Then
                                            mv_KitRow.Item("c_location") = ItemC_locationTextBox.Text
                                        End If
                                        mv_KitRow.Item("c_cost") = ItemC_costTextBox.Text
                                        ' For status P rows, v_InhouseCode takes the value
                                        ' Main.f_ReturnPeriod gives for the row's ship date.
                                        If v_StatCode = "P" Then
                                            v_InhouseCode = Main.f_ReturnPeriod(mv_KitRow.Item("c_dteship"))
                                        End If
                                    End If
                                End If
                            End If
                        Next
                        ' v_StatCode holds the status of the last live kit row seen for this
                        ' invoice, or is empty if there was none. SubUpdateKitsInvty therefore
                        ' runs only when that row is at P.
                        If v_StatCode = "P" Then
                            Call SubUpdateKitsInvty(v_InvNo, v_InhouseCode)
                        End If
                    End If
                Next
            End If
        End If

    End Sub


End Class
