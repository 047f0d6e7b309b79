Partial Public Class SalesCallFM
    Inherits Form

    ''' <summary>
    ''' Scans the ShipTo table first and then SalesCallTran, and stops at the first row flagged with
    ''' errors. Only that one row's customer number is reported, and SalesCallTran is scanned only
    ''' when ShipTo held no flagged row. When a row is found, the message gets a loss notice
    ''' appended and an OK-only prompt is shown.
    ''' </summary>
    Private Sub FindUpdErrors()
        ' The flag starts False, so the ShipTo scan runs on every call; after that the flag
        ' decides whether the second scan and the prompt happen.
        Dim catchError As Boolean = False
        If Not catchError Then
            Dim ChildTable As DataTable = CustomerDataSet.ShipTo
            For Each drRow As DataRow In ChildTable.Rows
                If drRow.HasErrors Then
                    ' v_Msg is assigned here, not appended to, so the prompt names a single
                    ' account even when several rows carry errors.
                    v_Msg = "Customer Account Number (ShipTo) " & drRow("c_custno")
                    catchError = True
                    Exit For
                End If
            Next
        End If
        ' Skipped once a ShipTo error has been found, so a SalesCallTran error never replaces the
        ' ShipTo message.
        If Not catchError Then
            Dim ChildTable As DataTable = CustomerDataSet.SalesCallTran
            For Each drRow As DataRow In ChildTable.Rows
                If drRow.HasErrors Then
                    v_Msg = "Customer Account Number (Sales Call Tran) " & drRow("c_custno")
                    catchError = True
                    Exit For
                End If
            Next
        End If
        If catchError Then
            ' Appended after the table-specific text, so a ShipTo error on account 1001 reads
            ' "Customer Account Number (ShipTo) 1001" followed on a new line by the loss notice.
            v_Msg &= vbNewLine & "All session changes will be lost..."
            ' In this file v_MsgIcon is 1 with OK-only notices, 2 with Yes/No questions and 3 with
            ' input errors, set just before each prompt call.
            v_MsgIcon = 1
            p_GetOkOnly()
        End If
    End Sub
    ''' <summary>
    ''' Reloads the screen's tables. Once CmdApply has set vp_AllowSaveAll, the user must first
    ''' confirm with Yes, because a reload follows. The load is refused while slot 1 of
    ''' v_cThreadRunning is set, so a second load cannot start over one already running.
    ''' </summary>
    Private Sub CmdRefresh_Click(sender As Object, e As EventArgs) Handles CmdRefresh.Click
        If vp_AllowSaveAll Then
            v_Msg = v_RefreshMessage
            v_MsgIcon = 2
            p_GetYesNo()
            If v_ans = "No" Then Exit Sub
        End If
        ' All_FormClosing clears this slot, so a slot left set only blocks refreshes until the
        ' form closes.
        If v_cThreadRunning(1) Then
            v_Msg = v_ThreadRunMessage
            v_MsgIcon = 1
            p_GetOkOnly()
            Exit Sub
        End If
        ' The ship number on screen is copied to vp_KeyCustNo before the load replaces the bound
        ' data.
        vp_KeyCustNo = C_shipnoTextBox.Text
        ' All commands and inputs are switched off for the load, and nothing in this method
        ' switches them back on.
        CmdsOnOff(False, False, False, False)
        InputsOnOff(False)
        ' m_DataTablesUpd is assigned before TrdLoadTables is called, so it already holds this
        ' value when the load starts.
        m_DataTablesUpd = "123456789012FL"
        TrdLoadTables()
    End Sub
    Private Sub CmdEdit_Click(sender As Object, e As EventArgs) Handles CmdEdit.Click
        EditMode()
    End Sub
    ''' <summary>
    ''' Enters edit mode. InputsOnOff(True) enables every editor and sets vp_InputHasChg, which arms
    ''' the change and lookup handlers below. CmdsOnOff(False, False, False, True) then leaves only
    ''' Cancel enabled, and Apply stays off until p_SetApplyShipTo finds the entries complete.
    ''' Passing True for the cancel flag also sets the three fill flags and calls
    ''' f_SetNewKeyID("Empty").
    ''' </summary>
    Private Sub EditMode()
        p_SetStrToNullShip(False)
        InputsOnOff(True)
        CmdsOnOff(False, False, False, True)
        C_companyShipToTextBox.Focus()
    End Sub
    ''' <summary>
    ''' Commits the edit. The select-name box is rebuilt as ship number, comma, company name, so
    ''' "1001" and "Acme" give "1001,Acme". vp_InputHasChg is cleared before the row is committed,
    ''' so TextChanged events raised during the commit do not re-run p_SetApplyShipTo or arm a
    ''' lookup.
    ''' </summary>
    Private Sub CmdApply_Click(sender As Object, e As EventArgs) Handles CmdApply.Click
        C_selnameShipToTextBox.Text = C_shipnoTextBox.Text & "," & C_companyShipToTextBox.Text
        vp_InputHasChg = False
        p_SetStrToNullShip(True)

        ' EndEdit pushes the bound controls' values into the current ShipTo row. If it or a later
        ' step throws, the message is shown and the method returns with the form left in edit
        ' mode.
        Try
            ShipToBindingSource.EndEdit()
            ShipToDataGridView.Refresh()
            vp_IsApplyOn = True
            ' CloneSlsHistory("S") is reached only when EndEdit and the grid refresh did not
            ' throw.
            CloneSlsHistory("S")
        Catch ex As Exception
            MessageBox.Show(ex.Message)
            vp_InputHasChg = True
            Exit Sub
        End Try

        ' Set before CmdsOnOff runs, because CmdsOnOff reads this flag to decide whether Save All
        ' may be enabled. From here on, Refresh and closing the form both ask for confirmation
        ' first.
        vp_AllowSaveAll = True

        CmdsOnOff(True, True, False, False)
        ' Besides disabling the editors, this clears vp_InputHasChg again and resets the header to
        ' "Make Selection".
        InputsOnOff(False)

        If vp_UpdTabItems = True Then vp_UpdTabItems = False
    End Sub
    ''' <summary>
    ''' Discards pending edits. vp_InputHasChg is cleared before CancelEdit restores the bound
    ''' values, so the resulting TextChanged events neither arm lookups nor re-enable Apply.
    ''' vp_AllowSaveAll is left as it is, so changes applied earlier still count as unsaved.
    ''' </summary>
    Private Sub CmdCancelEdit_Click(sender As Object, e As EventArgs) Handles CmdCancelEdit.Click
        vp_InputHasChg = False
        ShipToBindingSource.CancelEdit()
        CmdsOnOff(True, True, False, False)
        InputsOnOff(False)
        vp_UpdTabItems = False
    End Sub
    ''' <summary>
    ''' OnOff drives navigation, Refresh, print queue and Save All. Edit, Apply and Cancel each have
    ''' their own flag. Save All stays off while vp_AllowSaveAll is False, even when OnOff is True.
    ''' The record filters and the grid follow the Edit flag, so they stay locked while a record is
    ''' being edited. vp_IsApplyOn is set to match the Apply button.
    ''' </summary>
    Private Sub CmdsOnOff(OnOff As Boolean, OnOffEdit As Boolean, OnOffApply As Boolean, OnOffCancel As Boolean)
        CmdMoveFirstRec.Enabled = OnOff
        CmdMovePrvRec.Enabled = OnOff
        CmdMoveLastRec.Enabled = OnOff
        CmdMoveNextRec.Enabled = OnOff
        CmdSaveAll.Enabled = OnOff
        CmdRefresh.Enabled = OnOff
        CmdPrtQue.Enabled = OnOff

        If Not vp_AllowSaveAll Then
            CmdSaveAll.Enabled = False
        End If

        BindingNavigatorPositionItem.Enabled = OnOff

        CmdEdit.Enabled = OnOffEdit
        CmdApply.Enabled = OnOffApply
        vp_IsApplyOn = OnOffApply
        CmdCancelEdit.Enabled = OnOffCancel
        m_TypeIDFilterName.Enabled = OnOffEdit
        m_TypeIDFilterCustNo.Enabled = OnOffEdit
        m_TypeIDFilterPhone.Enabled = OnOffEdit
        m_TypeIDFilterTerr.Enabled = OnOffEdit

        ShipToDataGridView.Enabled = OnOffEdit

        ' When the navigator's position box shows 0, as it does with no rows, Edit is disabled
        ' whatever OnOffEdit asked for.
        If BindingNavigatorPositionItem.Text = 0 Then CmdEdit.Enabled = False

        ' In the code shown, only EditMode passes True here, so these flags are set and
        ' f_SetNewKeyID("Empty") is called only on entering edit mode.
        If OnOffCancel Then
            vp_FillSales = True
            vp_FillHistory = True
            vp_FillLostSales = True
            f_SetNewKeyID("Empty")
        End If

    End Sub
    ''' <summary>
    ''' Enables or disables every ship-to editor as a group. It also sets vp_InputHasChg to the same
    ''' value, and every change and lookup handler in this form checks that flag, so enabling the
    ''' inputs arms those handlers and disabling them disarms them.
    ''' </summary>
    Private Sub InputsOnOff(OnOff As Boolean)
        C_companyShipToTextBox.Enabled = OnOff
        C_addr1ShipToTextBox.Enabled = OnOff
        C_addr2ShipToTextBox.Enabled = OnOff
        C_addr3ShipToTextBox.Enabled = OnOff
        C_addr4ShipToTextBox.Enabled = OnOff
        C_cityShipToTextBox.Enabled = OnOff
        C_stateShipToTextBox.Enabled = OnOff
        C_zipShipToTextBox.Enabled = OnOff
        C_contactShipToTextBox.Enabled = OnOff
        C_locphoneShipToTextBox.Enabled = OnOff
        C_tolphoneShipToTextBox.Enabled = OnOff
        C_locfaxphoneShipToTextBox.Enabled = OnOff

        C_mobilephoneShipToTextBox.Enabled = OnOff

        C_route1TextBox.Enabled = OnOff
        C_route2TextBox.Enabled = OnOff
        C_route3TextBox.Enabled = OnOff
        C_route4TextBox.Enabled = OnOff
        C_route5TextBox.Enabled = OnOff

        C_terrcodeTextBox.Enabled = OnOff
        C_taxcodeTextBox.Enabled = OnOff
        C_shipviaComboBox.Enabled = OnOff
        C_misc5ShipToWarehouseComboBox.Enabled = OnOff
        C_activeShipToCheckBox.Enabled = OnOff
        C_ownerTextBox.Enabled = OnOff

        C_managerTextBox.Enabled = OnOff
        C_bushoursTextBox.Enabled = OnOff
        C_ncdateDateTimePicker.Enabled = OnOff
        C_weekincTextBox.Enabled = OnOff

        C_type1CheckBox.Enabled = OnOff
        C_type2CheckBox.Enabled = OnOff
        C_type3CheckBox.Enabled = OnOff
        C_type4CheckBox.Enabled = OnOff
        C_type5CheckBox.Enabled = OnOff
        C_type6CheckBox.Enabled = OnOff
        C_type7CheckBox.Enabled = OnOff
        C_type8CheckBox.Enabled = OnOff
        C_type9CheckBox.Enabled = OnOff
        C_type10CheckBox.Enabled = OnOff

        Comt1ShipToCmd.Enabled = OnOff
        Comt2ShipToCmd.Enabled = OnOff
        Comt3ShipToCmd.Enabled = OnOff
        HotNoteShipToCmd.Enabled = OnOff

        C_hotnotesTextBox.Enabled = OnOff
        C_comt1TextBox.Enabled = OnOff
        C_comt2TextBox.Enabled = OnOff
        C_comt3TextBox.Enabled = OnOff
        C_mdvendorTextBox.Enabled = OnOff
        C_glvendorTextBox.Enabled = OnOff
        C_mbvendorTextBox.Enabled = OnOff
        C_fbvendorTextBox.Enabled = OnOff

        C_emaillistShipToCheckBox.Enabled = OnOff
        C_emailShipToTextBox.Enabled = OnOff
        C_maillistShipToCheckBox.Enabled = OnOff
        C_mailnameShipToTextBox.Enabled = OnOff
        C_websiteShipToTextBox.Enabled = OnOff
        C_classShipToTextBox.Enabled = OnOff
        C_mapcodeTextBox.Enabled = OnOff
        eMailShipToCmd.Enabled = OnOff

        vp_InputHasChg = OnOff

        FormHeader.Text = "Make Selection"
        If OnOff Then
            FormHeader.Text = C_shipnoTextBox.Text & " - "
            FormHeader.Text &= Trim(C_companyShipToTextBox.Text) & " - " & Trim(C_addr1ShipToTextBox.Text)
            FormHeader.Text &= " - " & Trim(C_cityShipToTextBox.Text) & ", " & C_stateShipToTextBox.Text
        End If
    End Sub
    ''' <summary>
    ''' Runs the zip lookup only when AnyLookUpChange armed vp_ValidateEntry and the tab argument is
    ''' "ShipTo". The typed zip goes into slot 11 through p_PassValuesC, and LookUpZipCode is shown
    ''' modally. Slots 11 to 16 are then read back through f_ReturnValuesC. vp_ValidateEntry is
    ''' cleared at the end for any tab argument, so the next lookup needs a fresh edit.
    ''' </summary>
    Private Sub p_SetZipCode(ByVal vp_WhatTab As String)
        If vp_ValidateEntry Then
            If vp_WhatTab = "ShipTo" Then
                If Not f_IsStringEmpty(C_zipShipToTextBox.Text) Then
                    Dim v_PassVar As String = C_zipShipToTextBox.Text
                    p_PassValuesC(11, v_PassVar)
                    Dim tmpName As String = "Zip Code"
                    Using tmpChild = New LookUpZipCode
                        tmpChild.ReceiveVars(tmpName)
                        tmpChild.TopLevel = True
                        tmpChild.ShowDialog()
                    End Using
                    C_zipShipToTextBox.Text = Mid(f_ReturnValuesC(11, 1), 1, 10)
                    C_cityShipToTextBox.Text = ""
                    C_stateShipToTextBox.Text = ""
                    C_addr4ShipToTextBox.Text = ""
                    If Not f_IsStringEmpty(C_zipShipToTextBox.Text) Then
                        C_cityShipToTextBox.Text = f_ReturnValuesC(12, 1)
                        C_stateShipToTextBox.Text = f_ReturnValuesC(13, 1)
                        C_terrcodeTextBox.Text = f_ReturnValuesC(14, 1)
                        C_taxcodeTextBox.Text = f_ReturnValuesC(15, 1)
                        C_addr4ShipToTextBox.Text = f_ReturnValuesC(16, 1)
                    End If
                End If
                ' Apply eligibility is re-checked whether or not the zip box held text.
                p_SetApplyShipTo()
            End If
            vp_ValidateEntry = False
        End If
    End Sub
    ''' <summary>
    ''' Only arms vp_ValidateEntry; the lookup itself waits for the box's Validated handler. Several
    ''' keystrokes therefore lead to one lookup when focus leaves the box. Each lookup handler
    ''' writes its result back, which raises TextChanged and re-arms the flag, and then clears the
    ''' flag afterwards so the written value is not looked up again. Nothing happens while
    ''' vp_InputHasChg is False, so values loaded into disabled inputs are ignored.
    ''' </summary>
    Private Sub AnyLookUpChange(ByVal sender As Object, ByVal e As EventArgs) _
    Handles _
    C_zipShipToTextBox.TextChanged,
    C_terrcodeTextBox.TextChanged,
    C_taxcodeTextBox.TextChanged,
    C_route1TextBox.TextChanged,
    C_route2TextBox.TextChanged,
    C_route3TextBox.TextChanged,
    C_route4TextBox.TextChanged,
    C_route5TextBox.TextChanged,
    C_mdvendorTextBox.TextChanged,
    C_glvendorTextBox.TextChanged,
    C_mbvendorTextBox.TextChanged,
    C_fbvendorTextBox.TextChanged,
    C_SlsCall_salesmanTextBox.TextChanged


        If vp_InputHasChg Then
            ' The cast holds because every event listed above comes from a TextBox. Boxes are told
            ' apart by the start of their control names.
            Dim SenderTextBox As TextBox = CType(sender, TextBox)
            Dim TxtBoxName As String = SenderTextBox.Name
            If TxtBoxName.StartsWith("C_terrcodeTextBox") Then
                vp_ValidateEntry = True
            End If
            If TxtBoxName.StartsWith("C_taxcodeTextBox") Then
                vp_ValidateEntry = True
            End If
            If TxtBoxName.StartsWith("C_route1TextBox") Then
                vp_ValidateEntry = True
            End If
            If TxtBoxName.StartsWith("C_route2TextBox") Then
                vp_ValidateEntry = True
            End If
            If TxtBoxName.StartsWith("C_route3TextBox") Then
                vp_ValidateEntry = True
            End If
            If TxtBoxName.StartsWith("C_route4TextBox") Then
                vp_ValidateEntry = True
            End If
            If TxtBoxName.StartsWith("C_route5TextBox") Then
                vp_ValidateEntry = True
            End If
            If TxtBoxName.StartsWith("C_mdvendorTextBox") Then
                vp_ValidateEntry = True
            End If
            If TxtBoxName.StartsWith("C_glvendorTextBox") Then
                vp_ValidateEntry = True
            End If
            If TxtBoxName.StartsWith("C_mbvendorTextBox") Then
                vp_ValidateEntry = True
            End If
            If TxtBoxName.StartsWith("C_fbvendorTextBox") Then
                vp_ValidateEntry = True
            End If
            If TxtBoxName.StartsWith("C_zipShipToTextBox") Then
                vp_ValidateEntry = True
            End If
            If TxtBoxName.StartsWith("C_SlsCall_salesmanTextBox") Then
                ' The salesman box also needs vp_InputHasChg2, a second flag that nothing in this
                ' file sets.
                If vp_InputHasChg2 Then
                    vp_ValidateEntry = True
                End If
            End If
        End If
    End Sub
    ''' <summary>
    ''' Arms the same shared vp_ValidateEntry flag as the ship-to lookups, without the
    ''' vp_InputHasChg check the other handlers make.
    ''' </summary>
    Private Sub m_TypeIDFilterTerr_TextChanged(sender As Object, e As EventArgs) Handles m_TypeIDFilterTerr.TextChanged
        vp_ValidateEntry = True
    End Sub
    ''' <summary>
    ''' With applied but unsaved changes (vp_AllowSaveAll), the user must confirm leaving, and No
    ''' cancels the close. Otherwise the form's entry in v_OpenFormsL and thread slot 1 are cleared,
    ''' so a load is not shown as running after the form is gone.
    ''' </summary>
    Private Sub All_FormClosing(sender As Object, e As FormClosingEventArgs) Handles MyBase.FormClosing
        If vp_AllowSaveAll Then
            v_Msg = v_ExitMessage
            v_MsgIcon = 2
            p_GetYesNo()
            If v_ans = "No" Then
                e.Cancel = True
                Exit Sub
            End If
        End If
        v_OpenFormsL(19) = False
        v_cThreadRunning(1) = False
    End Sub
    ''' <summary>
    ''' The zip lookup is started on Validated rather than TextChanged, so it runs once after the
    ''' user leaves the box.
    ''' </summary>
    Private Sub C_zipShipToTextBox_Validated(sender As Object, e As EventArgs) Handles C_zipShipToTextBox.Validated
        p_SetZipCode("ShipTo")
    End Sub
    ''' <summary>
    ''' Handles the plain fields, those without a lookup. Checkboxes report through Click, combos
    ''' through SelectedIndexChanged and the date picker through ValueChanged. Each change re-checks
    ''' Apply eligibility, but only while editing.
    ''' </summary>
    Private Sub AnyTextChangeShipTo(ByVal sender As Object, ByVal e As EventArgs) _
        Handles _
            C_misc5ShipToWarehouseComboBox.SelectedIndexChanged,
            C_shipviaComboBox.SelectedIndexChanged,
            C_companyShipToTextBox.TextChanged,
            C_mobilephoneShipToTextBox.TextChanged, C_locfaxphoneShipToTextBox.TextChanged, C_tolphoneShipToTextBox.TextChanged, C_locphoneShipToTextBox.TextChanged,
            C_contactShipToTextBox.TextChanged, C_stateShipToTextBox.TextChanged, C_cityShipToTextBox.TextChanged, C_addr4ShipToTextBox.TextChanged, C_addr3ShipToTextBox.TextChanged, C_addr2ShipToTextBox.TextChanged, C_addr1ShipToTextBox.TextChanged,
            C_activeShipToCheckBox.Click,
            C_weekincTextBox.TextChanged, C_bushoursTextBox.TextChanged, C_ncdateDateTimePicker.ValueChanged, C_managerTextBox.TextChanged, C_ownerTextBox.TextChanged, C_type10CheckBox.Click, C_type9CheckBox.Click, C_type8CheckBox.Click, C_type7CheckBox.Click, C_type6CheckBox.Click, C_type5CheckBox.Click, C_type4CheckBox.Click, C_type3CheckBox.Click, C_type2CheckBox.Click, C_type1CheckBox.Click,
            C_hotnotesTextBox.TextChanged, C_comt3TextBox.TextChanged, C_comt2TextBox.TextChanged, C_comt1TextBox.TextChanged,
            C_mailnameShipToTextBox.TextChanged, C_maillistShipToCheckBox.Click,
            C_mapcodeTextBox.TextChanged, C_classShipToTextBox.TextChanged, C_websiteShipToTextBox.TextChanged, C_emailShipToTextBox.TextChanged

        If vp_InputHasChg Then
            p_SetApplyShipTo()
        End If
    End Sub
    Private Sub p_SetApplyShipTo()
        If vp_InputHasChg Then
            Dim EnableApply As Boolean = True
            If C_activeShipToCheckBox.CheckState = CheckState.Indeterminate Then EnableApply = False

            If C_type1CheckBox.CheckState = CheckState.Indeterminate Then EnableApply = False
            If C_type2CheckBox.CheckState = CheckState.Indeterminate Then EnableApply = False
            If C_type3CheckBox.CheckState = CheckState.Indeterminate Then EnableApply = False
            If C_type4CheckBox.CheckState = CheckState.Indeterminate Then EnableApply = False
            If C_type5CheckBox.CheckState = CheckState.Indeterminate Then EnableApply = False
            If C_type6CheckBox.CheckState = CheckState.Indeterminate Then EnableApply = False
            If C_type7CheckBox.CheckState = CheckState.Indeterminate Then EnableApply = False
            If C_type8CheckBox.CheckState = CheckState.Indeterminate Then EnableApply = False
            If C_type9CheckBox.CheckState = CheckState.Indeterminate Then EnableApply = False
            If C_type10CheckBox.CheckState = CheckState.Indeterminate Then EnableApply = False

            If C_emaillistShipToCheckBox.CheckState = CheckState.Indeterminate Then EnableApply = False
            If C_maillistShipToCheckBox.CheckState = CheckState.Indeterminate Then EnableApply = False

            If f_IsStringEmpty(C_companyShipToTextBox.Text) Then EnableApply = False
            If f_IsStringEmpty(C_addr1ShipToTextBox.Text) Then EnableApply = False
            If f_IsStringEmpty(C_shipviaComboBox.Text) Then EnableApply = False
            If f_IsLessThanZeroInt(C_weekincTextBox.Text) Then EnableApply = False
            If f_IsStringEmpty(C_misc5ShipToWarehouseComboBox.Text) Then EnableApply = False

            If EnableApply Then
                ' SelectedIndex is converted to a string, so the first tab compares equal to "0".
                ' On other tabs vp_IsApplyOn is still set, but the button is left as it was.
                Dim TypeSel As String = TabControl1.SelectedIndex
                vp_IsApplyOn = True
                If TypeSel = "0" Then CmdApply.Enabled = True
                ' f_GetStrDate(True) runs before the shared v_StrToDayDate is copied. Both the
                ' updated box and the last-sync box get the same value.
                f_GetStrDate(True)
                C_dteupdatedShipToTextBox.Text = v_StrToDayDate
                C_lstsyncShipToTextBox.Text = v_StrToDayDate
            End If
        End If
    End Sub
    ''' <summary>
    ''' Checks the field that just lost focus. v_Msg is reassigned between groups of checks, so each
    ''' prompt shows the text set most recently above it. A failing check shows the message with
    ''' icon 3, returns focus to the box and stops, so the user has to fix the box before the
    ''' remaining checks matter.
    ''' </summary>
    Private Sub ShipToValidInput(ByVal sender As Object, ByVal e As EventArgs) _
        Handles _
            C_companyShipToTextBox.Validated,
            C_mobilephoneShipToTextBox.Validated, C_locfaxphoneShipToTextBox.Validated, C_tolphoneShipToTextBox.Validated, C_locphoneShipToTextBox.Validated, C_addr1ShipToTextBox.Validated, C_weekincTextBox.Validated, C_classShipToTextBox.Validated

        ' Mono validates every box, also the disabled ones, when the form closes: only a ship-to being edited is checked.
        If Not vp_InputHasChg Then Exit Sub

        Dim SenderTextBox As TextBox = CType(sender, TextBox)
        Dim TxtBoxName As String = SenderTextBox.Name

        v_Msg = "Invalid Input - Must be at least 3 characters from 0-9 or A-Z"
        ' A failure is reported when f_IsInputEmpty returns False for the text.
        If TxtBoxName.StartsWith("C_companyShipToTextBox") Then
            If Not f_IsInputEmpty(C_companyShipToTextBox.Text) Then
                v_MsgIcon = 3
                p_GetOkOnly()
                C_companyShipToTextBox.Focus()
                Exit Sub
            End If
        End If

        If TxtBoxName.StartsWith("C_addr1ShipToTextBox") Then
            If Not f_IsInputEmpty(C_addr1ShipToTextBox.Text) Then
                v_MsgIcon = 3
                p_GetOkOnly()
                C_addr1ShipToTextBox.Focus()
                Exit Sub
            End If
        End If

        v_Msg = "Invalid Input - Must be at least 2 characters long"
        If TxtBoxName.StartsWith("C_classShipToText") Then
            If Not f_IsValidID2ad(C_classShipToTextBox.Text) Then
                v_MsgIcon = 3
                p_GetOkOnly()
                C_classShipToTextBox.Focus()
                Exit Sub
            End If
        End If

        v_Msg = "Invalid Input - Must be greater than ZERO and Not Blank..."
        ' A valid increment recomputes the next-call date as the date in C_lcdateTextBox plus
        ' increment times 7 days, so "3" sets the picker 21 days later. Text that Int16.TryParse
        ' rejects leaves pvInt at 0, and the date then equals the last-call date. When the
        ' last-call box holds no date, the picker is left as it is.
        If TxtBoxName.StartsWith("C_weekinc") Then
            If f_IsLessThanZeroInt(C_weekincTextBox.Text) Then
                v_MsgIcon = 3
                p_GetOkOnly()
                C_weekincTextBox.Focus()
                Exit Sub
            ElseIf IsDate(C_lcdateTextBox.Text) Then
                Dim pvcdate As Date = C_lcdateTextBox.Text

                Dim pvInt As Int16
                Int16.TryParse(C_weekincTextBox.Text, pvInt)
                pvInt *= 7
                ' Setting the picker raises ValueChanged, which goes through AnyTextChangeShipTo
                ' and re-checks Apply while editing.
                C_ncdateDateTimePicker.Value = pvcdate.AddDays(pvInt)
            End If
        End If

        ' The phone message is chosen by v_cCountry: one wording for the United States and Canada,
        ' another for Australia and the United Kingdom.
        If v_cCountry = "United States" Then v_Msg = "Invalid Phone Number Format - (US/CA - 123-123-1234 xxxxxxx)"
        If v_cCountry = "Canada" Then v_Msg = "Invalid Phone Number Format - (US/CA - 123-123-1234 xxxxxxx)"
        If v_cCountry = "Australia" Then v_Msg = "Invalid Phone Number Format - (UK/AU - xx then (anything))"
        If v_cCountry = "United Kingdom" Then v_Msg = "Invalid Phone Number Format - (UK/AU - xx then (anything))"

        ' Phone formats are checked only when a zip code is present. An empty phone box always
        ' passes, because the error needs both an invalid format and non-empty text.
        If Not f_IsStringEmpty(C_zipShipToTextBox.Text) Then
            If TxtBoxName.StartsWith("C_locphoneShipToText") Then
                If Not f_IsValidPhone(C_locphoneShipToTextBox.Text) And Not f_IsStringEmpty(C_locphoneShipToTextBox.Text) Then
                    v_MsgIcon = 3
                    p_GetOkOnly()
                    C_locphoneShipToTextBox.Focus()
                    Exit Sub
                End If
            End If
            If TxtBoxName.StartsWith("C_tolphoneShipToText") Then
                If Not f_IsValidPhone(C_tolphoneShipToTextBox.Text) And Not f_IsStringEmpty(C_tolphoneShipToTextBox.Text) Then
                    v_MsgIcon = 3
                    p_GetOkOnly()
                    C_tolphoneShipToTextBox.Focus()
                    Exit Sub
                End If
            End If
            If TxtBoxName.StartsWith("C_locfaxphoneShipToText") Then
                If Not f_IsValidPhone(C_locfaxphoneShipToTextBox.Text) And Not f_IsStringEmpty(C_locfaxphoneShipToTextBox.Text) Then
                    v_MsgIcon = 3
                    p_GetOkOnly()
                    C_locfaxphoneShipToTextBox.Focus()
                    Exit Sub
                End If
            End If
            ' The mobile check is the last one, so it needs no Exit Sub.
            If TxtBoxName.StartsWith("C_mobilephoneShipToText") Then
                If Not f_IsValidPhone(C_mobilephoneShipToTextBox.Text) And Not f_IsStringEmpty(C_mobilephoneShipToTextBox.Text) Then
                    v_MsgIcon = 3
                    p_GetOkOnly()
                    C_mobilephoneShipToTextBox.Focus()
                End If
            End If
        End If
    End Sub
    ''' <summary>
    ''' Territory lookup, run only when the box was edited. The typed code goes into slot 5, and
    ''' LookUp2Sel opens modally with "Territory". The returned value replaces the text whatever it
    ''' is, so an empty result blanks the box. The flag is cleared after the write-back, so the
    ''' TextChanged from the write-back does not start a second lookup.
    ''' </summary>
    Private Sub C_terrcodeTextBox_Validated(sender As Object, e As EventArgs) Handles C_terrcodeTextBox.Validated
        If vp_ValidateEntry Then
            If Not f_IsStringEmpty(C_terrcodeTextBox.Text) Then
                Dim v_PassVar As String = C_terrcodeTextBox.Text
                p_PassValuesC(5, v_PassVar)
                Dim tmpName As String = "Territory"
                Using tmpChild = New LookUp2Sel
                    tmpChild.ReceiveVars(tmpName)
                    tmpChild.TopLevel = True
                    tmpChild.ShowDialog()
                End Using
                C_terrcodeTextBox.Text = f_ReturnValuesC(5, 1)
            End If
            vp_ValidateEntry = False
            p_SetApplyShipTo()
        End If
    End Sub
    ''' <summary>
    ''' Tax-code lookup, built like the territory lookup. It uses the same slot 5 but its own
    ''' dialog, LookUpTaxCode. With an empty box no dialog opens, but the flag is still cleared.
    ''' </summary>
    Private Sub C_taxcodeTextBox_Validated(sender As Object, e As EventArgs) Handles C_taxcodeTextBox.Validated
        If vp_ValidateEntry Then
            If Not f_IsStringEmpty(C_taxcodeTextBox.Text) Then
                Dim v_PassVar As String = C_taxcodeTextBox.Text
                p_PassValuesC(5, v_PassVar)
                Dim tmpName As String = "Tax Code"
                Using tmpChild = New LookUpTaxCode
                    tmpChild.ReceiveVars(tmpName)
                    tmpChild.TopLevel = True
                    tmpChild.ShowDialog()
                End Using
                C_taxcodeTextBox.Text = f_ReturnValuesC(5, 1)
            End If
            vp_ValidateEntry = False
            p_SetApplyShipTo()
        End If
    End Sub
    ''' <summary>
    ''' One handler serves all five route boxes. The sender's name picks which box is read before
    ''' the dialog and written afterwards. It shares LookUp2Sel and slot 5 with the territory lookup
    ''' and is told apart by the "Route" name passed to ReceiveVars.
    ''' </summary>
    Private Sub AnyRouteLookUp(ByVal sender As Object, ByVal e As EventArgs) _
    Handles _
    C_route5TextBox.Validated,
    C_route4TextBox.Validated,
    C_route3TextBox.Validated,
    C_route2TextBox.Validated,
    C_route1TextBox.Validated

        Dim SenderTextBox As TextBox = CType(sender, TextBox)
        Dim TxtBoxName As String = SenderTextBox.Name

        If vp_ValidateEntry Then
            Dim pvRoute As String = ""
            If TxtBoxName.StartsWith("C_route1") Then pvRoute = C_route1TextBox.Text
            If TxtBoxName.StartsWith("C_route2") Then pvRoute = C_route2TextBox.Text
            If TxtBoxName.StartsWith("C_route3") Then pvRoute = C_route3TextBox.Text
            If TxtBoxName.StartsWith("C_route4") Then pvRoute = C_route4TextBox.Text
            If TxtBoxName.StartsWith("C_route5") Then pvRoute = C_route5TextBox.Text

            If Not f_IsStringEmpty(pvRoute) Then
                p_PassValuesC(5, pvRoute)
                Dim tmpName As String = "Route"
                Using tmpChild = New LookUp2Sel
                    tmpChild.ReceiveVars(tmpName)
                    tmpChild.TopLevel = True
                    tmpChild.ShowDialog()
                End Using
                If TxtBoxName.StartsWith("C_route1") Then C_route1TextBox.Text = f_ReturnValuesC(5, 1)
                If TxtBoxName.StartsWith("C_route2") Then C_route2TextBox.Text = f_ReturnValuesC(5, 1)
                If TxtBoxName.StartsWith("C_route3") Then C_route3TextBox.Text = f_ReturnValuesC(5, 1)
                If TxtBoxName.StartsWith("C_route4") Then C_route4TextBox.Text = f_ReturnValuesC(5, 1)
                If TxtBoxName.StartsWith("C_route5") Then C_route5TextBox.Text = f_ReturnValuesC(5, 1)
            End If
            vp_ValidateEntry = False
            p_SetApplyShipTo()
        End If
    End Sub
    ''' <summary>
    ''' Vendor lookup for the four vendor boxes. Only the first six characters are sent, so a box
    ''' already showing "AB1234,Acme Supply" is looked up again as "AB1234". The box is blanked
    ''' before the dialog and refilled as code, comma, name only when a non-empty code comes back. A
    ''' cancelled or empty lookup therefore leaves it blank.
    ''' </summary>
    Private Sub AnyVendorLookUpShipTo(ByVal sender As Object, ByVal e As EventArgs) _
    Handles _
    C_fbvendorTextBox.Validated,
    C_mbvendorTextBox.Validated,
    C_glvendorTextBox.Validated,
    C_mdvendorTextBox.Validated

        Dim SenderTextBox As TextBox = CType(sender, TextBox)
        Dim TxtBoxName As String = SenderTextBox.Name

        If vp_ValidateEntry Then
            Dim pvVendor As String = ""
            If TxtBoxName.StartsWith("C_mdvendor") Then
                pvVendor = Mid(C_mdvendorTextBox.Text, 1, 6)
                C_mdvendorTextBox.Text = ""
            End If
            If TxtBoxName.StartsWith("C_glvendor") Then
                pvVendor = Mid(C_glvendorTextBox.Text, 1, 6)
                C_glvendorTextBox.Text = ""
            End If
            If TxtBoxName.StartsWith("C_mbvendor") Then
                pvVendor = Mid(C_mbvendorTextBox.Text, 1, 6)
                C_mbvendorTextBox.Text = ""
            End If
            If TxtBoxName.StartsWith("C_fbvendor") Then
                pvVendor = Mid(C_fbvendorTextBox.Text, 1, 6)
                C_fbvendorTextBox.Text = ""
            End If

            If Not f_IsStringEmpty(pvVendor) Then
                ' Slot 11 is also the one the zip lookup uses. Both lookups run in response to
                ' user edits and each reads its results right after its dialog closes.
                p_PassValuesC(11, pvVendor)
                Dim tmpName As String = "Vendor"
                Using tmpChild = New LookUpVendor
                    tmpChild.ReceiveVars(tmpName)
                    tmpChild.TopLevel = True
                    tmpChild.ShowDialog()
                End Using
                If Not f_IsStringEmpty(f_ReturnValuesC(11, 1)) Then
                    If TxtBoxName.StartsWith("C_mdvendor") Then
                        C_mdvendorTextBox.Text = Trim(f_ReturnValuesC(11, 1)) & "," & Trim(f_ReturnValuesC(12, 1))
                    End If
                    If TxtBoxName.StartsWith("C_glvendor") Then
                        C_glvendorTextBox.Text = Trim(f_ReturnValuesC(11, 1)) & "," & Trim(f_ReturnValuesC(12, 1))
                    End If
                    If TxtBoxName.StartsWith("C_mbvendor") Then
                        C_mbvendorTextBox.Text = Trim(f_ReturnValuesC(11, 1)) & "," & Trim(f_ReturnValuesC(12, 1))
                    End If
                    If TxtBoxName.StartsWith("C_fbvendor") Then
                        C_fbvendorTextBox.Text = Trim(f_ReturnValuesC(11, 1)) & "," & Trim(f_ReturnValuesC(12, 1))
                    End If
                End If
            End If
            ' Cleared after the blanking and refill, both of which raise TextChanged and re-arm
            ' the flag. This keeps the written "code,name" value from triggering another lookup.
            vp_ValidateEntry = False
            p_SetApplyShipTo()
        End If
    End Sub
End Class
