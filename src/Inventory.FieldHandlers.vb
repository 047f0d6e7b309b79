Partial Public Class Inventory
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Resets pricing fields that do not apply to the newly chosen class. vp_InputHasChg is cleared
    ''' first so the writes below do not trigger AnyPriceChg or AnyLookUpChg, which would otherwise
    ''' stamp a price-change date or request a lookup. It is set back to True only after
    ''' SetClassFields has run.
    ''' </summary>
    Private Sub C_classComboBox_Changed(sender As Object, e As EventArgs) Handles C_classComboBox.SelectedIndexChanged
        If vp_InputHasChg Then
            vp_InputHasChg = False
            ' Every class except "Moulding" loses its per-unit prices 1, 2, 3 and 5, its waste
            ' factor and its frame type. So "Standard Unit" clears only this block, "Moulding"
            ' clears only the next one, and any other class clears both.
            If Trim(C_classComboBox.Text) <> "Moulding" Then
                C_price1TextBox.Text = "0.00"
                C_price2TextBox.Text = "0.00"
                C_price3TextBox.Text = "0.00"
                C_price5TextBox.Text = "0.00"
                C_wasteTextBox.Text = "0.00000"
                C_frmtypeComboBox.SelectedIndex = 0
            End If
            ' Every class except "Standard Unit" loses its alternate prices, quantities, discount
            ' flags, unit-of-measure choices and quantity-break table. The zero strings keep the
            ' decimal places the boxes normally hold.
            If Trim(C_classComboBox.Text) <> "Standard Unit" Then
                C_altprice1TextBox.Text = "0.00"
                C_altprice2TextBox.Text = "0.00"
                C_altprice3TextBox.Text = "0.00"
                C_altprice4TextBox.Text = "0.00"
                C_altqty1TextBox.Text = "0"
                C_altqty2TextBox.Text = "0"
                C_altqty3TextBox.Text = "0"
                C_altqty4TextBox.Text = "0"
                C_altdisc1CheckBox.CheckState = CheckState.Unchecked
                C_altdisc2CheckBox.CheckState = CheckState.Unchecked
                C_altdisc3CheckBox.CheckState = CheckState.Unchecked
                C_altdisc4CheckBox.CheckState = CheckState.Unchecked
                C_qty1TextBox.Text = "0"
                C_qty2TextBox.Text = "0"
                C_qty3TextBox.Text = "0"
                C_qty4TextBox.Text = "0"
                C_qty5TextBox.Text = "0"
                C_disc1TextBox.Text = "0.00000"
                C_disc2TextBox.Text = "0.00000"
                C_disc3TextBox.Text = "0.00000"
                C_disc4TextBox.Text = "0.00000"
                C_disc5TextBox.Text = "0.00000"
                C_altuom1ComboBox.SelectedIndex = 0
                C_altuom2ComboBox.SelectedIndex = 0
                C_altuom3ComboBox.SelectedIndex = 0
            End If
            SetClassFields(True)
            vp_InputHasChg = True
            ' Runs only when the class handler really acted, so changes made while vp_InputHasChg
            ' is False never reach it.
            p_SetApplyInvt()
        End If
    End Sub
    ''' <summary>
    ''' Marks a typed change in one of the lookup fields by raising vp_ValidateEntry. The matching
    ''' Validated handler then opens a lookup only when the text has actually changed, not whenever
    ''' focus simply passes through the field.
    ''' </summary>
    Private Sub AnyLookUpChg(sender As System.Object, e As System.EventArgs) Handles _
                C_locationTextBox.TextChanged, _
                C_vendnoTextBox.TextChanged, _
                C_catalogTextBox.TextChanged, _
                C_altvnd1TextBox.TextChanged, _
                C_altvnd2TextBox.TextChanged, _
                C_altvnd3TextBox.TextChanged
        If vp_InputHasChg Then
            Dim l_txtbox As String
            ' The sender's control name decides whether to raise the flag. Every handled box
            ' matches one of the prefixes below, so any edit made while vp_InputHasChg is set
            ' raises it.
            l_txtbox = DirectCast(sender, System.Windows.Forms.TextBox).Name
            If l_txtbox.StartsWith("C_locationTextBox") Then vp_ValidateEntry = True
            If l_txtbox.StartsWith("C_vendnoTextBox") Then vp_ValidateEntry = True
            If l_txtbox.StartsWith("C_catalogTextBox") Then vp_ValidateEntry = True
            If l_txtbox.StartsWith("C_frmtypeTextBox") Then vp_ValidateEntry = True
            If l_txtbox.StartsWith("C_altvnd1TextBox") Then vp_ValidateEntry = True
            If l_txtbox.StartsWith("C_altvnd2TextBox") Then vp_ValidateEntry = True
            If l_txtbox.StartsWith("C_altvnd3TextBox") Then vp_ValidateEntry = True
        End If
    End Sub
    ''' <summary>
    ''' On leaving the location box after an edit, opens the location lookup dialog and replaces the
    ''' typed text with the chosen code.
    ''' </summary>
    Private Sub C_locationTextBox_Validated(sender As Object, e As EventArgs) Handles C_locationTextBox.Validated
        If vp_ValidateEntry Then
            Dim l_LocationCode As String
            l_LocationCode = ""
            l_LocationCode = C_locationTextBox.Text
            ' The lookup opens only when the text is not empty and warehouse option 9 is on.
            ' Otherwise the typed text is kept as entered, and only the flag reset and
            ' p_SetApplyInvt below run.
            If Not f_IsStringEmpty(l_LocationCode) _
                    And v_cWareHouseOpt(9) = True Then
                ' Slot 5 carries the typed code into the dialog, and the result is read back from
                ' slot 5, row 1, once the dialog closes.
                Main.p_PassValuesC(5, l_LocationCode)
                Dim l_SelBarCode As String
                l_SelBarCode = "Location"
                Using l_LookUp2Sel As New LookUp2Sel
                    Call l_LookUp2Sel.ReceiveVars(l_SelBarCode)
                    l_LookUp2Sel.TopLevel = True
                    l_LookUp2Sel.ShowDialog()
                End Using
                C_locationTextBox.Text = Main.f_ReturnValuesC(5, 1)
            End If
            ' Cleared here because the write to the box above raises TextChanged again, which sets
            ' the flag once more.
            vp_ValidateEntry = False
            p_SetApplyInvt()
        End If
    End Sub
    ''' <summary>
    ''' One handler serves the main vendor and the three alternate vendors. The sender's name picks
    ''' which box is read and which is rewritten.
    ''' </summary>
    Private Sub AnyVendorLookUp(sender As Object, e As EventArgs) Handles _
                C_vendnoTextBox.Validated, C_altvnd2TextBox.Validated, _
                C_altvnd3TextBox.Validated, C_altvnd1TextBox.Validated
        Dim l_txtbox As String
        l_txtbox = DirectCast(sender, System.Windows.Forms.TextBox).Name
        ' The sender's name is taken before this check, yet it is only used inside it.
        If vp_ValidateEntry Then
            Dim l_VendorCode As String
            l_VendorCode = ""
            If l_txtbox.StartsWith("C_vendno") Then
                ' Only the first 6 characters are sent to the lookup. A box that already holds
                ' "code,name" therefore sends its leading 6 characters, not the whole display
                ' text.
                l_VendorCode = Mid(C_vendnoTextBox.Text, 1, 6)
                ' The box is emptied before the dialog opens. If the lookup returns an empty code,
                ' the field stays blank rather than keeping the unchecked text.
                C_vendnoTextBox.Text = ""
            End If
            If l_txtbox.StartsWith("C_altvnd1") Then
                l_VendorCode = Mid(C_altvnd1TextBox.Text, 1, 6)
                C_altvnd1TextBox.Text = ""
            End If
            If l_txtbox.StartsWith("C_altvnd2") Then
                l_VendorCode = Mid(C_altvnd2TextBox.Text, 1, 6)
                C_altvnd2TextBox.Text = ""
            End If
            If l_txtbox.StartsWith("C_altvnd3") Then
                l_VendorCode = Mid(C_altvnd3TextBox.Text, 1, 6)
                C_altvnd3TextBox.Text = ""
            End If
            If Not f_IsStringEmpty(l_VendorCode) Then
                Main.p_PassValuesC(11, l_VendorCode)
                Dim l_SelBarCode As String
                l_SelBarCode = "Vendor"
                Using l_LookUpVendor As New LookUpVendor
                    Call l_LookUpVendor.ReceiveVars(l_SelBarCode)
                    l_LookUpVendor.TopLevel = True
                    l_LookUpVendor.ShowDialog()
                End Using
                ' On a result, the box is rewritten as "code,name", built from slot 11 (code) and
                ' slot 12 (name) with spaces trimmed. For example, code "V001  " and name "Acme"
                ' give "V001,Acme".
                If Not f_IsStringEmpty(Main.f_ReturnValuesC(11, 1)) Then
                    If l_txtbox.StartsWith("C_vendno") Then
                        C_vendnoTextBox.Text = Trim(Main.f_ReturnValuesC(11, 1)) & "," & Trim(Main.f_ReturnValuesC(12, 1))
                    End If
                    If l_txtbox.StartsWith("C_altvnd1") Then
                        C_altvnd1TextBox.Text = Trim(Main.f_ReturnValuesC(11, 1)) & "," & Trim(Main.f_ReturnValuesC(12, 1))
                    End If
                    If l_txtbox.StartsWith("C_altvnd2") Then
                        C_altvnd2TextBox.Text = Trim(Main.f_ReturnValuesC(11, 1)) & "," & Trim(Main.f_ReturnValuesC(12, 1))
                    End If
                    If l_txtbox.StartsWith("C_altvnd3") Then
                        C_altvnd3TextBox.Text = Trim(Main.f_ReturnValuesC(11, 1)) & "," & Trim(Main.f_ReturnValuesC(12, 1))
                    End If
                End If
            End If
            ' Reset after the rewrites, because clearing and refilling the box raises TextChanged
            ' and sets the flag again through AnyLookUpChg.
            vp_ValidateEntry = False
            p_SetApplyInvt()
        End If
    End Sub

    Private Sub C_notesTextBox_Enter(sender As Object, e As EventArgs) Handles C_notesTextBox.Enter
        ' Trims surrounding spaces when the notes box gains focus, so the caret lands right after
        ' the real text instead of after padding.
        C_notesTextBox.Text = Trim(C_notesTextBox.Text)
    End Sub

    ''' <summary>
    ''' Sends the typed catalog text through slot 11 to the catalog lookup in "SelName" mode. The
    ''' box then takes the trimmed value returned in slot 11.
    ''' </summary>
    Private Sub C_catalogTextBox_Validated(sender As Object, e As EventArgs) Handles C_catalogTextBox.Validated
        If vp_ValidateEntry Then
            If Not f_IsStringEmpty(C_catalogTextBox.Text) Then
                Dim l_Code As String
                l_Code = C_catalogTextBox.Text
                ' Emptied before the lookup so that an empty return leaves the field blank. When
                ' the text was already empty, no lookup runs and the text is left unchanged.
                C_catalogTextBox.Text = ""
                Main.p_PassValuesC(11, l_Code)
                Dim l_SelBarCode As String
                l_SelBarCode = "SelName"
                Using l_LookUpCatlog As New LookUpCatalog
                    Call l_LookUpCatlog.ReceiveVars(l_SelBarCode)
                    l_LookUpCatlog.TopLevel = True
                    l_LookUpCatlog.ShowDialog()
                End Using
                C_catalogTextBox.Text = Trim(Main.f_ReturnValuesC(11, 1))
            End If
            vp_ValidateEntry = False
            p_SetApplyInvt()
        End If
    End Sub

    ''' <summary>
    ''' One handler serves all comment-picker buttons. It opens the comment lookup and copies the
    ''' chosen text into the field that belongs to the clicked button.
    ''' </summary>
    Private Sub AnyCommentClick(sender As Object, e As EventArgs) Handles ComtCmdWidth.Click, _
                ComtCmdRabbet.Click, ComtCmdHeight.Click, _
                ComtCmdMisc2.Click, ComtCmdMisc1.Click, ComtCmdMisc5.Click, _
                ComtCmdMisc4.Click, ComtCmdMisc3.Click, CmdComt3Detail.Click, CmdComt2Detail.Click, _
                CmdComt1Detail.Click
        Dim l_txtbox As String
        Dim l_SelBarCode As String
        l_txtbox = DirectCast(sender, System.Windows.Forms.Button).Name
        l_SelBarCode = ""
        ' Slot 5 is seeded with an empty string before the dialog opens. The chosen comment is
        ' read back from slot 5, row 1.
        Main.p_PassValuesC(5, l_SelBarCode)
        l_SelBarCode = "Comment"
        ' The width, height and rabbet buttons open the lookup in "Width/Height/Rabbet" mode. All
        ' other buttons use the general "Comment" mode.
        If l_txtbox.StartsWith("ComtCmdWidth") Then l_SelBarCode = "Width/Height/Rabbet"
        If l_txtbox.StartsWith("ComtCmdHeight") Then l_SelBarCode = "Width/Height/Rabbet"
        If l_txtbox.StartsWith("ComtCmdRabbet") Then l_SelBarCode = "Width/Height/Rabbet"
        Using l_LookUpComment As New LookUpComment
            Call l_LookUpComment.ReceiveVars(l_SelBarCode)
            l_LookUpComment.TopLevel = True
            l_LookUpComment.ShowDialog()
        End Using
        ' Measurement fields keep at most 10 characters of the chosen text. Misc fields keep 35,
        ' and the three detail comment boxes take the full text.
        If l_txtbox.StartsWith("ComtCmdWidth") Then C_mcwidthTextBox.Text = Mid(Main.f_ReturnValuesC(5, 1), 1, 10)
        If l_txtbox.StartsWith("ComtCmdHeight") Then C_mcheightTextBox.Text = Mid(Main.f_ReturnValuesC(5, 1), 1, 10)
        If l_txtbox.StartsWith("ComtCmdRabbet") Then C_mcrabbetTextBox.Text = Mid(Main.f_ReturnValuesC(5, 1), 1, 10)
        If l_txtbox.StartsWith("ComtCmdMisc1") Then C_misc01TextBox.Text = Mid(Main.f_ReturnValuesC(5, 1), 1, 35)
        If l_txtbox.StartsWith("ComtCmdMisc2") Then C_misc02TextBox.Text = Mid(Main.f_ReturnValuesC(5, 1), 1, 35)
        If l_txtbox.StartsWith("ComtCmdMisc3") Then C_misc03TextBox.Text = Mid(Main.f_ReturnValuesC(5, 1), 1, 35)
        If l_txtbox.StartsWith("ComtCmdMisc4") Then C_misc04TextBox.Text = Mid(Main.f_ReturnValuesC(5, 1), 1, 35)
        If l_txtbox.StartsWith("ComtCmdMisc5") Then C_misc05TextBox.Text = Mid(Main.f_ReturnValuesC(5, 1), 1, 35)
        If l_txtbox.StartsWith("CmdComt1Detail") Then DetailC_comt1TextBox.Text = Main.f_ReturnValuesC(5, 1)
        If l_txtbox.StartsWith("CmdComt2Detail") Then DetailC_comt2TextBox.Text = Main.f_ReturnValuesC(5, 1)
        If l_txtbox.StartsWith("CmdComt3Detail") Then DetailC_comt3TextBox.Text = Main.f_ReturnValuesC(5, 1)
    End Sub

    ''' <summary>
    ''' Confirms an on-hand change and writes one adjustment row to the Adjust log, with a generated
    ''' key. When the user declines or leaves the note empty, on-hand is restored from
    ''' m_AdjustOldOnHandTextBox.
    ''' </summary>
    Private Sub m_AdjustNoteTextBox_Validated(sender As Object, e As EventArgs) Handles m_AdjustNoteTextBox.Validated
        If vp_ValidateEntry Then
            v_Msg = "You have made an OnHand Adjustment...Are you sure? Save this Adjustment to Log file"
            v_MsgIcon = 3
            p_GetYesNo()
            ' On "No", nothing is logged. On-hand goes back to its old value, and the note box is
            ' disabled until something enables it again.
            If v_ans = "No" Then
                Me.C_onhandTextBox.Text = Me.m_AdjustOldOnHandTextBox.Text
                m_AdjustNoteTextBox.Enabled = False
                vp_ValidateEntry = False
                Exit Sub
            End If
            If Not f_IsStringEmpty(m_AdjustNoteTextBox.Text) Then
                f_GetStrDate(True)
                Dim l_AdjDay As String
                ' Builds a 6-character day stamp from characters 1-2, 4-5 and 9-10 of
                ' v_StrToDayDate. A string shaped "AA/BB/CCDD" gives "AABBDD". f_GetStrDate is
                ' called just before this value is read.
                l_AdjDay = Mid(v_StrToDayDate, 1, 2) & Mid(v_StrToDayDate, 4, 2) & Mid(v_StrToDayDate, 9, 2)
                Me.AdjustBindingSource.AddNew()
                Dim l_keyIDIncr As String
                ' The session counter goes up once per attempt, even when the duplicate check
                ' below later rejects the key.
                l_keyIDIncr = CStr(vp_KeyIDCount + 1)
                vp_KeyIDCount += 1
                ' Zero-pads the day stamp plus counter and keeps the last 12 characters. Counter 3
                ' gives "0000000AABBDD3" (14 characters), and Mid from position 3 gives
                ' "00000AABBDD3". A counter of up to 6 digits leaves the day stamp whole.
                l_keyIDIncr = "0000000" & l_AdjDay & Trim(l_keyIDIncr)
                Dim KeyLen As Short
                KeyLen = Len(Trim(l_keyIDIncr))
                l_keyIDIncr = Mid(l_keyIDIncr, KeyLen - 11, 12)
                Dim l_FinalKeyID As String
                ' Appends the first 3 characters of the warehouse and the trimmed item number,
                ' then keeps the last 30 characters. Item "ABC123" makes 21 meaningful characters,
                ' left-padded with 9 zeros. An item number longer than 15 characters pushes the
                ' leading day/counter characters off the front.
                l_FinalKeyID = "000000000000000000000000000000" & l_keyIDIncr &
                               Mid(Me.C_warehouseTextBox.Text, 1, 3) & Trim(Me.C_itemnoTextBox.Text)
                KeyLen = Len(Trim(l_FinalKeyID))
                Me.C_AdjustkeyidTextBox.Text = Mid(l_FinalKeyID, KeyLen - 29, 30)
                vp_GLaDjustID = Trim(Me.C_AdjustkeyidTextBox.Text)
                Dim ValidEntry As Boolean
                ValidEntry = True
                ' Rejects the key if a row that is not deleted already holds it. Deleted rows are
                ' skipped, because reading their columns would fail.
                For Each dr As DataRow In Me.InventoryDataSet.Adjust.Rows
                    If dr.RowState <> DataRowState.Deleted Then
                        If dr("c_keyid") = Me.C_AdjustkeyidTextBox.Text Then
                            v_Msg = "KeyID Number already exist.. Contact System Administrator..."
                            v_MsgIcon = 1
                            p_GetOkOnly()
                            ValidEntry = False
                            Me.C_onhandTextBox.Text = Me.m_AdjustOldOnHandTextBox.Text
                            Exit For
                        End If
                    End If
                Next
                If ValidEntry Then
                    ' Copies the adjustment into the C_Adjust boxes for the row started by AddNew.
                    ' EndEdit then commits that pending row. On a duplicate key, CancelEdit
                    ' discards it instead.
                    Me.C_AdjustwarehouseTextBox.Text = Mid(Me.C_warehouseTextBox.Text, 1, 3)
                    Me.C_AdjustitemnoTextBox.Text = Me.C_itemnoTextBox.Text
                    Me.C_AdjustnewonhandTextBox.Text = Me.C_onhandTextBox.Text
                    Me.C_AdjustoldonhandTextBox.Text = Me.m_AdjustOldOnHandTextBox.Text
                    Me.C_AdjustnoteTextBox.Text = Me.m_AdjustNoteTextBox.Text
                    Me.C_AdjustpostdteTextBox.Text = v_StrToDayDate
                    ' The user id stored is the first 3 characters of v_UserSelName.
                    Me.C_AdjustuseridTextBox.Text = Mid(v_UserSelName, 1, 3)
                    Dim l_o As Decimal
                    ' The variance is new minus old. Old 12 and new 9.5 give -2.50 in "N" format,
                    ' with two decimals and culture group separators. Text that does not parse
                    ' counts as 0.
                    Decimal.TryParse(Me.C_AdjustoldonhandTextBox.Text, l_o)
                    Dim l_n As Decimal
                    Decimal.TryParse(Me.C_AdjustnewonhandTextBox.Text, l_n)
                    Dim l_aj As Decimal
                    l_aj = l_n - l_o
                    Me.C_AdjustvaronhandTextBox.Text = l_aj.ToString("N")
                    Me.AdjustBindingSource.EndEdit()
                    p_SetApplyInvt()
                    ' After a logged adjustment the on-hand box is locked, which allows one
                    ' adjustment per edit. vp_HasAdjustChg records that a log row is pending.
                    Me.C_onhandTextBox.Enabled = False
                    vp_HasAdjustChg = True
                Else
                    Me.AdjustBindingSource.CancelEdit()
                End If
            Else
                ' A note is required. An empty one aborts the log entry and restores the old
                ' on-hand, but the note box is still disabled below.
                v_Msg = "You must enter a Note to complete an Adjustment... Please try again..."
                v_MsgIcon = 1
                p_GetOkOnly()
                Me.C_onhandTextBox.Text = Me.m_AdjustOldOnHandTextBox.Text
            End If
            m_AdjustNoteTextBox.Enabled = False
            vp_ValidateEntry = False
        End If
    End Sub

    ''' <summary>
    ''' Any price edit made while vp_InputHasChg is set sets vp_DidTextChg and stamps today's date
    ''' string into the price-change date box.
    ''' </summary>
    Private Sub AnyPriceChg(sender As Object, e As EventArgs) Handles _
                C_price2TextBox.TextChanged, C_price1TextBox.TextChanged, C_price4TextBox.TextChanged, _
                C_price3TextBox.TextChanged, C_price5TextBox.TextChanged, C_altprice1TextBox.TextChanged, _
                C_altprice3TextBox.TextChanged, C_altprice2TextBox.TextChanged, C_altprice4TextBox.TextChanged
        If vp_InputHasChg Then
            vp_DidTextChg = True
            f_GetStrDate(True)
            C_dteprcchgTextBox.Text = v_StrToDayDate
        End If
    End Sub

    ''' <summary>
    ''' Checks the PO ETA date only when there is non-blank text and input tracking is on. An
    ''' invalid date shows a warning and returns focus to the box, and a blank field passes.
    ''' </summary>
    Private Sub C_dtepoetaTextBox_Leave(sender As Object, e As EventArgs) Handles C_dtepoetaTextBox.Leave
        If vp_InputHasChg And Len(Trim(C_dtepoetaTextBox.Text)) > 0 Then
            v_Msg = "Invalid Date - Please reenter the Date..."
            If Not f_IsValidDate(C_dtepoetaTextBox.Text) Then
                v_MsgIcon = 3
                p_GetOkOnly()
                C_dtepoetaTextBox.Focus()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Applies the same non-blank date check to the last-PO date. On failure it warns and refocuses
    ''' so the entry can be corrected.
    ''' </summary>
    Private Sub C_dtelstpoTextBox_Leave(sender As Object, e As EventArgs) Handles C_dtelstpoTextBox.Leave
        If vp_InputHasChg And Len(Trim(C_dtelstpoTextBox.Text)) > 0 Then
            v_Msg = "Invalid Date - Please reenter the Date..."
            If Not f_IsValidDate(C_dtelstpoTextBox.Text) Then
                v_MsgIcon = 3
                p_GetOkOnly()
                C_dtelstpoTextBox.Focus()
            End If
        End If
    End Sub

End Class
