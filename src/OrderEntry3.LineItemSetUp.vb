Partial Public Class OrderEntry3
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Four flags pick which input group is live: OnOff covers description, sale type and discount;
    ''' ChopOn covers the left/right chop boxes and outside cut; QtyOrdOn covers quantity, discount,
    ''' final price, tax and comments; CutMat covers the mat-cut boxes. The Leave handler turns one
    ''' group on at a time, and an all-False call locks every group.
    ''' </summary>
    Private Sub ItemInputOnOff(ByVal OnOff As Boolean, ByVal ChopOn As Boolean, ByVal QtyOrdOn As Boolean, ByVal CutMat As Boolean)
        ' Cleared first, so a Leave of the sale-type combo caused by the Focus calls below exits
        ' early instead of validating again; it is set back at the end only if some group was
        ' enabled.
        vp_InputHasChg2 = False
        vp_CutMatsOn = CutMat

        DetailC_descripTextBox.Enabled = OnOff
        DetailC_typesaleComboBox.Enabled = OnOff
        DetailC_discountonCheckBox.Enabled = OnOff


        m_CutLeft1.Enabled = CutMat
        m_CutLeft2.Enabled = CutMat
        m_CutLeft3.Enabled = CutMat
        m_CutTop1.Enabled = CutMat
        m_CutTop2.Enabled = CutMat
        m_CutTop3.Enabled = CutMat

        m_CutRight1.Enabled = CutMat
        m_CutRight2.Enabled = CutMat
        m_CutRight3.Enabled = CutMat
        m_CutBot1.Enabled = CutMat
        m_CutBot2.Enabled = CutMat
        m_CutBot3.Enabled = CutMat

        DetailC_left1TextBox.Enabled = ChopOn
        DetailC_left2TextBox.Enabled = ChopOn
        DetailC_left3TextBox.Enabled = ChopOn
        DetailC_right1TextBox.Enabled = ChopOn
        DetailC_right2TextBox.Enabled = ChopOn
        DetailC_right3TextBox.Enabled = ChopOn
        DetailC_outsidecutCheckBox.Enabled = ChopOn
        ' A Square sale never allows an outside cut, even while the chop boxes are on.
        If Trim(DetailC_typesaleComboBox.Text) = "Square" Then
            DetailC_outsidecutCheckBox.Enabled = False
        End If

        ' The outside-cut box survives only if ChopOn is set, vp_LastUSuInches is non-empty,
        ' vp_LastTypeSale equals the current combo text and CutMat is off. For example, ChopOn
        ' with vp_LastTypeSale "Chop" and a combo reading "Join" disables it.
        If ChopOn = True And ValidationUtilities.f_IsStringEmpty(vp_LastUSuInches) = True Then
            DetailC_outsidecutCheckBox.Enabled = False
        End If
        If ChopOn = True And vp_LastTypeSale <> Trim(DetailC_typesaleComboBox.Text) Then
            DetailC_outsidecutCheckBox.Enabled = False
        End If
        If ChopOn = True And CutMat = True Then
            DetailC_outsidecutCheckBox.Enabled = False
        End If
        ' Cut mats use the chop-size boxes as well, so CutMat re-enables the left/right boxes even
        ' when ChopOn is False.
        If CutMat = True Then
            DetailC_left1TextBox.Enabled = CutMat
            DetailC_left2TextBox.Enabled = CutMat
            DetailC_left3TextBox.Enabled = CutMat
            DetailC_right1TextBox.Enabled = CutMat
            DetailC_right2TextBox.Enabled = CutMat
            DetailC_right3TextBox.Enabled = CutMat
        End If

        DetailC_qtyordTextBox.Enabled = QtyOrdOn
        DetailC_discTextBox.Enabled = QtyOrdOn
        DetailC_funitpriceTextBox.Enabled = QtyOrdOn

        ' GetChar is 1-based, so this reads the 36th option character; "N" locks the final unit
        ' price for every class except Misc.
        If GetChar(v_UsersOptions, 36) = "N" And Trim(DetailC_classTextBox.Text) <> "Misc" Then
            DetailC_funitpriceTextBox.Enabled = False
        End If
        ' The final price field stays in the Tab order only when it is enabled and the class is
        ' Misc; in every other case Tab skips it, even if it is enabled.
        If DetailC_funitpriceTextBox.Enabled = True And Trim(DetailC_classTextBox.Text) = "Misc" Then
            DetailC_funitpriceTextBox.TabStop = True
        Else
            DetailC_funitpriceTextBox.TabStop = False
        End If
        DetailC_salestaxCheckBox.Enabled = QtyOrdOn
        DetailC_comt1TextBox.Enabled = QtyOrdOn
        DetailC_comt2TextBox.Enabled = QtyOrdOn
        DetailC_comt3TextBox.Enabled = QtyOrdOn
        CmdComt1Detail.Enabled = QtyOrdOn
        CmdComt2Detail.Enabled = QtyOrdOn
        CmdComt3Detail.Enabled = QtyOrdOn

        ' The back-to-top link is disabled on every call, whatever the flags.
        m_BackToTopLink.Enabled = False

        ' Default sale type only for a new line with the description group on: index 5 in general;
        ' a Moulding class takes index 0, or index 1 when character 14 of v_UserDefaults is "N"; a
        ' Standard Unit class with altid "5" takes index 6.
        If OnOff = True AndAlso vp_AddingNewItem = True Then
            DetailC_typesaleComboBox.SelectedIndex = 5
            If Trim(DetailC_classTextBox.Text) = "Moulding" Then
                DetailC_typesaleComboBox.SelectedIndex = 0
                If Mid(v_UserDefaults, 14, 1) = "N" Then
                    DetailC_typesaleComboBox.SelectedIndex = 1
                End If
            End If
            If Trim(DetailC_classTextBox.Text) = "Standard Unit" AndAlso DetailC_altidTextBox.Text = "5" Then
                DetailC_typesaleComboBox.SelectedIndex = 6
            End If
        End If
        ' Each later Focus call overrides the earlier one, so focus priority is quantity, then
        ' chop left1, then mat-cut left1, then description.
        If OnOff = True Then
            DetailC_descripTextBox.Focus()
        End If
        If CutMat = True Then m_CutLeft1.Focus()
        If ChopOn = True Then DetailC_left1TextBox.Focus()
        If QtyOrdOn = True Then DetailC_qtyordTextBox.Focus()

        ' With all four flags False the flag stays False, so leaving the sale-type combo is not
        ' validated until some group is enabled again.
        If OnOff = True Or ChopOn = True Or QtyOrdOn = True Or CutMat = True Then
            vp_InputHasChg2 = True
        End If
    End Sub

    ''' <summary>
    ''' Builds the line key from the invoice number plus the last four digits of vp_KeyIDCount + 1,
    ''' zero-padded. For count 7, "8" becomes "00008", length 5, Mid from 2 gives "0008"; for count
    ''' 12345, "000012346" has length 9 and Mid from 6 gives "2346". The counter itself is not
    ''' changed here.
    ''' </summary>
    Private Sub f_SetNewKeyIDnow()
        Dim v_Key1 As String
        Dim v_Key2 As Int16
        v_Key1 = CStr(vp_KeyIDCount + 1)
        v_Key1 = "0" & "0" & "0" & "0" & Trim(v_Key1)
        v_Key2 = Len(Trim(v_Key1))
        DetailC_keyidTextBox.Text = C_invnoTextBox.Text & Mid(v_Key1, v_Key2 - 3, 4)
    End Sub

    ''' <summary>
    ''' "SetCode" makes a key that matches no recorded deleted code, "Empty" clears the record and
    ''' "AddCode" records the current key; any other argument does nothing.
    ''' </summary>
    Private Sub f_SetNewItemKeyID(ByVal v_SetID As String)
        Dim p_Count As Integer
        If v_SetID = "SetCode" Then
            Dim VGotKey As Boolean
            VGotKey = False
            ' Each pass rebuilds the key from the current count and scans slots 100 to 499;
            ' VGotKey is reset to True on every slot and stays True only if the scan ends without
            ' a match. For example, with count 2 and "0003" recorded, the count becomes 3 and the
            ' next pass yields "0004". On success the count is not advanced, so a repeat call with
            ' the same count returns the same key.
            Do
                f_SetNewKeyIDnow()
                For p_Count = 100 To 499
                    VGotKey = True
                    If vp_DeletedCodes(p_Count) = DetailC_keyidTextBox.Text Then

                        vp_KeyIDCount = vp_KeyIDCount + 1
                        VGotKey = False
                        Exit For
                    End If
                Next

            Loop Until VGotKey = True

            Exit Sub

        End If

        ' Only slots 100 to 499 are cleared; other indices keep whatever they held.
        If v_SetID = "Empty" Then
            For p_Count = 100 To 499
                vp_DeletedCodes(p_Count) = ""
            Next
            Exit Sub
        End If

        ' Stores the key now shown in DetailC_keyidTextBox in the first empty slot; when all 400
        ' slots are filled, the key is not recorded.
        If v_SetID = "AddCode" Then
            For p_Count = 100 To 499
                If ValidationUtilities.f_IsStringEmpty(vp_DeletedCodes(p_Count)) = True Then
                    vp_DeletedCodes(p_Count) = DetailC_keyidTextBox.Text
                    Exit For
                End If
            Next
            Exit Sub
        End If

    End Sub

    ''' <summary>
    ''' Resets every Detail control for a fresh line: header values are copied in, money fields
    ''' become "0.00", discount becomes "0.00000", and chop and alternate quantities become "0". The
    ''' line key is not set here; f_SetNewItemKeyID fills DetailC_keyidTextBox.
    ''' </summary>
    Private Sub f_SetUpDefaultLineItem()
        DetailC_invnoTextBox.Text = C_invnoTextBox.Text
        DetailC_warehouseTextBox.Text = C_warehouseTextBox.Text
        DetailC_custnoTextBox.Text = C_custnoTextBox.Text
        DetailC_shipnoTextBox.Text = C_shipnoTextBox.Text
        DetailC_itemnoTextBox.Text = ""
        DetailC_descripTextBox.Text = ""
        DetailC_qtyordTextBox.Text = "1.00"
        DetailC_qtyshipTextBox.Text = "0.00"
        DetailC_qtybackTextBox.Text = "0.00"
        DetailC_chopsizeTextBox.Text = ""
        DetailC_alocTextBox.Text = "0.00"
        DetailC_aloc2TextBox.Text = "0.00"
        DetailC_aloc3TextBox.Text = "0.00"
        DetailC_locationTextBox.Text = ""
        DetailC_usageTextBox.Text = "0.00"                     'detail_usage
        DetailC_shipCheckBox.CheckState = 0
        DetailC_footageTextBox.Text = "0.00"
        DetailC_footage2TextBox.Text = "0.00"
        DetailC_discamtTextBox.Text = "0.00"
        DetailC_discTextBox.Text = "0.00000"
        DetailC_uomTextBox.Text = ""
        DetailC_classTextBox.Text = ""
        DetailC_typeTextBox.Text = ""

        ' Index 0 is only a starting value; ItemInputOnOff replaces it with a class-based default
        ' when a new item is being added.
        DetailC_typesaleComboBox.SelectedIndex = 0
        DetailC_typeorderTextBox.Text = C_typeorderTextBox.Text
        DetailC_statcodeTextBox.Text = C_statcodeTextBox.Text
        DetailC_left1TextBox.Text = "0"
        DetailC_left2TextBox.Text = "0"
        DetailC_left3TextBox.Text = "0"

        DetailC_right1TextBox.Text = "0"
        DetailC_right2TextBox.Text = "0"
        DetailC_right3TextBox.Text = "0"

        DetailC_runitpriceTextBox.Text = "0.00"
        DetailC_funitpriceTextBox.Text = "0.00"
        DetailC_totpriceTextBox.Text = "0.00"
        DetailC_subtotalTextBox.Text = "0.00"                 'Sub Total Before Tax
        DetailC_sltaxTextBox.Text = "0.00"
        DetailC_totsaleTextBox.Text = "0.00" 'TOTAL Invoice
        DetailC_salestaxCheckBox.CheckState = 0
        DetailC_sttaxTextBox.Text = "0.00"
        DetailC_cttaxTextBox.Text = "0.00"
        DetailC_cytaxTextBox.Text = "0.00"
        DetailC_taxableTextBox.Text = "0.00"
        DetailC_wholesaleTextBox.Text = "0.00"
        ' The DateTimePicker's DateTime is turned into text by implicit conversion in the current
        ' culture, and the shipped date starts equal to the required date.
        DetailC_dterequireTextBox.Text = C_dterequireDateTimePicker.Value
        DetailC_dteshipTextBox.Text = C_dterequireDateTimePicker.Value 'Date Shipped
        DetailC_discdepTextBox.Text = "Item"
        DetailC_comt1TextBox.Text = ""
        DetailC_comt2TextBox.Text = ""
        DetailC_comt3TextBox.Text = ""
        ' Ship-from starts as the header warehouse code, then becomes the first of entries 0 to 49
        ' of v_cWarehouseCodes whose first three characters equal it. If none match, the bare
        ' header code stays.
        DetailC_shipfromTextBox.Text = C_warehouseTextBox.Text

        For v_Index As Int16 = 0 To 49
            If Mid(v_cWarehouseCodes(v_Index), 1, 3) = C_warehouseTextBox.Text Then
                DetailC_shipfromTextBox.Text = v_cWarehouseCodes(v_Index)
                Exit For
            End If
        Next


        DetailC_costTextBox.Text = "0.00"                      'Cost of an item_xprice
        ' Discount starts switched on, with discid1 to discid4 set to "N", discid5 unchecked and
        ' discid6 set to "Y".
        DetailC_discountonCheckBox.CheckState = 1
        DetailC_discid1TextBox.Text = "N"
        DetailC_discid2TextBox.Text = "N"
        DetailC_discid3TextBox.Text = "N"
        DetailC_discid4TextBox.Text = "N"
        DetailC_discid5CheckBox.CheckState = 0                'Disc ID5
        DetailC_discid6TextBox.Text = "Y"
        DetailC_aprice1TextBox.Text = "0.00"
        DetailC_aprice2TextBox.Text = "0.00"
        DetailC_aprice3TextBox.Text = "0.00"
        DetailC_aprice4TextBox.Text = "0.00"
        DetailC_aprice5TextBox.Text = "0.00"
        DetailC_aqty1TextBox.Text = "0"
        DetailC_aqty2TextBox.Text = "0"
        DetailC_aqty3TextBox.Text = "0"
        DetailC_aqty4TextBox.Text = "0"
        DetailC_aqty5TextBox.Text = "0"
        DetailC_altqtyTextBox.Text = "1"

        ' Altid "0" matches none of the "4" or "5" values the sale-type rules and defaults test
        ' for.
        DetailC_altidTextBox.Text = "0"
        DetailC_outsidecutCheckBox.CheckState = 0
        DetailC_sortlockCheckBox.CheckState = 0

        DetailC_sortkeyTextBox.Text = ""
        ' The item key starts as the literal "NOKEY" rather than empty, while the inventory key id
        ' starts empty.
        DetailC_itemkeyTextBox.Text = "NOKEY"
        DetailC_doneCheckBox.CheckState = 0

        DetailC_addonTextBox.Text = C_addonTextBox.Text                     ' Detail_Addon


        DetailC_invtkeyidTextBox.Text = ""
        DetailC_done2CheckBox.CheckState = 0
        DetailC_spare1TextBox.Text = "None"
        DetailC_spare2CheckBox.CheckState = 0
        DetailC_spare3TextBox.Text = "0.00"
        DetailC_spare4TextBox.Text = "0"

    End Sub

    ''' <summary>
    ''' Checks the chosen sale type against the item class when focus leaves the combo, but only
    ''' while vp_InputHasChg2 is True. Chop, Length, Join, Box and Split Box need class Moulding;
    ''' Units needs a non-Moulding class and altid other than "4"; Square needs a non-Moulding class
    ''' and altid "4"; Mat-Cut also needs type "Mats".
    ''' </summary>
    Private Sub Detail_TypeSaleCombo_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DetailC_typesaleComboBox.Leave
        If vp_InputHasChg2 = False Then Exit Sub
        Dim v_Error As Boolean = False
        ' The message is built before the check, with the trimmed class name, and is shown only
        ' when a rule fails.
        v_Msg = "This Type Sale is not available for this Item Class... " & Trim(DetailC_classTextBox.Text) & _
                "  Select Another!"

        ' Texts with no Case here pass without an error.
        Select Case Trim(DetailC_typesaleComboBox.Text)
            Case "Chop"
                'New version for moulding.....
                If Trim(DetailC_classTextBox.Text) <> "Moulding" Then
                    v_Error = True
                End If

            Case "Length"
                If Trim(DetailC_classTextBox.Text) <> "Moulding" Then
                    v_Error = True
                End If
            Case "Join"
                If Trim(DetailC_classTextBox.Text) <> "Moulding" Then
                    v_Error = True
                End If

            Case "Box"
                If Trim(DetailC_classTextBox.Text) <> "Moulding" Then
                    v_Error = True
                End If
            Case "Split Box"
                If Trim(DetailC_classTextBox.Text) <> "Moulding" Then
                    v_Error = True
                End If
            Case "Units"
                If Trim(DetailC_classTextBox.Text) = "Moulding" Then
                    v_Error = True
                End If

                If DetailC_altidTextBox.Text = "4" Then
                    v_Error = True
                End If
            Case "Square"
                If Trim(DetailC_classTextBox.Text) = "Moulding" Then
                    v_Error = True
                End If

                If DetailC_altidTextBox.Text <> "4" Then
                    v_Error = True
                End If
            ' A valid Mat-Cut turns on vp_CutMatsOn; whether valid or not, the combo then moves to
            ' index 5. Every text comparison further down sees item 5's text, not "Mat-Cut".
            Case "Mat-Cut"
                If Trim(DetailC_classTextBox.Text) = "Moulding" Then v_Error = True
                If DetailC_altidTextBox.Text = "4" Then v_Error = True
                If Trim(DetailC_typeTextBox.Text) <> "Mats" Then v_Error = True
                If Not v_Error Then vp_CutMatsOn = True
                DetailC_typesaleComboBox.SelectedIndex = 5

        End Select
        ' On failure the message is shown with icon 3 and focus goes back to the combo; no input
        ' groups change and vp_CutMatsOn keeps its earlier value.
        If v_Error = True Then
            v_MsgIcon = 3
            p_GetOkOnly()
            DetailC_typesaleComboBox.Focus()
        Else
            ' Sales that are not cut to size have their footage, chop size and left/right sizes
            ' reset; the flag is dropped during these writes and restored afterwards, so anything
            ' that reads vp_InputHasChg2 treats them as not typed by the user.
            If Trim(DetailC_typesaleComboBox.Text) = "Length" Or _
                Trim(DetailC_typesaleComboBox.Text) = "Box" Or _
                Trim(DetailC_typesaleComboBox.Text) = "Split Box" Or _
                Trim(DetailC_typesaleComboBox.Text) = "Units" Then

                vp_InputHasChg2 = False

                DetailC_footageTextBox.Text = "0.00"
                DetailC_chopsizeTextBox.Text = ""
                DetailC_left1TextBox.Text = "0"
                DetailC_left2TextBox.Text = "0"
                DetailC_left3TextBox.Text = "0"
                DetailC_right1TextBox.Text = "0"
                DetailC_right2TextBox.Text = "0"
                DetailC_right3TextBox.Text = "0"
                vp_InputHasChg2 = True
            End If
            ' The discount price is recalculated in every case except Chop or Join with a frame
            ' type other than "000"; for example, Chop with frame type "000" still recalculates.
            If Not ((Trim(DetailC_typesaleComboBox.Text) = "Chop" Or _
                Trim(DetailC_typesaleComboBox.Text) = "Join") And _
                Trim(ItemC_frmtypeTextBox.Text) <> "000") Then
                SetDiscountPrice()
            End If
            ' Tab states are reset through SetTabsOnOff only when an existing line is being
            ' edited, not while a new item is being added.
            If vp_AddingNewItem = False Then SetTabsOnOff(False, True, False, False, False, False, False)

            ' Picks the next input group: chop sizes for Chop, Square and Join; otherwise mat-cut
            ' boxes when vp_CutMatsOn is set, otherwise quantity and price. Each call passes OnOff
            ' False, so description and sale type become locked.
            If Trim(DetailC_typesaleComboBox.Text) = "Chop" Or _
                Trim(DetailC_typesaleComboBox.Text) = "Square" Or _
                Trim(DetailC_typesaleComboBox.Text) = "Join" Then
                ItemInputOnOff(False, True, False, False)     'oem 0n/Off, Chop on/off, Qty On/Off, CutMat On/Off
                Exit Sub
            End If

            If vp_CutMatsOn = True Then
                ItemInputOnOff(False, False, False, True)     'oem 0n/Off, Chop on/off, Qty On/Off, CutMat On/Off
            Else
                ItemInputOnOff(False, False, True, False)     'oem 0n/Off, Chop on/off, Qty On/Off, CutMat On/Off
            End If

        End If
    End Sub


End Class
