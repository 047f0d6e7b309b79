Imports System.Data.SqlClient
Imports EvmeRel.DeclareSystemVar
Imports EvmeRel.LoadVariables
Imports EvmeRel.DeclareVariables
Imports EvmeRel.DeclareFormVariables

Partial Public Class OrderEntry3
    Inherits System.Windows.Forms.Form

#Region "Class Subs"


    ''' <summary>
    ''' Works in three passes over the same DetailKit rows. First it walks slots 600–699 of
    ''' vp_DeletedCodes: kit rows whose invoice or line is gone are marked "D", existing components
    ''' are rescaled, and new components are expanded from BomKit. If any row was touched, it then
    ''' reports and deletes the "D" rows. Last, it reconciles inventory allocation and on-hand for
    ''' each invoice named in the slots.
    ''' </summary>
    Private Sub SubUpdateKits()
        '----------------------------------------------------------------------------------------------------------------------
        'Create Kits into Detail Table.
        '----------------------------------------------------------------------------------------------------------------------
        Dim vp_Found As Boolean = False

        ' Slot 600 acts as the gate: the routine does any work only when that first slot of the
        ' 600–699 range holds a code, so codes are expected to be packed from 600 upward.
        If ValidationUtilities.f_IsStringEmpty(vp_DeletedCodes(600)) Then
            vp_Found = False
        Else
            vp_Found = True
        End If

        If vp_Found = True Then
            ' DetailKit is refilled through FillByStatOnly with "O" before matching. Every kit-row
            ' lookup, status change, insert and delete below works on the rows this leaves in
            ' OrdersDataSet.DetailKit.
            DetailKitTableAdapter.FillByStatOnly(OrdersDataSet.DetailKit, "O")
            Dim dtOrderDetails As DataTable
            dtOrderDetails = OrdersDataSet.Details
            Dim dtOrdersMaster As DataTable
            dtOrdersMaster = OrdersDataSet.Master
            Dim dtKitAdd As DataTable
            dtKitAdd = OrdersDataSet.DetailKit
            Dim drKitAdd As DataRow
            ' One blank DetailKit row is prepared ahead of the loop. Each new component is filled
            ' into it and added, then replaced by a fresh NewRow, because a DataRow can be added
            ' to a table only once.
            drKitAdd = OrdersDataSet.DetailKit.NewRow()
            Dim dtKitsBoms As DataTable
            dtKitsBoms = InventoryDataSet.BomKit
            Dim vpa_KitAry As String(,)
            ' Staging grid for the BOM components of a single line. Each array row becomes one
            ' DetailKit row, and each column index maps to one fixed field; only columns 0–83 are
            ' used.
            ReDim vpa_KitAry(100, 100)
            Dim vp_InvNo As String = ""
            Dim vp_ItemKey As String = ""
            Dim vp_Length As Short = 0
            Dim vp_FoundMaster As Boolean = False
            Dim vp_FoundDetail As Boolean = False
            Dim vp_FoundKit As Boolean = False
            Dim vp_TypeOrder As String = ""
            Dim vp_StatCode As String = ""
            Dim vp_SortKey As String = ""
            Dim vp_FoundCustomKit As Boolean = False
            Dim vp_DTERequire As String = ""
            Dim vp_DTEShip As String = ""
            Dim vp_Alloc1 As Decimal = 0
            Dim vp_Ship As Boolean = False
            Dim vp_Done As Boolean = False
            Dim vp_FOOTAGE As Decimal = 0
            Dim vp_SUBTOTAL As Decimal = 0
            Dim vp_ShipFrom As String = ""
            Dim vp_Alloc3 As Decimal = 0
            Dim vp_KitQty As Decimal = 0
            Dim vp_CommaCnt As Short = 0
            Dim vp_LgthComma As Short = 0
            ' "X" marks that no assembly letter has been chosen yet. It is never handed out, since
            ' the letters run A–W, Y, Z, then 0–9.
            Dim vp_UpperChar As String = "X"
            Dim vp_LoopThrough As Boolean = True
            Dim vp_KeyID As String = ""
            Dim vp_NewInvNo As String = ""
            Dim vp_Inhouse As Boolean = False
            Dim vp_Warehouse As String = ""
            Dim vp_CustNo As String = ""
            Dim vp_ShipNo As String = ""

            ' From here vp_Found records whether any kit row was marked, updated or added, and it
            ' gates the inventory pass after the loop.
            vp_Found = False


            ' Each filled slot holds an 8-character invoice number followed by an item key, so
            ' "ABCDEFGHITEM1" splits into invoice "ABCDEFGH" and item key "ITEM1".
            For i = 600 To 699
                ' The letter restarts for every code, so each line's new kit group takes the first
                ' letter still free for its invoice.
                vp_UpperChar = "X"
                If ValidationUtilities.f_IsStringEmpty(vp_DeletedCodes(i)) = True Then
                Else
                    vp_Length = Len(Trim(vp_DeletedCodes(i)))
                    vp_InvNo = Mid(vp_DeletedCodes(i), 1, 8)
                    ' The length comes from the trimmed code, so trailing spaces never reach the
                    ' item key.
                    vp_ItemKey = Mid(vp_DeletedCodes(i), 9, vp_Length - 8)
                    ' vp_FoundMaster has an inverted meaning: True means no live master row has
                    ' matched yet, and it is cleared to False when one is found.
                    vp_FoundMaster = True
                    vp_FoundDetail = False
                    vp_FoundCustomKit = False
                    vp_Inhouse = False

                    For Each drMasterRow As DataRow In dtOrdersMaster.Rows
                        ' Rows in Deleted state are skipped because reading their fields through
                        ' the default row version throws.
                        If drMasterRow.RowState = DataRowState.Deleted Then Continue For
                        If drMasterRow("c_invno") = vp_InvNo Then
                            vp_FoundMaster = False
                            vp_TypeOrder = drMasterRow("c_typeorder")
                            vp_StatCode = drMasterRow("c_statcode")
                            vp_Warehouse = drMasterRow("c_warehouse")
                            ' For in-house orders, Finish-BOM lines are also expanded as kits
                            ' further down.
                            If drMasterRow("c_inhouse") = True Then
                                vp_Inhouse = True
                            End If
                            vp_FoundDetail = True
                            ' The GoTo leaves the loop at the first matching master row, keeping
                            ' that row's type, status and warehouse.
                            GoTo KitMasterTestedKit
                        End If
                    Next
KitMasterTestedKit:
                    ' When the invoice's master row is gone, every kit row of that invoice is
                    ' marked "D" so the cleanup pass below removes it.
                    If vp_FoundMaster = True Then
                        For Each drKitDetailRow In dtKitAdd.Rows
                            If drKitDetailRow.c_invno = vp_InvNo Then
                                vp_Found = True
                                drKitDetailRow.c_statcode = "D"
                            End If
                        Next
                    End If

                    ' vp_FoundDetail is set only when the master exists. From here vp_FoundMaster
                    ' is reused, with the same inverted meaning, for the detail line.
                    If vp_FoundDetail = True Then
                        vp_FoundMaster = True
                        vp_FoundKit = False
                        ' Quote orders ("Q") get no kit rows created or updated here.
                        If vp_TypeOrder <> "Q" Then
                            For Each drDetailRow As DataRow In dtOrderDetails.Rows
                                If drDetailRow.RowState = DataRowState.Deleted Then Continue For
                                ' A detail line matches on invoice number and on the trimmed item
                                ' number.
                                If drDetailRow("c_invno") = vp_InvNo And Trim(drDetailRow("c_itemno")) = vp_ItemKey Then
                                    vp_FoundMaster = False
                                    ' vp_Alloc1 is parsed twice, and the second parse of c_qtyord
                                    ' decides its value. The line's ordered quantity, or 0 if it
                                    ' does not parse, becomes the multiplier for every component
                                    ' quantity below.
                                    Decimal.TryParse(drDetailRow("c_aloc"), vp_Alloc1)
                                    Decimal.TryParse(drDetailRow("c_qtyord"), vp_Alloc1)
                                    vp_SortKey = drDetailRow("c_sortkey")
                                    vp_Done = drDetailRow("c_done")
                                    vp_DTERequire = drDetailRow("c_dterequire")
                                    vp_DTEShip = ""
                                    ' A null ship date leaves vp_DTEShip as an empty string rather
                                    ' than assigning DBNull to a String.
                                    If IsDBNull(drDetailRow("c_dteship")) Then
                                    Else
                                        vp_DTEShip = drDetailRow("c_dteship")
                                    End If

                                    vp_Ship = drDetailRow("c_ship")

                                    vp_CustNo = drDetailRow("c_custno")
                                    vp_ShipNo = drDetailRow("c_shipno")

                                    vp_ShipFrom = drDetailRow("c_shipfrom")
                                    ' The key is replaced with the untrimmed c_itemno. This raw
                                    ' value is what the later kit-row and BomKit comparisons match
                                    ' on.
                                    vp_ItemKey = drDetailRow("c_itemno")

                                    ' Custom Kit and Custom Frame lines always expand into
                                    ' components; Finish-BOM lines do so only for in-house orders.
                                    If Trim(drDetailRow("c_type")) = "Custom Kit" Then
                                        vp_FoundCustomKit = True
                                    End If
                                    If Trim(drDetailRow("c_type")) = "Custom Frame" Then
                                        vp_FoundCustomKit = True
                                    End If
                                    If vp_Inhouse = True Then
                                        If Trim(drDetailRow("c_type")) = "Finish-BOM" Then
                                            vp_FoundCustomKit = True
                                        End If
                                    End If

                                    ' The jump ends the detail scan at the first matching line.
                                    GoTo KitDetailTestedKit
                                End If
                            Next
KitDetailTestedKit:
                            ' No live detail line for this invoice and item means the line was
                            ' removed, so its kit rows are marked "D".
                            If vp_FoundMaster = True Then
                                For Each drKitDetailRow In dtKitAdd.Rows
                                    If drKitDetailRow.c_invno = vp_InvNo And
                                        Trim(drKitDetailRow.c_itemkey) = vp_ItemKey Then
                                        vp_Found = True
                                        drKitDetailRow.c_statcode = "D"
                                    End If
                                Next
                            End If

                            ' vp_FoundKit starts True and is cleared when component rows already
                            ' exist. Those rows are updated in place, and BOM expansion runs only
                            ' for a kit line that has no component rows yet.
                            If vp_FoundCustomKit = True Then
                                vp_FoundKit = True
                                For Each drKitDetailRow In dtKitAdd.Rows
                                    If drKitDetailRow.c_invno = vp_InvNo And
                                        drKitDetailRow.c_itemkey = vp_ItemKey Then
                                        vp_Found = True
                                        vp_FoundKit = False
                                        ' Existing components take on the parent line's status,
                                        ' order type, required and ship dates, done flag and ship
                                        ' flag.
                                        drKitDetailRow.c_statcode = vp_StatCode
                                        drKitDetailRow.c_typeorder = vp_TypeOrder
                                        drKitDetailRow.c_dterequire = vp_DTERequire
                                        drKitDetailRow.c_dteship = vp_DTEShip
                                        drKitDetailRow.c_done = vp_Done
                                        drKitDetailRow.c_ship = vp_Ship

                                        ' Quantities are recomputed from the per-kit quantity kept
                                        ' in c_aloc3, so a changed line quantity rescales each
                                        ' component. For example, line qty 3 and c_aloc3 2 give
                                        ' c_qtyord 6.00, and a per-unit c_footage of 1.5 gives
                                        ' 9.00 in c_aloc, c_usage and c_footage2.
                                        Decimal.TryParse(drKitDetailRow.c_aloc3, vp_Alloc3)
                                        vp_KitQty = vp_Alloc1 * vp_Alloc3
                                        Decimal.TryParse(drKitDetailRow.c_footage, vp_FOOTAGE)
                                        vp_FOOTAGE = vp_KitQty * vp_FOOTAGE

                                        ' c_totprice is treated as a unit price and multiplied by
                                        ' the kit quantity. With 4.25 and a kit quantity of 6 the
                                        ' subtotal is 25.50; N2 formatting adds group separators
                                        ' above 999.99.
                                        Decimal.TryParse(drKitDetailRow.c_totprice, vp_SUBTOTAL)
                                        vp_SUBTOTAL = vp_SUBTOTAL * vp_KitQty
                                        drKitDetailRow.c_subtotal = vp_SUBTOTAL.ToString("N2")

                                        drKitDetailRow.c_qtyord = vp_KitQty.ToString("N2")
                                        drKitDetailRow.c_qtyship = vp_KitQty.ToString("N2")

                                        drKitDetailRow.c_aloc = vp_FOOTAGE.ToString("N2")
                                        drKitDetailRow.c_usage = vp_FOOTAGE.ToString("N2")
                                        drKitDetailRow.c_footage2 = vp_FOOTAGE.ToString("N2")
                                    End If
                                Next
                            End If

                            If vp_FoundKit = True Then
                                ' Only column 0 is cleared, because the read-back loop stops at
                                ' the first empty key in column 0. Other columns left over from an
                                ' earlier line are overwritten before they are used.
                                For x = 0 To 99
                                    vpa_KitAry(x, 0) = ""
                                Next
                                vp_CommaCnt = 0

                                ' Every BomKit row whose c_itemkey equals the line's item key
                                ' becomes one component, numbered by vp_CommaCnt in table order.
                                For Each drKitBoms As DataRow In dtKitsBoms.Rows()
                                    If drKitBoms("c_itemkey") = vp_ItemKey Then
                                        ' The suffix is the last three digits of the 1-based count
                                        ' padded with zeros. Count 0 gives "00001", length 5, Mid
                                        ' from 3 → "001"; count 11 gives "000012", length 6, Mid
                                        ' from 4 → "012".
                                        vp_NewInvNo = CStr(vp_CommaCnt + 1)
                                        vp_NewInvNo = "0000" & Trim(vp_NewInvNo)
                                        vp_LgthComma = Len(Trim(vp_NewInvNo))
                                        If vp_UpperChar = "X" Then
                                            vp_UpperChar = "A"
                                        End If
                                        ' The key is the 8-character invoice number, then one
                                        ' group letter in position 9, then the three-digit suffix,
                                        ' such as invoice & "A" & "001".
                                        vp_KeyID = vp_InvNo & vp_UpperChar & Mid(vp_NewInvNo, vp_LgthComma - 2, 3)
                                        vp_LoopThrough = True
                                        ' Scans the invoice's existing kit rows for one already
                                        ' using the current letter at position 9. On a hit the
                                        ' letter advances and the scan restarts from the first
                                        ' row, so it ends on the first unused letter. Components
                                        ' of the current line are added only after this BOM loop,
                                        ' so they all share one letter and differ by suffix.
                                        While vp_LoopThrough = True
                                            vp_LoopThrough = False
                                            For Each drKitDetailRow In dtKitAdd.Rows
                                                vp_LoopThrough = False
                                                If drKitDetailRow.c_invno = vp_InvNo And
                                                    Mid(drKitDetailRow.c_keyid, 9, 1) = vp_UpperChar Then
                                                    ' The sequence skips "X", which is reserved as the
                                                    ' unset marker, and after "9" no letter is left.
                                                    Select Case Mid(drKitDetailRow.c_keyid, 9, 1)
                                                        Case "A"
                                                            vp_UpperChar = "B"
                                                        Case "B"
                                                            vp_UpperChar = "C"
                                                        Case "C"
                                                            vp_UpperChar = "D"
                                                        Case "D"
                                                            vp_UpperChar = "E"
                                                        Case "E"
                                                            vp_UpperChar = "F"
                                                        Case "F"
                                                            vp_UpperChar = "G"
                                                        Case "G"
                                                            vp_UpperChar = "H"
                                                        Case "H"
                                                            vp_UpperChar = "I"
                                                        Case "I"
                                                            vp_UpperChar = "J"
                                                        Case "J"
                                                            vp_UpperChar = "K"
                                                        Case "K"
                                                            vp_UpperChar = "L"
                                                        Case "L"
                                                            vp_UpperChar = "M"
                                                        Case "M"
                                                            vp_UpperChar = "N"
                                                        Case "N"
                                                            vp_UpperChar = "O"
                                                        Case "O"
                                                            vp_UpperChar = "P"
                                                        Case "P"
                                                            vp_UpperChar = "Q"
                                                        Case "Q"
                                                            vp_UpperChar = "R"
                                                        Case "R"
                                                            vp_UpperChar = "S"
                                                        Case "S"
                                                            vp_UpperChar = "T"
                                                        Case "T"
                                                            vp_UpperChar = "U"
                                                        Case "U"
                                                            vp_UpperChar = "V"
                                                        Case "V"
                                                            vp_UpperChar = "W"
                                                        Case "W"
                                                            vp_UpperChar = "Y"
                                                        Case "Y"
                                                            vp_UpperChar = "Z"
                                                        Case "Z"
                                                            vp_UpperChar = "0"
                                                        Case "0"
                                                            vp_UpperChar = "1"
                                                        Case "1"
                                                            vp_UpperChar = "2"
                                                        Case "2"
                                                            vp_UpperChar = "3"
                                                        Case "3"
                                                            vp_UpperChar = "4"
                                                        Case "4"
                                                            vp_UpperChar = "5"
                                                        Case "5"
                                                            vp_UpperChar = "6"
                                                        Case "6"
                                                            vp_UpperChar = "7"
                                                        Case "7"
                                                            vp_UpperChar = "8"
                                                        Case "8"
                                                            vp_UpperChar = "9"
                                                        Case "9"
                                                            ' When every letter through "9" is taken for the
                                                            ' invoice, a message is shown and the search stops.
                                                            ' Staging then continues with vp_KeyID as it stands.
                                                            DeclareSystemVar.v_Msg = "ERROR trying to set Assembly KeyID - Aborting Kit " & vp_ItemKey & vbCr & "Kit Assembly will not be correct when printing work order..."
                                                            DeclareSystemVar.v_MsgIcon = 1
                                                            Main.p_GetOkOnly()
                                                            Exit While
                                                    End Select
                                                    ' The key is rebuilt with the new letter and the
                                                    ' same suffix before the next scan.
                                                    vp_KeyID = vp_InvNo & vp_UpperChar & Mid(vp_NewInvNo, vp_LgthComma - 2, 3)
                                                    vp_LoopThrough = True
                                                    Exit For
                                                End If
                                            Next
                                        End While

                                        ' Columns 0–4 hold the new key, invoice, warehouse,
                                        ' customer and ship-to, and 5–6 the BOM item and
                                        ' description. Column 13 keeps the unscaled per-kit
                                        ' quantity and 17 the per-unit footage; both are scaled by
                                        ' the line quantity when the row is written. Most other
                                        ' columns are fixed defaults.
                                        vpa_KitAry(vp_CommaCnt, 0) = vp_KeyID
                                        vpa_KitAry(vp_CommaCnt, 1) = vp_InvNo
                                        vpa_KitAry(vp_CommaCnt, 2) = vp_Warehouse
                                        vpa_KitAry(vp_CommaCnt, 3) = vp_CustNo
                                        vpa_KitAry(vp_CommaCnt, 4) = vp_ShipNo
                                        vpa_KitAry(vp_CommaCnt, 5) = drKitBoms("c_itemno")
                                        vpa_KitAry(vp_CommaCnt, 6) = drKitBoms("c_descrip")
                                        vpa_KitAry(vp_CommaCnt, 7) = drKitBoms("c_qtyord")
                                        vpa_KitAry(vp_CommaCnt, 8) = "0.00"
                                        vpa_KitAry(vp_CommaCnt, 9) = "0.00"
                                        vpa_KitAry(vp_CommaCnt, 10) = ""
                                        If IsDBNull(drKitBoms("c_chopsize")) Then
                                        Else
                                            vpa_KitAry(vp_CommaCnt, 10) = drKitBoms("c_chopsize")
                                        End If

                                        vpa_KitAry(vp_CommaCnt, 11) = "0.00"
                                        vpa_KitAry(vp_CommaCnt, 12) = "0.00"
                                        vpa_KitAry(vp_CommaCnt, 13) = drKitBoms("c_qtyord")
                                        vpa_KitAry(vp_CommaCnt, 14) = ""
                                        vpa_KitAry(vp_CommaCnt, 15) = drKitBoms("c_footage2")
                                        ' vp_Ship is a Boolean, so storing it in the String array
                                        ' turns it into "True" or "False".
                                        vpa_KitAry(vp_CommaCnt, 16) = vp_Ship
                                        vpa_KitAry(vp_CommaCnt, 17) = drKitBoms("c_footage")
                                        vpa_KitAry(vp_CommaCnt, 18) = drKitBoms("c_footage2")
                                        vpa_KitAry(vp_CommaCnt, 19) = drKitBoms("c_discamt")
                                        vpa_KitAry(vp_CommaCnt, 20) = drKitBoms("c_disc")
                                        vpa_KitAry(vp_CommaCnt, 21) = drKitBoms("c_uom")
                                        vpa_KitAry(vp_CommaCnt, 22) = drKitBoms("c_class")
                                        vpa_KitAry(vp_CommaCnt, 23) = drKitBoms("c_type")
                                        vpa_KitAry(vp_CommaCnt, 24) = drKitBoms("c_typesale")
                                        vpa_KitAry(vp_CommaCnt, 25) = vp_TypeOrder
                                        vpa_KitAry(vp_CommaCnt, 26) = vp_StatCode
                                        vpa_KitAry(vp_CommaCnt, 27) = drKitBoms("c_left1")
                                        vpa_KitAry(vp_CommaCnt, 28) = drKitBoms("c_left2")
                                        vpa_KitAry(vp_CommaCnt, 29) = drKitBoms("c_left3")
                                        vpa_KitAry(vp_CommaCnt, 30) = drKitBoms("c_right1")
                                        vpa_KitAry(vp_CommaCnt, 31) = drKitBoms("c_right2")
                                        vpa_KitAry(vp_CommaCnt, 32) = drKitBoms("c_right3")
                                        vpa_KitAry(vp_CommaCnt, 33) = drKitBoms("c_runitprice")
                                        vpa_KitAry(vp_CommaCnt, 34) = drKitBoms("c_funitprice")
                                        vpa_KitAry(vp_CommaCnt, 35) = drKitBoms("c_totprice")
                                        vpa_KitAry(vp_CommaCnt, 36) = "0.00"
                                        vpa_KitAry(vp_CommaCnt, 37) = "0.00"
                                        vpa_KitAry(vp_CommaCnt, 38) = "0.00"
                                        vpa_KitAry(vp_CommaCnt, 39) = "False"
                                        vpa_KitAry(vp_CommaCnt, 40) = "0.00"
                                        vpa_KitAry(vp_CommaCnt, 41) = "0.00"
                                        vpa_KitAry(vp_CommaCnt, 42) = "0.00"
                                        vpa_KitAry(vp_CommaCnt, 43) = "0.00"
                                        vpa_KitAry(vp_CommaCnt, 44) = "0.00"
                                        vpa_KitAry(vp_CommaCnt, 45) = vp_DTERequire
                                        vpa_KitAry(vp_CommaCnt, 46) = "KIT"
                                        vpa_KitAry(vp_CommaCnt, 47) = ""
                                        vpa_KitAry(vp_CommaCnt, 48) = ""
                                        vpa_KitAry(vp_CommaCnt, 49) = ""
                                        ' The three comment fields default to empty strings and
                                        ' take the BOM value only when it is not null.
                                        If IsDBNull(drKitBoms("c_comt1")) Then
                                        Else
                                            vpa_KitAry(vp_CommaCnt, 47) = drKitBoms("c_comt1")
                                        End If

                                        If IsDBNull(drKitBoms("c_comt2")) Then
                                        Else
                                            vpa_KitAry(vp_CommaCnt, 48) = drKitBoms("c_comt2")
                                        End If

                                        If IsDBNull(drKitBoms("c_comt3")) Then
                                        Else
                                            vpa_KitAry(vp_CommaCnt, 49) = drKitBoms("c_comt3")
                                        End If

                                        vpa_KitAry(vp_CommaCnt, 50) = vp_ShipFrom
                                        vpa_KitAry(vp_CommaCnt, 51) = drKitBoms("c_cost")
                                        vpa_KitAry(vp_CommaCnt, 52) = "False"
                                        vpa_KitAry(vp_CommaCnt, 53) = "N"
                                        vpa_KitAry(vp_CommaCnt, 54) = "N"
                                        vpa_KitAry(vp_CommaCnt, 55) = "N"
                                        vpa_KitAry(vp_CommaCnt, 56) = "Y"
                                        vpa_KitAry(vp_CommaCnt, 57) = "False"
                                        vpa_KitAry(vp_CommaCnt, 58) = "Y"
                                        vpa_KitAry(vp_CommaCnt, 59) = "0.00"
                                        vpa_KitAry(vp_CommaCnt, 60) = "0.00"
                                        vpa_KitAry(vp_CommaCnt, 61) = "0.00"
                                        vpa_KitAry(vp_CommaCnt, 62) = "0.00"
                                        vpa_KitAry(vp_CommaCnt, 63) = "0.00"
                                        vpa_KitAry(vp_CommaCnt, 64) = "0"
                                        vpa_KitAry(vp_CommaCnt, 65) = "0"
                                        vpa_KitAry(vp_CommaCnt, 66) = "0"
                                        vpa_KitAry(vp_CommaCnt, 67) = "0"
                                        vpa_KitAry(vp_CommaCnt, 68) = "0"
                                        vpa_KitAry(vp_CommaCnt, 69) = drKitBoms("c_altqty")
                                        vpa_KitAry(vp_CommaCnt, 70) = drKitBoms("c_altid")
                                        vpa_KitAry(vp_CommaCnt, 71) = drKitBoms("c_outsidecut")
                                        ' Column 72 puts "True" into c_sortlock, and column 73
                                        ' copies the parent line's sort key so components stay
                                        ' with their line.
                                        vpa_KitAry(vp_CommaCnt, 72) = "True"
                                        vpa_KitAry(vp_CommaCnt, 73) = vp_SortKey
                                        vpa_KitAry(vp_CommaCnt, 74) = drKitBoms("c_itemkey")
                                        vpa_KitAry(vp_CommaCnt, 75) = vp_Done
                                        vpa_KitAry(vp_CommaCnt, 76) = ""
                                        vpa_KitAry(vp_CommaCnt, 77) = drKitBoms("c_invtkeyid")
                                        vpa_KitAry(vp_CommaCnt, 78) = vp_DTEShip
                                        vpa_KitAry(vp_CommaCnt, 79) = "False"
                                        vpa_KitAry(vp_CommaCnt, 80) = "None"
                                        vpa_KitAry(vp_CommaCnt, 81) = "False"
                                        vpa_KitAry(vp_CommaCnt, 82) = "0.00"
                                        vpa_KitAry(vp_CommaCnt, 83) = "0"
                                        vp_CommaCnt = vp_CommaCnt + 1
                                    End If
                                Next

                                ' If no BomKit row matched, slot 0 is still empty and no rows are
                                ' added.
                                If ValidationUtilities.f_IsStringEmpty(vpa_KitAry(0, 0)) = True Then
                                Else
                                    ' Reads staged rows until the first empty key. Each becomes a
                                    ' DetailKit row whose quantities, allocation, usage, footage2
                                    ' and subtotal are scaled by the line quantity, as in the
                                    ' update branch.
                                    For x = 0 To 99
                                        If ValidationUtilities.f_IsStringEmpty(vpa_KitAry(x, 0)) = True Then
                                            Exit For
                                        End If
                                        ' Same scaling as for existing rows: a BOM quantity of 2
                                        ' times a line quantity of 3 gives 6.00, and a per-unit
                                        ' footage of 1.5 gives 9.00.
                                        Decimal.TryParse(vpa_KitAry(x, 13), vp_Alloc3)
                                        vp_KitQty = vp_Alloc1 * vp_Alloc3
                                        Decimal.TryParse(vpa_KitAry(x, 17), vp_FOOTAGE)
                                        vp_FOOTAGE = vp_KitQty * vp_FOOTAGE
                                        drKitAdd("c_keyid") = vpa_KitAry(x, 0)
                                        drKitAdd("c_invno") = vpa_KitAry(x, 1)
                                        drKitAdd("c_warehouse") = vpa_KitAry(x, 2)
                                        drKitAdd("c_custno") = vpa_KitAry(x, 3)
                                        drKitAdd("c_shipno") = vpa_KitAry(x, 4)
                                        drKitAdd("c_itemno") = vpa_KitAry(x, 5)
                                        drKitAdd("c_descrip") = vpa_KitAry(x, 6)
                                        drKitAdd("c_qtyord") = vp_KitQty.ToString("N2")
                                        drKitAdd("c_qtyship") = vp_KitQty.ToString("N2")
                                        drKitAdd("c_qtyback") = vpa_KitAry(x, 9)
                                        drKitAdd("c_chopsize") = vpa_KitAry(x, 10)
                                        drKitAdd("c_aloc") = vp_FOOTAGE.ToString("N2")
                                        drKitAdd("c_aloc2") = vpa_KitAry(x, 12)
                                        ' c_aloc3 keeps the unscaled per-kit quantity so that a
                                        ' later change to the line quantity can rescale from it.
                                        drKitAdd("c_aloc3") = vpa_KitAry(x, 13)
                                        drKitAdd("c_location") = vpa_KitAry(x, 14)
                                        drKitAdd("c_usage") = vp_FOOTAGE.ToString("N2")
                                        drKitAdd("c_ship") = vpa_KitAry(x, 16)
                                        drKitAdd("c_footage") = vpa_KitAry(x, 17)
                                        drKitAdd("c_footage2") = vp_FOOTAGE.ToString("N2")
                                        drKitAdd("c_discamt") = vpa_KitAry(x, 19)
                                        drKitAdd("c_disc") = vpa_KitAry(x, 20)
                                        drKitAdd("c_uom") = vpa_KitAry(x, 21)
                                        drKitAdd("c_class") = vpa_KitAry(x, 22)
                                        drKitAdd("c_type") = vpa_KitAry(x, 23)
                                        drKitAdd("c_typesale") = vpa_KitAry(x, 24)
                                        drKitAdd("c_typeorder") = vpa_KitAry(x, 25)
                                        drKitAdd("c_statcode") = vpa_KitAry(x, 26)
                                        drKitAdd("c_left1") = vpa_KitAry(x, 27)
                                        drKitAdd("c_left2") = vpa_KitAry(x, 28)
                                        drKitAdd("c_left3") = vpa_KitAry(x, 29)
                                        drKitAdd("c_right1") = vpa_KitAry(x, 30)
                                        drKitAdd("c_right2") = vpa_KitAry(x, 31)
                                        drKitAdd("c_right3") = vpa_KitAry(x, 32)
                                        drKitAdd("c_runitprice") = vpa_KitAry(x, 33)
                                        drKitAdd("c_funitprice") = vpa_KitAry(x, 34)
                                        drKitAdd("c_totprice") = vpa_KitAry(x, 35)
                                        Decimal.TryParse(vpa_KitAry(x, 35), vp_SUBTOTAL)
                                        vp_SUBTOTAL = vp_SUBTOTAL * vp_KitQty
                                        drKitAdd("c_subtotal") = vp_SUBTOTAL.ToString("N2")
                                        drKitAdd("c_sltax") = vpa_KitAry(x, 37)
                                        drKitAdd("c_totsale") = vpa_KitAry(x, 38)
                                        drKitAdd("c_salestax") = vpa_KitAry(x, 39)
                                        drKitAdd("c_sttax") = vpa_KitAry(x, 40)
                                        drKitAdd("c_cttax") = vpa_KitAry(x, 41)
                                        drKitAdd("c_cytax") = vpa_KitAry(x, 42)
                                        drKitAdd("c_taxable") = vpa_KitAry(x, 43)
                                        drKitAdd("c_wholesale") = vpa_KitAry(x, 44)
                                        drKitAdd("c_dterequire") = vpa_KitAry(x, 45)
                                        drKitAdd("c_discdep") = vpa_KitAry(x, 46)
                                        drKitAdd("c_comt1") = vpa_KitAry(x, 47)
                                        drKitAdd("c_comt2") = vpa_KitAry(x, 48)
                                        drKitAdd("c_comt3") = vpa_KitAry(x, 49)
                                        drKitAdd("c_shipfrom") = vpa_KitAry(x, 50)
                                        drKitAdd("c_cost") = vpa_KitAry(x, 51)
                                        drKitAdd("c_discounton") = vpa_KitAry(x, 52)
                                        drKitAdd("c_discid1") = vpa_KitAry(x, 53)
                                        drKitAdd("c_discid2") = vpa_KitAry(x, 54)
                                        drKitAdd("c_discid3") = vpa_KitAry(x, 55)
                                        drKitAdd("c_discid4") = vpa_KitAry(x, 56)
                                        drKitAdd("c_discid5") = vpa_KitAry(x, 57)
                                        drKitAdd("c_discid6") = vpa_KitAry(x, 58)
                                        drKitAdd("c_aprice1") = vpa_KitAry(x, 59)
                                        drKitAdd("c_aprice2") = vpa_KitAry(x, 60)
                                        drKitAdd("c_aprice3") = vpa_KitAry(x, 61)
                                        drKitAdd("c_aprice4") = vpa_KitAry(x, 62)
                                        drKitAdd("c_aprice5") = vpa_KitAry(x, 63)
                                        drKitAdd("c_aqty1") = vpa_KitAry(x, 64)
                                        drKitAdd("c_aqty2") = vpa_KitAry(x, 65)
                                        drKitAdd("c_aqty3") = vpa_KitAry(x, 66)
                                        drKitAdd("c_aqty4") = vpa_KitAry(x, 67)
                                        drKitAdd("c_aqty5") = vpa_KitAry(x, 68)
                                        drKitAdd("c_altqty") = vpa_KitAry(x, 69)
                                        drKitAdd("c_altid") = vpa_KitAry(x, 70)
                                        drKitAdd("c_outsidecut") = vpa_KitAry(x, 71)
                                        drKitAdd("c_sortlock") = vpa_KitAry(x, 72)
                                        drKitAdd("c_sortkey") = vpa_KitAry(x, 73)
                                        drKitAdd("c_itemkey") = vpa_KitAry(x, 74)
                                        drKitAdd("c_done") = vpa_KitAry(x, 75)
                                        drKitAdd("c_addon") = vpa_KitAry(x, 76)
                                        drKitAdd("c_invtkeyid") = vpa_KitAry(x, 77)
                                        drKitAdd("c_dteship") = vpa_KitAry(x, 78)
                                        drKitAdd("c_done2") = vpa_KitAry(x, 79)
                                        drKitAdd("c_spare1") = vpa_KitAry(x, 80)
                                        drKitAdd("c_spare2") = vpa_KitAry(x, 81)
                                        drKitAdd("c_spare3") = vpa_KitAry(x, 82)
                                        drKitAdd("c_spare4") = vpa_KitAry(x, 83)
                                        vp_Found = True
                                        dtKitAdd.Rows.Add(drKitAdd)
                                        drKitAdd = OrdersDataSet.DetailKit.NewRow()
                                    Next
                                End If
                            End If
                        End If
                    End If
                End If
            Next

            ' The inventory pass runs only when some kit row was marked, updated or added above.
            If vp_Found = True Then

                Dim vp_Qty As Decimal = 0
                Dim vp_InvtKey As String = ""
                Dim vp_Qty3 As Decimal = 0
                Dim vp_Qty4 As Decimal = 0
                Dim vp_Qty5 As Decimal = 0

                ' Rows marked "D" that have a positive c_aloc2, are not Misc class, and are not Q
                ' or R orders are passed to f_SetInvtItemAryUpd with code "1". This happens before
                ' the delete below, because a deleted row's current values can no longer be read.
                For Each drKitDetailRow As DataRow In dtKitAdd.Rows
                    If drKitDetailRow("c_statcode") = "D" And Trim(drKitDetailRow("c_class")) <> "Misc" And
                        drKitDetailRow("c_typeorder") <> "Q" And drKitDetailRow("c_typeorder") <> "R" And
                        ValidationUtilities.f_IsGreaterThanZeroDec(drKitDetailRow("c_aloc2")) Then
                        vp_InvtKey = drKitDetailRow("c_invtkeyid")
                        Decimal.TryParse(drKitDetailRow("c_aloc"), vp_Qty)
                        Decimal.TryParse(drKitDetailRow("c_aloc2"), vp_Qty3)
                        f_SetInvtItemAryUpd("AddCode", "1", vp_InvtKey, vp_Qty.ToString("N2"),
                        vp_Qty3.ToString("N2"), "", "", "D", "na")
                    End If
                Next

                vp_LoopThrough = True
                ' Deleting an Added row removes it from the Rows collection and invalidates the
                ' enumeration. Each delete therefore exits the For Each and the While restarts the
                ' scan, skipping rows already in Deleted state.
                While vp_LoopThrough = True
                    vp_LoopThrough = False
                    For Each drKitDetailRow As DataRow In dtKitAdd.Rows
                        vp_LoopThrough = False
                        If drKitDetailRow.RowState = DataRowState.Deleted Then Continue For
                        If drKitDetailRow("c_statcode") = "D" Then
                            drKitDetailRow.Delete()
                            vp_LoopThrough = True
                            Exit For
                        End If
                    Next
                End While

                ' Collects each distinct invoice number from the deleted codes, in first-seen
                ' order, so every invoice is reconciled once.
                Dim vpa_Invoices() As String
                Dim vp_FoundInvoice As Boolean = False
                ReDim vpa_Invoices(100)
                vp_FoundMaster = True
                For i = 600 To 699
                    If ValidationUtilities.f_IsStringEmpty(vp_DeletedCodes(i)) Then
                    Else
                        vp_InvNo = Mid(vp_DeletedCodes(i), 1, 8)
                        vp_FoundMaster = True
                        ' vp_FoundMaster is True while the invoice has not been found in the list
                        ' yet.
                        For x = 0 To 99
                            If ValidationUtilities.f_IsStringEmpty(vpa_Invoices(x)) = False Then
                                If Trim(vpa_Invoices(x)) = vp_InvNo Then
                                    vp_FoundMaster = False
                                    Exit For
                                End If
                            End If
                        Next

                        If vp_FoundMaster = True Then
                            For x = 0 To 99
                                If ValidationUtilities.f_IsStringEmpty(vpa_Invoices(x)) Then
                                    vpa_Invoices(x) = vp_InvNo
                                    Exit For
                                End If
                            Next
                        End If
                    End If
                Next


                Dim vp_StringPeriod As String = ""
                Dim vp_Usage As Decimal = 0
                Dim vp_TypeOrderFoot As String = "na"
                Dim vp_TypeOrderQty As String = "na"

                ' For each collected invoice, every live kit row not marked "D" is matched against
                ' its inventory record and its allocation is reconciled.
                For t = 0 To 99
                    If ValidationUtilities.f_IsStringEmpty(vpa_Invoices(t)) Then
                    Else
                        vp_InvNo = Mid(vpa_Invoices(t), 1, 8)
                        ' vp_StatCode is reset for each invoice. After the row loop it holds the
                        ' status of the invoice's last non-"D" row, which decides whether the
                        ' period is posted.
                        vp_StatCode = ""
                        For Each drKitDetailRow As DataRow In dtKitAdd.Rows
                            ' The flag restarts as True for every row and is cleared by any of the
                            ' skip rules below.
                            vp_FoundInvoice = True
                            If drKitDetailRow.RowState = DataRowState.Deleted Then Continue For
                            If drKitDetailRow("c_statcode") <> "D" And drKitDetailRow("c_invno") = vp_InvNo Then
                                vp_InvtKey = drKitDetailRow("c_invtkeyid")
                                ' vp_Qty3 is read before c_aloc2 is overwritten, so it holds the
                                ' amount previously allocated for this row, while vp_Qty is the
                                ' newly computed c_aloc.
                                Decimal.TryParse(drKitDetailRow("c_aloc"), vp_Qty)
                                Decimal.TryParse(drKitDetailRow("c_aloc2"), vp_Qty3)
                                Decimal.TryParse(drKitDetailRow("c_usage"), vp_Usage)
                                ' c_aloc2 is reset to what is allocated now: the full c_aloc for
                                ' ordinary orders, and zero for Q and R orders.
                                drKitDetailRow("c_aloc2") = "0.00"
                                vp_TypeOrder = drKitDetailRow("c_typeorder")
                                vp_StatCode = drKitDetailRow("c_statcode")
                                If vp_StatCode = "P" Then
                                    vp_StringPeriod = Main.f_ReturnPeriod(drKitDetailRow("c_dteship"))
                                End If
                                vp_SortKey = drKitDetailRow("c_class")
                                Dim vp_Type As String = drKitDetailRow("c_type")
                                If vp_TypeOrder <> "Q" And vp_TypeOrder <> "R" Then
                                    drKitDetailRow("c_aloc2") = drKitDetailRow("c_aloc")
                                End If
                                ' R orders still open, Misc class rows and quotes leave inventory
                                ' untouched.
                                If vp_TypeOrder = "R" And vp_StatCode = "O" Then
                                    vp_FoundInvoice = False
                                End If
                                If Trim(vp_SortKey) = "Misc" Then
                                    vp_FoundInvoice = False
                                End If
                                If vp_TypeOrder = "Q" Then
                                    vp_FoundInvoice = False
                                End If

                                If vp_FoundInvoice = True Then
                                    ' The record is loaded by key and the binding source is moved
                                    ' onto it. The bound key text box is then compared with the
                                    ' key to confirm the record was found before it is edited
                                    ' through the bound text boxes.
                                    InventoryTableAdapter.FillByKeyID(InventoryDataSet.Inventory, vp_InvtKey)
                                    InventoryBindingSource.Position = InventoryBindingSource.Find("c_keyid", vp_InvtKey)

                                    If ItemC_keyidTextBox.Text <> vp_InvtKey Then
                                        vp_FoundInvoice = False
                                    End If
                                End If

                                If vp_FoundInvoice = True Then

                                    ' "O" is the default for both codes sent to
                                    ' f_SetInvtItemAryUpd; processed R and S rows change the
                                    ' footage code and non-R rows set the quantity code below.
                                    vp_TypeOrderFoot = "O"
                                    vp_TypeOrderQty = "O"
                                    Decimal.TryParse(ItemC_alocTextBox.Text, vp_Qty4)
                                    Decimal.TryParse(ItemC_onhandTextBox.Text, vp_Qty5)

                                    ' Processed R and S rows both subtract usage from on-hand, so
                                    ' on-hand 50 with usage 9 becomes 41.
                                    If vp_TypeOrder = "R" And vp_StatCode = "P" Then
                                        vp_TypeOrderFoot = "R"
                                        vp_Qty5 = vp_Qty5 + (vp_Usage * -1)
                                    End If

                                    If vp_TypeOrder = "S" And vp_StatCode = "P" Then
                                        vp_TypeOrderFoot = "S"
                                        vp_Qty5 = vp_Qty5 - vp_Usage
                                    End If

                                    ' On open non-R rows the old reservation is swapped for the
                                    ' new one: allocated 20, old 6 and new 9 give 23. On processed
                                    ' rows the old amount is only released, 20 − 6 = 14. Negative
                                    ' results clamp to zero, and R orders keep the allocation as
                                    ' loaded.
                                    If vp_TypeOrder <> "R" Then
                                        If vp_StatCode = "O" Then
                                            vp_TypeOrderQty = "O"
                                            vp_Qty4 = vp_Qty4 - vp_Qty3 + vp_Qty
                                        Else
                                            vp_Qty4 = vp_Qty4 - vp_Qty3
                                            vp_TypeOrderQty = "P"
                                        End If
                                        If Convert.ToDouble(vp_Qty4) < 0 Then
                                            vp_Qty4 = 0
                                        End If
                                    End If
                                    ' Writing the bound text boxes and calling EndEdit commits the
                                    ' new allocation and on-hand into the current Inventory row of
                                    ' the DataSet.
                                    ItemC_alocTextBox.Text = vp_Qty4.ToString("N2")
                                    ItemC_onhandTextBox.Text = vp_Qty5.ToString("N2")
                                    InventoryBindingSource.EndEdit()
                                    ' The same quantities, the usage and the chosen codes are
                                    ' handed to f_SetInvtItemAryUpd with code "2".
                                    f_SetInvtItemAryUpd("AddCode", "2", vp_InvtKey, vp_Qty.ToString("N2"),
                                    vp_Qty3.ToString("N2"), vp_Usage.ToString("N2"), "", vp_TypeOrderFoot, vp_TypeOrderQty)
                                    ' The kit row takes its location and cost from the inventory
                                    ' record just edited.
                                    drKitDetailRow("c_location") = ItemC_locationTextBox.Text
                                    drKitDetailRow("c_cost") = ItemC_costTextBox.Text

                                    ' The period comes from the row's ship date through
                                    ' Main.f_ReturnPeriod. When several processed rows exist, the
                                    ' last one sets vp_StringPeriod.
                                    If vp_StatCode = "P" Then
                                        vp_StringPeriod = Main.f_ReturnPeriod(drKitDetailRow("c_dteship"))
                                    End If

                                End If
                            End If
                        Next

                        ' The invoice's kits are posted to that period through SubUpdateKitsInvty
                        ' only when its last non-"D" row has status "P".
                        If vp_StatCode = "P" Then
                            SubUpdateKitsInvty(vp_InvNo, vp_StringPeriod)
                        End If

                    End If
                Next
            End If
        End If


    End Sub


#End Region


End Class
