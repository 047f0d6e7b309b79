Partial Public Class Inventory
    Inherits System.Windows.Forms.Form
#Region "*^*^*  Initialize Form Variables  *^*^*"


#End Region


#Region "*^*^*  Update Current & Previous Year's Qty's little wonder :)  *^*^*"      '   BE CAREFUL WITH C&P
    ''' <summary>
    ''' Zeroes five groups of figure columns (c_curt, c_last, c_prev, c_curtq and c_lastq) on the
    ''' Inventory row whose c_keyid matches the hidden key box, then clears vp_UpdTabItems. It shows
    ''' a message box with its own name before doing any of this, so the user sees that text each
    ''' time it runs. The changes are made only to the row in InventoryDataSet; nothing here writes
    ''' them out.
    ''' </summary>
    Private Sub UpdTabPages()
        ' The key is read once, before the loop, from the hidden C_keyidTextBox. The match
        ' therefore uses whatever that box holds at call time, even though the user cannot see or
        ' edit it.
        Dim vl_ItemId As String = C_keyidTextBox.Text
        MsgBox("SHOULD NOT BE USED.. " & "UpdTabPages")
        With Me.InventoryDataSet.Inventory
            ' Every row is scanned in order rather than looked up by key, so the cost grows with
            ' the number of rows loaded into the table.
            For Each vl_Row As DataRow In .Rows
                ' Rows in the Deleted state are skipped because ADO.NET throws when the current
                ' values of a deleted row are read through Item. A deleted row with the same key
                ' is passed over and the search goes on to live rows.
                If vl_Row.RowState <> DataRowState.Deleted Then
                    ' The match is on c_keyid alone. Because of the Exit For below, only the first
                    ' live row with this key is reset.
                    If vl_Row.Item("c_keyid") = vl_ItemId Then
                        ' The c_curt group runs from 01 to 13, one more than the c_last and c_prev
                        ' groups, which stop at 12. The matching c_curt13 and c_curtq13 boxes are
                        ' among those hidden in Form_Shown.
                        vl_Row.Item("c_curt01") = 0.0
                        vl_Row.Item("c_curt02") = 0.0
                        vl_Row.Item("c_curt03") = 0.0
                        vl_Row.Item("c_curt04") = 0.0
                        vl_Row.Item("c_curt05") = 0.0
                        vl_Row.Item("c_curt06") = 0.0
                        vl_Row.Item("c_curt07") = 0.0
                        vl_Row.Item("c_curt08") = 0.0
                        vl_Row.Item("c_curt09") = 0.0
                        vl_Row.Item("c_curt10") = 0.0
                        vl_Row.Item("c_curt11") = 0.0
                        vl_Row.Item("c_curt12") = 0.0
                        vl_Row.Item("c_curt13") = 0.0

                        ' c_last01 to c_last12 are set to zero the same way, twelve columns in
                        ' all.
                        vl_Row.Item("c_last01") = 0.0
                        vl_Row.Item("c_last02") = 0.0
                        vl_Row.Item("c_last03") = 0.0
                        vl_Row.Item("c_last04") = 0.0
                        vl_Row.Item("c_last05") = 0.0
                        vl_Row.Item("c_last06") = 0.0
                        vl_Row.Item("c_last07") = 0.0
                        vl_Row.Item("c_last08") = 0.0
                        vl_Row.Item("c_last09") = 0.0
                        vl_Row.Item("c_last10") = 0.0
                        vl_Row.Item("c_last11") = 0.0
                        vl_Row.Item("c_last12") = 0.0

                        ' c_prev01 to c_prev12 are zeroed here. The c_prevq columns, whose boxes
                        ' Form_Shown hides, are not touched anywhere in this method, so they keep
                        ' their values.
                        vl_Row.Item("c_prev01") = 0.0
                        vl_Row.Item("c_prev02") = 0.0
                        vl_Row.Item("c_prev03") = 0.0
                        vl_Row.Item("c_prev04") = 0.0
                        vl_Row.Item("c_prev05") = 0.0
                        vl_Row.Item("c_prev06") = 0.0
                        vl_Row.Item("c_prev07") = 0.0
                        vl_Row.Item("c_prev08") = 0.0
                        vl_Row.Item("c_prev09") = 0.0
                        vl_Row.Item("c_prev10") = 0.0
                        vl_Row.Item("c_prev11") = 0.0
                        vl_Row.Item("c_prev12") = 0.0

                        ' The c_curtq group, like c_curt, has thirteen columns, 01 to 13.
                        vl_Row.Item("c_curtq01") = 0.0
                        vl_Row.Item("c_curtq02") = 0.0
                        vl_Row.Item("c_curtq03") = 0.0
                        vl_Row.Item("c_curtq04") = 0.0
                        vl_Row.Item("c_curtq05") = 0.0
                        vl_Row.Item("c_curtq06") = 0.0
                        vl_Row.Item("c_curtq07") = 0.0
                        vl_Row.Item("c_curtq08") = 0.0
                        vl_Row.Item("c_curtq09") = 0.0
                        vl_Row.Item("c_curtq10") = 0.0
                        vl_Row.Item("c_curtq11") = 0.0
                        vl_Row.Item("c_curtq12") = 0.0
                        vl_Row.Item("c_curtq13") = 0.0

                        ' The c_lastq group, like c_last, stops at 12.
                        vl_Row.Item("c_lastq01") = 0.0
                        vl_Row.Item("c_lastq02") = 0.0
                        vl_Row.Item("c_lastq03") = 0.0
                        vl_Row.Item("c_lastq04") = 0.0
                        vl_Row.Item("c_lastq05") = 0.0
                        vl_Row.Item("c_lastq06") = 0.0
                        vl_Row.Item("c_lastq07") = 0.0
                        vl_Row.Item("c_lastq08") = 0.0
                        vl_Row.Item("c_lastq09") = 0.0
                        vl_Row.Item("c_lastq10") = 0.0
                        vl_Row.Item("c_lastq11") = 0.0
                        vl_Row.Item("c_lastq12") = 0.0

                        ' Leaving after the first match treats the key as unique. A second live
                        ' row with the same c_keyid is left untouched.
                        Exit For
                    End If
                End If
            Next
        End With
        ' This flag is cleared whether or not a row matched, so an unknown key still ends the
        ' pending update.
        vp_UpdTabItems = False
    End Sub
#End Region

#Region "*^*^*  Variables Adjustments  *^*^*"
    ''' <summary>
    ''' Copies the stored stock figures from the C_ boxes into the m_ boxes on the stock tab, works
    ''' out available stock, and splits the popcode into the two chop-size limits. Only text is
    ''' copied, so a later edit to a C_ box does not show in its m_ box until this runs again.
    ''' </summary>
    Private Sub Set_mVariables()
        Dim nAvenc1 As Decimal = 0
        ' TryParse leaves zero when the text is blank or not a number, so a bad on-hand entry
        ' counts as 0 here and raises no error.
        Decimal.TryParse(C_onhandTextBox.Text, nAvenc1)
        Dim m_Enc1 As Decimal = 0
        Decimal.TryParse(C_alocTextBox.Text, m_Enc1)
        ' Available stock is on hand less allocated. For example, on hand "12.5" and allocated "3"
        ' give 9.5, and a blank on hand with allocated "3" gives -3, which is shown as it stands.
        nAvenc1 = nAvenc1 - m_Enc1
        ' N2 formats with the current culture's separators. Under US settings 9.5 becomes "9.50"
        ' and 1234.5 becomes "1,234.50", so this box can hold group separators that the raw C_
        ' values do not.
        m_AvailableTextBox.Text = nAvenc1.ToString("N2")
        ' These three boxes are plain text copies, so a value that failed to parse above still
        ' appears here exactly as typed.
        m_reorderTextBox.Text = C_reorderTextBox.Text
        m_onhandTextBox.Text = C_onhandTextBox.Text
        m_onorderTextBox.Text = C_onorderTextBox.Text
        ' The copy is reset to Unchecked and then set to Checked only when the source's Checked
        ' property is true. Checked is also true for the Indeterminate state, so an indeterminate
        ' source shows as checked here, and the copy itself is never indeterminate.
        m_pointlockCheckBox.CheckState = CheckState.Unchecked
        If C_pointlockCheckBox.Checked = True Then
            m_pointlockCheckBox.CheckState = CheckState.Checked
        End If
        m_dtepoetaTextBox.Text = C_dtepoetaTextBox.Text '09/12/07
        m_alocTextBox.Text = C_alocTextBox.Text '09/12/07
        ' Both limits are cleared before the split. A ZNULL popcode, or a value left over from the
        ' previous record, therefore leaves them blank.
        m_LeftLimitChr.Text = ""
        m_RightLimitChr.Text = ""
        ' The ZNULL marker is compared after Trim, so a padded "ZNULL  " also means the item has
        ' no limits.
        If Trim(C_popcodeTextBox.Text) <> "ZNULL" Then
            ' The split is fixed-width, three characters each. For example, popcode "012024" gives
            ' left "012" and right "024". A shorter popcode gives a short or empty right part:
            ' "0120" gives "012" and "0".
            m_LeftLimitChr.Text = Mid(C_popcodeTextBox.Text, 1, 3)
            m_RightLimitChr.Text = Mid(C_popcodeTextBox.Text, 4, 3)
        End If
    End Sub
