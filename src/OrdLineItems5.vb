Imports CustomReportsVB10C


Partial Public Class OrdLineItems
    Inherits System.Windows.Forms.Form

    Private Sub ApplyCmd_Click(sender As Object, e As EventArgs) Handles CmdApply.Click
        vp_InputHasChg2 = False
        Dim cKeyID As String
        ' The key is read before any edits so the committed row can be found in Details after
        ' EndEdit.
        cKeyID = DetailC_keyidTextBox.Text

        Dim cAloc As Decimal
        cAloc = 0.0
        Dim cAloc2 As Decimal
        cAloc2 = 0.0
        Dim cAloc3 As Decimal
        cAloc3 = 0.0

        ' TryParse leaves the target at zero when the text cannot be parsed, so a blank allocation
        ' field counts as 0 instead of raising an exception.
        Decimal.TryParse(DetailC_alocTextBox.Text, cAloc)
        Decimal.TryParse(DetailC_aloc2TextBox.Text, cAloc2)

        ' For example, an allocation of 10 and a second allocation of 3.5 give 6.5, shown as 6.50.
        ' If the second value is larger the result goes negative: 2 and 5 give -3.00. N2 uses the
        ' current culture, so 1234.5 shows as 1,234.50 under en-US.
        cAloc3 = cAloc - cAloc2
        DetailC_aloc3TextBox.Text = cAloc3.ToString("N2")

        ' Shipped and backordered quantities are reset on every apply, before EndEdit commits the
        ' controls.
        DetailC_qtybackTextBox.Text = "0.00"
        DetailC_qtyshipTextBox.Text = "0.00"

        ' These two discount flags are forced on every apply; the copy below records c_discid6 and
        ' c_discid5 in slots 59 and 58.
        DetailC_discid6TextBox.Text = "Y"
        DetailC_discid5CheckBox.CheckState = CheckState.Unchecked


        vp_LastTypeSale = Trim(DetailC_typesaleComboBox.Text)

        ' Location and type come from the item fields and must be copied before the sort key is
        ' built, because both branches below read these two text boxes.
        DetailC_locationTextBox.Text = Trim(ItemC_locationTextBox.Text)
        DetailC_typeTextBox.Text = Trim(ItemC_typeTextBox.Text)

        ' A checked sort lock leaves whatever key is already in DetailC_sortkeyTextBox untouched.
        If DetailC_sortlockCheckBox.CheckState = CheckState.Unchecked Then
            ' The first branch applies only when warehouse option 5 is on and the chop size text
            ' does not start with the 17-character outside-cut marker. Every other case, including
            ' outside cuts, falls through to the type-based key.
            If v_cWareHouseOpt(5) And Mid(DetailC_chopsizeTextBox.Text, 1, 17) <> "** OutSide Cut **" Then
                ' Later assignments win. The location key is replaced by characters 9 to 12 of the
                ' key id if either the license check or position 17 of v_UserDefaults matches; for
                ' example, key id ABCDEFGH1234 gives 1234. Mid returns an empty string when the
                ' key id is shorter than 9 characters.
                DetailC_sortkeyTextBox.Text = DetailC_locationTextBox.Text
                If v_ClientLicenseID = "001328" Then
                    DetailC_sortkeyTextBox.Text = Mid(DetailC_keyidTextBox.Text, 9, 4)
                End If

                If Mid(v_UserDefaults, 17, 1) = "Y" Then
                    DetailC_sortkeyTextBox.Text = Mid(DetailC_keyidTextBox.Text, 9, 4)
                End If
            Else
                ' The default key is the item type followed by the sale type, so Moulding sold as
                ' Chop gives MouldingChop.
                DetailC_sortkeyTextBox.Text = Trim(DetailC_typeTextBox.Text) & Trim(DetailC_typesaleComboBox.Text)

                ' For this license the item number replaces the sale type, and Glass items get a
                ' fixed prefix. The catalog test runs last, so a line matching both tests ends up
                ' with the AABGlass key.
                If v_ClientLicenseID = "001248" Then
                    DetailC_sortkeyTextBox.Text = Trim(DetailC_typeTextBox.Text) & Trim(DetailC_itemnoTextBox.Text)

                    If Trim(DetailC_typeTextBox.Text) = "Glass" Then
                        DetailC_sortkeyTextBox.Text = "AAAGlass" & Trim(DetailC_itemnoTextBox.Text)
                    End If
                    If Mid(ItemC_catalogTextBox.Text, 1, 6) = "100106" Then
                        DetailC_sortkeyTextBox.Text = "AABGlass" & Trim(DetailC_itemnoTextBox.Text)
                    End If
                End If

                ' This check runs after the license-specific ones, so for these three types the
                ' AAAA key overrides any earlier value. For example, item 5012 of type Custom Kit
                ' sold as Join gives AAAA5012Custom KitJoin.
                If Trim(DetailC_typeTextBox.Text) = "Custom Kit" Or Trim(DetailC_typeTextBox.Text) = "Finish-BOM" Or Trim(DetailC_typeTextBox.Text) = "Custom Frame" Then
                    DetailC_sortkeyTextBox.Text = "AAAA" & Trim(DetailC_itemnoTextBox.Text) & Trim(DetailC_typeTextBox.Text) & Trim(DetailC_typesaleComboBox.Text)
                End If
            End If
        End If

        ' Commits the pending binding edit so the Details row holds the values set above. The copy
        ' loop reads the row, not the controls, so without this it would copy pre-edit data.
        DetailsBindingSource.EndEdit()

        ' Both inch values are cleared first, so sales other than Chop and Join store empty
        ' strings in slots 85 and 86.
        vp_LastUSuInches = ""
        vp_LastMTuInches = ""
        If Trim(DetailC_typesaleComboBox.Text) = "Chop" Or Trim(DetailC_typesaleComboBox.Text) = "Join" Then
            vp_LastUSuInches = vp_LastUSuInches2
            vp_LastMTuInches = vp_LastMTuInches2
        End If

        Dim dtb1 As DataTable
        dtb1 = Me.OrdersDataSet.Details
        Dim i1 As Short
        ' i1 is never incremented, so the matching line is always written to row 0 of
        ' v_cOrdLineItemAry.
        i1 = 0
        ' The loop stops at the first row whose c_keyid equals cKeyID. If no row matches, nothing
        ' is copied and vp_IsSaved is untouched, but the form still closes.
        For Each row As DataRow In dtb1.Rows
            If row("c_keyid") = cKeyID Then
                ' Slot positions are fixed, with each index always holding the same column, so
                ' code reading the array depends on this order.
                v_cOrdLineItemAry(i1, 0) = row("c_keyid")
                v_cOrdLineItemAry(i1, 1) = row("c_invno")
                v_cOrdLineItemAry(i1, 2) = row("c_warehouse")
                v_cOrdLineItemAry(i1, 3) = row("c_custno")
                v_cOrdLineItemAry(i1, 4) = row("c_shipno")
                v_cOrdLineItemAry(i1, 5) = row("c_itemno")
                v_cOrdLineItemAry(i1, 6) = row("c_descrip")
                v_cOrdLineItemAry(i1, 7) = row("c_qtyord")

                v_cOrdLineItemAry(i1, 8) = row("c_qtyship")
                v_cOrdLineItemAry(i1, 9) = row("c_qtyback")

                ' Nullable columns are guarded with IsDBNull and fall back to a per-slot default:
                ' an empty string, None, N, 0.00 or 0.
                v_cOrdLineItemAry(i1, 10) = ""
                If IsDBNull(row("c_chopsize")) = False Then
                    v_cOrdLineItemAry(i1, 10) = row("c_chopsize")
                End If

                v_cOrdLineItemAry(i1, 11) = row("c_aloc")
                v_cOrdLineItemAry(i1, 12) = row("c_aloc2")
                v_cOrdLineItemAry(i1, 13) = row("c_aloc3")

                v_cOrdLineItemAry(i1, 14) = ""
                If IsDBNull(row("c_location")) = False Then
                    v_cOrdLineItemAry(i1, 14) = row("c_location")
                End If

                v_cOrdLineItemAry(i1, 15) = row("c_usage")
                ' Boolean columns are stored as the text True or False rather than as Boolean
                ' values.
                v_cOrdLineItemAry(i1, 16) = "False"
                If row("c_ship") = True Then
                    v_cOrdLineItemAry(i1, 16) = "True"
                End If

                v_cOrdLineItemAry(i1, 17) = row("c_footage")
                v_cOrdLineItemAry(i1, 18) = row("c_footage2")

                v_cOrdLineItemAry(i1, 19) = row("c_discamt")
                v_cOrdLineItemAry(i1, 20) = row("c_disc")
                v_cOrdLineItemAry(i1, 21) = row("c_uom")
                v_cOrdLineItemAry(i1, 22) = row("c_class")
                v_cOrdLineItemAry(i1, 23) = row("c_type")
                v_cOrdLineItemAry(i1, 24) = row("c_typesale")
                v_cOrdLineItemAry(i1, 25) = row("c_typeorder")
                v_cOrdLineItemAry(i1, 26) = row("c_statcode")
                v_cOrdLineItemAry(i1, 27) = row("c_left1")
                v_cOrdLineItemAry(i1, 28) = row("c_left2")
                v_cOrdLineItemAry(i1, 29) = row("c_left3")

                v_cOrdLineItemAry(i1, 30) = row("c_right1")
                v_cOrdLineItemAry(i1, 31) = row("c_right2")
                v_cOrdLineItemAry(i1, 32) = row("c_right3")

                v_cOrdLineItemAry(i1, 33) = row("c_runitprice")
                v_cOrdLineItemAry(i1, 34) = row("c_funitprice")

                v_cOrdLineItemAry(i1, 35) = row("c_totprice")
                v_cOrdLineItemAry(i1, 36) = row("c_subtotal")

                v_cOrdLineItemAry(i1, 37) = row("c_sltax")
                v_cOrdLineItemAry(i1, 38) = row("c_totsale")

                v_cOrdLineItemAry(i1, 39) = "False"
                If row("c_salestax") = True Then
                    v_cOrdLineItemAry(i1, 39) = "True"
                End If

                v_cOrdLineItemAry(i1, 40) = row("c_sttax")
                v_cOrdLineItemAry(i1, 41) = row("c_cttax")
                v_cOrdLineItemAry(i1, 42) = row("c_cytax")
                v_cOrdLineItemAry(i1, 43) = row("c_taxable")
                v_cOrdLineItemAry(i1, 44) = row("c_wholesale")

                v_cOrdLineItemAry(i1, 45) = row("c_dterequire")
                ' Slot 46 starts as the required date and is replaced only when a ship date is
                ' present.
                v_cOrdLineItemAry(i1, 46) = row("c_dterequire")
                If IsDBNull(row("c_dteship")) = False Then
                    v_cOrdLineItemAry(i1, 46) = row("c_dteship")
                End If

                v_cOrdLineItemAry(i1, 47) = row("c_discdep")
                v_cOrdLineItemAry(i1, 48) = ""
                v_cOrdLineItemAry(i1, 49) = ""
                v_cOrdLineItemAry(i1, 50) = ""
                If IsDBNull(row("c_comt1")) = False Then
                    v_cOrdLineItemAry(i1, 48) = row("c_comt1")
                End If
                If IsDBNull(row("c_comt2")) = False Then
                    v_cOrdLineItemAry(i1, 49) = row("c_comt2")
                End If
                If IsDBNull(row("c_comt3")) = False Then
                    v_cOrdLineItemAry(i1, 50) = row("c_comt3")
                End If

                v_cOrdLineItemAry(i1, 51) = row("c_shipfrom")

                v_cOrdLineItemAry(i1, 52) = row("c_cost")
                v_cOrdLineItemAry(i1, 53) = "False"
                If row("c_discounton") = True Then
                    v_cOrdLineItemAry(i1, 53) = "True"
                End If

                v_cOrdLineItemAry(i1, 54) = row("c_discid1")
                v_cOrdLineItemAry(i1, 55) = row("c_discid2")
                v_cOrdLineItemAry(i1, 56) = "N"
                If IsDBNull(row("c_discid3")) = False Then
                    v_cOrdLineItemAry(i1, 56) = row("c_discid3")
                End If

                v_cOrdLineItemAry(i1, 57) = row("c_discid4")
                v_cOrdLineItemAry(i1, 58) = "False"
                If row("c_discid5") = True Then
                    v_cOrdLineItemAry(i1, 58) = "True"
                End If

                v_cOrdLineItemAry(i1, 59) = row("c_discid6")

                v_cOrdLineItemAry(i1, 60) = row("c_aprice1")
                v_cOrdLineItemAry(i1, 61) = row("c_aprice2")
                v_cOrdLineItemAry(i1, 62) = row("c_aprice3")
                v_cOrdLineItemAry(i1, 63) = row("c_aprice4")
                v_cOrdLineItemAry(i1, 64) = row("c_aprice5")

                v_cOrdLineItemAry(i1, 65) = row("c_aqty1")
                v_cOrdLineItemAry(i1, 66) = row("c_aqty2")
                v_cOrdLineItemAry(i1, 67) = row("c_aqty3")
                v_cOrdLineItemAry(i1, 68) = row("c_aqty4")
                v_cOrdLineItemAry(i1, 69) = row("c_aqty5")
                v_cOrdLineItemAry(i1, 70) = row("c_altqty")
                v_cOrdLineItemAry(i1, 71) = row("c_altid")

                v_cOrdLineItemAry(i1, 72) = "False"
                If row("c_outsidecut") = True Then
                    v_cOrdLineItemAry(i1, 72) = "True"
                End If

                v_cOrdLineItemAry(i1, 73) = "False"
                If row("c_sortlock") = True Then
                    v_cOrdLineItemAry(i1, 73) = "True"
                End If

                v_cOrdLineItemAry(i1, 74) = "None"
                If IsDBNull(row("c_sortkey")) = False Then
                    v_cOrdLineItemAry(i1, 74) = row("c_sortkey")
                End If
                v_cOrdLineItemAry(i1, 75) = row("c_itemkey")

                v_cOrdLineItemAry(i1, 76) = "False"
                If row("c_done") = True Then
                    v_cOrdLineItemAry(i1, 76) = "True"
                End If

                v_cOrdLineItemAry(i1, 77) = "False"
                If row("c_done2") = True Then
                    v_cOrdLineItemAry(i1, 77) = "True"
                End If

                v_cOrdLineItemAry(i1, 78) = ""
                If IsDBNull(row("c_addon")) = False Then
                    v_cOrdLineItemAry(i1, 78) = row("c_addon")
                End If

                v_cOrdLineItemAry(i1, 79) = row("c_invtkeyid")
                v_cOrdLineItemAry(i1, 80) = "None"
                If IsDBNull(row("c_spare1")) = False Then
                    v_cOrdLineItemAry(i1, 80) = row("c_spare1")
                End If

                v_cOrdLineItemAry(i1, 81) = "False"
                If row("c_spare2") = True Then
                    v_cOrdLineItemAry(i1, 81) = "True"
                End If

                v_cOrdLineItemAry(i1, 82) = "0.00"
                If IsDBNull(row("c_spare3")) = False Then
                    v_cOrdLineItemAry(i1, 82) = row("c_spare3")
                End If

                v_cOrdLineItemAry(i1, 83) = "0"
                If IsDBNull(row("c_spare4")) = False Then
                    v_cOrdLineItemAry(i1, 83) = row("c_spare4")
                End If
                ' Slots 85 to 89 are filled from form fields rather than from the row.
                v_cOrdLineItemAry(i1, 85) = vp_LastUSuInches
                v_cOrdLineItemAry(i1, 86) = vp_LastMTuInches
                v_cOrdLineItemAry(i1, 87) = vp_LastUSuInches2
                v_cOrdLineItemAry(i1, 88) = vp_LastMTuInches2
                v_cOrdLineItemAry(i1, 89) = vp_LastTypeSale

                ' An S in slot 99 marks the array row as written by this handler.
                v_cOrdLineItemAry(i1, 99) = "S"
                vp_IsSaved = True
                Exit For
            End If


        Next
        ' Close runs whether or not a matching row was found.
        Me.Close()
    End Sub

    ''' <summary>
    ''' Runs the three set-up calls in this fixed order, passing True to SetUpDetailVars, False to
    ''' ItemSetAltOnOff, and True followed by three False values to ItemInputOnOff.
    ''' </summary>
    Private Sub CmdSetItem_Click(sender As Object, e As EventArgs) Handles CmdSetItem.Click
        SetUpDetailVars(True)
        ItemSetAltOnOff(False)

        ItemInputOnOff(True, False, False, False)
    End Sub

    ''' <summary>
    ''' Enables the Apply and Cancel buttons from their matching arguments.
    ''' </summary>
    Private Sub ItemCmdsOnOff(OnOffAdd As Boolean, OnOffApply As Boolean, OnOffCancel As Boolean, OnOffDelete As Boolean)

        CmdApply.Enabled = OnOffApply

        CmdCancelEdit.Enabled = OnOffCancel
    End Sub
End Class
