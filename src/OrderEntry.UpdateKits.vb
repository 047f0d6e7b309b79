Partial Public Class OrderEntry
    Inherits System.Windows.Forms.Form

#Region " >> SUB UPDATEKITS"

    '++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++
    'THIS SUB LOOPS THROUGH THE ARRAY OF DELETED ITEMS FOR THE ORDER. IT THEN LOOKS AT THE DATASET FOR THE ORDER
    'TO SEE IF THE DELETED ITEM IS A KIT. IF SO IT REMOVES THE COMPONENTS OF THE KIT THAT ARE CONTAINED IN THE DETAIL
    'KIT DATASET.  THIS WILL HAVE THE EFFECT OF DELETING THE KIT COMPONENTS AND ALSO REMOVE ALL OF THE INVENTORY
    'ALLOCATIONS THAT WERE MADE TO THE KIT COMPONENTS.
    '++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++
    Private Sub SubUpdateKits()
        ' The routine runs only when the first deleted-item slot, index 600, holds a code. Slots
        ' 600 through 699 are read as one block, so an empty first slot skips everything, even if
        ' later slots are filled.
        Dim l_ProcessKits As Boolean = True
        If ValidationUtilities.f_IsStringEmpty(vp_DeletedCodes(600)) Then
            l_ProcessKits = False
        End If

        If l_ProcessKits Then

            '++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++
            '  VP_DELETEDCODES SAVES THE INVENTORY ITEM CODES THAT HAVE BEEN DELETED FROM THE ORDER.
            '  EACH ENTRY HOLDS THE INVOICE NUMBER IN THE FIRST 8 CHARS FOLLOWED BY THE ITEM NUMBER.
            '  THE LOGIC RETRIEVES EACH DELETED ITEM CODE, WORKS WITH THE ORDER MASTER AND DETAIL DATASET FOR THE ORDER 
            '++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++
            Me.DetailKitTableAdapter.FillByStatCode(Me.OrdersDataSet.DetailKit, Mid(v_CompNo, 1, 3), "O")
            ' DetailKit has just been refilled for status "O" and the warehouse code in the first
            ' three characters of v_CompNo. Details and Master are read as they currently stand in
            ' the form's dataset.
            Dim l_DetailTable As DataTable = Me.OrdersDataSet.Details
            Dim l_MasterTable As DataTable = Me.OrdersDataSet.Master
            Dim l_DetailKitTable As DataTable = Me.OrdersDataSet.DetailKit
            ' One detached DetailKit row is kept ready. After each add a fresh row replaces it,
            ' because a DataRow can be added to a table only once.
            Dim l_KitRowNew As DataRow = Me.OrdersDataSet.DetailKit.NewRow
            Dim l_Table2 As DataTable = Me.InventoryDataSet.BomKit
            ' Staging grid for kit components rebuilt from the bill of materials. The first index
            ' is the component (0 to 99 used) and the second is the field (0 to 83 used). Each
            ' field is later copied into the DetailKit column at the same position in the add
            ' loop. Column 0 holds the new key id, and an empty key marks the end of the list.
            Dim l_KitAssembly(100, 100) As String
            Dim l_Row1 As DataRow
            Dim l_KitRow As DataRow
            Dim l_InvoiceNo As String = ""
            Dim l_ComponentNo As String = ""
            Dim l_ComponentLen As Int16 = 0
            Dim l_NoComp As Boolean = False
            Dim l_FoundMaster As Boolean = False
            Dim l_Inhouse As Boolean = False
            Dim l_NoKitComp As Boolean = False
            Dim l_TypeOrder As String = ""
            Dim l_StatCode As String = ""
            Dim l_SortKey As String = ""
            Dim l_DeleteKit As Boolean = False
            Dim l_Aloc2 As Decimal = 0
            Dim l_Dterequire As String = ""
            Dim l_Dteship As String = ""
            Dim l_ItemAloc As Decimal = 0
            Dim l_Ship As Boolean = False
            Dim l_Done As Boolean = False
            Dim l_Footage As Decimal = 0
            Dim l_TotPrice As Decimal = 0
            Dim l_ItemKey As String = ""
            Dim l_QtyOrd2 As Decimal = 0
            Dim l_KeyIDKit As String = ""
            Dim l_keyid As String = ""
            Dim l_KitKeyIDCharNo As Int16 = 0
            Dim l_KitKeyIDCharNoLen As Int16 = 0
            ' "X" means no assembly letter has been chosen yet for the current deleted code. The
            ' letter sequence below never produces "X", so it cannot be mistaken for a real
            ' letter.
            Dim l_Keyid1 As String = "X"
            Dim l_Loop1 As Boolean = True
            Dim l_kaCustNo As String = ""
            Dim l_kaShipNo As String = ""

            ' From here, l_ProcessKits means at least one DetailKit row was marked deleted,
            ' updated or added. That decides whether the allocation pass at the end runs.
            l_ProcessKits = False
            ' Each slot is handled on its own. The found and kit flags are reset for it below, and
            ' the assembly letter goes back to unassigned.
            For vl_Cnt2 As Integer = 600 To 699
                l_Keyid1 = "X"
                If Not ValidationUtilities.f_IsStringEmpty(vp_DeletedCodes(vl_Cnt2)) Then
                    ' Example: "12345678FR-100" trims to 14 characters, giving invoice "12345678"
                    ' and component "FR-100" from character 9 onward. Because the trimmed length
                    ' is used, trailing blanks are left out of the component.
                    l_ComponentLen = Len(Trim(vp_DeletedCodes(vl_Cnt2)))
                    l_InvoiceNo = Mid(vp_DeletedCodes(vl_Cnt2), 1, 8)
                    l_ComponentNo = Mid(vp_DeletedCodes(vl_Cnt2), 9, l_ComponentLen - 8)
                    l_NoComp = True
                    l_FoundMaster = False
                    l_DeleteKit = False
                    l_Inhouse = False
                    ' Deleted master rows are skipped because reading a column of a deleted
                    ' DataRow throws. The first live master row with the invoice number supplies
                    ' order type, status code and the inhouse flag.
                    For Each l_Row1 In l_MasterTable.Rows
                        If l_Row1.RowState = DataRowState.Deleted Then
                            Continue For
                        End If
                        If l_Row1("c_invno") = l_InvoiceNo Then
                            l_NoComp = False
                            l_TypeOrder = l_Row1("c_typeorder")
                            l_StatCode = l_Row1("c_statcode")
                            If l_Row1("c_inhouse") = True Then
                                l_Inhouse = True
                            End If
                            l_FoundMaster = True
                            Exit For
                        End If
                    Next

                    'THE INVOICE IS NO LONGER IN THE MASTER FILE, SO MARK ALL OF ITS KIT COMPONENTS AS DELETED
                    If l_NoComp Then
                        ' The invoice no longer has a live master row, so every DetailKit row of
                        ' that invoice is marked "D". The final pass reverses and removes them.
                        ' Rows are reached late bound through Object, so the typed column
                        ' properties are resolved at run time.
                        For Each l_KitItem As Object In l_DetailKitTable.Rows
                            If l_KitItem.c_invno = l_InvoiceNo Then
                                l_ProcessKits = True
                                l_KitItem.c_statcode = "D"
                            End If
                        Next
                    End If

                    'WE FOUND THE INVOICE NUMBER IN THE MASTER FILE, SO IF A KIT WE MUST DELETE THE COMPONENTS
                    If l_FoundMaster Then
                        ' l_NoComp is reused here to mean the deleted item was not found among the
                        ' invoice's live detail lines.
                        l_NoComp = True
                        l_DeleteKit = False
                        ' For quotes (order type "Q") the kit components are left as they are:
                        ' nothing is marked, updated or rebuilt.
                        If l_TypeOrder <> "Q" Then
                            '--------------------------------------------------------------------------------
                            'GO THROUGH THE DETAIL FILE GRID TO FIND INVOICE NUMBER AND LOOK FOR KITS. IF FOUND, 
                            'SEE IF THE COMPONENTS ARE IN THE DETAIL KIT FILE GRID AND UPDATE ANY FOUND
                            '--------------------------------------------------------------------------------------------
                            For Each l_Row1 In l_DetailTable.Rows
                                ' Deleted detail rows are skipped for the same reason as in the
                                ' master scan: their columns cannot be read.
                                If l_Row1.RowState = DataRowState.Deleted Then
                                    Continue For
                                End If
                                ' The trimmed detail item number is compared with the component
                                ' number cut from the deleted code.
                                If l_Row1("c_invno") = l_InvoiceNo And Trim(l_Row1("c_itemno")) = l_ComponentNo Then
                                    l_NoComp = False
                                    ' Both parses write the same variable. The multiplier carried
                                    ' into the kit calculations is therefore the line's c_qtyord,
                                    ' or zero when that value does not parse.
                                    Decimal.TryParse(l_Row1("c_aloc"), l_ItemAloc)
                                    Decimal.TryParse(l_Row1("c_qtyord"), l_ItemAloc)
                                    l_SortKey = l_Row1("c_sortkey")
                                    l_Done = l_Row1("c_done")
                                    l_Dterequire = l_Row1("c_dterequire")
                                    ' The ship date may be DBNull and is then carried as an empty
                                    ' string. Required date, done, ship, customer, ship-to and
                                    ' ship-from are read directly from the row.
                                    l_Dteship = ""
                                    If Not IsDBNull(l_Row1("c_dteship")) Then
                                        l_Dteship = l_Row1("c_dteship")
                                    End If
                                    l_Ship = l_Row1("c_ship")
                                    l_kaCustNo = l_Row1("c_custno")
                                    l_kaShipNo = l_Row1("c_shipno")
                                    l_ItemKey = l_Row1("c_shipfrom")
                                    ' From here the component number holds the detail row's
                                    ' untrimmed c_itemno. It is matched as is against c_itemkey in
                                    ' DetailKit and in the BOM kit table.
                                    l_ComponentNo = l_Row1("c_itemno")
                                    ' Custom kits and custom frames are lines whose components
                                    ' live in DetailKit. These types send the line to the kit
                                    ' update or rebuild below.
                                    If Trim(l_Row1("c_type")) = "Custom Kit" Or Trim(l_Row1("c_type")) = "Custom Frame" Then
                                        l_DeleteKit = True
                                    End If

                                    '------------------------------------------------------------------------------------------------------------------------
                                    ' ON AN INHOUSE ORDER A DELETED FINISHED BOM IS HANDLED AS A KIT.
                                    '
                                    ' NOTE: THE FOLLOWING ASSUMES ONLY 1 LEVEL OF KITS.
                                    '------------------------------------------------------------------------------------------------------------------------
                                    If l_Inhouse Then
                                        If Trim(l_Row1("c_type")) = "Finish-BOM" Then
                                            l_DeleteKit = True
                                            Exit For
                                        End If
                                    End If
                                    ' Only the first live matching detail line is used.
                                    Exit For
                                End If
                            Next

                            '++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++
                            'THE KIT AND/OR COMPONENT NUMBER MIGHT NOT BE IN THE DETAIL FILE GRID BUT, STILL IN THE DEATIL
                            'KIT FILE GRID.  LETS FIND AND DELETE IT IF WE NEED TO.
                            '++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++
                            If l_NoComp Then
                                For Each l_KitItem As Object In l_DetailKitTable.Rows
                                    If l_KitItem.c_invno = l_InvoiceNo And Trim(l_KitItem.c_itemkey) = l_ComponentNo Then
                                        l_ProcessKits = True
                                        l_KitItem.c_statcode = "D"
                                    End If
                                Next
                            End If

                            '++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++
                            ' THE DELETED COMPONENT IS A KIT. UPDATE ITS COMPONENTS IN THE DETAIL KIT FILE GRID WITH THE ORDER VALUES.
                            ' IF NONE ARE THERE, BUILD THEM FROM THE BOM KIT TABLE WITH NEW KEY IDS.
                            '++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++
                            If l_DeleteKit Then
                                ' l_NoKitComp stays True only when no DetailKit row of this
                                ' invoice belongs to the kit. In that case the components are
                                ' rebuilt from the BOM.
                                l_NoKitComp = True
                                For Each l_KitItem As Object In l_DetailKitTable.Rows
                                    ' Each existing component takes the order's type and status,
                                    ' and the detail line's dates and done and ship flags. Its
                                    ' quantities are then recomputed from the per-kit quantity
                                    ' kept in c_aloc3.
                                    If l_KitItem.c_invno = l_InvoiceNo And l_KitItem.c_itemkey = l_ComponentNo Then
                                        l_ProcessKits = True
                                        l_NoKitComp = False
                                        ' The component takes the master status code rather than
                                        ' "D". It therefore stays live and is posted again in the
                                        ' per-invoice pass.
                                        l_KitItem.c_statcode = l_StatCode
                                        l_KitItem.c_typeorder = l_TypeOrder
                                        l_KitItem.c_dterequire = l_Dterequire
                                        l_KitItem.c_dteship = l_Dteship
                                        l_KitItem.c_done = l_Done
                                        l_KitItem.c_ship = l_Ship
                                        Decimal.TryParse(l_KitItem.c_aloc3, l_Aloc2)
                                        ' Example: a kit line quantity of 2 and a c_aloc3 of 3
                                        ' give 6 components. A footage of 1.25 gives 7.50, and a
                                        ' total price of 4.00 gives a subtotal of 24.00.
                                        ' c_footage, c_totprice and c_aloc3 are not overwritten,
                                        ' so repeating this does not compound.
                                        l_QtyOrd2 = l_ItemAloc * l_Aloc2
                                        Decimal.TryParse(l_KitItem.c_footage, l_Footage)
                                        l_Footage = l_QtyOrd2 * l_Footage
                                        Decimal.TryParse(l_KitItem.c_totprice, l_TotPrice)
                                        l_TotPrice = l_TotPrice * l_QtyOrd2
                                        ' "N2" formats with two decimals and the current culture's
                                        ' group separator; for example, 1234.5 becomes "1,234.50"
                                        ' under en-US. Decimal.TryParse with default styles reads
                                        ' such strings back.
                                        l_KitItem.c_subtotal = l_TotPrice.ToString("N2")
                                        l_KitItem.c_qtyord = l_QtyOrd2.ToString("N2")
                                        l_KitItem.c_qtyship = l_QtyOrd2.ToString("N2")
                                        ' Allocation, usage and footage2 all receive the extended
                                        ' footage. c_aloc is the amount the allocation pass later
                                        ' charges against inventory.
                                        l_KitItem.c_aloc = l_Footage.ToString("N2")
                                        l_KitItem.c_usage = l_Footage.ToString("N2")
                                        l_KitItem.c_footage2 = l_Footage.ToString("N2")
                                    End If
                                Next

                                If l_NoKitComp Then
                                    ' Only column 0 needs clearing, because an empty key there
                                    ' ends the list in the add loop. The other cells are
                                    ' overwritten before they are read.
                                    For vl_Cnt As Integer = 0 To 99
                                        l_KitAssembly(vl_Cnt, 0) = ""
                                    Next
                                    ' Counts the components built for this kit. It is both the row
                                    ' index into the staging grid and the basis of each key id's
                                    ' numeric suffix.
                                    l_KitKeyIDCharNo = 0
                                    For Each l_BomRow As DataRow In l_Table2.Rows
                                        ' Every BOM kit row whose c_itemkey equals the kit's item
                                        ' becomes one component, in the table's row order.
                                        If l_BomRow("c_itemkey") = l_ComponentNo Then
                                            ' Key suffix example: counter 0 gives "00001", of
                                            ' length 5, and Mid from position 3 for 3 characters
                                            ' gives "001". Counter 11 gives "000012" and then
                                            ' "012". The key id is the 8-character invoice, one
                                            ' assembly letter, then these three digits, e.g.
                                            ' "12345678A001".
                                            l_keyid = CStr(l_KitKeyIDCharNo + 1)
                                            l_keyid = "0000" & Trim(l_keyid)
                                            l_KitKeyIDCharNoLen = Len(Trim(l_keyid))
                                            ' The letter is chosen once per deleted code. Later
                                            ' components of the same kit keep it, so all
                                            ' components of one rebuilt kit share a letter.
                                            If l_Keyid1 = "X" Then
                                                l_Keyid1 = "A"
                                            End If
                                            l_KeyIDKit = l_InvoiceNo & l_Keyid1 & Mid(l_keyid, l_KitKeyIDCharNoLen - 2, 3)
                                            l_Loop1 = True
                                            ' Finds the first letter not already used at key
                                            ' position 9 by any DetailKit row of this invoice. On
                                            ' a hit the letter advances and the scan restarts from
                                            ' the first row; the loop ends after a full scan with
                                            ' no hit. New rows are added only after staging, so
                                            ' later components of this kit find the same free
                                            ' letter.
                                            While l_Loop1 = True
                                                l_Loop1 = False
                                                For Each l_KitItem As Object In l_DetailKitTable.Rows
                                                    l_Loop1 = False
                                                    If l_KitItem.c_invno = l_InvoiceNo And Mid(l_KitItem.c_keyid, 9, 1) = l_Keyid1 Then
                                                        ' Letters run A to W, then Y, Z and the digits 0 to
                                                        ' 8. "X" is skipped because it is the unassigned
                                                        ' marker.
                                                        Select Case Mid(l_KitItem.c_keyid, 9, 1)
                                                            Case "A"
                                                                l_Keyid1 = "B"
                                                            Case "B"
                                                                l_Keyid1 = "C"
                                                            Case "C"
                                                                l_Keyid1 = "D"
                                                            Case "D"
                                                                l_Keyid1 = "E"
                                                            Case "E"
                                                                l_Keyid1 = "F"
                                                            Case "F"
                                                                l_Keyid1 = "G"
                                                            Case "G"
                                                                l_Keyid1 = "H"
                                                            Case "H"
                                                                l_Keyid1 = "I"
                                                            Case "I"
                                                                l_Keyid1 = "J"
                                                            Case "J"
                                                                l_Keyid1 = "K"
                                                            Case "K"
                                                                l_Keyid1 = "L"
                                                            Case "L"
                                                                l_Keyid1 = "M"
                                                            Case "M"
                                                                l_Keyid1 = "N"
                                                            Case "N"
                                                                l_Keyid1 = "O"
                                                            Case "O"
                                                                l_Keyid1 = "P"
                                                            Case "P"
                                                                l_Keyid1 = "Q"
                                                            Case "Q"
                                                                l_Keyid1 = "R"
                                                            Case "R"
                                                                l_Keyid1 = "S"
                                                            Case "S"
                                                                l_Keyid1 = "T"
                                                            Case "T"
                                                                l_Keyid1 = "U"
                                                            Case "U"
                                                                l_Keyid1 = "V"
                                                            Case "V"
                                                                l_Keyid1 = "W"
                                                            Case "W"
                                                                l_Keyid1 = "Y"
                                                            Case "Y"
                                                                l_Keyid1 = "Z"
                                                            Case "Z"
                                                                l_Keyid1 = "0"
                                                            Case "0"
                                                                l_Keyid1 = "1"
                                                            Case "1"
                                                                l_Keyid1 = "2"
                                                            Case "2"
                                                                l_Keyid1 = "3"
                                                            Case "3"
                                                                l_Keyid1 = "4"
                                                            Case "4"
                                                                l_Keyid1 = "5"
                                                            Case "5"
                                                                l_Keyid1 = "6"
                                                            Case "6"
                                                                l_Keyid1 = "7"
                                                            Case "7"
                                                                l_Keyid1 = "8"
                                                            Case "8"
                                                                l_Keyid1 = "9"
                                                            Case "9"
                                                                ' If "9" is also taken, a message is shown and the
                                                                ' scan stops with l_Loop1 still False. The While
                                                                ' then ends, and the component is staged with the
                                                                ' key it already holds.
                                                                v_Msg = "ERROR trying to set Assembly KeyID - Aborting Kit " & l_ComponentNo & vbCr _
                                                                    & "Kit Assembly will not be correct when printing work order..."
                                                                v_MsgIcon = 1
                                                                Main.p_GetOkOnly()
                                                                Exit For
                                                        End Select
                                                        ' Rebuilds the candidate key with the new letter and
                                                        ' forces another full scan of the invoice's rows.
                                                        l_KeyIDKit = l_InvoiceNo & l_Keyid1 & Mid(l_keyid, l_KitKeyIDCharNoLen - 2, 3)
                                                        l_Loop1 = True
                                                        Exit For
                                                    End If
                                                Next
                                            End While
                                            ' Columns follow the order of the DetailKit
                                            ' assignments in the add loop. Fixed defaults are zero
                                            ' amounts, flags as "True" or "False" text, and
                                            ' discount ids as "N" or "Y".
                                            l_KitAssembly(l_KitKeyIDCharNo, 0) = l_KeyIDKit
                                            l_KitAssembly(l_KitKeyIDCharNo, 1) = l_InvoiceNo
                                            ' The warehouse is the first three characters of
                                            ' v_CompNo, the same code used to fill DetailKit.
                                            l_KitAssembly(l_KitKeyIDCharNo, 2) = Mid(v_CompNo, 1, 3)
                                            l_KitAssembly(l_KitKeyIDCharNo, 3) = l_kaCustNo
                                            l_KitAssembly(l_KitKeyIDCharNo, 4) = l_kaShipNo
                                            l_KitAssembly(l_KitKeyIDCharNo, 5) = l_BomRow("c_itemno")
                                            l_KitAssembly(l_KitKeyIDCharNo, 6) = l_BomRow("c_descrip")
                                            ' Columns 7 and 13 both hold the BOM's per-kit
                                            ' quantity. Column 13 is the one multiplied by the kit
                                            ' line quantity, and it is kept as c_aloc3 so later
                                            ' updates can recompute from it.
                                            l_KitAssembly(l_KitKeyIDCharNo, 7) = l_BomRow("c_qtyord")
                                            l_KitAssembly(l_KitKeyIDCharNo, 8) = "0.00"
                                            l_KitAssembly(l_KitKeyIDCharNo, 9) = "0.00"
                                            l_KitAssembly(l_KitKeyIDCharNo, 10) = ""
                                            ' Chop size and the three comments default to an empty
                                            ' string when DBNull. Other BOM fields are copied
                                            ' directly, and a DBNull in any of them fails the
                                            ' conversion to String.
                                            If Not IsDBNull(l_BomRow("c_chopsize")) Then
                                                l_KitAssembly(l_KitKeyIDCharNo, 10) = l_BomRow("c_chopsize")
                                            End If
                                            l_KitAssembly(l_KitKeyIDCharNo, 11) = "0.00"
                                            l_KitAssembly(l_KitKeyIDCharNo, 12) = "0.00"
                                            l_KitAssembly(l_KitKeyIDCharNo, 13) = l_BomRow("c_qtyord")
                                            l_KitAssembly(l_KitKeyIDCharNo, 14) = ""
                                            l_KitAssembly(l_KitKeyIDCharNo, 15) = l_BomRow("c_footage2")
                                            l_KitAssembly(l_KitKeyIDCharNo, 16) = l_Ship
                                            l_KitAssembly(l_KitKeyIDCharNo, 17) = l_BomRow("c_footage")
                                            l_KitAssembly(l_KitKeyIDCharNo, 18) = l_BomRow("c_footage2")
                                            l_KitAssembly(l_KitKeyIDCharNo, 19) = l_BomRow("c_discamt")
                                            l_KitAssembly(l_KitKeyIDCharNo, 20) = l_BomRow("c_disc")
                                            l_KitAssembly(l_KitKeyIDCharNo, 21) = l_BomRow("c_uom")
                                            l_KitAssembly(l_KitKeyIDCharNo, 22) = l_BomRow("c_class")
                                            l_KitAssembly(l_KitKeyIDCharNo, 23) = l_BomRow("c_type")
                                            l_KitAssembly(l_KitKeyIDCharNo, 24) = l_BomRow("c_typesale")
                                            l_KitAssembly(l_KitKeyIDCharNo, 25) = l_TypeOrder
                                            l_KitAssembly(l_KitKeyIDCharNo, 26) = l_StatCode
                                            l_KitAssembly(l_KitKeyIDCharNo, 27) = l_BomRow("c_left1")
                                            l_KitAssembly(l_KitKeyIDCharNo, 28) = l_BomRow("c_left2")
                                            l_KitAssembly(l_KitKeyIDCharNo, 29) = l_BomRow("c_left3")
                                            l_KitAssembly(l_KitKeyIDCharNo, 30) = l_BomRow("c_right1")
                                            l_KitAssembly(l_KitKeyIDCharNo, 31) = l_BomRow("c_right2")
                                            l_KitAssembly(l_KitKeyIDCharNo, 32) = l_BomRow("c_right3")
                                            l_KitAssembly(l_KitKeyIDCharNo, 33) = l_BomRow("c_runitprice")
                                            l_KitAssembly(l_KitKeyIDCharNo, 34) = l_BomRow("c_funitprice")
                                            l_KitAssembly(l_KitKeyIDCharNo, 35) = l_BomRow("c_totprice")
                                            l_KitAssembly(l_KitKeyIDCharNo, 36) = "0.00"
                                            l_KitAssembly(l_KitKeyIDCharNo, 37) = "0.00"
                                            l_KitAssembly(l_KitKeyIDCharNo, 38) = "0.00"
                                            l_KitAssembly(l_KitKeyIDCharNo, 39) = "False"
                                            l_KitAssembly(l_KitKeyIDCharNo, 40) = "0.00"
                                            l_KitAssembly(l_KitKeyIDCharNo, 41) = "0.00"
                                            l_KitAssembly(l_KitKeyIDCharNo, 42) = "0.00"
                                            l_KitAssembly(l_KitKeyIDCharNo, 43) = "0.00"
                                            l_KitAssembly(l_KitKeyIDCharNo, 44) = "0.00"
                                            l_KitAssembly(l_KitKeyIDCharNo, 45) = l_Dterequire
                                            ' c_discdep is set to "KIT" for every component built
                                            ' here.
                                            l_KitAssembly(l_KitKeyIDCharNo, 46) = "KIT"
                                            l_KitAssembly(l_KitKeyIDCharNo, 47) = ""
                                            l_KitAssembly(l_KitKeyIDCharNo, 48) = ""
                                            l_KitAssembly(l_KitKeyIDCharNo, 49) = ""
                                            If Not IsDBNull(l_BomRow("c_comt1")) Then
                                                l_KitAssembly(l_KitKeyIDCharNo, 47) = l_BomRow("c_comt1")
                                            End If
                                            If Not IsDBNull(l_BomRow("c_comt2")) Then
                                                l_KitAssembly(l_KitKeyIDCharNo, 48) = l_BomRow("c_comt2")
                                            End If
                                            If Not IsDBNull(l_BomRow("c_comt3")) Then
                                                l_KitAssembly(l_KitKeyIDCharNo, 49) = l_BomRow("c_comt3")
                                            End If
                                            l_KitAssembly(l_KitKeyIDCharNo, 50) = l_ItemKey
                                            l_KitAssembly(l_KitKeyIDCharNo, 51) = l_BomRow("c_cost")
                                            l_KitAssembly(l_KitKeyIDCharNo, 52) = "False"
                                            l_KitAssembly(l_KitKeyIDCharNo, 53) = "N"
                                            l_KitAssembly(l_KitKeyIDCharNo, 54) = "N"
                                            l_KitAssembly(l_KitKeyIDCharNo, 55) = "N"
                                            l_KitAssembly(l_KitKeyIDCharNo, 56) = "Y"
                                            l_KitAssembly(l_KitKeyIDCharNo, 57) = "False"
                                            l_KitAssembly(l_KitKeyIDCharNo, 58) = "Y"
                                            l_KitAssembly(l_KitKeyIDCharNo, 59) = "0.00"
                                            l_KitAssembly(l_KitKeyIDCharNo, 60) = "0.00"
                                            l_KitAssembly(l_KitKeyIDCharNo, 61) = "0.00"
                                            l_KitAssembly(l_KitKeyIDCharNo, 62) = "0.00"
                                            l_KitAssembly(l_KitKeyIDCharNo, 63) = "0.00"
                                            l_KitAssembly(l_KitKeyIDCharNo, 64) = "0"
                                            l_KitAssembly(l_KitKeyIDCharNo, 65) = "0"
                                            l_KitAssembly(l_KitKeyIDCharNo, 66) = "0"
                                            l_KitAssembly(l_KitKeyIDCharNo, 67) = "0"
                                            l_KitAssembly(l_KitKeyIDCharNo, 68) = "0"
                                            l_KitAssembly(l_KitKeyIDCharNo, 69) = l_BomRow("c_altqty")
                                            l_KitAssembly(l_KitKeyIDCharNo, 70) = l_BomRow("c_altid")
                                            l_KitAssembly(l_KitKeyIDCharNo, 71) = l_BomRow("c_outsidecut")
                                            ' c_sortlock is set to "True", and c_sortkey copies
                                            ' the kit line's sort key.
                                            l_KitAssembly(l_KitKeyIDCharNo, 72) = "True"
                                            l_KitAssembly(l_KitKeyIDCharNo, 73) = l_SortKey
                                            ' c_itemkey records the kit's item number. The update
                                            ' and delete branches above match on this field.
                                            l_KitAssembly(l_KitKeyIDCharNo, 74) = l_BomRow("c_itemkey")
                                            l_KitAssembly(l_KitKeyIDCharNo, 75) = l_Done
                                            l_KitAssembly(l_KitKeyIDCharNo, 76) = ""
                                            ' c_invtkeyid is the inventory record key used in the
                                            ' final pass to locate the item whose allocation
                                            ' changes.
                                            l_KitAssembly(l_KitKeyIDCharNo, 77) = l_BomRow("c_invtkeyid")
                                            l_KitAssembly(l_KitKeyIDCharNo, 78) = l_Dteship
                                            l_KitAssembly(l_KitKeyIDCharNo, 79) = "False"
                                            l_KitAssembly(l_KitKeyIDCharNo, 80) = "None"
                                            l_KitAssembly(l_KitKeyIDCharNo, 81) = "False"
                                            l_KitAssembly(l_KitKeyIDCharNo, 82) = "0.00"
                                            l_KitAssembly(l_KitKeyIDCharNo, 83) = "0"
                                            l_KitKeyIDCharNo += 1
                                        End If
                                    Next

                                    ' Rows are added only when at least one BOM component matched.
                                    ' A kit with no BOM rows gets no components.
                                    If Not ValidationUtilities.f_IsStringEmpty(l_KitAssembly(0, 0)) Then
                                        For vl_Cnt As Integer = 0 To 99
                                            ' The first empty key ends the staged list.
                                            If ValidationUtilities.f_IsStringEmpty(l_KitAssembly(vl_Cnt, 0)) Then
                                                Exit For
                                            End If
                                            ' Example: a kit line quantity of 2 and a per-kit BOM
                                            ' quantity of 3 give c_qtyord and c_qtyship of 6.00. A
                                            ' footage of 1.25 gives 7.50 for c_aloc, c_usage and
                                            ' c_footage2.
                                            Decimal.TryParse(l_KitAssembly(vl_Cnt, 13), l_Aloc2)
                                            l_QtyOrd2 = l_ItemAloc * l_Aloc2
                                            Decimal.TryParse(l_KitAssembly(vl_Cnt, 17), l_Footage)
                                            l_Footage = l_QtyOrd2 * l_Footage
                                            l_KitRowNew("c_keyid") = l_KitAssembly(vl_Cnt, 0)
                                            l_KitRowNew("c_invno") = l_KitAssembly(vl_Cnt, 1)
                                            l_KitRowNew("c_warehouse") = l_KitAssembly(vl_Cnt, 2)
                                            l_KitRowNew("c_custno") = l_KitAssembly(vl_Cnt, 3)
                                            l_KitRowNew("c_shipno") = l_KitAssembly(vl_Cnt, 4)
                                            l_KitRowNew("c_itemno") = l_KitAssembly(vl_Cnt, 5)
                                            l_KitRowNew("c_descrip") = l_KitAssembly(vl_Cnt, 6)
                                            l_KitRowNew("c_qtyord") = l_QtyOrd2.ToString("N2")
                                            l_KitRowNew("c_qtyship") = l_QtyOrd2.ToString("N2")
                                            l_KitRowNew("c_qtyback") = l_KitAssembly(vl_Cnt, 9)
                                            l_KitRowNew("c_chopsize") = l_KitAssembly(vl_Cnt, 10)
                                            l_KitRowNew("c_aloc") = l_Footage.ToString("N2")
                                            ' c_aloc2 starts at "0.00", meaning nothing has been
                                            ' charged to inventory yet for this component. The
                                            ' per-invoice pass sets it.
                                            l_KitRowNew("c_aloc2") = l_KitAssembly(vl_Cnt, 12)
                                            ' The per-kit quantity is stored unmultiplied, so the
                                            ' existing-component branch can recompute quantities
                                            ' from it without compounding.
                                            l_KitRowNew("c_aloc3") = l_KitAssembly(vl_Cnt, 13)
                                            l_KitRowNew("c_location") = l_KitAssembly(vl_Cnt, 14)
                                            l_KitRowNew("c_usage") = l_Footage.ToString("N2")
                                            l_KitRowNew("c_ship") = l_KitAssembly(vl_Cnt, 16)
                                            l_KitRowNew("c_footage") = l_KitAssembly(vl_Cnt, 17)
                                            l_KitRowNew("c_footage2") = l_Footage.ToString("N2")
                                            l_KitRowNew("c_discamt") = l_KitAssembly(vl_Cnt, 19)
                                            l_KitRowNew("c_disc") = l_KitAssembly(vl_Cnt, 20)
                                            l_KitRowNew("c_uom") = l_KitAssembly(vl_Cnt, 21)
                                            l_KitRowNew("c_class") = l_KitAssembly(vl_Cnt, 22)
                                            l_KitRowNew("c_type") = l_KitAssembly(vl_Cnt, 23)
                                            l_KitRowNew("c_typesale") = l_KitAssembly(vl_Cnt, 24)
                                            l_KitRowNew("c_typeorder") = l_KitAssembly(vl_Cnt, 25)
                                            l_KitRowNew("c_statcode") = l_KitAssembly(vl_Cnt, 26)
                                            l_KitRowNew("c_left1") = l_KitAssembly(vl_Cnt, 27)
                                            l_KitRowNew("c_left2") = l_KitAssembly(vl_Cnt, 28)
                                            l_KitRowNew("c_left3") = l_KitAssembly(vl_Cnt, 29)
                                            l_KitRowNew("c_right1") = l_KitAssembly(vl_Cnt, 30)
                                            l_KitRowNew("c_right2") = l_KitAssembly(vl_Cnt, 31)
                                            l_KitRowNew("c_right3") = l_KitAssembly(vl_Cnt, 32)
                                            l_KitRowNew("c_runitprice") = l_KitAssembly(vl_Cnt, 33)
                                            l_KitRowNew("c_funitprice") = l_KitAssembly(vl_Cnt, 34)
                                            l_KitRowNew("c_totprice") = l_KitAssembly(vl_Cnt, 35)
                                            ' The subtotal is the BOM total price times the
                                            ' component quantity; for example, 4.00 times 6 gives
                                            ' 24.00.
                                            Decimal.TryParse(l_KitAssembly(vl_Cnt, 35), l_TotPrice)
                                            l_TotPrice = l_TotPrice * l_QtyOrd2
                                            l_KitRowNew("c_subtotal") = l_TotPrice.ToString("N2")
                                            l_KitRowNew("c_sltax") = l_KitAssembly(vl_Cnt, 37)
                                            l_KitRowNew("c_totsale") = l_KitAssembly(vl_Cnt, 38)
                                            l_KitRowNew("c_salestax") = l_KitAssembly(vl_Cnt, 39)
                                            l_KitRowNew("c_sttax") = l_KitAssembly(vl_Cnt, 40)
                                            l_KitRowNew("c_cttax") = l_KitAssembly(vl_Cnt, 41)
                                            l_KitRowNew("c_cytax") = l_KitAssembly(vl_Cnt, 42)
                                            l_KitRowNew("c_taxable") = l_KitAssembly(vl_Cnt, 43)
                                            l_KitRowNew("c_wholesale") = l_KitAssembly(vl_Cnt, 44)
                                            l_KitRowNew("c_dterequire") = l_KitAssembly(vl_Cnt, 45)
                                            l_KitRowNew("c_discdep") = l_KitAssembly(vl_Cnt, 46)
                                            l_KitRowNew("c_comt1") = l_KitAssembly(vl_Cnt, 47)
                                            l_KitRowNew("c_comt2") = l_KitAssembly(vl_Cnt, 48)
                                            l_KitRowNew("c_comt3") = l_KitAssembly(vl_Cnt, 49)
                                            l_KitRowNew("c_shipfrom") = l_KitAssembly(vl_Cnt, 50)
                                            l_KitRowNew("c_cost") = l_KitAssembly(vl_Cnt, 51)
                                            l_KitRowNew("c_discounton") = l_KitAssembly(vl_Cnt, 52)
                                            l_KitRowNew("c_discid1") = l_KitAssembly(vl_Cnt, 53)
                                            l_KitRowNew("c_discid2") = l_KitAssembly(vl_Cnt, 54)
                                            l_KitRowNew("c_discid3") = l_KitAssembly(vl_Cnt, 55)
                                            l_KitRowNew("c_discid4") = l_KitAssembly(vl_Cnt, 56)
                                            l_KitRowNew("c_discid5") = l_KitAssembly(vl_Cnt, 57)
                                            l_KitRowNew("c_discid6") = l_KitAssembly(vl_Cnt, 58)
                                            l_KitRowNew("c_aprice1") = l_KitAssembly(vl_Cnt, 59)
                                            l_KitRowNew("c_aprice2") = l_KitAssembly(vl_Cnt, 60)
                                            l_KitRowNew("c_aprice3") = l_KitAssembly(vl_Cnt, 61)
                                            l_KitRowNew("c_aprice4") = l_KitAssembly(vl_Cnt, 62)
                                            l_KitRowNew("c_aprice5") = l_KitAssembly(vl_Cnt, 63)
                                            l_KitRowNew("c_aqty1") = l_KitAssembly(vl_Cnt, 64)
                                            l_KitRowNew("c_aqty2") = l_KitAssembly(vl_Cnt, 65)
                                            l_KitRowNew("c_aqty3") = l_KitAssembly(vl_Cnt, 66)
                                            l_KitRowNew("c_aqty4") = l_KitAssembly(vl_Cnt, 67)
                                            l_KitRowNew("c_aqty5") = l_KitAssembly(vl_Cnt, 68)
                                            l_KitRowNew("c_altqty") = l_KitAssembly(vl_Cnt, 69)
                                            l_KitRowNew("c_altid") = l_KitAssembly(vl_Cnt, 70)
                                            l_KitRowNew("c_outsidecut") = l_KitAssembly(vl_Cnt, 71)
                                            l_KitRowNew("c_sortlock") = l_KitAssembly(vl_Cnt, 72)
                                            l_KitRowNew("c_sortkey") = l_KitAssembly(vl_Cnt, 73)
                                            l_KitRowNew("c_itemkey") = l_KitAssembly(vl_Cnt, 74)
                                            l_KitRowNew("c_done") = l_KitAssembly(vl_Cnt, 75)
                                            l_KitRowNew("c_addon") = l_KitAssembly(vl_Cnt, 76)
                                            l_KitRowNew("c_invtkeyid") = l_KitAssembly(vl_Cnt, 77)
                                            l_KitRowNew("c_dteship") = l_KitAssembly(vl_Cnt, 78)
                                            l_KitRowNew("c_done2") = l_KitAssembly(vl_Cnt, 79)
                                            l_KitRowNew("c_spare1") = l_KitAssembly(vl_Cnt, 80)
                                            l_KitRowNew("c_spare2") = l_KitAssembly(vl_Cnt, 81)
                                            l_KitRowNew("c_spare3") = l_KitAssembly(vl_Cnt, 82)
                                            l_KitRowNew("c_spare4") = l_KitAssembly(vl_Cnt, 83)
                                            l_ProcessKits = True
                                            ' Once added, the row is seen by later key-letter
                                            ' scans. A later kit rebuilt on the same invoice
                                            ' therefore gets a different letter.
                                            l_DetailKitTable.Rows.Add(l_KitRowNew)
                                            l_KitRowNew = Me.OrdersDataSet.DetailKit.NewRow
                                        Next
                                    End If
                                End If
                            End If
                        End If
                    End If
                End If
            Next

            '-------------------------------------------------------------------------------------------------------------------------------
            ' IF ANY KIT COMPONENTS WERE CHANGED, REVERSE THE CODE ALLOCATIONS OF THE DELETED COMPONENTS, REMOVE THEM AND
            ' RECALCULATE THE ALLOCATIONS OF THE REMAINING COMPONENTS.
            '-------------------------------------------------------------------------------------------------------------------------------
            If l_ProcessKits Then
                ' Final pass. It reverses the allocations of components marked "D" and removes
                ' those rows. It then posts allocations again for the live components of each
                ' affected invoice.
                Dim l_OldQty As Decimal = 0
                Dim l_AlocAmt As Decimal = 0
                Dim l_AlocNew As Decimal = 0
                Dim l_StringArray() As String
                Dim l_NewInvoice As Boolean
                Dim l_DeterminePeriod As String
                Dim l_NewDone As Boolean
                Dim l_ItemQtyOnHand As Decimal
                Dim l_BOMKitAlocAmt As Decimal
                Dim l_StatCodeOld As String
                Dim l_StatCodeNew As String
                Dim l_Class As String
                Dim l_Type As String
                '********************************************************************************************************************
                '* LOOP THROUGH THE DETAIL KIT FILE GRID AND REVERSE THE ALLOCATION OF EACH DELETED COMPONENT THAT IS NOT
                '* MISC, A QUOTE OR A RETURN
                '********************************************************************************************************************
                For Each l_Row1 In l_DetailKitTable.Rows
                    ' Only deleted components that are not Misc, not on quotes or returns, and
                    ' have a positive c_aloc2 have a charge to give back. c_aloc2 is the amount
                    ' last charged, set in the per-invoice pass below.
                    If l_Row1("c_statcode") = "D" _
                        And Trim(l_Row1("c_class")) <> "Misc" _
                        And l_Row1("c_typeorder") <> "Q" And l_Row1("c_typeorder") <> "R" _
                        And ValidationUtilities.f_IsGreaterThanZeroDec(l_Row1("c_aloc2")) Then
                        l_KeyIDKit = l_Row1("c_invtkeyid") 'SAVE INVENTORY ITEM KEYID, NEED FOR LOCATING INVENTORY FILE
                        Decimal.TryParse(l_Row1("c_aloc"), l_OldQty) 'TFS #128 GET THE STARTING QUANTITY ALLOCATED
                        Decimal.TryParse(l_Row1("c_aloc2"), l_AlocAmt) 'TFS #128 GET THE ENDING QUANTITY TO REVERSE ALLOCATION
                        ' BindingSource.Find locates the inventory row by key. The text box check
                        ' confirms the bound record really is that item; when it is not, the
                        ' reversal is skipped.
                        InventoryBindingSource.Position = InventoryBindingSource.Find("c_keyid", l_KeyIDKit)
                        If ItemC_keyidTextBox.Text = l_KeyIDKit Then
                            'CHECK IF ITEM FOUND IN INVENTORY FILE AND THEN CHANGE QUANTITIES AS NEEDED
                            Decimal.TryParse(ItemC_alocTextBox.Text, l_AlocNew)
                            ' Example: an inventory allocation of 10.00 and a component c_aloc2 of
                            ' 4.00 leave 6.00. A c_aloc2 of 12.00 would give -2.00, which is
                            ' clamped to 0.
                            l_AlocNew = l_AlocNew - l_AlocAmt
                            If l_AlocNew < 0.0 Then
                                l_AlocNew = 0 'CAN'T HAVE NEGATIVE VALUES
                            End If
                            ItemC_alocTextBox.Text = l_AlocNew.ToString("N2")
                            ' EndEdit commits the text box value into the inventory row before the
                            ' binding source moves to another record. The change is then logged
                            ' with code "1", the old allocation, the reversed amount and status
                            ' "D".
                            InventoryBindingSource.EndEdit() 'UPDATE FIELDS IN THE INVENTORY ITEM RECORD 
                            'SAVE DELETE OF OEDER IN ARRAY FOR OUTPUT FILE
                            f_SetInvtItemAryUpd("AddCode", "1", l_KeyIDKit, l_OldQty.ToString("N2"), l_AlocAmt.ToString("N2"), "", "", "D", "na")
                        End If
                    End If
                Next
                ' Deletes one "D" row per pass and restarts the scan, so the row collection never
                ' changes under an open enumerator. Delete removes rows added in this session
                ' outright. Other rows stay as Deleted and are skipped.
                l_Loop1 = True
                While l_Loop1 = True
                    l_Loop1 = False
                    For Each l_Row1 In l_DetailKitTable.Rows
                        l_Loop1 = False
                        ' Rows already marked Deleted cannot be read.
                        If l_Row1.RowState = DataRowState.Deleted Then
                            Continue For
                        End If
                        If l_Row1("c_statcode") = "D" Then
                            l_Row1.Delete()
                            l_Loop1 = True
                            Exit For
                        End If
                    Next
                End While
                'COLLECT EACH INVOICE NUMBER OF THE DELETED ITEMS ONCE
                l_StringArray = New String(100) {}
                l_NewInvoice = True
                ' Example: codes for invoices 11111111, 22222222 and 11111111 yield the list
                ' 11111111, 22222222.
                For vl_Cnt2 As Integer = 600 To 699
                    If Not ValidationUtilities.f_IsStringEmpty(vp_DeletedCodes(vl_Cnt2)) Then
                        l_InvoiceNo = Mid(vp_DeletedCodes(vl_Cnt2), 1, 8)
                        l_NewInvoice = True
                        For vl_Cnt As Integer = 0 To 99
                            If Not ValidationUtilities.f_IsStringEmpty(l_StringArray(vl_Cnt)) Then
                                If Trim(l_StringArray(vl_Cnt)) = l_InvoiceNo Then
                                    l_NewInvoice = False
                                    Exit For
                                End If
                            End If
                        Next
                        If l_NewInvoice Then
                            For vl_Cnt As Integer = 0 To 99
                                If ValidationUtilities.f_IsStringEmpty(l_StringArray(vl_Cnt)) Then
                                    l_StringArray(vl_Cnt) = l_InvoiceNo
                                    Exit For
                                End If
                            Next
                        End If
                    End If
                Next
                ' These are set once, not per invoice. l_DeterminePeriod keeps the last period
                ' found until a later "P" component replaces it.
                l_DeterminePeriod = ""
                l_NewDone = False
                l_ItemQtyOnHand = 0
                l_BOMKitAlocAmt = 0
                l_StatCodeOld = "na"
                l_StatCodeNew = "na"
                For vl_Cnt As Integer = 0 To 99
                    If Not ValidationUtilities.f_IsStringEmpty(l_StringArray(vl_Cnt)) Then
                        l_InvoiceNo = Mid(l_StringArray(vl_Cnt), 1, 8)
                        ' l_StatCode is reset per invoice. It ends holding the status of the last
                        ' live component of the invoice, which decides whether kit inventory is
                        ' posted after the loop.
                        l_StatCode = ""
                        For Each l_KitRow In l_DetailKitTable.Rows
                            ' Each component starts out eligible. The checks below exclude open
                            ' returns, the Misc class, quotes and items not found in inventory.
                            l_NewDone = True
                            '***************************************************************************************************************
                            '* USE THE DETAIL KIT RECORDS OF THE INVOICE NUMBER THAT ARE NOT MARKED AS DELETED AND UPDATE THE
                            '* ALLOCATIONS IN THE INVENTORY ITEM MASTER FILE FOR EACH KIT COMPONENT.
                            '****************************************************************************************************************
                            If l_KitRow.RowState <> DataRowState.Deleted Then
                                If l_KitRow("c_statcode") <> "D" _
                                    And l_KitRow("c_invno") = l_InvoiceNo Then
                                    l_KeyIDKit = l_KitRow("c_invtkeyid")
                                    Decimal.TryParse(l_KitRow("c_aloc"), l_OldQty) 'STARTING QUANTITY ALLOCATED
                                    ' l_AlocAmt is read before c_aloc2 is overwritten, so it holds
                                    ' the amount charged on the previous pass. c_usage holds the
                                    ' component's extended footage.
                                    Decimal.TryParse(l_KitRow("c_aloc2"), l_AlocAmt) 'ENDING QUANTITY TO REVERSE ALLOCATION
                                    Decimal.TryParse(l_KitRow("c_usage"), l_BOMKitAlocAmt)
                                    ' Afterwards, c_aloc2 equals c_aloc for orders that are
                                    ' neither quotes nor returns, and 0.00 otherwise. It records
                                    ' what this pass charges, so the next pass or a deletion can
                                    ' reverse exactly that amount.
                                    l_KitRow("c_aloc2") = "0.00" 'LAST KIT COMPONENT USED AMT TO REMOVE FROM KIT COMPONENT ALLOC
                                    l_TypeOrder = l_KitRow("c_typeorder")
                                    l_StatCode = l_KitRow("c_statcode")
                                    l_Class = l_KitRow("c_class")
                                    l_Type = l_KitRow("c_type")
                                    If l_TypeOrder <> "Q" And l_TypeOrder <> "R" Then
                                        l_KitRow("c_aloc2") = l_KitRow("c_aloc")
                                    End If
                                    ' Open returns (type "R", status "O") are not posted.
                                    If l_TypeOrder = "R" And l_StatCode = "O" Then
                                        l_NewDone = False
                                    End If
                                    If Trim(l_Class) = "Misc" Then
                                        l_NewDone = False
                                    End If
                                    If l_TypeOrder = "Q" Then
                                        l_NewDone = False
                                    End If
                                    If l_NewDone Then
                                        '*****************************************************************************************************
                                        '* GET INVENTORY KEY ID AND USE IT TO FIND INVENTOR ITEM MASTER RECORD ON MASTER FILE
                                        '*****************************************************************************************************
                                        InventoryBindingSource.Position = InventoryBindingSource.Find("c_keyid", l_KeyIDKit)
                                        ' The component's inventory item was not found, so nothing
                                        ' is posted for it.
                                        If ItemC_keyidTextBox.Text <> l_KeyIDKit Then
                                            l_NewDone = False
                                        End If
                                    End If
                                    If l_NewDone Then
                                        ' The default status pair is "O" to "O". Returns and type
                                        ' "S" orders with status "P" change the old status below.
                                        l_StatCodeOld = "O"
                                        l_StatCodeNew = "O"
                                        Decimal.TryParse(ItemC_alocTextBox.Text, l_AlocNew)
                                        Decimal.TryParse(ItemC_onhandTextBox.Text, l_ItemQtyOnHand)
                                        ' For a return with status "P", on hand drops by the
                                        ' component usage and the old status becomes "R". Returns
                                        ' skip the allocation step, so the allocation is
                                        ' unchanged.
                                        If l_TypeOrder = "R" And l_StatCode = "P" Then
                                            l_StatCodeOld = "R"
                                            l_ItemQtyOnHand = l_ItemQtyOnHand + l_BOMKitAlocAmt * -1
                                        End If
                                        ' For type "S" with status "P", on hand also drops by the
                                        ' usage; for example, 50.00 minus 7.50 gives 42.50. The
                                        ' old status becomes "S".
                                        If l_TypeOrder = "S" And l_StatCode = "P" Then
                                            l_StatCodeOld = "S"
                                            l_ItemQtyOnHand = l_ItemQtyOnHand - l_BOMKitAlocAmt 'MOVES PUTAWAY INTO INHOUSE ORDER TO ON HAND
                                        End If
                                        If l_TypeOrder <> "R" Then
                                            ' Status "O" replaces the previous charge with the
                                            ' current one: allocation 20.00, previous c_aloc2 5.00
                                            ' and current c_aloc 7.50 give 22.50. Any other status
                                            ' only releases the previous charge: 20.00 minus 5.00
                                            ' gives 15.00, with new status "S".
                                            If l_StatCode = "O" Then
                                                l_StatCodeNew = "O"
                                                l_AlocNew = l_AlocNew - l_AlocAmt + l_OldQty
                                            Else
                                                l_AlocNew = l_AlocNew - l_AlocAmt
                                                l_StatCodeNew = "S"
                                            End If
                                            If l_AlocNew < 0.0 Then
                                                l_AlocNew = 0 'CHECKS FOR NEGATIVE NUMBER AND RESETS TO 0
                                            End If
                                        End If
                                        ' Both text boxes are written even when unchanged. EndEdit
                                        ' commits them, and the change is logged with code "2",
                                        ' the old and reversed allocation, the usage and the
                                        ' status pair.
                                        ItemC_alocTextBox.Text = l_AlocNew.ToString("N2")
                                        ItemC_onhandTextBox.Text = l_ItemQtyOnHand.ToString("N2") 'UPDATE TO LATEST Qty IN STOCK
                                        InventoryBindingSource.EndEdit() 'UPDATE FIELDS IN THE INVENTORY ITEM RECORD 
                                        'SAVE DELETE OF OEDER IN ARRAY FOR OUTPUT FILE
                                        f_SetInvtItemAryUpd("AddCode", "2", l_KeyIDKit, l_OldQty.ToString("N2"), l_AlocAmt.ToString("N2"), l_BOMKitAlocAmt.ToString("N2"), "", l_StatCodeOld, l_StatCodeNew)
                                        ' The component takes the inventory item's current
                                        ' location and cost.
                                        l_KitRow("c_location") = ItemC_locationTextBox.Text
                                        l_KitRow("c_cost") = ItemC_costTextBox.Text
                                        ' For status "P", Main.f_ReturnPeriod derives the period
                                        ' from the component's ship date. The period is kept for
                                        ' the invoice-level posting.
                                        If l_StatCode = "P" Then
                                            l_DeterminePeriod = Main.f_ReturnPeriod(l_KitRow("c_dteship"))
                                        End If
                                    End If
                                End If
                            End If
                        Next
                        ' Posting runs once per invoice, when the last live component seen had
                        ' status "P". It uses the period of the last "P" component found.
                        If l_StatCode = "P" Then
                            SubUpdateKitsInvty(l_InvoiceNo, l_DeterminePeriod)
                        End If
                    End If
                Next
            End If
        End If
    End Sub

#End Region

End Class
