Partial Public Class PoOrderEntry
    Inherits System.Windows.Forms.Form

#Region "BACK ORDER"

    ''' <summary>
    ''' Converts pending purchase orders into back orders. SubUpdateBackOrder reads order numbers
    ''' from slots 100 to 249 of vp_DeletedCodes and moves the master binding to each matching
    ''' pending order that is not in-house. It marks that order as an open back order and advances
    ''' its department letter, then calls AddBckOrdItems. AddBckOrdItems first stages every
    ''' qualifying detail line as strings. It then adds one new detail record per staged line
    ''' through the bound controls. All edits go through binding sources and form controls, so the
    ''' master record must be current and its letter set before keys are built.
    ''' </summary>
    Private Sub SubUpdateBackOrder()
        Dim Rows As DataTable = InventoryDataSet.Master
        Dim DelKeyRec As DataRow
        Dim v_OldInvNo As String = ""
        Dim v_NewDept As String = ""
        Dim vpx As Integer = 0
        ' Only slots 100 through 249 of vp_DeletedCodes are scanned, and an empty slot is passed
        ' over.
        For vpx = 100 To 249
            If ValidationUtilities.f_IsStringEmpty(vp_DeletedCodes(vpx)) Then
            Else
                ' The order number is the first eight characters of the stored code. A shorter
                ' code yields the whole code.
                v_OldInvNo = Mid(vp_DeletedCodes(vpx), 1, 8)
                For Each DelKeyRec In Rows.Rows
                    ' Deleted rows are skipped before any field is read, because reading a current
                    ' value from a deleted DataRow throws.
                    If DelKeyRec.RowState = DataRowState.Deleted Then
                    ElseIf DelKeyRec("c_invno") = v_OldInvNo Then
                        ' Only rows with status code P, order type P and c_inhouse False are
                        ' converted. Any other row is left untouched and the scan goes on.
                        If DelKeyRec("c_statcode") = "P" And DelKeyRec("c_typeorder") = "P" _
                            And DelKeyRec("c_inhouse") = False Then
                            ' The form edits through MasterBindingSource, so the order is made
                            ' current by its key. The text box check below confirms the bound
                            ' record really is that order before anything is changed.
                            MasterBindingSource.Position = MasterBindingSource.Find("c_invno", v_OldInvNo)
                            If C_invnoTextBox.Text = v_OldInvNo Then
                                ' Status O and type B are the same codes that AddBckOrdItems gives
                                ' each new detail line.
                                C_statcodeTextBox.Text = "O"
                                C_typeorderTextBox.Text = "B"
                                v_NewDept = Trim(C_deptcodeTextBox.Text)
                                ' The department letter advances one step per conversion, from
                                ' blank to A and on up to P. P, or any value not listed, has no
                                ' case and stays as it is. This must run before AddBckOrdItems,
                                ' which reads the letter from C_deptcodeTextBox to build every new
                                ' line key.
                                Select Case v_NewDept
                                    Case ""
                                        C_deptcodeTextBox.Text = "A"
                                    Case "A"
                                        C_deptcodeTextBox.Text = "B"
                                    Case "B"
                                        C_deptcodeTextBox.Text = "C"
                                    Case "C"
                                        C_deptcodeTextBox.Text = "D"
                                    Case "D"
                                        C_deptcodeTextBox.Text = "E"
                                    Case "E"
                                        C_deptcodeTextBox.Text = "F"
                                    Case "F"
                                        C_deptcodeTextBox.Text = "G"
                                    Case "G"
                                        C_deptcodeTextBox.Text = "H"
                                    Case "H"
                                        C_deptcodeTextBox.Text = "I"
                                    Case "I"
                                        C_deptcodeTextBox.Text = "J"
                                    Case "J"
                                        C_deptcodeTextBox.Text = "K"
                                    Case "K"
                                        C_deptcodeTextBox.Text = "L"
                                    Case "L"
                                        C_deptcodeTextBox.Text = "M"
                                    Case "M"
                                        C_deptcodeTextBox.Text = "N"
                                    Case "N"
                                        C_deptcodeTextBox.Text = "O"
                                    Case "O"
                                        C_deptcodeTextBox.Text = "P"
                                End Select
                                ' The new detail lines are added before the master changes are
                                ' committed by EndEdit.
                                Call AddBckOrdItems(v_OldInvNo)
                                MasterBindingSource.EndEdit()
                                ' Exit For ends the row scan at the first matching order, so each
                                ' stored code converts at most one master row. The outer loop then
                                ' moves to the next slot.
                                Exit For
                            End If
                        End If
                    End If
                Next DelKeyRec
            End If
        Next vpx
    End Sub

    Private Sub AddBckOrdItems(ByVal v_OldInvNo As String)
        ' This is the staging grid, with one row per qualifying detail line and one string slot
        ' per field. Slots 0 to 82 are used. Every value is held as text and parsed back only
        ' where the second phase needs arithmetic.
        Dim vp_Bck(100, 100) As String
        Dim Rows As DataTable = InventoryDataSet.Details
        ' x_Inv is the order number on the current master record. It becomes the invoice number of
        ' every new line and the prefix of its key.
        Dim x_Inv As String = C_invnoTextBox.Text
        Dim v_NewInvNo As String = ""
        Dim v_KeyNo As String = ""
        Dim BckOrderIndex As Short = 0
        Dim TempLen As Int16 = 0
        For Each DetRec As DataRow In Rows.Rows
            ' A line qualifies when it belongs to the old order, still has a back-ordered quantity
            ' above zero, and its order type is not D.
            If DetRec.RowState = DataRowState.Deleted Then
            ElseIf DetRec("c_invno") = v_OldInvNo And ValidationUtilities.f_IsGreaterThanZeroDec(DetRec("c_qtyback")) _
                And DetRec("c_typeorder") <> "D" Then
                ' Check The Inserted Line 
                v_KeyNo = CStr(BckOrderIndex + 1)
                v_KeyNo = "000" & Trim(C_deptcodeTextBox.Text) & Trim(v_KeyNo)
                TempLen = Len(Trim(v_KeyNo))
                ' The key suffix is the last four characters of "000", plus the department letter,
                ' plus the running count. With dept B, the first line gives "000B1" (length 5), so
                ' Mid from position 2 yields "00B1". The twelfth line gives "000B12", which yields
                ' "0B12". With a blank letter, "0001" is used whole.
                v_NewInvNo = x_Inv & Mid(v_KeyNo, (TempLen - 3), 4)
                vp_Bck(BckOrderIndex, 0) = v_NewInvNo
                vp_Bck(BckOrderIndex, 1) = x_Inv
                vp_Bck(BckOrderIndex, 2) = DetRec("c_warehouse")
                vp_Bck(BckOrderIndex, 3) = DetRec("c_custno")
                vp_Bck(BckOrderIndex, 4) = DetRec("c_shipno")
                vp_Bck(BckOrderIndex, 5) = DetRec("c_itemno")
                vp_Bck(BckOrderIndex, 6) = DetRec("c_descrip")
                ' The quantity still owed becomes the new line's ordered quantity. Shipped and
                ' back-ordered quantities start at 0.00.
                vp_Bck(BckOrderIndex, 7) = DetRec("c_qtyback")
                vp_Bck(BckOrderIndex, 8) = "0.00"
                vp_Bck(BckOrderIndex, 9) = "0.00"
                vp_Bck(BckOrderIndex, 10) = ""
                ' Nullable text columns are copied only when not DBNull. Otherwise the slot keeps
                ' its empty string.
                If Not IsDBNull(DetRec("c_chopsize")) Then vp_Bck(BckOrderIndex, 10) = DetRec("c_chopsize")
                vp_Bck(BckOrderIndex, 11) = "0.00"
                vp_Bck(BckOrderIndex, 12) = "0.00"
                If Trim(DetRec("c_warehouse")) = Trim(DetRec("c_shipno")) Then
                    vp_Bck(BckOrderIndex, 13) = "0.00"
                Else
                    vp_Bck(BckOrderIndex, 13) = "0.00"
                End If
                vp_Bck(BckOrderIndex, 14) = ""
                If Not IsDBNull(DetRec("c_location")) Then vp_Bck(BckOrderIndex, 14) = DetRec("c_location")
                vp_Bck(BckOrderIndex, 15) = "0.00"
                vp_Bck(BckOrderIndex, 16) = "False"
                vp_Bck(BckOrderIndex, 17) = DetRec("c_footage")
                vp_Bck(BckOrderIndex, 18) = "0.00"
                vp_Bck(BckOrderIndex, 19) = DetRec("c_discamt")
                vp_Bck(BckOrderIndex, 20) = DetRec("c_disc")

                vp_Bck(BckOrderIndex, 21) = DetRec("c_uom")
                vp_Bck(BckOrderIndex, 22) = DetRec("c_class")
                vp_Bck(BckOrderIndex, 23) = DetRec("c_type")
                vp_Bck(BckOrderIndex, 24) = DetRec("c_typesale")
                ' Slots 25 and 26 give each new line order type B and status O, matching the
                ' master.
                vp_Bck(BckOrderIndex, 25) = "B"
                vp_Bck(BckOrderIndex, 26) = "O"
                vp_Bck(BckOrderIndex, 27) = DetRec("c_left1")
                vp_Bck(BckOrderIndex, 28) = DetRec("c_left2")
                vp_Bck(BckOrderIndex, 29) = DetRec("c_left3")
                vp_Bck(BckOrderIndex, 30) = DetRec("c_right1")
                vp_Bck(BckOrderIndex, 31) = DetRec("c_right2")
                vp_Bck(BckOrderIndex, 32) = DetRec("c_right3")
                vp_Bck(BckOrderIndex, 33) = DetRec("c_runitprice")
                vp_Bck(BckOrderIndex, 34) = DetRec("c_funitprice")
                vp_Bck(BckOrderIndex, 35) = DetRec("c_totprice")
                vp_Bck(BckOrderIndex, 36) = "0.00"
                vp_Bck(BckOrderIndex, 37) = "0.00"
                vp_Bck(BckOrderIndex, 38) = "0.00"
                vp_Bck(BckOrderIndex, 39) = "False"
                ' Boolean columns are staged as the strings "True" or "False". The second phase
                ' checks the matching box only when the trimmed slot equals "True".
                If DetRec("c_salestax") = True Then vp_Bck(BckOrderIndex, 39) = "True"
                vp_Bck(BckOrderIndex, 40) = "0.00"
                vp_Bck(BckOrderIndex, 41) = "0.00"
                vp_Bck(BckOrderIndex, 42) = "0.00"
                vp_Bck(BckOrderIndex, 43) = "0.00"
                vp_Bck(BckOrderIndex, 44) = "0.00"
                Dim v_Reset As Boolean = True
                ' Slot 45 is read from v_StrToDayDate right after Main.f_ReturnStrDate is called
                ' with the required-date picker value. The same string later fills both the
                ' required date and the ship date of the new line.
                Call Main.f_ReturnStrDate(v_Reset, C_dterequireDateTimePicker.Value)
                vp_Bck(BckOrderIndex, 45) = v_StrToDayDate
                vp_Bck(BckOrderIndex, 46) = DetRec("c_discdep")
                vp_Bck(BckOrderIndex, 47) = ""
                vp_Bck(BckOrderIndex, 48) = ""
                vp_Bck(BckOrderIndex, 49) = ""
                If Not IsDBNull(DetRec("c_comt1")) Then vp_Bck(BckOrderIndex, 47) = DetRec("c_comt1")
                If Not IsDBNull(DetRec("c_comt2")) Then vp_Bck(BckOrderIndex, 48) = DetRec("c_comt2")
                If Not IsDBNull(DetRec("c_comt3")) Then vp_Bck(BckOrderIndex, 49) = DetRec("c_comt3")
                vp_Bck(BckOrderIndex, 50) = DetRec("c_shipfrom")
                vp_Bck(BckOrderIndex, 51) = DetRec("c_cost")
                vp_Bck(BckOrderIndex, 52) = "False"
                If DetRec("c_discounton") = True Then vp_Bck(BckOrderIndex, 52) = "True"
                vp_Bck(BckOrderIndex, 53) = DetRec("c_discid1")
                vp_Bck(BckOrderIndex, 54) = DetRec("c_discid2")
                vp_Bck(BckOrderIndex, 55) = ""
                If Not IsDBNull(DetRec("c_discid3")) Then vp_Bck(BckOrderIndex, 55) = DetRec("c_discid3")
                vp_Bck(BckOrderIndex, 56) = "Y"
                vp_Bck(BckOrderIndex, 57) = "False"
                vp_Bck(BckOrderIndex, 58) = "Y"
                vp_Bck(BckOrderIndex, 59) = DetRec("c_aprice1")
                vp_Bck(BckOrderIndex, 60) = DetRec("c_aprice2")
                vp_Bck(BckOrderIndex, 61) = DetRec("c_aprice3")
                vp_Bck(BckOrderIndex, 62) = DetRec("c_aprice4")
                vp_Bck(BckOrderIndex, 63) = DetRec("c_aprice5")
                vp_Bck(BckOrderIndex, 64) = DetRec("c_aqty1")
                vp_Bck(BckOrderIndex, 65) = DetRec("c_aqty2")
                vp_Bck(BckOrderIndex, 66) = DetRec("c_aqty3")
                vp_Bck(BckOrderIndex, 67) = DetRec("c_aqty4")
                vp_Bck(BckOrderIndex, 68) = DetRec("c_aqty5")
                vp_Bck(BckOrderIndex, 69) = DetRec("c_altqty")
                vp_Bck(BckOrderIndex, 70) = DetRec("c_altid")
                vp_Bck(BckOrderIndex, 71) = "False"
                If DetRec("c_outsidecut") = True Then vp_Bck(BckOrderIndex, 71) = "True"
                vp_Bck(BckOrderIndex, 72) = "False"
                If DetRec("c_sortlock") = True Then vp_Bck(BckOrderIndex, 72) = "True"
                vp_Bck(BckOrderIndex, 73) = ""
                If Not IsDBNull(DetRec("c_sortkey")) Then vp_Bck(BckOrderIndex, 73) = DetRec("c_sortkey")
                vp_Bck(BckOrderIndex, 74) = DetRec("c_itemkey")
                vp_Bck(BckOrderIndex, 75) = "False"

                vp_Bck(BckOrderIndex, 76) = ""

                vp_Bck(BckOrderIndex, 77) = DetRec("c_invtkeyid")
                vp_Bck(BckOrderIndex, 78) = "False"
                vp_Bck(BckOrderIndex, 79) = DetRec("c_spare1")
                vp_Bck(BckOrderIndex, 80) = "False"
                If DetRec("c_spare2") = True Then vp_Bck(BckOrderIndex, 80) = "True"
                vp_Bck(BckOrderIndex, 81) = DetRec("c_spare3")
                vp_Bck(BckOrderIndex, 82) = DetRec("c_spare4")
                ' The count advances only for qualifying lines, so staged rows are packed from row
                ' 0 with no gaps.
                BckOrderIndex = BckOrderIndex + 1
            End If
        Next DetRec
        ' When nothing qualified, row 0's key was never set. An unset String is Nothing, which
        ' VB's = treats as equal to "". So no detail records are added and the sale total is left
        ' alone.
        If vp_Bck(0, 0) = "" Then
        Else
            Dim v_Qty, v_Price, v_UnitPrice, v_LineSaleTot, v_SaleTot As Decimal
            v_Qty = 0.0
            v_Price = 0.0
            v_UnitPrice = 0.0
            v_LineSaleTot = 0.0
            v_SaleTot = 0.0
            ' Rows whose slot 1 does not hold x_Inv were never staged and are skipped.
            For vpy As Integer = 0 To vp_Bck.GetUpperBound(0)
                If vp_Bck(vpy, 1) <> x_Inv Then
                Else
                    ' AddNew creates a detail record and makes it current, so the control
                    ' assignments below fill that record. EndEdit at the end commits it before the
                    ' next one is added.
                    DetailsBindingSource.[AddNew]()
                    DetailC_keyidTextBox.Text = vp_Bck(vpy, 0)
                    DetailC_invnoTextBox.Text = vp_Bck(vpy, 1)
                    DetailC_warehouseTextBox.Text = vp_Bck(vpy, 2)
                    DetailC_custnoTextBox.Text = vp_Bck(vpy, 3)
                    DetailC_shipnoTextBox.Text = vp_Bck(vpy, 4)
                    DetailC_itemnoTextBox.Text = vp_Bck(vpy, 5)
                    DetailC_descripTextBox.Text = vp_Bck(vpy, 6)
                    DetailC_qtyordTextBox.Text = vp_Bck(vpy, 7)
                    DetailC_qtyshipTextBox.Text = vp_Bck(vpy, 8)
                    DetailC_qtybackTextBox.Text = vp_Bck(vpy, 9)
                    DetailC_chopsizeTextBox.Text = vp_Bck(vpy, 10)
                    ' Allocation, usage and second footage all hold the ordered quantity times
                    ' c_altqty from slot 69. Quantity 4 and alt quantity 2.5 give 10.00. Text that
                    ' fails TryParse counts as 0.
                    Decimal.TryParse(vp_Bck(vpy, 69), v_Price)
                    Decimal.TryParse(DetailC_qtyordTextBox.Text, v_Qty)
                    v_Price = v_Qty * v_Price
                    ' N2 formats with the current culture, group separators included, so 1234.5
                    ' shows as 1,234.50.
                    DetailC_alocTextBox.Text = v_Price.ToString("N2")
                    DetailC_aloc2TextBox.Text = vp_Bck(vpy, 12)
                    DetailC_aloc3TextBox.Text = vp_Bck(vpy, 13)
                    DetailC_locationTextBox.Text = vp_Bck(vpy, 14)
                    DetailC_usageTextBox.Text = v_Price.ToString("N2")
                    DetailC_shipCheckBox.CheckState = CheckState.Unchecked
                    DetailC_footageTextBox.Text = vp_Bck(vpy, 17)
                    DetailC_footage2TextBox.Text = v_Price.ToString("N2")
                    DetailC_discamtTextBox.Text = vp_Bck(vpy, 19)
                    DetailC_discTextBox.Text = vp_Bck(vpy, 20)
                    DetailC_uomComboBox.Text = vp_Bck(vpy, 21)
                    DetailC_classTextBox.Text = vp_Bck(vpy, 22)
                    DetailC_typeTextBox.Text = vp_Bck(vpy, 23)
                    DetailC_typesaleTextBox.Text = vp_Bck(vpy, 24)
                    DetailC_typeorderTextBox.Text = vp_Bck(vpy, 25)
                    DetailC_statcodeTextBox.Text = vp_Bck(vpy, 26)
                    DetailC_left1TextBox.Text = vp_Bck(vpy, 27)
                    DetailC_left2TextBox.Text = vp_Bck(vpy, 28)
                    DetailC_left3TextBox.Text = vp_Bck(vpy, 29)
                    DetailC_right1TextBox.Text = vp_Bck(vpy, 30)
                    DetailC_right2TextBox.Text = vp_Bck(vpy, 31)
                    DetailC_right3TextBox.Text = vp_Bck(vpy, 32)
                    DetailC_runitpriceTextBox.Text = vp_Bck(vpy, 33)
                    DetailC_funitpriceTextBox.Text = vp_Bck(vpy, 34)
                    ' The total price box receives the retail unit price from slot 33. The line
                    ' subtotal and line sale total are the ordered quantity times that price, to
                    ' four places: quantity 4 at 12.50 gives 50.0000.
                    DetailC_totpriceTextBox.Text = vp_Bck(vpy, 33)
                    Decimal.TryParse(DetailC_totpriceTextBox.Text, v_UnitPrice)
                    v_LineSaleTot = v_Qty * v_UnitPrice
                    DetailC_subtotalTextBox.Text = v_LineSaleTot.ToString("N4")
                    DetailC_sltaxTextBox.Text = vp_Bck(vpy, 37)
                    DetailC_totsaleTextBox.Text = v_LineSaleTot.ToString("N4")
                    ' The header sale total is rewritten after every line with the running sum of
                    ' the new lines only, starting from zero. Lines of 50 and 30 leave it at
                    ' 80.00, whatever it held before.
                    v_SaleTot = v_SaleTot + v_LineSaleTot
                    C_totsaleTextBox.Text = v_SaleTot.ToString("N2")
                    DetailC_salestaxCheckBox.CheckState = CheckState.Unchecked
                    ' A check box is set only when the trimmed slot reads exactly "True".
                    ' Otherwise it stays unchecked from the line above.
                    If Trim(vp_Bck(vpy, 39)) = "True" Then DetailC_salestaxCheckBox.CheckState = CheckState.Checked
                    DetailC_sttaxTextBox.Text = vp_Bck(vpy, 40)
                    DetailC_cttaxTextBox.Text = vp_Bck(vpy, 41)
                    DetailC_cytaxTextBox.Text = vp_Bck(vpy, 42)
                    DetailC_taxableTextBox.Text = vp_Bck(vpy, 43)
                    DetailC_wholesaleTextBox.Text = vp_Bck(vpy, 44)
                    DetailC_dterequireTextBox.Text = vp_Bck(vpy, 45)
                    DetailC_dteshipTextBox.Text = vp_Bck(vpy, 45)
                    DetailC_discdepTextBox.Text = vp_Bck(vpy, 46)
                    DetailC_comt1TextBox.Text = vp_Bck(vpy, 47)
                    DetailC_comt2TextBox.Text = vp_Bck(vpy, 48)
                    DetailC_comt3TextBox.Text = vp_Bck(vpy, 49)
                    DetailC_shipfromTextBox.Text = vp_Bck(vpy, 50)
                    DetailC_costTextBox.Text = vp_Bck(vpy, 51)
                    DetailC_discountonCheckBox.CheckState = CheckState.Unchecked
                    If Trim(vp_Bck(vpy, 52)) = "True" Then DetailC_discountonCheckBox.CheckState = CheckState.Checked
                    DetailC_discid1TextBox.Text = vp_Bck(vpy, 53)
                    DetailC_discid2TextBox.Text = vp_Bck(vpy, 54)
                    DetailC_discid3TextBox.Text = vp_Bck(vpy, 55)
                    DetailC_discid4TextBox.Text = vp_Bck(vpy, 56)
                    DetailC_discid5CheckBox.CheckState = CheckState.Unchecked
                    DetailC_discid6TextBox.Text = vp_Bck(vpy, 58)
                    DetailC_aprice1TextBox.Text = vp_Bck(vpy, 59)
                    DetailC_aprice2TextBox.Text = vp_Bck(vpy, 60)
                    DetailC_aprice3TextBox.Text = vp_Bck(vpy, 61)
                    DetailC_aprice4TextBox.Text = vp_Bck(vpy, 62)
                    DetailC_aprice5TextBox.Text = vp_Bck(vpy, 63)
                    DetailC_aqty1TextBox.Text = vp_Bck(vpy, 64)
                    DetailC_aqty2TextBox.Text = vp_Bck(vpy, 65)
                    DetailC_aqty3TextBox.Text = vp_Bck(vpy, 66)
                    DetailC_aqty4TextBox.Text = vp_Bck(vpy, 67)
                    DetailC_aqty5TextBox.Text = vp_Bck(vpy, 68)
                    DetailC_altqtyTextBox.Text = vp_Bck(vpy, 69)
                    DetailC_altidTextBox.Text = vp_Bck(vpy, 70)
                    DetailC_outsidecutCheckBox.CheckState = CheckState.Unchecked
                    If Trim(vp_Bck(vpy, 71)) = "True" Then DetailC_outsidecutCheckBox.CheckState = CheckState.Checked
                    DetailC_sortlockCheckBox.CheckState = CheckState.Unchecked
                    If Trim(vp_Bck(vpy, 72)) = "True" Then DetailC_sortlockCheckBox.CheckState = CheckState.Checked
                    DetailC_sortkeyTextBox.Text = vp_Bck(vpy, 73)
                    DetailC_itemkeyTextBox.Text = vp_Bck(vpy, 74)
                    DetailC_doneCheckBox.CheckState = CheckState.Unchecked
                    DetailC_addonTextBox.Text = vp_Bck(vpy, 76)
                    DetailC_invtkeyidTextBox.Text = vp_Bck(vpy, 77)
                    DetailC_done2CheckBox.CheckState = CheckState.Unchecked
                    If Trim(vp_Bck(vpy, 78)) = "True" Then DetailC_done2CheckBox.CheckState = CheckState.Checked
                    DetailC_spare1TextBox.Text = vp_Bck(vpy, 79)
                    DetailC_spare2CheckBox.CheckState = CheckState.Unchecked
                    If Trim(vp_Bck(vpy, 80)) = "True" Then DetailC_spare2CheckBox.CheckState = CheckState.Checked
                    DetailC_spare3TextBox.Text = vp_Bck(vpy, 81)
                    DetailC_spare4TextBox.Text = vp_Bck(vpy, 82)
                    ' Each new line is committed before the next AddNew. A failure partway leaves
                    ' the earlier new lines already in the table.
                    DetailsBindingSource.EndEdit()
                End If
            Next vpy
        End If
    End Sub

#End Region

End Class
