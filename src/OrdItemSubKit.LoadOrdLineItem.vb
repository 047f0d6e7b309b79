Imports ProSystem

Partial Public Class OrdItemSubKit
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Copies the detail-kit row whose c_keyid matches cItemKeyID into row 0 of the shared
    ''' v_cOrdLineItemAry and opens OrdLineItems modally in mode cDoWhat. If the editor returns with
    ''' slot 99 still "C", the edit counts as cancelled: an added line ("A") is marked "D", and an
    ''' edited line is left as it was. Otherwise the edited slots are written back to the same row,
    ''' the totals and buttons are refreshed, and the last measurements are kept for the next line.
    ''' </summary>
    Private Sub LoadOrdLineItem(ByVal cItemKeyID As String,
                                ByVal cDoWhat As String)
        ' Clears column 0 of array rows 0 and 1. The loop runs twice, with counter 0 and then 1.
        ' An empty (0, 0) after the scan is the only sign that no row matched.
        Dim counter As Short = 0

        Dim n As Short
        Dim cKeyID As String

        ' This Section will Setup the Parameters For the 
        ' OrdLineItems Form

        'Default the First Rec of Array Info..

        Do
            v_cOrdLineItemAry(counter, 0) = ""

            counter = counter + 1
        Loop While counter <= 1

        With Me.OrdersDataSet.DetailKit

            ' The argument is trimmed but the stored c_keyid is not. A match therefore needs the
            ' stored key to equal the trimmed text exactly.
            cKeyID = Trim(cItemKeyID)

            ' n stays 0 for the whole method, so the loaded line, the editor's results and the
            ' write-back all use array row 0.
            n = 0
            ' Cleared before the scan so that a value from an earlier call does not survive when
            ' no other material row is found.
            v_cOrdLineItemAry(n, 98) = ""

            ' The scan stops at the matching row (Exit For below). Only rows that come before the
            ' target are checked for the comment in slot 98.
            For Each DetailRow As DataRow In .Rows

                '  Get Last Detail Item Comment ... For Info Purposes Only... It Won't Be Changed

                If Not DetailRow("c_keyid") = cKeyID And
                    Trim(DetailRow("c_type")) = "Mats" And
                    Not DetailRow("c_statcode") = "D" Then

                    ' Later qualifying rows overwrite earlier ones. For rows A (Mats, "x"), B
                    ' (Mats, "y"), then the target C, slot 98 ends as "y". A Mats row placed after
                    ' C is never read.
                    If Not IsDBNull(DetailRow("c_comt3")) Then v_cOrdLineItemAry(n, 98) = DetailRow("c_comt3")

                End If

                ' The editor receives the line as text in fixed slots 0 to 93, plus 98 and 99, so
                ' the editor and the write-back below must agree on each index.
                If DetailRow("c_keyid") = cKeyID Then
                    v_cOrdLineItemAry(n, 0) = DetailRow("c_keyid")
                    v_cOrdLineItemAry(n, 1) = DetailRow("c_invno")
                    v_cOrdLineItemAry(n, 2) = DetailRow("c_warehouse")
                    v_cOrdLineItemAry(n, 3) = DetailRow("c_custno")
                    v_cOrdLineItemAry(n, 4) = DetailRow("c_shipno")
                    v_cOrdLineItemAry(n, 5) = DetailRow("c_itemno")
                    v_cOrdLineItemAry(n, 6) = DetailRow("c_descrip")
                    v_cOrdLineItemAry(n, 7) = DetailRow("c_qtyord")
                    v_cOrdLineItemAry(n, 8) = DetailRow("c_qtyship")
                    v_cOrdLineItemAry(n, 9) = DetailRow("c_qtyback")
                    v_cOrdLineItemAry(n, 10) = ""
                    ' A null chop size becomes "", and that "" is written back to c_chopsize after
                    ' a confirmed edit.
                    If Not IsDBNull(DetailRow("c_chopsize")) Then v_cOrdLineItemAry(n, 10) = (DetailRow("c_chopsize"))
                    v_cOrdLineItemAry(n, 11) = DetailRow("c_aloc")
                    v_cOrdLineItemAry(n, 12) = DetailRow("c_aloc2")
                    v_cOrdLineItemAry(n, 13) = DetailRow("c_aloc3")
                    v_cOrdLineItemAry(n, 14) = ""
                    If Not IsDBNull(DetailRow("c_location")) Then v_cOrdLineItemAry(n, 14) = DetailRow("c_location")
                    v_cOrdLineItemAry(n, 15) = DetailRow("c_usage")
                    v_cOrdLineItemAry(n, 16) = "False"
                    ' Boolean columns are passed as the strings "True" or "False", with "False" as
                    ' the default unless the column is True.
                    If DetailRow("c_ship") = True Then v_cOrdLineItemAry(n, 16) = "True"
                    v_cOrdLineItemAry(n, 17) = DetailRow("c_footage")
                    v_cOrdLineItemAry(n, 18) = DetailRow("c_footage2")
                    v_cOrdLineItemAry(n, 19) = DetailRow("c_discamt")
                    v_cOrdLineItemAry(n, 20) = DetailRow("c_disc")
                    v_cOrdLineItemAry(n, 21) = DetailRow("c_uom")
                    v_cOrdLineItemAry(n, 22) = DetailRow("c_class")
                    v_cOrdLineItemAry(n, 23) = DetailRow("c_type")
                    v_cOrdLineItemAry(n, 24) = DetailRow("c_typesale")
                    v_cOrdLineItemAry(n, 25) = DetailRow("c_typeorder")
                    v_cOrdLineItemAry(n, 26) = DetailRow("c_statcode")
                    v_cOrdLineItemAry(n, 27) = DetailRow("c_left1")
                    v_cOrdLineItemAry(n, 28) = DetailRow("c_left2")
                    v_cOrdLineItemAry(n, 29) = DetailRow("c_left3")
                    v_cOrdLineItemAry(n, 30) = DetailRow("c_right1")
                    v_cOrdLineItemAry(n, 31) = DetailRow("c_right2")
                    v_cOrdLineItemAry(n, 32) = DetailRow("c_right3")
                    v_cOrdLineItemAry(n, 33) = DetailRow("c_runitprice")
                    v_cOrdLineItemAry(n, 34) = DetailRow("c_funitprice")
                    v_cOrdLineItemAry(n, 35) = DetailRow("c_totprice")
                    v_cOrdLineItemAry(n, 36) = DetailRow("c_subtotal")
                    v_cOrdLineItemAry(n, 37) = DetailRow("c_sltax")
                    v_cOrdLineItemAry(n, 38) = DetailRow("c_totsale")
                    v_cOrdLineItemAry(n, 39) = "False"
                    If DetailRow("c_salestax") = True Then
                    End If
                    v_cOrdLineItemAry(n, 40) = DetailRow("c_sttax")
                    v_cOrdLineItemAry(n, 41) = DetailRow("c_cttax")
                    v_cOrdLineItemAry(n, 42) = DetailRow("c_cytax")
                    v_cOrdLineItemAry(n, 43) = DetailRow("c_taxable")
                    v_cOrdLineItemAry(n, 44) = DetailRow("c_wholesale")
                    v_cOrdLineItemAry(n, 45) = DetailRow("c_dterequire")
                    v_cOrdLineItemAry(n, 46) = DetailRow("c_dterequire")
                    ' Slot 46 falls back to the required date. For example, a null c_dteship with
                    ' a c_dterequire value gives that required date in both slot 45 and slot 46.
                    If Not IsDBNull(DetailRow("c_dteship")) Then v_cOrdLineItemAry(n, 46) = DetailRow("c_dteship")
                    v_cOrdLineItemAry(n, 47) = DetailRow("c_discdep")
                    v_cOrdLineItemAry(n, 48) = ""
                    v_cOrdLineItemAry(n, 49) = ""
                    v_cOrdLineItemAry(n, 50) = ""
                    If Not IsDBNull(DetailRow("c_comt1")) Then v_cOrdLineItemAry(n, 48) = DetailRow("c_comt1")
                    If Not IsDBNull(DetailRow("c_comt2")) Then v_cOrdLineItemAry(n, 49) = DetailRow("c_comt2")
                    If Not IsDBNull(DetailRow("c_comt3")) Then v_cOrdLineItemAry(n, 50) = DetailRow("c_comt3")
                    v_cOrdLineItemAry(n, 51) = DetailRow("c_shipfrom")
                    v_cOrdLineItemAry(n, 52) = DetailRow("c_cost")
                    v_cOrdLineItemAry(n, 53) = "False"
                    If DetailRow("c_discounton") = True Then v_cOrdLineItemAry(n, 53) = "True"
                    v_cOrdLineItemAry(n, 54) = DetailRow("c_discid1")
                    v_cOrdLineItemAry(n, 55) = DetailRow("c_discid2")
                    v_cOrdLineItemAry(n, 56) = "N"
                    ' A null c_discid3 arrives in the editor as "N" and goes back to the row as
                    ' "N" if the edit is confirmed. Slots 74, 80, 82 and 83 turn nulls into
                    ' "None", "None", "0.00" and "0" in the same way.
                    If Not IsDBNull(DetailRow("c_discid3")) Then v_cOrdLineItemAry(n, 56) = DetailRow("c_discid3")
                    v_cOrdLineItemAry(n, 57) = DetailRow("c_discid4")
                    v_cOrdLineItemAry(n, 58) = "False"
                    If DetailRow("c_discid5") = True Then v_cOrdLineItemAry(n, 58) = "True"
                    v_cOrdLineItemAry(n, 59) = DetailRow("c_discid6")
                    v_cOrdLineItemAry(n, 60) = DetailRow("c_aprice1")
                    v_cOrdLineItemAry(n, 61) = DetailRow("c_aprice2")
                    v_cOrdLineItemAry(n, 62) = DetailRow("c_aprice3")
                    v_cOrdLineItemAry(n, 63) = DetailRow("c_aprice4")
                    v_cOrdLineItemAry(n, 64) = DetailRow("c_aprice5")
                    v_cOrdLineItemAry(n, 65) = DetailRow("c_aqty1")
                    v_cOrdLineItemAry(n, 66) = DetailRow("c_aqty2")
                    v_cOrdLineItemAry(n, 67) = DetailRow("c_aqty3")
                    v_cOrdLineItemAry(n, 68) = DetailRow("c_aqty4")
                    v_cOrdLineItemAry(n, 69) = DetailRow("c_aqty5")
                    v_cOrdLineItemAry(n, 70) = DetailRow("c_altqty")
                    v_cOrdLineItemAry(n, 71) = DetailRow("c_altid")
                    v_cOrdLineItemAry(n, 72) = "False"
                    If DetailRow("c_outsidecut") = True Then v_cOrdLineItemAry(n, 72) = "True"
                    v_cOrdLineItemAry(n, 73) = "True"
                    If DetailRow("c_sortlock") = True Then v_cOrdLineItemAry(n, 73) = "True"
                    v_cOrdLineItemAry(n, 74) = "None"
                    If Not IsDBNull(DetailRow("c_sortkey")) Then v_cOrdLineItemAry(n, 74) = DetailRow("c_sortkey")
                    v_cOrdLineItemAry(n, 75) = DetailRow("c_itemkey")
                    v_cOrdLineItemAry(n, 76) = "False"
                    If DetailRow("c_done") = True Then v_cOrdLineItemAry(n, 76) = "True"
                    v_cOrdLineItemAry(n, 77) = "False"
                    If DetailRow("c_done2") = True Then v_cOrdLineItemAry(n, 77) = "True"
                    v_cOrdLineItemAry(n, 78) = ""
                    If Not IsDBNull(DetailRow("c_addon")) Then v_cOrdLineItemAry(n, 78) = DetailRow("c_addon")
                    v_cOrdLineItemAry(n, 79) = DetailRow("c_invtkeyid")
                    v_cOrdLineItemAry(n, 80) = "None"
                    If Not IsDBNull(DetailRow("c_spare1")) Then v_cOrdLineItemAry(n, 80) = DetailRow("c_spare1")
                    v_cOrdLineItemAry(n, 81) = "False"
                    If DetailRow("c_spare2") = True Then v_cOrdLineItemAry(n, 81) = "True"
                    v_cOrdLineItemAry(n, 82) = "0.00"
                    If Not IsDBNull(DetailRow("c_spare3")) Then v_cOrdLineItemAry(n, 82) = DetailRow("c_spare3")
                    v_cOrdLineItemAry(n, 83) = "0"
                    If Not IsDBNull(DetailRow("c_spare4")) Then v_cOrdLineItemAry(n, 83) = DetailRow("c_spare4")
                    ' Slots 85 to 89 carry the measurements and sale type remembered from the
                    ' previous line, so the editor can offer them as starting values.
                    v_cOrdLineItemAry(n, 85) = vp_LastUSuInches
                    v_cOrdLineItemAry(n, 86) = vp_LastMTuInches
                    v_cOrdLineItemAry(n, 87) = vp_LastUSuInches2
                    v_cOrdLineItemAry(n, 88) = vp_LastMTuInches2
                    v_cOrdLineItemAry(n, 89) = vp_LastTypeSale
                    '  No Way To Set Default At This Level... So Default At Ordlineitems
                    v_cOrdLineItemAry(n, 90) = "CLSD00"
                    ' This call must come before slot 91 is set, because slot 91 takes
                    ' v_StrToDayDate right after it, based on vp_LastPostDte.
                    f_ReturnStrDate(True, vp_LastPostDte)
                    v_cOrdLineItemAry(n, 91) = v_StrToDayDate
                    ' Fixed starting values for slots 92 and 93 on every load.
                    v_cOrdLineItemAry(n, 92) = "False"
                    v_cOrdLineItemAry(n, 93) = "000"

                    ' The cancel marker is set before the dialog opens. After the dialog, a slot
                    ' 99 still equal to "C" is treated as a cancel, so a confirmed edit must
                    ' replace it.
                    v_cOrdLineItemAry(n, 99) = "C"
                    Exit For
                End If
            Next
        End With

        ' An empty (0, 0) means no row matched. The method then shows an OK-only message through
        ' the shared v_Msg and v_MsgIcon and returns with nothing changed.
        If ValidationUtilities.f_IsStringEmpty(v_cOrdLineItemAry(0, 0)) Then
            v_Msg = "Unable to locate Detail Record... Please try again..."
            v_MsgIcon = 1
            p_GetOkOnly()
            Exit Sub
        End If

        ' The Using block disposes the editor once ShowDialog returns. The editor gets the mode,
        ' the invoice number and the company text, and it passes its results back only through the
        ' shared array.
        Using OrdLineItemsForm As New OrdLineItems
            OrdLineItemsForm.ReceiveVars(cDoWhat, m_InvNoTextBox.Text, m_CompanyTextBox.Text)
            OrdLineItemsForm.TopLevel = True
            OrdLineItemsForm.ShowDialog()
        End Using

        '   If user hits cancel on line entry, mark a new line as deleted

        If v_cOrdLineItemAry(0, 99) = "C" Then

            ' Only an added line is marked deleted on cancel. It stays in DetailKit with
            ' c_statcode "D". A cancelled edit of an existing line leaves the row untouched.
            If cDoWhat = "A" Then  '  Add Line Item

                With OrdersDataSet.DetailKit
                    For Each DetailRow As DataRow In .Rows
                        If DetailRow("c_keyid") = cKeyID Then
                            DetailRow("c_statcode") = "D"
                            ' Both cancel paths return before the totals, buttons and remembered
                            ' measurements are updated.
                            Exit Sub
                        End If
                    Next
                End With

            End If

            ' A cancelled edit of an existing line ends here, so no flags are set and no totals
            ' are recalculated.
            Exit Sub
        End If

        ' These flags are set only on the confirmed path, which tells later code that totals need
        ' updating and that saving is allowed.
        vp_UpdTotals = True
        vp_AllowSaveAll = True

        ' The row is found again by the same key and written back from the editor's slots. Key,
        ' invoice, warehouse, customer, ship-to, item number, status, order type and the date
        ' slots 45 and 46 are never written back, so the editor cannot change them here.
        With Me.OrdersDataSet.DetailKit
            For Each DetailRow As DataRow In .Rows
                If DetailRow("c_keyid") = cKeyID Then
                    DetailRow("c_descrip") = v_cOrdLineItemAry(n, 6)
                    DetailRow("c_qtyord") = v_cOrdLineItemAry(n, 7)
                    DetailRow("c_qtyship") = v_cOrdLineItemAry(n, 8)
                    DetailRow("c_qtyship") = v_cOrdLineItemAry(n, 7)
                    DetailRow("c_qtyback") = v_cOrdLineItemAry(n, 9)
                    DetailRow("c_chopsize") = v_cOrdLineItemAry(n, 10)
                    DetailRow("c_aloc") = v_cOrdLineItemAry(n, 11)
                    DetailRow("c_aloc2") = v_cOrdLineItemAry(n, 12)
                    DetailRow("c_aloc3") = v_cOrdLineItemAry(n, 13)
                    DetailRow("c_aloc3") = v_cOrdLineItemAry(n, 7)
                    DetailRow("c_location") = v_cOrdLineItemAry(n, 14)
                    If Not Trim(v_cOrdLineItemAry(n, 14)) = "ZNULL" Then
                    End If
                    ' Slot 15 returns to c_usage unchanged in form, just as it was loaded.
                    DetailRow("c_usage") = v_cOrdLineItemAry(n, 15)

                    DetailRow("c_ship") = v_cOrdLineItemAry(n, 16)

                    DetailRow("c_footage") = v_cOrdLineItemAry(n, 17)
                    DetailRow("c_footage2") = v_cOrdLineItemAry(n, 18)
                    DetailRow("c_discamt") = v_cOrdLineItemAry(n, 19)
                    DetailRow("c_disc") = v_cOrdLineItemAry(n, 20)
                    DetailRow("c_uom") = v_cOrdLineItemAry(n, 21)
                    DetailRow("c_class") = v_cOrdLineItemAry(n, 22)
                    DetailRow("c_type") = v_cOrdLineItemAry(n, 23)
                    DetailRow("c_typesale") = v_cOrdLineItemAry(n, 24)

                    ' Slots 25 and 26 (c_typeorder and c_statcode) are skipped, so a confirmed
                    ' edit never changes a line's status here.
                    DetailRow("c_left1") = v_cOrdLineItemAry(n, 27)
                    DetailRow("c_left2") = v_cOrdLineItemAry(n, 28)
                    DetailRow("c_left3") = v_cOrdLineItemAry(n, 29)
                    DetailRow("c_right1") = v_cOrdLineItemAry(n, 30)
                    DetailRow("c_right2") = v_cOrdLineItemAry(n, 31)
                    DetailRow("c_right3") = v_cOrdLineItemAry(n, 32)
                    DetailRow("c_runitprice") = v_cOrdLineItemAry(n, 33)
                    DetailRow("c_funitprice") = v_cOrdLineItemAry(n, 34)
                    DetailRow("c_totprice") = v_cOrdLineItemAry(n, 35)
                    DetailRow("c_subtotal") = v_cOrdLineItemAry(n, 36)
                    DetailRow("c_sltax") = v_cOrdLineItemAry(n, 37)
                    DetailRow("c_totsale") = v_cOrdLineItemAry(n, 38)

                    ' Slot 39 is set to "False" at load time, and the editor's value is stored to
                    ' c_salestax here.
                    DetailRow("c_salestax") = v_cOrdLineItemAry(n, 39)
                    DetailRow("c_sttax") = v_cOrdLineItemAry(n, 40)
                    DetailRow("c_cttax") = v_cOrdLineItemAry(n, 41)
                    DetailRow("c_cytax") = v_cOrdLineItemAry(n, 42)
                    DetailRow("c_taxable") = v_cOrdLineItemAry(n, 43)
                    DetailRow("c_wholesale") = v_cOrdLineItemAry(n, 44)

                    ' Slots 45 and 46 are skipped, so the required and ship dates shown to the
                    ' editor are not written back.
                    DetailRow("c_discdep") = v_cOrdLineItemAry(n, 47)
                    DetailRow("c_comt1") = v_cOrdLineItemAry(n, 48)
                    DetailRow("c_comt2") = v_cOrdLineItemAry(n, 49)
                    DetailRow("c_comt3") = v_cOrdLineItemAry(n, 50)
                    DetailRow("c_shipfrom") = v_cOrdLineItemAry(n, 51)
                    DetailRow("c_cost") = v_cOrdLineItemAry(n, 52)
                    DetailRow("c_discounton") = v_cOrdLineItemAry(n, 53)
                    DetailRow("c_discid1") = v_cOrdLineItemAry(n, 54)
                    DetailRow("c_discid2") = v_cOrdLineItemAry(n, 55)
                    DetailRow("c_discid3") = v_cOrdLineItemAry(n, 56)
                    DetailRow("c_discid4") = v_cOrdLineItemAry(n, 57)
                    DetailRow("c_discid5") = v_cOrdLineItemAry(n, 58)
                    DetailRow("c_discid6") = v_cOrdLineItemAry(n, 59)
                    DetailRow("c_aprice1") = v_cOrdLineItemAry(n, 60)
                    DetailRow("c_aprice2") = v_cOrdLineItemAry(n, 61)
                    DetailRow("c_aprice3") = v_cOrdLineItemAry(n, 62)
                    DetailRow("c_aprice4") = v_cOrdLineItemAry(n, 63)
                    DetailRow("c_aprice5") = v_cOrdLineItemAry(n, 64)
                    DetailRow("c_aqty1") = v_cOrdLineItemAry(n, 65)
                    DetailRow("c_aqty2") = v_cOrdLineItemAry(n, 66)
                    DetailRow("c_aqty3") = v_cOrdLineItemAry(n, 67)
                    DetailRow("c_aqty4") = v_cOrdLineItemAry(n, 68)
                    DetailRow("c_aqty5") = v_cOrdLineItemAry(n, 69)
                    DetailRow("c_altqty") = v_cOrdLineItemAry(n, 70)
                    DetailRow("c_altid") = v_cOrdLineItemAry(n, 71)
                    DetailRow("c_outsidecut") = v_cOrdLineItemAry(n, 72)
                    DetailRow("c_sortlock") = v_cOrdLineItemAry(n, 73)
                    DetailRow("c_sortkey") = v_cOrdLineItemAry(n, 74)
                    DetailRow("c_itemkey") = v_cOrdLineItemAry(n, 75)
                    DetailRow("c_sortkey") = "ZZZ" & Trim(v_cOrdLineItemAry(n, 75))
                    DetailRow("c_sortkey") = "AAAA" & Trim(v_cOrdLineItemAry(n, 75)) & "Z"
                    DetailRow("c_done") = v_cOrdLineItemAry(n, 76)
                    DetailRow("c_done2") = v_cOrdLineItemAry(n, 77)
                    DetailRow("c_addon") = v_cOrdLineItemAry(n, 78)
                    DetailRow("c_invtkeyid") = v_cOrdLineItemAry(n, 79)
                    DetailRow("c_spare1") = v_cOrdLineItemAry(n, 80)
                    DetailRow("c_spare2") = v_cOrdLineItemAry(n, 81)
                    DetailRow("c_spare3") = v_cOrdLineItemAry(n, 82)
                    DetailRow("c_spare4") = v_cOrdLineItemAry(n, 83)
                    Exit For
                End If
            Next
        End With

        ' Keeps the editor's latest measurements and sale type in form-level variables. Slots 87
        ' to 89 of the next call's array are filled from these.
        vp_LastUSuInches2 = v_cOrdLineItemAry(0, 87)
        vp_LastMTuInches2 = v_cOrdLineItemAry(0, 88)
        vp_LastTypeSale = v_cOrdLineItemAry(0, 89)

        ' Totals are recalculated only after the row holds the edited values, so the recalculation
        ' sees the new quantities and prices.
        Me.ReCalTotal(False)
        Me.CmdsOnOff(True, False, False, True, True)  'now button 5 goes to enable save

        ' Moves the binding to the edited row, so the sale-type text box below shows that line's
        ' value.
        Me.DetailKitBindingSource.Position = Me.DetailKitBindingSource.Find("c_keyid", cKeyID)
        ' The first-measurement values are carried forward only when the edited line is a Chop or
        ' Join sale. For example, after a Chop line, the next load puts vp_LastUSuInches2 into
        ' slot 85; after any other sale type, slot 85 gets "".
        vp_LastUSuInches = ""
        vp_LastMTuInches = ""
        If Trim(Me.DetailC_typesaleTextBox.Text) = "Chop" Or
            Trim(Me.DetailC_typesaleTextBox.Text) = "Join" Then
            vp_LastUSuInches = vp_LastUSuInches2
            vp_LastMTuInches = vp_LastMTuInches2
        End If
        ' After an add, focus goes back to the add button, but only if it is enabled, ready for
        ' the next line.
        If cDoWhat = "A" Then
            If CmdAddItem.Enabled Then
                CmdAddItem.Focus()
            End If
        End If

    End Sub

End Class