#End Region

#Region "*^*^*  Define Form Open Settings  *^*^*"
    ''' <summary>
    ''' Runs on Shown, which Windows Forms raises once, when the form is first displayed. It hides
    ''' bookkeeping, adjustment, spare and detail boxes. Only Visible changes, so their Text is
    ''' still read and written by code: UpdTabPages reads C_keyidTextBox, Set_mVariables reads
    ''' C_popcodeTextBox, and p_SetApplyInvt writes C_lstsyncTextBox while it is hidden.
    ''' </summary>
    Private Sub Form_Shown(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Shown
        'Form Not Visible Status Cases ==================================================
        C_keyidTextBox.Visible = False
        C_lstsyncTextBox.Visible = False
        ' The Adjust boxes are hidden along with m_AdjustOldOnHandTextBox. That box is the
        ' baseline ValidInput compares the on-hand box against to decide whether a reason note is
        ' needed.
        C_AdjustitemnoTextBox.Visible = False
        C_AdjustkeyidTextBox.Visible = False
        C_AdjustnewonhandTextBox.Visible = False
        C_AdjustnoteTextBox.Visible = False
        C_AdjustoldonhandTextBox.Visible = False
        C_AdjustpostdteTextBox.Visible = False
        C_AdjustuseridTextBox.Visible = False
        C_AdjustvaronhandTextBox.Visible = False
        C_AdjustwarehouseTextBox.Visible = False
        m_AdjustOldOnHandTextBox.Visible = False
        ' These two boxes hold the thirteenth period of the c_curt and c_curtq groups, the only
        ' groups that reach 13.
        C_curt13TextBox.Visible = False
        C_curtq13TextBox.Visible = False
        C_spare1TextBox.Visible = False
        C_spare2TextBox.Visible = False
        ' C_spare3CheckBox is hidden, yet p_SetApplyInvt still requires it to be out of the
        ' indeterminate state for items whose number starts with SHIPPING. While it is hidden, the
        ' user cannot change it by clicking.
        C_spare3CheckBox.Visible = False
        C_spare4TextBox.Visible = False
        ' All twelve prevq boxes are hidden, matching the c_prevq columns that UpdTabPages leaves
        ' alone.
        C_prevq01TextBox.Visible = False
        C_prevq02TextBox.Visible = False
        C_prevq03TextBox.Visible = False
        C_prevq04TextBox.Visible = False
        C_prevq05TextBox.Visible = False
        C_prevq06TextBox.Visible = False
        C_prevq07TextBox.Visible = False
        C_prevq08TextBox.Visible = False
        C_prevq09TextBox.Visible = False
        C_prevq10TextBox.Visible = False
        C_prevq11TextBox.Visible = False
        C_prevq12TextBox.Visible = False
        ' The popcode itself is never shown. Its content reaches the user only as the two limit
        ' boxes that Set_mVariables fills.
        C_popcodeTextBox.Visible = False
        ' The Detail and Item prefixed boxes are hidden as a set. Their values stay available to
        ' code, but the user cannot edit them on this screen.
        DetailC_classTextBox.Visible = False
        DetailC_keyidTextBox.Visible = False
        DetailC_altidTextBox.Visible = False
        DetailC_altqtyTextBox.Visible = False
        DetailC_costTextBox.Visible = False
        DetailC_invtkeyidTextBox.Visible = False
        DetailC_itemkeyTextBox.Visible = False
        DetailC_sortkeyTextBox.Visible = False
        DetailC_sortlockCheckBox.Visible = False
        DetailC_discamtTextBox.Visible = False
        DetailC_typeTextBox.Visible = False
        ItemC_keyidTextBox.Visible = False
        ItemC_classTextBox.Visible = False
        ItemC_frmtypeTextBox.Visible = False
        ItemC_costTextBox.Visible = False
        ItemC_iwidthTextBox.Visible = False
    End Sub
#End Region
#Region "*^*^*  Define Form Leave Settings  *^*^*"

#End Region

#Region "*^*^*  Determining Status of Apply Button  *^*^*"
    ''' <summary>
    ''' One handler shared by many controls re-runs the apply test after user edits. Check boxes are
    ''' wired through Click rather than CheckedChanged, so setting Checked from code does not
    ''' trigger it. TextChanged and SelectedIndexChanged also fire on changes made by code, which is
    ''' why nothing happens unless vp_InputHasChg is set.
    ''' </summary>
    Private Sub AnyTextChanged(ByVal sender As Object, ByVal e As EventArgs) _
    Handles _
    C_activeCheckBox.Click, _
    C_altdisc1CheckBox.Click, _
    C_altdisc2CheckBox.Click, _
    C_altdisc3CheckBox.Click, _
    C_altdisc4CheckBox.Click, _
    C_altitemsTextBox.TextChanged, _
    C_altuom1ComboBox.SelectedIndexChanged, _
    C_altuom2ComboBox.SelectedIndexChanged, _
    C_altuom3ComboBox.SelectedIndexChanged, _
    C_altvpn1TextBox.TextChanged, _
    C_altvpn2TextBox.TextChanged, _
    C_altvpn3TextBox.TextChanged, _
    C_auxitemnoTextBox.TextChanged, _
    C_colorComboBox.SelectedIndexChanged, _
    C_discontinuedCheckBox.Click, _
    C_dtelstpoTextBox.TextChanged, _
    C_dtepoetaTextBox.TextChanged, _
    C_frmtypeComboBox.SelectedIndexChanged, _
    C_iwidthComboBox.SelectedIndexChanged, _
    C_misc01TextBox.TextChanged, _
    C_misc02TextBox.TextChanged, _
    C_misc03TextBox.TextChanged, _
    C_misc04TextBox.TextChanged, _
    C_misc05TextBox.TextChanged, _
    C_mcheightTextBox.TextChanged, _
    C_mcrabbetTextBox.TextChanged, _
    C_mcwidthTextBox.TextChanged, _
    C_nonstockCheckBox.Click, _
    C_notesTextBox.TextChanged, _
    C_pointlockCheckBox.Click, _
    C_pouomComboBox.SelectedIndexChanged, _
    C_spare3CheckBox.Click, _
    C_taxableCheckBox.Click, _
    C_uomComboBox.SelectedIndexChanged, _
    C_vpartnoTextBox.TextChanged, _
    C_webimageTextBox.TextChanged, _
    C_webtypeComboBox.SelectedIndexChanged, _
    C_websiteCheckBox.Click

        If vp_InputHasChg Then
            p_SetApplyInvt()
        End If
        'bottom of  anytextchanged
    End Sub
    ''' <summary>
    ''' Decides whether the record can be saved. It starts from enabled and clears that for each
    ''' failing check, with no early exit, so every check runs on every call. On a pass it turns
    ''' CmdApply on and sets vp_IsApplyOn and the update stamps; on a failure it turns both back
    ''' off.
    ''' </summary>
    Private Sub p_SetApplyInvt()
        If vp_InputHasChg Then
            ' Indeterminate is the third state of a three-state check box. Any listed box left in
            ' that state blocks saving, so each one must be settled to checked or unchecked first.
            Dim vt_IsEnabled As Boolean = True
            'Option button
            If C_activeCheckBox.CheckState = CheckState.Indeterminate Then
                vt_IsEnabled = False
            End If
            ' Only item numbers whose first eight characters are SHIPPING need the hidden spare3
            ' box settled. A shorter item number makes Mid return the whole number, which cannot
            ' equal the eight-letter text.
            If Mid(C_itemnoTextBox.Text, 1, 8) = "SHIPPING" Then
                If C_spare3CheckBox.CheckState = CheckState.Indeterminate Then
                    vt_IsEnabled = False
                End If
            End If
            If C_discontinuedCheckBox.CheckState = CheckState.Indeterminate Then
                vt_IsEnabled = False
            End If
            If C_taxableCheckBox.CheckState = CheckState.Indeterminate Then
                vt_IsEnabled = False
            End If
            If C_nonstockCheckBox.CheckState = CheckState.Indeterminate Then
                vt_IsEnabled = False
            End If
            If C_websiteCheckBox.CheckState = CheckState.Indeterminate Then
                vt_IsEnabled = False
            End If
            If C_altdisc1CheckBox.CheckState = CheckState.Indeterminate Then
                vt_IsEnabled = False
            End If
            If C_altdisc2CheckBox.CheckState = CheckState.Indeterminate Then
                vt_IsEnabled = False
            End If
            If C_altdisc3CheckBox.CheckState = CheckState.Indeterminate Then
                vt_IsEnabled = False
            End If
            If C_altdisc4CheckBox.CheckState = CheckState.Indeterminate Then
                vt_IsEnabled = False
            End If
            If C_pointlockCheckBox.CheckState = CheckState.Indeterminate Then
                vt_IsEnabled = False
            End If
            'Blank field
            If f_IsStringEmpty(C_descripTextBox.Text) Then
                vt_IsEnabled = False
            End If
            ' Combo boxes are tested on their displayed Text, not on their selected index.
            If f_IsStringEmpty(C_classComboBox.Text) Then
                vt_IsEnabled = False
            End If
            If f_IsStringEmpty(C_colorComboBox.Text) Then
                vt_IsEnabled = False
            End If
            If f_IsStringEmpty(C_webtypeComboBox.Text) Then
                vt_IsEnabled = False
            End If
            If f_IsStringEmpty(C_typeComboBox.Text) Then
                vt_IsEnabled = False
            End If
            If f_IsStringEmpty(C_iwidthComboBox.Text) Then
                vt_IsEnabled = False
            End If
            If f_IsStringEmpty(C_uomComboBox.Text) Then
                vt_IsEnabled = False
            End If
            If f_IsStringEmpty(C_pouomComboBox.Text) Then
                vt_IsEnabled = False
            End If
            'Less than zero
            'Qty
            If f_IsLessThanZeroInt(C_qty1TextBox.Text) Then
                vt_IsEnabled = False
            End If
            If f_IsLessThanZeroInt(C_qty2TextBox.Text) Then
                vt_IsEnabled = False
            End If
            If f_IsLessThanZeroInt(C_qty3TextBox.Text) Then
                vt_IsEnabled = False
            End If
            If f_IsLessThanZeroInt(C_qty4TextBox.Text) Then
                vt_IsEnabled = False
            End If
            If f_IsLessThanZeroInt(C_qty5TextBox.Text) Then
                vt_IsEnabled = False
            End If
            'on order
            If f_IsLessThanOneInt(C_eoqTextBox.Text) Then
                ' EOQ and C_poaltqty are tested with f_IsLessThanOneInt rather than the zero test
                ' used for the other quantities. ValidInput applies the same stricter test to
                ' these two boxes.
                vt_IsEnabled = False
            End If
            If f_IsLessThanOneInt(C_poaltqtyTextBox.Text) Then
                vt_IsEnabled = False
            End If
            'Alt Qty
            If f_IsLessThanZeroInt(C_altqty1TextBox.Text) Then
                vt_IsEnabled = False
            End If
            If f_IsLessThanZeroInt(C_altqty2TextBox.Text) Then
                vt_IsEnabled = False
            End If
            If f_IsLessThanZeroInt(C_altqty3TextBox.Text) Then
                vt_IsEnabled = False
            End If
            If f_IsLessThanZeroInt(C_altqty4TextBox.Text) Then
                vt_IsEnabled = False
            End If
            'Prices
            If f_IsLessThanZeroDec(C_price1TextBox.Text) Then
                ' Prices and alt prices share the same decimal test; a blank or zero price is
                ' rejected only if f_IsLessThanZeroDec flags it.
                vt_IsEnabled = False
            End If
            If f_IsLessThanZeroDec(C_price2TextBox.Text) Then
                vt_IsEnabled = False
            End If
            If f_IsLessThanZeroDec(C_price3TextBox.Text) Then
                vt_IsEnabled = False
            End If
            If f_IsLessThanZeroDec(C_price4TextBox.Text) Then
                vt_IsEnabled = False
            End If
            If f_IsLessThanZeroDec(C_price5TextBox.Text) Then
                vt_IsEnabled = False
            End If
            'ALT Prices
            If f_IsLessThanZeroDec(C_altprice1TextBox.Text) Then
                vt_IsEnabled = False
            End If
            If f_IsLessThanZeroDec(C_altprice2TextBox.Text) Then
                vt_IsEnabled = False
            End If
            If f_IsLessThanZeroDec(C_altprice3TextBox.Text) Then
                vt_IsEnabled = False
            End If
            If f_IsLessThanZeroDec(C_altprice4TextBox.Text) Then
                vt_IsEnabled = False
            End If
            ' cost
            If f_IsLessThanZeroDec(C_avgboxTextBox.Text) Then
                ' The cost group also covers the five discounts, waste and shipping cost. The alt
                ' cost, reorder and on-order boxes, which ValidInput checks, are not part of this
                ' test.
                vt_IsEnabled = False
            End If
            If f_IsLessThanZeroDec(C_disc1TextBox.Text) Then
                vt_IsEnabled = False
            End If
            If f_IsLessThanZeroDec(C_disc2TextBox.Text) Then
                vt_IsEnabled = False
            End If
            If f_IsLessThanZeroDec(C_disc3TextBox.Text) Then
                vt_IsEnabled = False
            End If
            If f_IsLessThanZeroDec(C_disc4TextBox.Text) Then
                vt_IsEnabled = False
            End If
            If f_IsLessThanZeroDec(C_disc5TextBox.Text) Then
                vt_IsEnabled = False
            End If
            If f_IsLessThanZeroDec(C_wasteTextBox.Text) Then
                vt_IsEnabled = False
            End If
            If f_IsLessThanZeroDec(C_costTextBox.Text) Then
                vt_IsEnabled = False
            End If
            If f_IsLessThanZeroDec(C_costshpTextBox.Text) Then
                vt_IsEnabled = False
            End If
            ' And binds tighter than Or in Visual Basic, so this reads as Moulding, or Standard
            ' Unit with alt price 4 above zero. A Moulding item always needs both limits, whatever
            ' its alt price 4; a Standard Unit item needs them only when alt price 4 is, say,
            ' 2.50, and not when it is 0.
            If Trim(C_classComboBox.Text) = "Moulding" Or Trim(C_classComboBox.Text) = "Standard Unit" And f_IsGreaterThanZeroDec(C_altprice4TextBox.Text) Then
                ' The limit boxes are filled from the popcode by Set_mVariables, or typed after
                ' ValidInput enables them for a positive alt price 4.
                If Not f_IsValidInterger(m_LeftLimitChr.Text) Then
                    vt_IsEnabled = False
                End If
                If Not f_IsValidInterger(m_RightLimitChr.Text) Then
                    vt_IsEnabled = False
                End If

            End If
            ' While CmdAddNewRec is enabled, a passing result changes nothing: no flag, no button
            ' and no stamps.
            If Not CmdAddNewRec.Enabled Then
                If vt_IsEnabled Then
                    ' SelectedIndex is an Integer converted implicitly to String, so the first tab
                    ' gives "0". vp_IsApplyOn is set on any tab, but CmdApply is enabled only when
                    ' the first tab is showing.
                    Dim strSelectedIndex As String = TabControl1.SelectedIndex
                    vp_IsApplyOn = True
                    If strSelectedIndex = "0" Then ' Deal with Items Page Only
                        CmdApply.Enabled = True
                    End If
                    ' Both stamp boxes receive the same v_StrToDayDate value, read after
                    ' Main.f_GetStrDate(True) has run. The hidden sync stamp therefore always
                    ' moves together with the visible updated date.
                    Main.f_GetStrDate(True)
                    C_dteupdatedTextbox.Text = v_StrToDayDate
                    C_lstsyncTextBox.Text = v_StrToDayDate
                Else
                    vp_IsApplyOn = False
                    CmdApply.Enabled = False
                End If
            End If
        End If
    End Sub
    '9/5/09
    Private Sub ValidInput(ByVal sender As Object, ByVal e As EventArgs) _
        Handles C_descripTextBox.Validated, _
        C_costTextBox.Validated, _
        C_costshpTextBox.Validated, _
        C_altcost1TextBox.Validated, _
        C_altcost2TextBox.Validated, _
        C_altcost3TextBox.Validated, _
        C_type2TextBox.Validated, _
        C_price3TextBox.Validated, _
        C_price5TextBox.Validated, _
        C_altprice1TextBox.Validated, _
        C_altprice2TextBox.Validated, _
        C_altprice3TextBox.Validated, _
        C_altprice4TextBox.Validated, _
        C_price1TextBox.Validated, _
        C_price2TextBox.Validated, _
        C_price4TextBox.Validated, _
        C_altqty1TextBox.Validated, _
        C_altqty2TextBox.Validated, _
        C_altqty3TextBox.Validated, _
        C_altqty4TextBox.Validated, _
        C_eoqTextBox.Validated, _
        C_avgboxTextBox.Validated, _
        C_wasteTextBox.Validated, _
        C_qty1TextBox.Validated, _
        C_disc1TextBox.Validated, _
        C_qty2TextBox.Validated, _
        C_disc2TextBox.Validated, _
        C_qty3TextBox.Validated, _
        C_disc3TextBox.Validated, _
        C_qty4TextBox.Validated, _
        C_disc4TextBox.Validated, _
        C_qty5TextBox.Validated, _
        C_disc5TextBox.Validated, _
        C_vpartnoTextBox.Validated, _
        C_auxitemnoTextBox.Validated, _
        C_onhandTextBox.Validated, _
        C_reorderTextBox.Validated, _
        C_onorderTextBox.Validated, _
        C_ml1TextBox.Validated, _
        C_ml2TextBox.Validated, _
        C_ml3TextBox.Validated, _
        C_poaltqtyTextBox.Validated, _
        m_LeftLimitChr.Validated, _
        m_RightLimitChr.Validated
        'Do not execute while adding new record
        If vp_AddingNewItem Then
            ' Nothing is checked while vp_AddingNewItem is set. Fields filled in for a new record
            ' are neither validated nor used to enable apply from this handler.
            Exit Sub
        End If
        ' Runs after a wired box has lost focus and passed validation. It picks the rule from the
        ' sender's name prefix. On the first failure it shows v_Msg with icon 3 through
        ' p_GetOkOnly, puts focus back on the offending box and returns, which skips the apply
        ' test at the end.
        If vp_InputHasChg Then
            Dim sender1 As TextBox
            ' The sender is cast to TextBox only to read its Name; the cast throws if a wired
            ' control is not a TextBox.
            sender1 = CType(sender, TextBox)
            Dim w_Name As String = sender1.Name
            ' v_Msg is set ahead of each group, and the branches that follow share it until the
            ' next assignment. p_GetOkOnly is always called only after both v_Msg and v_MsgIcon
            ' are set.
            v_Msg = "Invalid Input - enter a numeric value from 0 to 9"
            '
            ' Input value is all we care about for msg ergo control and val
            '
            '==============And For Data Validation==============================
            If w_Name.StartsWith("C_ml1Text") Then
                If Not f_IsValidInterger(C_ml1TextBox.Text) Then
                    v_MsgIcon = 3
                    p_GetOkOnly()
                    C_ml1TextBox.Focus()
                    Exit Sub
                End If
            End If
            If w_Name.StartsWith("C_ml2Text") Then
                If Not f_IsValidInterger(C_ml2TextBox.Text) Then
                    v_MsgIcon = 3
                    p_GetOkOnly()
                    C_ml2TextBox.Focus()
                    Exit Sub
                End If
            End If
            If w_Name.StartsWith("C_ml3Text") Then
                If Not f_IsValidInterger(C_ml3TextBox.Text) Then
                    v_MsgIcon = 3
                    p_GetOkOnly()
                    C_ml3TextBox.Focus()
                    Exit Sub
                End If
                ' Once C_ml3TextBox passes its own test, C_ml2TextBox and C_ml3TextBox are checked
                ' as a pair. On failure focus goes to C_ml2TextBox, not the box just left.
                ' Validating C_ml2TextBox alone never runs this pair check, so an edit there is
                ' checked as a fraction only when C_ml3TextBox is next validated.
                If Not f_IsValidFraction(C_ml2TextBox.Text, C_ml3TextBox.Text) Then
                    v_Msg = "Invalid Fraction - Please enter a proper fraction from 1/8 to 31/32..."
                    v_MsgIcon = 3
                    p_GetOkOnly()
                    C_ml2TextBox.Focus()
                    Exit Sub
                End If

            End If
            v_Msg = "Invalid Input - Must be at least 3 characters long using proper keys"
            If w_Name.StartsWith("C_descrip") Then
                ' The description uses f_IsInputEmptyQ, whereas the part-number boxes below use
                ' f_IsInputEmpty.
                If Not f_IsInputEmptyQ(C_descripTextBox.Text) Then
                    v_MsgIcon = 3
                    p_GetOkOnly()
                    C_descripTextBox.Focus()
                    Exit Sub
                End If
            End If
            If w_Name.StartsWith("C_vpartnoText") Then
                ' A blank vendor part number is allowed and skips the check; only non-blank text
                ' must pass f_IsInputEmpty. The aux item number follows the same rule.
                If Not f_IsStringEmpty(C_vpartnoTextBox.Text) Then

                    If Not f_IsInputEmpty(C_vpartnoTextBox.Text) Then
                        v_MsgIcon = 3
                        p_GetOkOnly()
                        C_vpartnoTextBox.Focus()
                        Exit Sub
                    End If
                End If
            End If
            If w_Name.StartsWith("C_auxitemnoText") Then
                If Not f_IsStringEmpty(C_auxitemnoTextBox.Text) Then
                    If Not f_IsInputEmpty(C_auxitemnoTextBox.Text) Then
                        v_MsgIcon = 3
                        p_GetOkOnly()
                        C_auxitemnoTextBox.Focus()
                        Exit Sub
                    End If
                End If
            End If
            v_Msg = "Invalid Input - Must be at least 2 characters long"
            If w_Name.StartsWith("C_type2Text") Then
                ' C_type2TextBox is held to f_IsValidID2ad under the two-character message set
                ' just above.
                If Not f_IsValidID2ad(C_type2TextBox.Text) Then
                    v_MsgIcon = 3
                    p_GetOkOnly()
                    C_type2TextBox.Focus()
                    Exit Sub
                End If
            End If
            'should never have blank or zero in data field
            '10/04/01 Prices do not have to be zero
            v_Msg = "Invalid Input - Must be greater than ZERO and Not Blank..."
            ' Each price branch rejects only what f_IsLessThanZeroDec flags. The shared message
            ' text is not the rule; the function call is.
            If w_Name.StartsWith("C_price1") Then
                If f_IsLessThanZeroDec(C_price1TextBox.Text) Then
                    v_MsgIcon = 3
                    p_GetOkOnly()
                    C_price1TextBox.Focus()
                    Exit Sub
                End If
            End If
            If w_Name.StartsWith("C_price2") Then
                If f_IsLessThanZeroDec(C_price2TextBox.Text) Then
                    v_MsgIcon = 3
                    p_GetOkOnly()
                    C_price2TextBox.Focus()
                    Exit Sub
                End If
            End If
            If w_Name.StartsWith("C_price3") Then
                If f_IsLessThanZeroDec(C_price3TextBox.Text) Then
                    v_MsgIcon = 3
                    p_GetOkOnly()
                    C_price3TextBox.Focus()
                    Exit Sub
                End If
            End If
            If w_Name.StartsWith("C_price4") Then
                If f_IsLessThanZeroDec(C_price4TextBox.Text) Then
                    v_MsgIcon = 3
                    p_GetOkOnly()
                    C_price4TextBox.Focus()
                    Exit Sub
                End If
            End If
            If w_Name.StartsWith("C_price5") Then
                If f_IsLessThanZeroDec(C_price5TextBox.Text) Then
                    v_MsgIcon = 3
                    p_GetOkOnly()
                    C_price5TextBox.Focus()
                    Exit Sub
                End If
            End If
            If w_Name.StartsWith("C_altprice1") Then
                If f_IsLessThanZeroDec(C_altprice1TextBox.Text) Then
                    v_MsgIcon = 3
                    p_GetOkOnly()
                    C_altprice1TextBox.Focus()
                    Exit Sub
                End If
            End If
            If w_Name.StartsWith("C_altprice2") Then
                If f_IsLessThanZeroDec(C_altprice2TextBox.Text) Then
                    v_MsgIcon = 3
                    p_GetOkOnly()
                    C_altprice2TextBox.Focus()
                    Exit Sub
                End If
            End If
            If w_Name.StartsWith("C_altprice3") Then
                If f_IsLessThanZeroDec(C_altprice3TextBox.Text) Then
                    v_MsgIcon = 3
                    p_GetOkOnly()
                    C_altprice3TextBox.Focus()
                    Exit Sub
                End If
            End If
            If w_Name.StartsWith("C_altprice4") Then
                If f_IsLessThanZeroDec(C_altprice4TextBox.Text) Then
                    v_MsgIcon = 3
                    p_GetOkOnly()
                    C_altprice4TextBox.Focus()
                    Exit Sub
                ElseIf f_IsGreaterThanZeroDec(C_altprice4TextBox.Text) Then
                    ' This is for the "special" pricing page
                    ' When price is entered, you require two more numbers 
                    ' (See additional code on top of program.
                    ' Do not turn Left/Right Limit Chr and its labels off.

                    m_LeftLimitChr.TabStop = True
                    m_LeftLimitChr.Enabled = True
                    m_RightLimitChr.TabStop = True
                    m_RightLimitChr.Enabled = True
                    m_LeftLimitChr.Focus()
                End If
            End If
            ' The average box cost gets the same decimal test as the prices.
            If w_Name.StartsWith("C_avgbox") Then
                If f_IsLessThanZeroDec(C_avgboxTextBox.Text) Then
                    v_MsgIcon = 3
                    p_GetOkOnly()
                    C_avgboxTextBox.Focus()
                    Exit Sub
                End If
            End If
            'only items/existing need to be calculated 
            If w_Name.StartsWith("C_costText") Then
                ' Cost and shipping cost use the same decimal test that p_SetApplyInvt applies to
                ' them.
                If f_IsLessThanZeroDec(C_costTextBox.Text) Then
                    v_MsgIcon = 3
                    p_GetOkOnly()
                    C_costTextBox.Focus()
                    Exit Sub
                End If
            End If
            If w_Name.StartsWith("C_costshpText") Then
                If f_IsLessThanZeroDec(C_costshpTextBox.Text) Then
                    v_MsgIcon = 3
                    p_GetOkOnly()
                    C_costshpTextBox.Focus()
                    Exit Sub
                End If
            End If
            ' Reorder and on order are checked only here; p_SetApplyInvt does not test them.
            If w_Name.StartsWith("C_reorderText") Then
                If f_IsLessThanZeroDec(C_reorderTextBox.Text) Then
                    v_MsgIcon = 3
                    p_GetOkOnly()
                    C_reorderTextBox.Focus()
                    Exit Sub
                End If
            End If
            If w_Name.StartsWith("C_onorderText") Then
                If f_IsLessThanZeroDec(C_onorderTextBox.Text) Then
                    v_MsgIcon = 3
                    p_GetOkOnly()
                    C_onorderTextBox.Focus()
                    Exit Sub
                End If
            End If
            If w_Name.StartsWith("C_wasteText") Then
                If f_IsLessThanZeroDec(C_wasteTextBox.Text) Then
                    v_MsgIcon = 3
                    p_GetOkOnly()
                    C_wasteTextBox.Focus()
                    Exit Sub
                End If
            End If
            'Should never be have blank or zero in data field (Qty)
            If w_Name.StartsWith("C_eoqText") Then
                ' Like p_SetApplyInvt, this uses the less-than-one test for EOQ and C_poaltqty.
                If f_IsLessThanOneInt(C_eoqTextBox.Text) Then
                    v_MsgIcon = 3
                    p_GetOkOnly()
                    C_eoqTextBox.Focus()
                    Exit Sub
                End If
            End If
            If w_Name.StartsWith("C_poaltqtyText") Then
                If f_IsLessThanOneInt(C_poaltqtyTextBox.Text) Then
                    v_MsgIcon = 3
                    p_GetOkOnly()
                    C_poaltqtyTextBox.Focus()
                    Exit Sub
                End If
            End If
            If w_Name.StartsWith("C_altqty1") Then
                If f_IsLessThanZeroInt(C_altqty1TextBox.Text) Then
                    v_MsgIcon = 3
                    p_GetOkOnly()
                    C_altqty1TextBox.Focus()
                    Exit Sub
                End If
            End If
            If w_Name.StartsWith("C_altqty2") Then
                If f_IsLessThanZeroInt(C_altqty2TextBox.Text) Then
                    v_MsgIcon = 3
                    p_GetOkOnly()
                    C_altqty2TextBox.Focus()
                    Exit Sub
                End If
            End If
            If w_Name.StartsWith("C_altqty3") Then
                If f_IsLessThanZeroInt(C_altqty3TextBox.Text) Then
                    v_MsgIcon = 3
                    p_GetOkOnly()
                    C_altqty3TextBox.Focus()
                    Exit Sub
                End If
            End If
            If w_Name.StartsWith("C_altqty4") Then
                If f_IsLessThanZeroInt(C_altqty4TextBox.Text) Then
                    v_MsgIcon = 3
                    p_GetOkOnly()
                    C_altqty4TextBox.Focus()
                    Exit Sub
                End If
            End If
            ' Each quantity break is checked with the integer test, and its discount, next in
            ' order, with the decimal test.
            If w_Name.StartsWith("C_qty1") Then
                If f_IsLessThanZeroInt(C_qty1TextBox.Text) Then
                    v_MsgIcon = 3
                    p_GetOkOnly()
                    C_qty1TextBox.Focus()
                    Exit Sub
                End If
            End If
            If w_Name.StartsWith("C_disc1") Then
                'Prices do not have to be zero
                If f_IsLessThanZeroDec(C_disc1TextBox.Text) Then
                    v_MsgIcon = 3
                    p_GetOkOnly()
                    C_disc1TextBox.Focus()
                    Exit Sub
                End If
            End If
            If w_Name.StartsWith("C_qty2") Then
                If f_IsLessThanZeroInt(C_qty2TextBox.Text) Then
                    v_MsgIcon = 3
                    p_GetOkOnly()
                    C_qty2TextBox.Focus()
                    Exit Sub
                End If
            End If
            If w_Name.StartsWith("C_disc2") Then
                'Prices do not have to be zero
                If f_IsLessThanZeroDec(C_disc2TextBox.Text) Then
                    v_MsgIcon = 3
                    p_GetOkOnly()
                    C_disc2TextBox.Focus()
                    Exit Sub
                End If
            End If
            If w_Name.StartsWith("C_qty3") Then
                If f_IsLessThanZeroInt(C_qty3TextBox.Text) Then
                    v_MsgIcon = 3
                    p_GetOkOnly()
                    C_qty3TextBox.Focus()
                    Exit Sub
                End If
            End If
            If w_Name.StartsWith("C_disc3") Then
                'Prices do not have to be zero
                If f_IsLessThanZeroDec(C_disc3TextBox.Text) Then
                    v_MsgIcon = 3
                    p_GetOkOnly()
                    C_disc3TextBox.Focus()
                    Exit Sub
                End If
            End If
            If w_Name.StartsWith("C_qty4") Then
                If f_IsLessThanZeroInt(C_qty4TextBox.Text) Then
                    v_MsgIcon = 3
                    p_GetOkOnly()
                    C_qty4TextBox.Focus()
                    Exit Sub
                End If
            End If
            If w_Name.StartsWith("C_disc4") Then
                'Prices do not have to be zero
                If f_IsLessThanZeroDec(C_disc4TextBox.Text) Then
                    v_MsgIcon = 3
                    p_GetOkOnly()
                    C_disc4TextBox.Focus()
                    Exit Sub
                End If
            End If
            If w_Name.StartsWith("C_qty5") Then
                If f_IsLessThanZeroInt(C_qty5TextBox.Text) Then
                    v_MsgIcon = 3
                    p_GetOkOnly()
                    C_qty5TextBox.Focus()
                    Exit Sub
                End If
            End If
            If w_Name.StartsWith("C_disc5") Then
                'Prices do not have to be zero
                If f_IsLessThanZeroDec(C_disc5TextBox.Text) Then
                    v_MsgIcon = 3
                    p_GetOkOnly()
                    C_disc5TextBox.Focus()
                    Exit Sub
                End If
            End If
            'Decimal
            If w_Name.StartsWith("C_altcost1Text") Then
                ' The alt cost boxes get the decimal test here only; they play no part in enabling
                ' apply.
                If f_IsLessThanZeroDec(C_altcost1TextBox.Text) Then
                    v_MsgIcon = 3
                    p_GetOkOnly()
                    C_altcost1TextBox.Focus()
                    Exit Sub
                End If
            End If
            If w_Name.StartsWith("C_altcost2Text") Then
                If f_IsLessThanZeroDec(C_altcost2TextBox.Text) Then
                    v_MsgIcon = 3
                    p_GetOkOnly()
                    C_altcost2TextBox.Focus()
                    Exit Sub
                End If
            End If
            If w_Name.StartsWith("C_altcost3Text") Then
                If f_IsLessThanZeroDec(C_altcost3TextBox.Text) Then
                    v_MsgIcon = 3
                    p_GetOkOnly()
                    C_altcost3TextBox.Focus()
                    Exit Sub
                End If
            End If
            If w_Name.StartsWith("C_onhandText") Then
                ' The comparison is on raw text, so an old value "10" and a new "10.00" count as a
                ' change. On any change the note box is enabled and focused, vp_ValidateEntry is
                ' set, and the handler returns before the apply test, leaving saving to wait on
                ' the note.
                If C_onhandTextBox.Text <> m_AdjustOldOnHandTextBox.Text Then ' Reason for onhand change
                    m_AdjustNoteTextBox.Enabled = True
                    m_AdjustNoteTextBox.Focus()
                    vp_ValidateEntry = True
                    Exit Sub
                End If
            End If

            ' The chop-size message covers both limit boxes. Each must pass f_IsValidInterger, the
            ' same test p_SetApplyInvt applies to them for Moulding and Standard Unit items.
            v_Msg = "Invalid Input (Chop Size) - enter a numeric value from 0 to 999"
            If w_Name.StartsWith("m_LeftLimitChr") Then
                If Not f_IsValidInterger(m_LeftLimitChr.Text) Then
                    v_MsgIcon = 3
                    p_GetOkOnly()
                    m_LeftLimitChr.Focus()
                    Exit Sub
                End If
            End If
            If w_Name.StartsWith("m_RightLimitChr") Then
                If Not f_IsValidInterger(m_RightLimitChr.Text) Then
                    v_MsgIcon = 3
                    p_GetOkOnly()
                    m_RightLimitChr.Focus()
                    Exit Sub
                End If
            End If

            ' The apply test is re-run only when vp_DidTextChg is set. The flag is then cleared,
            ' but every early Exit Sub above skips both steps, so a set flag survives a failed
            ' check and is acted on during a later pass that gets through.
            If vp_DidTextChg Then   ' Save button enabled only when something in text field changed...
                p_SetApplyInvt()
            End If
            vp_DidTextChg = False

        End If
    End Sub
#End Region

#Region "*^*^*  Detects change in the value of combobox selections  *^*^*"

    ''' <summary>
    ''' C_typeComboBox is not in the AnyTextChanged list, so its changes reach the apply test only
    ''' through this handler. The flag is cleared and set again, so it ends True as it started, and
    ''' then p_SetApplyInvt runs.
    ''' </summary>
    Private Sub C_typeComboBox_Changed(ByVal sender As Object, ByVal e As EventArgs) _
        Handles C_typeComboBox.SelectedIndexChanged

        If vp_InputHasChg Then
            vp_InputHasChg = False

            vp_InputHasChg = True

            p_SetApplyInvt()
        End If
    End Sub

#End Region
End Class
