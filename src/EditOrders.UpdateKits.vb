Partial Public Class EditOrders
    Inherits System.Windows.Forms.Form

#Region "Kits BOM or Kit Type section"
    'Update detail records for kits not ordered as kits, so I
    'can update inventory properly.  Mark all BOM items deleted 
    'and insert the BOM items for each kit as detail records replacing
    'the deleted ones.
    Private Sub SubUpdateKits()
        'Only update kits if records were deleted from the detail file
        Dim v_KitsUpdated As Boolean = True
        ' Only slot 600 of vp_DeletedCodes is tested here, so the routine does nothing unless the
        ' deleted codes start at slot 600. A list that begins later in the 600–699 range is
        ' ignored entirely.
        If ValidationUtilities.f_IsStringEmpty(vp_DeletedCodes(600)) Then
            v_KitsUpdated = False
        End If
        ' Past this test, v_KitsUpdated is reused further down as the flag for whether any
        ' DetailKit row was marked, changed or inserted. That flag gates the whole inventory pass.
        If v_KitsUpdated = True Then
            'Fill kit table with one row for each kit
            DetailKitTableAdapter.FillByStatCode(OrdersDataSet.DetailKit, Mid(DeclareSystemVar.v_CompNo, 1, 3), "O")
            'Detail table 
            Dim DetRow As DataRow
            ' Details and Master are read from the in-memory dataset. Rows deleted there stay in
            ' the collection with RowState Deleted and must be skipped before any field is read,
            ' because the current values of a deleted row cannot be read.
            Dim table_Detail As DataTable = OrdersDataSet.Details
            'Master table 
            Dim MasRow As DataRow
            Dim table_Master As DataTable = OrdersDataSet.Master
            'KitAssembly table
            Dim DuplicateDetailKitRow
            ' DuplicateDetailKitRow is declared without a type. Its columns are therefore reached
            ' through late binding as properties (c_invno, c_statcode, c_keyid and so on) rather
            ' than through the DataRow indexer.
            Dim table_DetailKit As DataTable = OrdersDataSet.DetailKit
            ' One blank row is prepared in advance. After each insert a fresh one is taken from
            ' NewRow, because a row already added to the table cannot be added a second time.
            Dim NewKitRow As DataRow = OrdersDataSet.DetailKit.NewRow()
            'BomKit table
            Dim table_BomKit As DataTable = InventoryDataSet.BomKit
            'Array of BomKits
            Dim vp_BomKits(100, 100) As String
            Dim v_Invno As String = ""
            Dim v_ItemNo As String = ""
            Dim v_Length As Short = 0
            Dim v_ReadMaster As Boolean = False
            Dim v_ReadDet As Boolean = False
            Dim v_InHouse As Boolean = False
            Dim v_DetailDeleted As Boolean = False
            Dim v_TypeOrder As String = ""
            Dim v_StatCode As String = ""
            Dim v_SortKey As String = ""
            Dim v_CustomKit As Boolean = False
            Dim v_Aloc As Decimal = 0
            Dim v_Due As String = ""
            Dim v_Ship As String = ""
            Dim v_Footage As Decimal = 0
            Dim v_Shipped As Boolean = False
            Dim v_Done As Boolean = False
            Dim v_Aloc3 As Decimal = 0
            Dim v_ShipFrom As String = ""
            Dim v_Aloc2 As Decimal = 0
            Dim v_AssyLetter As String = ""
            Dim v_KeyId As String = ""
            Dim v_Counter As Short = 0
            Dim v_Counter2 As Short = 0
            ' "X" marks that no assembly letter has been chosen yet for the current kit. It is
            ' reset for every deleted code, so each kit starts its search from "A".
            Dim v_SeqNo As String = "X"
            Dim v_Continue As Boolean = True
            Dim v_CustNo As String = ""
            Dim v_CatNo As String = ""
            Dim v_Formula As Boolean = False
            ' Reset so that the flag now records whether the loop below actually touched
            ' DetailKit, not merely whether deleted codes exist.
            v_KitsUpdated = False
            ' Walks slots 600 through 699 of vp_DeletedCodes. Empty slots are skipped, not treated
            ' as the end of the list.
            Dim v_I As Integer = 600
            Do
                v_SeqNo = "X"
                If ValidationUtilities.f_IsStringEmpty(vp_DeletedCodes(v_I)) = False Then
                    ' Each code is an 8-character invoice number followed by the item number. For
                    ' example, "12345678FR100" has a trimmed length of 13, giving invoice
                    ' "12345678" and item Mid(code, 9, 5) = "FR100".
                    v_Length = Len(Trim(vp_DeletedCodes(v_I)))
                    v_Invno = Mid(vp_DeletedCodes(v_I), 1, 8)
                    v_ItemNo = Mid(vp_DeletedCodes(v_I), 9, v_Length - 8)
                    ' v_ReadMaster starts True and stays True only when no live master row carries
                    ' this invoice number, that is, when the whole order is gone. v_ReadDet
                    ' becomes True only when the master row is found.
                    v_ReadMaster = True
                    v_ReadDet = False
                    v_CustomKit = False
                    v_InHouse = False
                    'Determine if the kit item is the kit that was deleted so only BOM items are deleted
                    For Each MasRow In table_Master.Rows
                        If MasRow.RowState <> DataRowState.Deleted Then
                            If MasRow("c_invno") = v_Invno Then
                                'See if master row marked deleted is the same
                                v_ReadMaster = False
                                v_TypeOrder = MasRow("c_typeorder")
                                v_StatCode = MasRow("c_statcode") 'Determine if order was priced
                                If MasRow("c_inhouse") = True Then
                                    v_InHouse = True
                                End If
                                v_ReadDet = True
                                Exit For
                            End If
                        End If
                    Next
                    'Mark all records for the deleted kit as deleted in KitAssembly so inventory is updated
                    If v_ReadMaster Then
                        For Each DuplicateDetailKitRow In table_DetailKit.Rows
                            If DuplicateDetailKitRow.c_invno = v_Invno Then
                                v_KitsUpdated = True
                                DuplicateDetailKitRow.c_statcode = "D"
                            End If
                        Next
                    End If
                    ' Reached only when the master row exists. Orders whose type is "Q" are
                    ' skipped entirely, so none of their kit rows are marked, refreshed or
                    ' inserted.
                    If v_ReadDet Then
                        v_ReadDet = True
                        v_CustomKit = False
                        v_Formula = False
                        If v_TypeOrder <> "Q" Then
                            ' Finds the live detail line matching the invoice and trimmed item
                            ' number and captures the values the kit component rows inherit:
                            ' quantity, sort key, done and ship flags, dates, customer, ship-to
                            ' and ship-from. v_ReadDet becomes False once it is found.
                            For Each DetRow In table_Detail.Rows
                                If DetRow.RowState <> DataRowState.Deleted Then
                                    If DetRow("c_invno") = v_Invno And Trim(DetRow("c_itemno")) = v_ItemNo Then
                                        v_ReadDet = False
                                        decimal.TryParse(DetRow("c_aloc"), v_Footage)
                                        ' v_Footage ends up as the detail line's c_qtyord and
                                        ' serves as the per-kit multiplier for every component
                                        ' quantity below. A value that does not parse gives 0,
                                        ' which zeroes every derived quantity.
                                        decimal.TryParse(DetRow("c_qtyord"), v_Footage)
                                        v_SortKey = DetRow("c_sortkey")
                                        v_Done = DetRow("c_done")
                                        v_Due = DetRow("c_dterequire")
                                        v_Ship = ""
                                        ' c_dteship may be DBNull for an unshipped line. v_Ship
                                        ' then stays empty, and the empty string is what gets
                                        ' written into the kit rows.
                                        If IsDBNull(DetRow("c_dteship")) = False Then
                                            v_Ship = DetRow("c_dteship")
                                        End If
                                        v_Shipped = DetRow("c_ship")
                                        v_CustNo = DetRow("c_custno")
                                        v_CatNo = DetRow("c_shipno")
                                        v_ShipFrom = DetRow("c_shipfrom")
                                        v_ItemNo = DetRow("c_itemno")
                                        ' Only these line types are expanded into components:
                                        ' "Custom Kit"; "Custom Frame", which also sets v_Formula
                                        ' so that stored price and quantity fields are left alone;
                                        ' and "Finish-BOM" when the order is in-house. Any other
                                        ' type leaves v_CustomKit False, and nothing more is done
                                        ' for the code.
                                        If Trim(DetRow("c_type")) = "Custom Kit" Then
                                            v_CustomKit = True
                                        End If
                                        If Trim(DetRow("c_type")) = "Custom Frame" Then
                                            v_CustomKit = True
                                            v_Formula = True
                                        End If
                                        If v_InHouse Then
                                            If Trim(DetRow("c_type")) = "Finish-BOM" Then
                                                v_CustomKit = True
                                            End If
                                        End If
                                        Exit For
                                    End If
                                End If
                            Next
                            ' The master row exists but its detail line is gone. Only the
                            ' DetailKit rows for this invoice and trimmed item key are marked "D";
                            ' other kits on the same order keep their rows.
                            If v_ReadDet Then
                                For Each DuplicateDetailKitRow In table_DetailKit.Rows
                                    If DuplicateDetailKitRow.c_invno = v_Invno And Trim(DuplicateDetailKitRow.c_itemkey) = v_ItemNo Then
                                        v_KitsUpdated = True
                                        DuplicateDetailKitRow.c_statcode = "D"
                                    End If
                                Next
                            End If
                            ' v_DetailDeleted starts True and is cleared by any existing DetailKit
                            ' row for this invoice and item key. When it is cleared, those rows
                            ' are refreshed in place and no BOM copy is made, so a kit is never
                            ' expanded twice.
                            If v_CustomKit Then
                                v_DetailDeleted = True
                                For Each DuplicateDetailKitRow In table_DetailKit.Rows
                                    If DuplicateDetailKitRow.c_invno = v_Invno And DuplicateDetailKitRow.c_itemkey = v_ItemNo Then
                                        v_KitsUpdated = True
                                        v_DetailDeleted = False
                                        ' Status, order type, dates and flags are taken from the
                                        ' master and detail lines found above, so the component
                                        ' rows follow the current state of the order.
                                        DuplicateDetailKitRow.c_statcode = v_StatCode
                                        DuplicateDetailKitRow.c_typeorder = v_TypeOrder
                                        DuplicateDetailKitRow.c_dterequire = v_Due
                                        DuplicateDetailKitRow.c_dteship = v_Ship
                                        DuplicateDetailKitRow.c_done = v_Done
                                        DuplicateDetailKitRow.c_ship = v_Shipped
                                        ' Quantities are rebuilt from the stored per-kit values:
                                        ' qty = kit qty × c_aloc3, allocation = qty × c_footage,
                                        ' subtotal = c_totprice × qty. For example, kit qty 2,
                                        ' c_aloc3 3, c_footage 1.5 and c_totprice 4 give qty 6.00;
                                        ' c_aloc, c_usage and c_footage2 of 9.00; and subtotal
                                        ' 24.00.
                                        decimal.TryParse(DuplicateDetailKitRow.c_aloc3, v_Aloc)
                                        v_Aloc2 = v_Footage * v_Aloc
                                        decimal.TryParse(DuplicateDetailKitRow.c_footage, v_Aloc)
                                        v_Aloc = v_Aloc2 * v_Aloc
                                        decimal.TryParse(DuplicateDetailKitRow.c_totprice, v_Aloc3)
                                        v_Aloc3 = v_Aloc3 * v_Aloc2
                                        DuplicateDetailKitRow.c_aloc = v_Aloc.ToString("N2")
                                        DuplicateDetailKitRow.c_usage = v_Aloc.ToString("N2")
                                        DuplicateDetailKitRow.c_footage2 = v_Aloc.ToString("N2")
                                        ' For "Custom Frame" lines the subtotal and the ordered
                                        ' and shipped quantities are not rewritten; only the
                                        ' allocation, usage and footage columns change.
                                        If v_Formula = False Then
                                            DuplicateDetailKitRow.c_subtotal = v_Aloc3.ToString("N2")
                                            DuplicateDetailKitRow.c_qtyord = v_Aloc2.ToString("N2")
                                            DuplicateDetailKitRow.c_qtyship = v_Aloc2.ToString("N2")
                                        End If
                                    End If
                                Next
                                'Can not be a custom kit because no detail records were found, copy all records for kit
                                If v_DetailDeleted Then
                                    'Copy bom tems to detailkit
                                    'Compute keyids for kit assembly
                                    For I As Integer = 0 To 99
                                        ' Only slot 0 of each component is cleared. The insert
                                        ' loop stops at the first empty slot 0, so a shorter kit
                                        ' never picks up components left over from a longer one.
                                        vp_BomKits(I, 0) = ""
                                    Next
                                    v_Counter = 0
                                    ' Every BOM row whose c_itemkey equals the item number becomes
                                    ' one staged component. Rows are staged rather than added to
                                    ' DetailKit yet, so the duplicate-key scan below sees only
                                    ' rows that existed before this kit. All components of one kit
                                    ' therefore share the same assembly letter.
                                    For Each BomRow As DataRow In table_BomKit.Rows
                                        If BomRow("c_itemkey") = v_ItemNo Then
                                            ' The key id is the invoice number, the assembly
                                            ' letter and a three-digit component number counted
                                            ' from 1. For the first component, "00001" has length
                                            ' 5 and Mid from position 3 gives "001". For the
                                            ' twelfth, "000012" has length 6 and Mid from position
                                            ' 4 gives "012", so a key could read "12345678A012".
                                            v_Counter2 = v_Counter + 1
                                            v_KeyId = CStr(v_Counter2)
                                            v_KeyId = "0000" & Trim(v_KeyId)
                                            v_Length = Len(Trim(v_KeyId))
                                            ' The letter is chosen once per kit, on its first
                                            ' component. It is then kept for the remaining
                                            ' components, because v_SeqNo is only reset to "X" at
                                            ' the next deleted code.
                                            If v_SeqNo = "X" Then v_SeqNo = "A"
                                            v_AssyLetter = v_Invno & v_SeqNo & Mid(v_KeyId, v_Length - 2, 3)
                                            'Checks to see if try to insert detail key will be the same key.
                                            'Look in detailkit for same a keyid already.
                                            v_Continue = True
                                            ' Rescans DetailKit from the start whenever a row of
                                            ' the same invoice already uses the current letter in
                                            ' position 9 of its key. The letter advances each
                                            ' time, until a full pass finds no clash. A second kit
                                            ' on the same invoice therefore gets "B", a third "C",
                                            ' and so on.
                                            Do While v_Continue = True
                                                v_Continue = False
                                                For Each DuplicateDetailKitRow In table_DetailKit.Rows
                                                    v_Continue = False
                                                    ' Only the ninth character is compared, so any
                                                    ' existing row with that letter is a clash, whatever
                                                    ' its three-digit number.
                                                    If DuplicateDetailKitRow.c_invno = v_Invno And Mid(DuplicateDetailKitRow.c_keyid, 9, 1) = v_SeqNo Then
                                                        'Get the assembly letter and increase it by l
                                                        Select Case Mid(DuplicateDetailKitRow.c_keyid, 9, 1)
                                                            Case "A"
                                                                v_SeqNo = "B"
                                                            Case "B"
                                                                v_SeqNo = "C"
                                                            Case "C"
                                                                v_SeqNo = "D"
                                                            Case "D"
                                                                v_SeqNo = "E"
                                                            Case "E"
                                                                v_SeqNo = "F"
                                                            Case "F"
                                                                v_SeqNo = "G"
                                                            Case "G"
                                                                v_SeqNo = "H"
                                                            Case "H"
                                                                v_SeqNo = "I"
                                                            Case "I"
                                                                v_SeqNo = "J"
                                                            Case "J"
                                                                v_SeqNo = "K"
                                                            Case "K"
                                                                v_SeqNo = "L"
                                                            Case "L"
                                                                v_SeqNo = "M"
                                                            Case "M"
                                                                v_SeqNo = "N"
                                                            Case "N"
                                                                v_SeqNo = "O"
                                                            Case "O"
                                                                v_SeqNo = "P"
                                                            Case "P"
                                                                v_SeqNo = "Q"
                                                            Case "Q"
                                                                v_SeqNo = "R"
                                                            Case "R"
                                                                v_SeqNo = "S"
                                                            Case "S"
                                                                v_SeqNo = "T"
                                                            Case "T"
                                                                v_SeqNo = "U"
                                                            Case "U"
                                                                v_SeqNo = "V"
                                                            Case "V"
                                                                v_SeqNo = "W"
                                                            Case "W"
                                                                v_SeqNo = "Y"
                                                            Case "Y"
                                                                v_SeqNo = "Z"
                                                            Case "Z"
                                                                v_SeqNo = "0"
                                                            Case "0"
                                                                v_SeqNo = "1"
                                                            Case "1"
                                                                v_SeqNo = "2"
                                                            Case "2"
                                                                v_SeqNo = "3"
                                                            Case "3"
                                                                v_SeqNo = "4"
                                                            Case "4"
                                                                v_SeqNo = "5"
                                                            Case "5"
                                                                v_SeqNo = "6"
                                                            Case "6"
                                                                v_SeqNo = "7"
                                                            Case "7"
                                                                v_SeqNo = "8"
                                                            Case "8"
                                                                v_SeqNo = "9"
                                                            ' When "9" is already in use there is no next
                                                            ' letter. A message is shown, and Exit For leaves
                                                            ' the scan before v_Continue is set, so the loop
                                                            ' ends and the component is staged with the current
                                                            ' key.
                                                            Case "9"
                                                                DeclareSystemVar.v_Msg = "ERROR trying to set Assembly KeyID - Aborting Kit " & v_ItemNo & vbCr & "Kit Assembly will not be correct when printing work order..."
                                                                DeclareSystemVar.v_MsgIcon = 1
                                                                Main.p_GetOkOnly()
                                                                Exit For
                                                        End Select
                                                        ' The key is rebuilt with the new letter and the
                                                        ' scan restarts from the first row, because an
                                                        ' earlier row might already hold the new letter.
                                                        v_AssyLetter = v_Invno & v_SeqNo & Mid(v_KeyId, v_Length - 2, 3)
                                                        v_Continue = True
                                                        Exit For
                                                    End If
                                                Next
                                            Loop
                                            ' Column slots line up with the insert loop below.
                                            ' Slot 13 keeps the BOM's per-kit quantity and slot 17
                                            ' its footage; these are the two factors later
                                            ' multiplied by the kit quantity. The quantity,
                                            ' allocation, usage and footage2 slots are not used
                                            ' directly but recomputed at insert.
                                            vp_BomKits(v_Counter, 0) = v_AssyLetter                 'c_keyid
                                            vp_BomKits(v_Counter, 1) = v_Invno                      'c_invno               'System invoice number
                                            vp_BomKits(v_Counter, 2) = Mid(DeclareSystemVar.v_CompNo, 1, 3) 'c_warehouse   'Warehouse number
                                            vp_BomKits(v_Counter, 3) = v_CustNo                     'c_custno              'Customer number
                                            vp_BomKits(v_Counter, 4) = v_CatNo                      'c_shipno              'Ship to number
                                            vp_BomKits(v_Counter, 5) = BomRow("c_itemno")           'c_itemno              'Item number
                                            vp_BomKits(v_Counter, 6) = BomRow("c_descrip")          'c_descrip             'Description
                                            vp_BomKits(v_Counter, 7) = BomRow("c_qtyord")           'BOM qty ordered
                                            vp_BomKits(v_Counter, 8) = "0.00"                       'Qty shipped
                                            vp_BomKits(v_Counter, 9) = "0.00"                       'c_qtyback             'Backorder qty
                                            vp_BomKits(v_Counter, 10) = ""
                                            ' c_chopsize and the three comment columns may be
                                            ' DBNull on the BOM row and fall back to an empty
                                            ' string; the other BOM columns are assigned as they
                                            ' stand.
                                            If IsDBNull(BomRow("c_chopsize")) = False Then vp_BomKits(v_Counter, 10) = BomRow("c_chopsize") 'c_chopsize
                                            vp_BomKits(v_Counter, 11) = "0.00"                      'Qty allocated line 1
                                            vp_BomKits(v_Counter, 12) = "0.00"                      'c_aloc2               'Qty allocated line 2
                                            vp_BomKits(v_Counter, 13) = BomRow("c_qtyord")          'c_aloc3               'Qty allocated line 3
                                            vp_BomKits(v_Counter, 14) = ""                          'c_location
                                            vp_BomKits(v_Counter, 15) = BomRow("c_footage2")        'BOM footage
                                            ' v_Shipped and v_Done are Booleans and are held in
                                            ' the staging grid as their String forms "True" or
                                            ' "False".
                                            vp_BomKits(v_Counter, 16) = v_Shipped                   'c_ship
                                            vp_BomKits(v_Counter, 17) = BomRow("c_footage")         'c_footage             'Usage
                                            vp_BomKits(v_Counter, 18) = BomRow("c_footage2")        'BOM footage
                                            vp_BomKits(v_Counter, 19) = BomRow("c_discamt")         'c_discamt             'Chg or disc amount if different
                                            vp_BomKits(v_Counter, 20) = BomRow("c_disc")            'c_disc                'Chg or disc cents
                                            vp_BomKits(v_Counter, 21) = BomRow("c_uom")             'c_uom
                                            vp_BomKits(v_Counter, 22) = BomRow("c_class")           'c_class
                                            vp_BomKits(v_Counter, 23) = BomRow("c_type")            'c_type
                                            vp_BomKits(v_Counter, 24) = BomRow("c_typesale")        'c_typesale
                                            vp_BomKits(v_Counter, 25) = v_TypeOrder                 'c_typeorder
                                            vp_BomKits(v_Counter, 26) = v_StatCode                  'c_statcode
                                            vp_BomKits(v_Counter, 27) = BomRow("c_left1")           'c_left1               'left moulding
                                            vp_BomKits(v_Counter, 28) = BomRow("c_left2")           'c_left2               'left moulding
                                            vp_BomKits(v_Counter, 29) = BomRow("c_left3")           'c_left3               'left moulding
                                            vp_BomKits(v_Counter, 30) = BomRow("c_right1")          'c_right1              'right moulding
                                            vp_BomKits(v_Counter, 31) = BomRow("c_right2")          'c_right2              'right moulding
                                            vp_BomKits(v_Counter, 32) = BomRow("c_right3")          'c_right3              'right moulding
                                            vp_BomKits(v_Counter, 33) = BomRow("c_runitprice")      'c_runitprice          'Might be a formula
                                            vp_BomKits(v_Counter, 34) = BomRow("c_funitprice")      'c_funitprice          'Might be formula
                                            vp_BomKits(v_Counter, 35) = BomRow("c_totprice")        'c_totprice
                                            vp_BomKits(v_Counter, 36) = "0.00"                      'Sub total
                                            vp_BomKits(v_Counter, 37) = "0.00"                      'c_sltax
                                            vp_BomKits(v_Counter, 38) = "0.00"                      'c_totsale
                                            vp_BomKits(v_Counter, 39) = "False"                     'c_salestax
                                            vp_BomKits(v_Counter, 40) = "0.00"                      'c_sttax
                                            vp_BomKits(v_Counter, 41) = "0.00"                      'c_cttax
                                            vp_BomKits(v_Counter, 42) = "0.00"                      'c_cytax
                                            vp_BomKits(v_Counter, 43) = "0.00"                      'c_taxable
                                            vp_BomKits(v_Counter, 44) = "0.00"                      'c_wholesale
                                            vp_BomKits(v_Counter, 45) = v_Due                       'c_dterequire
                                            ' Pricing, discount and tax slots are fixed defaults
                                            ' rather than BOM values, so a copied component starts
                                            ' with zero tax and subtotal amounts and the same
                                            ' discount flags as every other copied component.
                                            vp_BomKits(v_Counter, 46) = "KIT"                       'c_discdep
                                            vp_BomKits(v_Counter, 47) = ""                          'c_comt1               'Comment one
                                            vp_BomKits(v_Counter, 48) = ""                          'c_comt2               'Comment two
                                            vp_BomKits(v_Counter, 49) = ""                          'c_comt3               'Comment three
                                            If IsDBNull(BomRow("c_comt1")) = False Then vp_BomKits(v_Counter, 47) = BomRow("c_comt1")
                                            If IsDBNull(BomRow("c_comt2")) = False Then vp_BomKits(v_Counter, 48) = BomRow("c_comt2")
                                            If IsDBNull(BomRow("c_comt3")) = False Then vp_BomKits(v_Counter, 49) = BomRow("c_comt3")
                                            vp_BomKits(v_Counter, 50) = v_ShipFrom                  'c_shipfrom
                                            vp_BomKits(v_Counter, 51) = BomRow("c_cost")            'c_cost
                                            vp_BomKits(v_Counter, 52) = "False"                     'c_discounton          'Exludes auto dicounting
                                            vp_BomKits(v_Counter, 53) = "N"                         'c_discid1             'Exclude disount codes
                                            vp_BomKits(v_Counter, 54) = "N"                         'c_discid2             'Exclude disount codes
                                            vp_BomKits(v_Counter, 55) = "N"                         'c_discid3             'Exclude disount codes
                                            vp_BomKits(v_Counter, 56) = "Y"                         'c_discid4             'Exclude disount codes
                                            vp_BomKits(v_Counter, 57) = "False"                     'c_discid5             'Exclude disount codes
                                            vp_BomKits(v_Counter, 58) = "Y"                         'c_discid6             'Exclude disount codes
                                            vp_BomKits(v_Counter, 59) = "0.00"                      'c_aprice1             'Use special pricing
                                            vp_BomKits(v_Counter, 60) = "0.00"                      'c_aprice2             'Use special pricing
                                            vp_BomKits(v_Counter, 61) = "0.00"                      'c_aprice3             'Use special pricing
                                            vp_BomKits(v_Counter, 62) = "0.00"                      'c_aprice4             'Use special pricing
                                            vp_BomKits(v_Counter, 63) = "0.00"                      'c_aprice5             'Use special pricing
                                            vp_BomKits(v_Counter, 64) = "0"                         'c_aqty1               'Qty discount
                                            vp_BomKits(v_Counter, 65) = "0"                         'c_aqty2               'Qty discount
                                            vp_BomKits(v_Counter, 66) = "0"                         'c_aqty3               'Qty discount
                                            vp_BomKits(v_Counter, 67) = "0"                         'c_aqty4               'Qty discount
                                            vp_BomKits(v_Counter, 68) = "0"                         'c_aqty5               'Qty discount
                                            vp_BomKits(v_Counter, 69) = BomRow("c_altqty")          'c_altqty              'Alt qty ordered
                                            vp_BomKits(v_Counter, 70) = BomRow("c_altid")           'c_altid
                                            vp_BomKits(v_Counter, 71) = BomRow("c_outsidecut")      'c_outsidecut
                                            vp_BomKits(v_Counter, 72) = "True"                      'c_sortlock            'If false shows on invoice
                                            vp_BomKits(v_Counter, 73) = v_SortKey                   'c_sortkey             'Used to put orders
                                            vp_BomKits(v_Counter, 74) = BomRow("c_itemkey")         'c_itemkey             'Item no with size
                                            vp_BomKits(v_Counter, 75) = v_Done                      'c_done
                                            vp_BomKits(v_Counter, 76) = ""                          'c_addon
                                            vp_BomKits(v_Counter, 77) = BomRow("c_invtkeyid")       'c_invtkeyid           'Poulates field in inventory
                                            vp_BomKits(v_Counter, 78) = v_Ship                      'c_dteship
                                            vp_BomKits(v_Counter, 79) = "False"                     'c_done2
                                            vp_BomKits(v_Counter, 80) = "None"                      'c_spare1
                                            vp_BomKits(v_Counter, 81) = "False"                     'c_spare2              'True if Decimal was entered
                                            vp_BomKits(v_Counter, 82) = "0.00"                      'c_spare3              'Fraction decimal equivalent
                                            vp_BomKits(v_Counter, 83) = "0"                         'c_spare4              'Original order qty
                                            v_Counter = v_Counter + 1
                                        End If
                                    Next
                                    ' When no BOM row matched the item, slot 0 stays empty and
                                    ' nothing is inserted. Since no existing rows were found
                                    ' either, the kit ends up with no component rows.
                                    If ValidationUtilities.f_IsStringEmpty(vp_BomKits(0, 0)) = False Then
                                        'Kit inserts
                                        For I As Integer = 0 To 99
                                            If ValidationUtilities.f_IsStringEmpty(vp_BomKits(I, 0)) Then Exit For 'No inserts no bom Items
                                            ' Same arithmetic as the refresh branch: qty = kit qty
                                            ' × per-kit quantity (slot 13), allocation = qty ×
                                            ' footage (slot 17). With kit qty 3, per-kit 2 and
                                            ' footage 0.75, c_qtyord and c_qtyship become 6.00,
                                            ' and c_aloc, c_usage and c_footage2 become 4.50.
                                            decimal.TryParse(vp_BomKits(I, 13), v_Aloc)
                                            v_Aloc2 = v_Footage * v_Aloc
                                            decimal.TryParse(vp_BomKits(I, 17), v_Aloc)
                                            v_Aloc = v_Aloc2 * v_Aloc
                                            NewKitRow("c_keyid") = vp_BomKits(I, 0)               'keyId
                                            NewKitRow("c_invno") = vp_BomKits(I, 1)               'system invoice no
                                            NewKitRow("c_warehouse") = vp_BomKits(I, 2)           'warehouse no
                                            NewKitRow("c_custno") = vp_BomKits(I, 3)              'customer no
                                            NewKitRow("c_shipno") = vp_BomKits(I, 4)              'ship to number
                                            NewKitRow("c_itemno") = vp_BomKits(I, 5)              'item no
                                            NewKitRow("c_descrip") = vp_BomKits(I, 6)             'description
                                            ' Quantities are stored as "N2" strings, which include
                                            ' the current culture's group separator for values of
                                            ' 1,000 or more. The decimal.TryParse calls that read
                                            ' them back use the same culture.
                                            NewKitRow("c_qtyord") = v_Aloc2.ToString("N2")        'qty ordered
                                            NewKitRow("c_qtyship") = v_Aloc2.ToString("N2")       'qty shipped
                                            NewKitRow("c_qtyback") = vp_BomKits(I, 9)             'backorder  qty
                                            NewKitRow("c_chopsize") = vp_BomKits(I, 10)           'chop size
                                            NewKitRow("c_aloc") = v_Aloc.ToString("N2")           'Aloc qty lin1
                                            NewKitRow("c_aloc2") = vp_BomKits(I, 12)              'Aloc qty lin2
                                            NewKitRow("c_aloc3") = vp_BomKits(I, 13)              'Aloc qty lin3
                                            NewKitRow("c_location") = vp_BomKits(I, 14)           'location
                                            NewKitRow("c_usage") = v_Aloc.ToString("N2")          'usage
                                            NewKitRow("c_ship") = vp_BomKits(I, 16)               'shipped
                                            NewKitRow("c_footage") = vp_BomKits(I, 17)            'footage
                                            NewKitRow("c_footage2") = v_Aloc.ToString("N2")       'footage allocated
                                            NewKitRow("c_discamt") = vp_BomKits(I, 19)            'disc or chgd amount if different
                                            NewKitRow("c_disc") = vp_BomKits(I, 20)               'disc or chgd cents
                                            NewKitRow("c_uom") = vp_BomKits(I, 21)                'unit of measure
                                            NewKitRow("c_class") = vp_BomKits(I, 22)              'class
                                            NewKitRow("c_type") = vp_BomKits(I, 23)               'type
                                            NewKitRow("c_typesale") = vp_BomKits(I, 24)           'type of sale
                                            NewKitRow("c_typeorder") = vp_BomKits(I, 25)          'type of order
                                            NewKitRow("c_statcode") = vp_BomKits(I, 26)           'status code
                                            NewKitRow("c_left1") = vp_BomKits(I, 27)              'molding left1
                                            NewKitRow("c_left2") = vp_BomKits(I, 28)              'molding left2
                                            NewKitRow("c_left3") = vp_BomKits(I, 29)              'molding left3
                                            NewKitRow("c_right1") = vp_BomKits(I, 30)             'molding right1
                                            NewKitRow("c_right2") = vp_BomKits(I, 31)             'molding right2
                                            NewKitRow("c_right3") = vp_BomKits(I, 32)             'molding right3
                                            NewKitRow("c_runitprice") = vp_BomKits(I, 33)         'unit price
                                            NewKitRow("c_funitprice") = vp_BomKits(I, 34)         'unit price
                                            NewKitRow("c_totprice") = vp_BomKits(I, 35)           'Totprice
                                            ' The subtotal is the BOM total price times the
                                            ' kit-expanded quantity; a price of 4.25 with quantity
                                            ' 6 gives 25.50. Shipped quantity is set equal to
                                            ' ordered quantity on insert.
                                            decimal.TryParse(vp_BomKits(I, 35), v_Aloc3)
                                            v_Aloc3 = v_Aloc3 * v_Aloc2
                                            NewKitRow("c_subtotal") = v_Aloc3.ToString("N2")      'sub total
                                            NewKitRow("c_sltax") = vp_BomKits(I, 37)              'sales tax on this line item
                                            NewKitRow("c_totsale") = vp_BomKits(I, 38)            'sales taxable
                                            NewKitRow("c_salestax") = vp_BomKits(I, 39)           'sales taxable
                                            NewKitRow("c_sttax") = vp_BomKits(I, 40)              'state tax on this line item - as reported on order
                                            NewKitRow("c_cttax") = vp_BomKits(I, 41)              'county tax on this line item - as reported on order
                                            NewKitRow("c_cytax") = vp_BomKits(I, 42)              'city tax on this line item - as reported on order
                                            NewKitRow("c_taxable") = vp_BomKits(I, 43)            'taxable amt - may not be used
                                            NewKitRow("c_wholesale") = vp_BomKits(I, 44)          'wholesale price on this line item
                                            NewKitRow("c_dterequire") = vp_BomKits(I, 45)         'Due date
                                            NewKitRow("c_discdep") = vp_BomKits(I, 46)            'Future use
                                            NewKitRow("c_comt1") = vp_BomKits(I, 47)              'Comment lin1
                                            NewKitRow("c_comt2") = vp_BomKits(I, 48)              'Comment lin2
                                            NewKitRow("c_comt3") = vp_BomKits(I, 49)              'Comment lin3
                                            NewKitRow("c_shipfrom") = vp_BomKits(I, 50)           'ship from
                                            NewKitRow("c_cost") = vp_BomKits(I, 51)               'Unit Cost
                                            NewKitRow("c_discounton") = vp_BomKits(I, 52)         'Yes/No
                                            NewKitRow("c_discid1") = vp_BomKits(I, 53)            'discount id
                                            NewKitRow("c_discid2") = vp_BomKits(I, 54)            'Future use
                                            NewKitRow("c_discid3") = vp_BomKits(I, 55)            'Future use
                                            NewKitRow("c_discid4") = vp_BomKits(I, 56)            'Future use
                                            NewKitRow("c_discid5") = vp_BomKits(I, 57)            'Future use
                                            NewKitRow("c_discid6") = vp_BomKits(I, 58)            'Future use
                                            NewKitRow("c_aprice1") = vp_BomKits(I, 59)            'Future use
                                            NewKitRow("c_aprice2") = vp_BomKits(I, 60)            'Future use
                                            NewKitRow("c_aprice3") = vp_BomKits(I, 61)            'Future use
                                            NewKitRow("c_aprice4") = vp_BomKits(I, 62)            'Future use
                                            NewKitRow("c_aprice5") = vp_BomKits(I, 63)            'Future use
                                            NewKitRow("c_aqty1") = vp_BomKits(I, 64)              'Future use
                                            NewKitRow("c_aqty2") = vp_BomKits(I, 65)              'Future use
                                            NewKitRow("c_aqty3") = vp_BomKits(I, 66)              'Future use
                                            NewKitRow("c_aqty4") = vp_BomKits(I, 67)              'Future use
                                            NewKitRow("c_aqty5") = vp_BomKits(I, 68)              'Future use
                                            NewKitRow("c_altqty") = vp_BomKits(I, 69)             'Alternative qty ordered
                                            NewKitRow("c_altid") = vp_BomKits(I, 70)              'Alternative id
                                            NewKitRow("c_outsidecut") = vp_BomKits(I, 71)         'outside cut
                                            NewKitRow("c_sortlock") = vp_BomKits(I, 72)           'sort lock
                                            NewKitRow("c_sortkey") = vp_BomKits(I, 73)            'key used to sort the orders
                                            NewKitRow("c_itemkey") = vp_BomKits(I, 74)            'Item no with size
                                            NewKitRow("c_done") = vp_BomKits(I, 75)               'done
                                            NewKitRow("c_addon") = vp_BomKits(I, 76)              'Future use
                                            NewKitRow("c_invtkeyid") = vp_BomKits(I, 77)          'Populates field in inventory
                                            NewKitRow("c_dteship") = vp_BomKits(I, 78)            'ship date
                                            NewKitRow("c_done2") = vp_BomKits(I, 79)              'Future use
                                            NewKitRow("c_spare1") = vp_BomKits(I, 80)             'Future use
                                            NewKitRow("c_spare2") = vp_BomKits(I, 81)             'Future use
                                            NewKitRow("c_spare3") = vp_BomKits(I, 82)             'Future use
                                            NewKitRow("c_spare4") = vp_BomKits(I, 83)             'Future use
                                            ' Any insert counts as a change, so the inventory pass
                                            ' runs even if no row was marked "D".
                                            v_KitsUpdated = True
                                            ' Added rows have RowState Added, and the delete pass
                                            ' below removes such rows outright instead of marking
                                            ' them.
                                            table_DetailKit.Rows.Add(NewKitRow)
                                            NewKitRow = OrdersDataSet.DetailKit.NewRow()
                                        Next
                                    End If
                                End If
                            End If
                        End If
                    End If
                End If
                v_I = v_I + 1
            Loop Until v_I > 699
            'See if any kits need to be updated
            If v_KitsUpdated Then
                'Calculate qty's to order if taking from inventory for adjustment
                Dim v_DetailOrder As Decimal = 0
                Dim v_PrevOrder As Decimal = 0
                Dim v_Adjust As Decimal = 0
                For Each DetailKitRow As DataRow In table_DetailKit.Rows
                    If DetailKitRow("c_statcode") = "D" And Trim(DetailKitRow("c_class")) <> "Misc" And DetailKitRow("c_typeorder") <> "Q" And DetailKitRow("c_typeorder") <> "R" And ValidationUtilities.f_IsGreaterThanZeroDec(DetailKitRow("c_aloc2")) Then
                        ' c_invtkeyid links the component row to its inventory item.
                        v_KeyId = DetailKitRow("c_invtkeyid")
                        'Up date item qty
                        decimal.TryParse(DetailKitRow("c_aloc"), v_Adjust)
                        decimal.TryParse(DetailKitRow("c_aloc2"), v_PrevOrder)
                        ' The inventory row is loaded by key id and the binding source is moved to
                        ' it, so the form's item text boxes show that row. The key text box check
                        ' confirms the item was found before any value is changed.
                        InventoryTableAdapter.FillByKeyID(InventoryDataSet.Inventory, v_KeyId)
                        InventoryBindingSource.Position = InventoryBindingSource.Find("c_keyid", v_KeyId)
                        If ItemC_keyidTextBox.Text = v_KeyId Then
                            ' An allocated quantity of 10.00 minus a previous allocation of 4.00
                            ' gives 6.00. With 3.00 allocated and 4.00 previous, the result is
                            ' clamped to 0.00 rather than going negative.
                            decimal.TryParse(ItemC_alocTextBox.Text, v_DetailOrder)
                            v_DetailOrder = v_DetailOrder - v_PrevOrder
                            If v_DetailOrder < Decimal.Zero Then v_DetailOrder = Decimal.Zero
                            ItemC_alocTextBox.Text = v_DetailOrder.ToString("N2")
                            ' EndEdit commits the text box change into the bound inventory row.
                            ' The same adjustment is then passed to f_SetInvtItemAryUpd with
                            ' action "D".
                            InventoryBindingSource.EndEdit()
                            f_SetInvtItemAryUpd("AddCode", "1", v_KeyId, v_Adjust.ToString("N2"), v_PrevOrder.ToString("N2"), "", "", "D", "na")
                        End If
                    End If
                Next
                'Make sure no multiple deletes on the same record
                v_Continue = True
                ' Deleting a row that was added in this session removes it from the Rows
                ' collection, which breaks a running For Each. The scan therefore exits after each
                ' Delete and starts again, until a pass deletes nothing.
                Do While v_Continue = True
                    v_Continue = False
                    For Each DetailKitRow As DataRow In table_DetailKit.Rows
                        v_Continue = False
                        ' Rows already deleted are skipped because their current values can no
                        ' longer be read.
                        If DetailKitRow.RowState <> DataRowState.Deleted Then
                            If DetailKitRow("c_statcode") = "D" Then
                                DetailKitRow.Delete()
                                v_Continue = True
                                Exit For
                            End If
                        End If
                    Next
                Loop
                'Updated records mark see if inventory needs to be updated
                'Also update inventory qty the quantitys are lookup and subtract
                Dim v_ReadInvty As String() = New String(100) {}
                Dim v_Accept As Boolean = True
                v_I = 600
                Do
                    If ValidationUtilities.f_IsStringEmpty(vp_DeletedCodes(v_I)) = False Then
                        v_Invno = Mid(vp_DeletedCodes(v_I), 1, 8)
                        v_Accept = True
                        v_Counter = 0
                        ' A linear search over all 100 slots; any match rejects the invoice as
                        ' already listed.
                        Do
                            If v_Accept = False Then Exit Do
                            If ValidationUtilities.f_IsStringEmpty(v_ReadInvty(v_Counter)) = False Then
                                If Trim(v_ReadInvty(v_Counter)) = v_Invno Then
                                    v_Accept = False
                                End If
                            End If
                            v_Counter += 1
                        Loop Until v_Counter > 99
                        If v_Accept Then
                            v_Counter2 = 0
                            ' The invoice goes into the first empty slot. When all 100 slots are
                            ' taken it is not added.
                            Do
                                If ValidationUtilities.f_IsStringEmpty(v_ReadInvty(v_Counter2)) Then
                                    v_ReadInvty(v_Counter2) = v_Invno
                                    Exit Do
                                End If
                                v_Counter2 += 1
                            Loop Until v_Counter2 > 99
                        End If
                    End If
                    v_I += 1
                Loop Until v_I > 699
                Dim v_Date2 As String = ""
                Dim v_Invty As Boolean = False
                Dim v_Qty As Decimal = Decimal.Zero
                Dim v_Aloc4 As Decimal = Decimal.Zero
                Dim v_Action As String = "na"
                Dim v_Action2 As String = "na"

                ' For each listed invoice, every live DetailKit row not marked "D" is re-applied
                ' to inventory: its previous allocation in c_aloc2 is backed out, and its current
                ' c_aloc is allocated again.
                v_I = 0
                'Update inventory qty
                Do
                    If ValidationUtilities.f_IsStringEmpty(v_ReadInvty(v_I)) = False Then
                        v_Invno = Mid(v_ReadInvty(v_I), 1, 8)
                        ' v_StatCode is cleared per invoice and ends up holding the status of the
                        ' last matching row. Only a "P" there triggers SubUpdateKitsInvty for the
                        ' invoice.
                        v_StatCode = ""
                        For Each DetailKitRow As DataRow In table_DetailKit.Rows
                            ' Each row starts as an inventory candidate and may be excluded by the
                            ' checks that follow.
                            v_Invty = True
                            If DetailKitRow.RowState <> DataRowState.Deleted Then
                                If DetailKitRow("c_statcode") <> "D" And DetailKitRow("c_invno") = v_Invno Then
                                    v_KeyId = DetailKitRow("c_invtkeyid")
                                    ' From here, v_Footage holds the row's current allocation,
                                    ' v_PrevOrder the allocation recorded last time, and v_Aloc4
                                    ' the usage.
                                    decimal.TryParse(DetailKitRow("c_aloc"), v_Footage)
                                    decimal.TryParse(DetailKitRow("c_aloc2"), v_PrevOrder)
                                    decimal.TryParse(DetailKitRow("c_usage"), v_Aloc4)
                                    ' c_aloc2 records what this row now holds against inventory.
                                    ' It is set to c_aloc for order types other than "Q" and "R",
                                    ' and to 0.00 for those two, so the next run backs out exactly
                                    ' what was allocated.
                                    DetailKitRow("c_aloc2") = "0.00"
                                    v_TypeOrder = DetailKitRow("c_typeorder")
                                    v_StatCode = DetailKitRow("c_statcode")
                                    Dim v_Class As String = DetailKitRow("c_class")
                                    Dim v_Type As String = DetailKitRow("c_type")
                                    If v_TypeOrder <> "Q" And v_TypeOrder <> "R" Then
                                        DetailKitRow("c_aloc2") = DetailKitRow("c_aloc")
                                    End If
                                    ' There is no inventory update for order type "R" with status
                                    ' "O", for class "Misc", for order type "Q", or when the item
                                    ' key is not found in inventory.
                                    If v_TypeOrder = "R" And v_StatCode = "O" Then
                                        v_Invty = False
                                    End If
                                    If Trim(v_Class) = "Misc" Then
                                        v_Invty = False
                                    End If
                                    If v_TypeOrder = "Q" Then
                                        v_Invty = False
                                    End If
                                    'Get inventory qty
                                    If v_Invty Then
                                        InventoryTableAdapter.FillByKeyID(InventoryDataSet.Inventory, v_KeyId)
                                        InventoryBindingSource.Position = InventoryBindingSource.Find("c_keyid", v_KeyId)
                                        ' When the key is missing, the text boxes stay on another
                                        ' row or on none; this comparison catches that case.
                                        If ItemC_keyidTextBox.Text <> v_KeyId Then
                                            v_Invty = False
                                        End If
                                    End If
                                    If v_Invty Then
                                        v_Action = "O"
                                        v_Action2 = "O"
                                        decimal.TryParse(ItemC_alocTextBox.Text, v_DetailOrder)
                                        decimal.TryParse(ItemC_onhandTextBox.Text, v_Qty)
                                        ' Both "R" and "S" orders with status "P" reduce on-hand
                                        ' by the usage, so on-hand 50.00 with usage 9.00 becomes
                                        ' 41.00. Other combinations leave on-hand unchanged, and
                                        ' v_Action stays "O".
                                        If v_TypeOrder = "R" And v_StatCode = "P" Then
                                            v_Action = "R"
                                            v_Qty = v_Qty + (v_Aloc4 * -1)
                                        End If
                                        If v_TypeOrder = "S" And v_StatCode = "P" Then
                                            v_Action = "S"
                                            v_Qty = v_Qty - v_Aloc4
                                        End If
                                        ' For types other than "R", the allocated quantity is
                                        ' rebuilt. With status "O" it is allocated minus previous
                                        ' plus current (10 − 4 + 6 = 12); otherwise the previous
                                        ' amount is only released (10 − 4 = 6). Either way it is
                                        ' floored at zero, and "R" orders leave it as read.
                                        If v_TypeOrder <> "R" Then
                                            If v_StatCode = "O" Then
                                                v_Action2 = "O"
                                                v_DetailOrder = v_DetailOrder - v_PrevOrder + v_Footage
                                            Else
                                                v_DetailOrder = v_DetailOrder - v_PrevOrder
                                                v_Action2 = "P"
                                            End If
                                            If v_DetailOrder < Decimal.Zero Then v_DetailOrder = Decimal.Zero
                                        End If
                                        ItemC_alocTextBox.Text = v_DetailOrder.ToString("N2")
                                        ItemC_onhandTextBox.Text = v_Qty.ToString("N2")
                                        ' EndEdit commits the allocated and on-hand text boxes
                                        ' into the inventory row. The same amounts and both action
                                        ' codes are then passed to f_SetInvtItemAryUpd under "2".
                                        InventoryBindingSource.EndEdit()
                                        'Up date item qty
                                        f_SetInvtItemAryUpd("AddCode", "2", v_KeyId, v_Footage.ToString("N2"), v_PrevOrder.ToString("N2"), v_Aloc4.ToString("N2"), "", v_Action, v_Action2)
                                        ' "ZNULL" in the inventory location is treated as no
                                        ' location and leaves c_location blank. The unit cost is
                                        ' copied from the item as shown in its text box.
                                        DetailKitRow("c_location") = ""
                                        If Trim(ItemC_locationTextBox.Text) <> "ZNULL" Then
                                            DetailKitRow("c_location") = ItemC_locationTextBox.Text
                                        End If
                                        DetailKitRow("c_cost") = ItemC_costTextBox.Text
                                        ' v_Date2 takes the period of this row's ship date through
                                        ' Main.f_ReturnPeriod. When several rows qualify the last
                                        ' one wins, and the value is not reset between invoices.
                                        If v_StatCode = "P" Then
                                            v_Date2 = Main.f_ReturnPeriod(DetailKitRow("c_dteship"))
                                        End If
                                    End If
                                End If
                            End If
                        Next
                        'Subtract total qty for all items all kits need to update inventory.
                        If v_StatCode = "P" Then
                            ' Called once per invoice, after all of its rows, with the invoice
                            ' number and the period worked out above.
                            SubUpdateKitsInvty(v_Invno, v_Date2)
                        End If
                    End If
                    ' Covers all 100 slots of the invoice list; empty slots are skipped.
                    v_I = v_I + 1
                Loop Until v_I > 99

            End If
        End If
    End Sub
#End Region

End Class
