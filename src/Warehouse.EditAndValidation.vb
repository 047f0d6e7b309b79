Partial Public Class Warehouse
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Commits the edited record to the binding source, builds C_selnameTextBox from the ID and
    ''' trimmed company name (ID "002" and company "  North " gives "002,North"), then returns the
    ''' screen to browse mode with inputs locked.
    ''' </summary>
    Private Sub CmdApply_Click(sender As Object, e As EventArgs) Handles CmdApply.Click
        C_selnameTextBox.Text = C_sysidTextBox.Text + "," + Trim(C_companyTextBox.Text)
        vp_AllowSaveAll = True
        vp_InputHasChg = False
        CmdsOnOff(True, True, False, False)
        InputsOnOff(False)
        SetSizeComBos(False)
        ' The main warehouse "001" is always stored as active, whatever state its box was left in.
        If C_sysidTextBox.Text = "001" Then
            C_activeCheckBox.CheckState = CheckState.Checked
        End If
        ' If EndEdit throws, the counter is not bumped because the increment follows it in the
        ' Try; the add flag is still cleared below, so a failed apply never bumps the counter
        ' later.
        Try
            ' For Mono: its EndEdit writes no box into the row; Windows' writes every one.
            For Each v_Binding As Binding In WarehouseBindingSource.CurrencyManager.Bindings
                v_Binding.WriteValue()
            Next
            WarehouseBindingSource.EndEdit()
            ' vp_KeyIDCount advances only for a record started by CmdAddNewRec, so the next
            ' suggested ID follows on; an applied edit leaves it alone.
            If vp_IncMentCounter = True Then vp_KeyIDCount += 1
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
        vp_IncMentCounter = False
    End Sub
    ''' <summary>
    ''' Shared by the four navigation buttons; it only sets the change flag that C_AnyTextChanged
    ''' reads.
    ''' </summary>
    Private Sub AllCmdMove_Click(sender As Object, e As EventArgs) Handles CmdMoveFirstRec.Click, CmdMovePrvRec.Click, CmdMoveNextRec.Click, CmdMoveLastRec.Click
        ' While a new record is still waiting for its ID, the flag stays on so the change checks
        ' keep running.
        If vp_AddingNewItem = True Then
            vp_InputHasChg = True
            Exit Sub
        End If
        ' With the flag off, C_AnyTextChanged ignores the TextChanged events raised when the bound
        ' controls show another record, so browsing never enables Apply.
        vp_InputHasChg = False
    End Sub

    Private Sub CmdEdit_Click(sender As Object, e As EventArgs) Handles CmdEdit.Click
        ' The flag is raised before inputs unlock so the first real keystroke goes through
        ' C_AnyTextChanged's checks.
        vp_InputHasChg = True
        ' Counter fields become editable only when the current record is the main warehouse.
        p_ReadOnlyFields()
        InputsOnOff(True)
        CmdsOnOff(False, False, False, True)
        C_companyTextBox.Focus()
    End Sub

    ''' <summary>
    ''' Runs after the ID box validates and decides whether the typed ID may be used; success moves
    ''' the screen from the ID step to full input.
    ''' </summary>
    Private Sub C_sysidTextBox_Validated(sender As Object, e As EventArgs) Handles C_sysidTextBox.Validated
        Dim v_Found As Boolean = True
        ' Step one is the format check; a failure skips the duplicate scan because v_Found is
        ' already False.
        If ValidationUtilities.f_IsValidID3d(C_sysidTextBox.Text) = False Then
            v_Msg = "Invalid UserGroup ID - Must be 0-9"
            v_MsgIcon = 3
            p_GetOkOnly()
            C_sysidTextBox.Focus()
            v_Found = False
        End If
        If v_Found = True Then
            ' Step two scans every row in the table for the same ID; the first match stops the
            ' scan.
            For Each row As DataRow In SystemDataSet.Warehouse.Rows
                ' Deleted rows are skipped because reading a field of a deleted DataRow throws
                ' DeletedRowInaccessibleException; a removed warehouse's ID can therefore be
                ' reused.
                If row.RowState = DataRowState.Deleted Then Continue For
                If row("c_sysid") = C_sysidTextBox.Text Then
                    v_Msg = "SysID already exist.. please enter a unique code from 0-9..."
                    v_MsgIcon = 1
                    p_GetOkOnly()
                    C_sysidTextBox.Enabled = True
                    C_sysidTextBox.Focus()
                    v_Found = False
                    Exit For
                End If
            Next
        End If
        ' Only an ID that passed both checks gets here; the box is locked so the key cannot change
        ' afterwards.
        If v_Found = True Then
            C_sysidTextBox.Enabled = False
            ' Clearing the add flag lets c_IsValidInput check fields as they are left, and the
            ' change flag lets C_AnyTextChanged judge whether Apply may be enabled.
            vp_AddingNewItem = False
            vp_InputHasChg = True
            ' f_GetStrDate fills v_StrToDayDate, which is read on the next line.
            f_GetStrDate(True)
            C_dteaddedTextBox.Text = v_StrToDayDate
            CmdsOnOff(False, False, False, True)
            InputsOnOff(True)
            C_companyTextBox.Focus()
        End If
    End Sub
    ''' <summary>
    ''' Suggests the next three-digit ID from vp_KeyIDCount; any argument other than 1 does nothing.
    ''' </summary>
    Private Sub f_SetNewKeyID(v_SetID As Int16)
        If v_SetID = 1 Then
            ' The number goes into a string through implicit conversion so it can be padded.
            Dim st_str As String = vp_KeyIDCount + 1
            ' Three zeros are prefixed and the last three characters are kept: a count of 4 gives
            ' "0005", length 4, Mid from 2 gives "005"; a count of 41 gives "00042" and then
            ' "042".
            st_str = "000" + Trim(st_str)
            Dim v_len As Int16 = Len(Trim(st_str))
            ' A count of 999 gives "0001000", length 7, and Mid from 5 yields "000", since only
            ' the last three digits survive.
            C_sysidTextBox.Text = Mid(st_str, v_len - 2, 3)
        End If
    End Sub
    ''' <summary>
    ''' Starts a new warehouse record, fills defaults and asks for an ID; the record is finished by
    ''' C_sysidTextBox_Validated and committed by CmdApply_Click.
    ''' </summary>
    Private Sub CmdAddNewRec_Click(sender As Object, e As EventArgs) Handles CmdAddNewRec.Click
        ' The change flag is turned off before the defaults are written, so the many assignments
        ' below do not run C_AnyTextChanged.
        vp_InputHasChg = False
        ' The add flag makes c_IsValidInput skip field checks until an ID has been accepted.
        vp_AddingNewItem = True
        ' AddNew comes first so the defaults below land in the new row's bound controls, not in
        ' the record that was showing.
        WarehouseBindingSource.AddNew()
        C_sysidTextBox.Enabled = True
        C_holdsysCheckBox.CheckState = CheckState.Checked
        ' Each document counter starts at 120, with "X" as its companion value.
        C_wocounterTextBox.Text = "120"
        C_wocounteraTextBox.Text = "X"
        C_pocounterTextBox.Text = "120"
        C_pocounteraTextBox.Text = "X"
        C_chcounterTextBox.Text = "120"
        C_chcounteraTextBox.Text = "X"
        C_ctcounterTextBox.Text = "120"
        C_ctcounteraTextBox.Text = "X"
        C_shcounterTextBox.Text = "120"
        C_shcounteraTextBox.Text = "X"
        C_chcounteraTextBox.Text = "X"
        C_vdcounterTextBox.Text = "120"
        C_vdcounteraTextBox.Text = "X"
        C_chopmaxTextBox.Text = "1"
        C_curtprdTextBox.Text = "01"
        ' The tax rates start at zero, which the less-than-zero checks accept.
        C_sttaxTextBox.Text = "0.00000"
        C_cttaxTextBox.Text = "0.00000"
        C_cytaxTextBox.Text = "0.00000"
        C_wocopyTextBox.Text = "1"
        C_ivcopyTextBox.Text = "1"
        ' 250 is the top of the 10 to 250 range that c_IsValidInput and C_AnyTextChanged enforce
        ' for this field.
        C_rtcopyTextBox.Text = "250"
        C_wocopykitTextBox.Text = "1"
        C_ivcopykitTextBox.Text = "1"
        C_upsnoTextBox.Text = "nothing"
        C_clbdefTextBox.Text = "nothing"
        ' The integer is converted implicitly to "65", above the 40 minimum that the timeout
        ' checks require.
        C_timeoutTextBox.Text = 65
        C_arcodeTextBox.Text = "ON"
        C_headivTextBox.Text = "Invoice"
        C_headsoTextBox.Text = "Sales Order"
        C_headwoTextBox.Text = "Work Order"
        C_headcfTextBox.Text = "Confirmed"
        C_spare1TextBox.Text = "na"
        C_spare2TextBox.Text = "na"
        C_spare3TextBox.Text = "N"
        C_spare4TextBox.Text = "na"
        C_spare5TextBox.Text = "0"
        C_spare6TextBox.Text = "0"
        C_spare7CheckBox.CheckState = CheckState.Checked
        C_spare8CheckBox.CheckState = CheckState.Unchecked
        ' Every combo starts on its first entry, so none of the style or country texts is empty
        ' when C_AnyTextChanged checks them.
        ShipSizeComboBox.SelectedIndex = 0
        ChopSizeComboBox.SelectedIndex = 0
        C_wostyleComboBox.SelectedIndex = 0
        C_ivstyleComboBox.SelectedIndex = 0
        C_rtstyleComboBox.SelectedIndex = 0
        C_countryComboBox.SelectedIndex = 0

        C_prttimerTextBox.Text = 6
        C_isthist1CheckBox.CheckState = CheckState.Unchecked
        C_installidTextBox.Text = "0"
        C_lstcldateDateTimePicker.Value = System.DateTime.Now
        C_lstclyearDateTimePicker.Value = System.DateTime.Now
        ' This runs before f_SetNewKeyID writes the suggested ID, so it judges whatever ID text
        ' the box holds right after AddNew.
        p_ReadOnlyFields()
        CmdsOnOff(False, False, False, True)
        f_SetNewKeyID(1)
        ' Focus on the ID box means leaving it fires the validation in C_sysidTextBox_Validated.
        C_sysidTextBox.Focus()
        ' Set last; CmdApply_Click reads it to advance vp_KeyIDCount and then clears it.
        vp_IncMentCounter = True
    End Sub
    ''' <summary>
    ''' Removes the current warehouse after three gates: it must not be "001", the user must
    ''' confirm, and the typed password must match the one obtained through GLUpdates.
    ''' </summary>
    Private Sub CmdDeleteRec_Click(sender As Object, e As EventArgs) Handles CmdDeleteRec.Click
        Dim v_Found As Boolean = True
        ' The main warehouse is refused outright, before any prompt.
        If C_sysidTextBox.Text = "001" Then
            v_Msg = "You Cannot Delete the Main Warehouse..."
            v_MsgIcon = 3
            p_GetOkOnly()
            Exit Sub
        Else
            v_Msg = "You should consider setting this warehouse to Inactive instead of deleting it... Are you sure? Delete this record"
            v_MsgIcon = 2
            p_GetYesNo()
            If v_ans = "No" Then Exit Sub
        End If
        Dim v_getPass As String
        ' The helper form is told what to fetch before ShowDialog; the result is read through
        ' f_ReturnValuesC after the form has closed and been disposed.
        Using newform = New GLUpdates
            newform.ReceiveVars("GetPassword")
            newform.TopLevel = True
            newform.ShowDialog()
        End Using
        v_getPass = f_ReturnValuesC(1, 1)
        Dim v_OraPass, v_OraMsg, v_OraDef As String
        v_OraPass = "Please enter the Delete Password:"
        v_OraMsg = "Delete Security"
        v_OraDef = ""
        ' The password typed into the InputBox must equal the fetched value exactly, or the delete
        ' stops with a message.
        If Not InputBox(v_OraPass, v_OraMsg, v_OraDef) = v_getPass Then
            v_Msg = "Invalid Password... This process requires a unique password for security reasons... Please contact Administrator for that password..."
            v_MsgIcon = 3
            p_GetOkOnly()
            Exit Sub
        End If
        If v_Found = True Then
            Try
                ' RemoveCurrent only drops the row from the bound data; vp_AllowSaveAll marks that
                ' there is a change waiting to be saved.
                WarehouseBindingSource.RemoveCurrent()
                vp_AllowSaveAll = True
                CmdsOnOff(True, True, False, False)
            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.Critical)
            End Try
        End If
    End Sub
    ''' <summary>
    ''' Runs when one of the listed fields is left, checks only that field (found by its control
    ''' name), shows a message and puts focus back on the first failure.
    ''' </summary>
    Private Sub c_IsValidInput(sender As Object, e As EventArgs) Handles C_companyTextBox.Leave, C_addr1TextBox.Leave, C_addr2TextBox.Leave, C_managerTextBox.Leave, C_wocounterTextBox.Leave, C_shcounterTextBox.Leave, C_ctcounterTextBox.Leave, C_vdcounterTextBox.Leave, C_chcounterTextBox.Leave, C_pocounterTextBox.Leave, C_sttaxTextBox.Leave, C_cttaxTextBox.Leave, C_cytaxTextBox.Leave, C_wocopyTextBox.Leave, C_wocopykitTextBox.Leave, C_ivcopyTextBox.Leave, C_ivcopykitTextBox.Leave, C_rtcopyTextBox.Leave, C_chopmaxTextBox.Leave, C_prttimerTextBox.Leave, C_timeoutTextBox.Leave, C_curtprdTextBox.Leave
        ' No field checks run until an ID has been accepted, so the default values need not be
        ' checked one by one.
        If vp_AddingNewItem = True Then Exit Sub
        Dim v_Found As Boolean = True
        ' The sender is cast to TextBox, and its name picks the rule; every control wired to this
        ' handler is a TextBox.
        Dim v_name As String = CType(sender, TextBox).Name.ToString
        ' The text fields fail when f_IsInputEmpty returns False; the message states a
        ' three-character minimum.
        v_Msg = "Invalid Input - Must be at least 3 characters long"
        If v_name.StartsWith("C_company") Then
            If Not ValidationUtilities.f_IsInputEmpty(C_companyTextBox.Text) Then
                v_MsgIcon = 3
                p_GetOkOnly()
                C_companyTextBox.Focus()
                Exit Sub
            End If
        End If
        If v_name.StartsWith("C_addr1") Then
            If Not ValidationUtilities.f_IsInputEmpty(C_addr1TextBox.Text) Then
                v_MsgIcon = 3
                p_GetOkOnly()
                C_addr1TextBox.Focus()
                Exit Sub
            End If
        End If
        If v_name.StartsWith("C_addr2") Then
            If Not ValidationUtilities.f_IsInputEmpty(C_addr2TextBox.Text) Then
                v_MsgIcon = 3
                p_GetOkOnly()
                C_addr2TextBox.Focus()
                Exit Sub
            End If
        End If
        If v_name.StartsWith("C_manager") Then
            If Not ValidationUtilities.f_IsInputEmpty(C_managerTextBox.Text) Then
                v_MsgIcon = 3
                p_GetOkOnly()
                C_managerTextBox.Focus()
                Exit Sub
            End If
        End If
        ' This message covers the counter, tax, copy, chop and timer fields that follow, unless a
        ' block overrides it.
        v_Msg = "Invalid Input - Must be greater than ZERO..."
        ' The trailing "T" keeps this prefix from matching the companion box C_wocounteraTextBox.
        If v_name.StartsWith("C_wocounterT") Then
            If ValidationUtilities.f_IsLessThanZeroInt(C_wocounterTextBox.Text) Then
                v_MsgIcon = 3
                p_GetOkOnly()
                C_wocounterTextBox.Focus()
                Exit Sub
            End If
        End If
        If v_name.StartsWith("C_shcounterT") Then
            If ValidationUtilities.f_IsLessThanZeroInt(C_shcounterTextBox.Text) Then
                v_MsgIcon = 3
                p_GetOkOnly()
                C_shcounterTextBox.Focus()
                Exit Sub
            End If
        End If
        If v_name.StartsWith("C_ctcounterT") Then
            If ValidationUtilities.f_IsLessThanZeroInt(C_ctcounterTextBox.Text) Then
                v_MsgIcon = 3
                p_GetOkOnly()
                C_ctcounterTextBox.Focus()
                Exit Sub
            End If
        End If
        If v_name.StartsWith("C_vdcounterT") Then
            If ValidationUtilities.f_IsLessThanZeroInt(C_vdcounterTextBox.Text) Then
                v_MsgIcon = 3
                p_GetOkOnly()
                C_vdcounterTextBox.Focus()
                Exit Sub
            End If
        End If
        If v_name.StartsWith("C_chcounterT") Then
            If ValidationUtilities.f_IsLessThanZeroInt(C_chcounterTextBox.Text) Then
                v_MsgIcon = 3
                p_GetOkOnly()
                C_chcounterTextBox.Focus()
                Exit Sub
            End If
        End If
        If v_name.StartsWith("C_pocounterT") Then
            If ValidationUtilities.f_IsLessThanZeroInt(C_pocounterTextBox.Text) Then
                v_MsgIcon = 3
                p_GetOkOnly()
                C_pocounterTextBox.Focus()
                Exit Sub
            End If
        End If
        ' The tax rates use the decimal form of the check, so fractional values such as "0.07500"
        ' are judged as numbers.
        If v_name.StartsWith("C_sttax") Then
            If ValidationUtilities.f_IsLessThanZeroDec(C_sttaxTextBox.Text) Then
                v_MsgIcon = 3
                p_GetOkOnly()
                C_sttaxTextBox.Focus()
                Exit Sub
            End If
        End If
        If v_name.StartsWith("C_cttax") Then
            If ValidationUtilities.f_IsLessThanZeroDec(C_cttaxTextBox.Text) Then
                v_MsgIcon = 3
                p_GetOkOnly()
                C_cttaxTextBox.Focus()
                Exit Sub
            End If
        End If
        If v_name.StartsWith("C_cytax") Then
            If ValidationUtilities.f_IsLessThanZeroDec(C_cytaxTextBox.Text) Then
                v_MsgIcon = 3
                p_GetOkOnly()
                C_cytaxTextBox.Focus()
                Exit Sub
            End If
        End If
        ' Ending the prefix in "Text" keeps this rule apart from C_wocopykitTextBox, whose name
        ' also begins with "C_wocopy".
        If v_name.StartsWith("C_wocopyText") Then
            If ValidationUtilities.f_IsLessThanZeroInt(C_wocopyTextBox.Text) Then
                v_MsgIcon = 3
                p_GetOkOnly()
                C_wocopyTextBox.Focus()
                Exit Sub
            End If
        End If
        If v_name.StartsWith("C_wocopykitText") Then
            If ValidationUtilities.f_IsLessThanZeroInt(C_wocopykitTextBox.Text) Then
                v_MsgIcon = 3
                p_GetOkOnly()
                C_wocopykitTextBox.Focus()
                Exit Sub
            End If
        End If
        If v_name.StartsWith("C_ivcopyText") Then
            If ValidationUtilities.f_IsLessThanZeroInt(C_ivcopyTextBox.Text) Then
                v_MsgIcon = 3
                p_GetOkOnly()
                C_ivcopyTextBox.Focus()
                Exit Sub
            End If
        End If
        If v_name.StartsWith("C_ivcopykitText") Then
            If ValidationUtilities.f_IsLessThanZeroInt(C_ivcopykitTextBox.Text) Then
                v_MsgIcon = 3
                p_GetOkOnly()
                C_ivcopykitTextBox.Focus()
                Exit Sub
            End If
        End If
        ' Unparsable or out-of-Short-range text leaves v_sh at 0, which fails the 10 to 250 range,
        ' so "abc" gets the same message as "5".
        If v_name.StartsWith("C_rtcopyText") Then
            Dim v_sh As Short = 0
            Short.TryParse(C_rtcopyTextBox.Text, v_sh)
            If v_sh < 10 Or v_sh > 250 Then
                v_Msg = "Invalid Input - Must be 10 to 250..."
                v_MsgIcon = 3
                p_GetOkOnly()
                C_rtcopyTextBox.Focus()
                Exit Sub
            End If
        End If
        If v_name.StartsWith("C_chopmax") Then
            If ValidationUtilities.f_IsLessThanZeroInt(C_chopmaxTextBox.Text) Then
                v_MsgIcon = 3
                p_GetOkOnly()
                C_chopmaxTextBox.Focus()
                Exit Sub
            End If
        End If
        If v_name.StartsWith("C_prttimerText") Then
            If ValidationUtilities.f_IsLessThanZeroInt(C_prttimerTextBox.Text) Then
                v_MsgIcon = 3
                p_GetOkOnly()
                C_prttimerTextBox.Focus()
                Exit Sub
            End If
        End If
        ' The timeout box holds the memory usage percentage limit; anything unparsable becomes 0
        ' and fails the 40 minimum.
        v_Msg = "Invalid Input - Memory Usage Precentage Limit must be set to at least 40% or greater..."
        If v_name.StartsWith("C_timeoutText") Then
            Dim v_sht As Short = 0
            Short.TryParse(C_timeoutTextBox.Text, v_sht)
            If v_sht < 40 Then
                v_MsgIcon = 3
                p_GetOkOnly()
                C_timeoutTextBox.Focus()
                Exit Sub
            Else
                ' An accepted value is copied into v_MemUsagePrecentLimit at once, before the
                ' record is applied.
                v_MemUsagePrecentLimit = v_sht
            End If
        End If
        v_Msg = "Invalid Input - Current Period must be 01,02,03,04,05,06,07,08,09,10,11,12 or 13..."
        ' The period must be non-empty, pass the two-digit ID check and fall in 1 to 13: "07"
        ' passes, while "00" and "14" fail.
        If v_name.StartsWith("C_curtprdTextBox") Then
            Dim v_sht As Boolean = False
            If ValidationUtilities.f_IsStringEmpty(C_curtprdTextBox.Text) Then
                v_sht = True
            End If
            If Not ValidationUtilities.f_IsValidID2d(C_curtprdTextBox.Text) Then
                v_sht = True
            End If
            ' The numeric range is checked only after the format checks pass, so the parse sees
            ' well-formed text.
            If v_sht = False Then
                Dim v_shr As Int16 = 0
                Int16.TryParse(C_curtprdTextBox.Text, v_shr)
                If v_shr > 13 Then
                    v_sht = True
                End If
                If v_shr < 1 Then
                    v_sht = True
                End If
            End If
            ' As the last block, this one shows the message without an Exit Sub.
            If v_sht = True Then
                v_MsgIcon = 3
                p_GetOkOnly()
                C_curtprdTextBox.Focus()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Runs on every change to any editable control and re-checks the whole record; Apply is
    ''' enabled only if every rule holds, and it is disabled otherwise.
    ''' </summary>
    Private Sub C_AnyTextChanged(sender As Object, e As EventArgs) Handles C_companyTextBox.TextChanged, C_addr2TextBox.TextChanged, C_addr1TextBox.TextChanged, C_addr3TextBox.TextChanged, C_addr4TextBox.TextChanged, C_locphoneTextBox.TextChanged, C_tolphoneTextBox.TextChanged, C_locfaxphoneTextBox.TextChanged, C_tolfaxphoneTextBox.TextChanged, C_wocounterTextBox.TextChanged, C_wocounteraTextBox.TextChanged, C_pocounterTextBox.TextChanged, C_pocounteraTextBox.TextChanged, C_chcounterTextBox.TextChanged, C_chcounteraTextBox.TextChanged, C_ctcounterTextBox.TextChanged, C_ctcounteraTextBox.TextChanged, C_shcounterTextBox.TextChanged, C_shcounteraTextBox.TextChanged, C_vdcounterTextBox.TextChanged, C_vdcounteraTextBox.TextChanged, C_prtshiplabCheckBox.Click, C_managerTextBox.TextChanged, C_prtchoplabCheckBox.Click, C_defrouteCheckBox.Click, C_sortlocCheckBox.Click, C_addcustCheckBox.Click, C_addvendCheckBox.Click, C_hotnotesCheckBox.Click, C_locfor5CheckBox.Click, C_hidecardCheckBox.Click, C_bestdiscCheckBox.Click, C_sttaxTextBox.TextChanged, C_cttaxTextBox.TextChanged, C_cytaxTextBox.TextChanged, C_curtprdTextBox.TextChanged, C_wostyleComboBox.TextChanged, C_manemailTextBox.TextChanged, C_ivstyleComboBox.TextChanged, C_rtstyleComboBox.TextChanged, C_rtcopyTextBox.TextChanged, C_ivcopyTextBox.TextChanged, C_wocopyTextBox.TextChanged, C_woextraCheckBox.Click, C_wocopykitTextBox.TextChanged, C_ivcopykitTextBox.TextChanged, C_kitextraCheckBox.Click, C_msg01TextBox.TextChanged, C_msg02TextBox.TextChanged, C_msg03TextBox.TextChanged, C_msg04TextBox.TextChanged, C_msg05TextBox.TextChanged, C_msg06TextBox.TextChanged, C_countryComboBox.TextChanged, C_chopmaxTextBox.TextChanged, C_timeoutTextBox.TextChanged, C_isthist1CheckBox.TextChanged, C_isthist1CheckBox.Click, C_holdsysCheckBox.Click, C_activeCheckBox.Click, C_prttimerTextBox.TextChanged, ChopSizeComboBox.SelectedIndexChanged, ShipSizeComboBox.SelectedIndexChanged, C_headwoTextBox.TextChanged, C_headivTextBox.TextChanged, C_headsoTextBox.TextChanged, C_spare7CheckBox.Click, C_headcfTextBox.TextChanged
        ' Changes are ignored unless an edit or an accepted new ID has raised the flag, which
        ' keeps record loading and default filling from touching Apply.
        If vp_InputHasChg = False Then Exit Sub
        ' v_Found starts True, and any failed rule below sets it False; the checks keep running so
        ' the style corrections below always happen.
        Dim v_Found As Boolean = True
        ' An indeterminate checkbox counts as unanswered and blocks Apply until it is checked or
        ' cleared.
        If C_prtshiplabCheckBox.CheckState = CheckState.Indeterminate Then v_Found = False
        If C_addcustCheckBox.CheckState = CheckState.Indeterminate Then v_Found = False
        If C_addvendCheckBox.CheckState = CheckState.Indeterminate Then v_Found = False
        If C_isthist1CheckBox.CheckState = CheckState.Indeterminate Then v_Found = False
        If C_prtchoplabCheckBox.CheckState = CheckState.Indeterminate Then v_Found = False
        If C_bestdiscCheckBox.CheckState = CheckState.Indeterminate Then v_Found = False
        If C_defrouteCheckBox.CheckState = CheckState.Indeterminate Then v_Found = False
        If C_hidecardCheckBox.CheckState = CheckState.Indeterminate Then v_Found = False
        If C_hotnotesCheckBox.CheckState = CheckState.Indeterminate Then v_Found = False
        If C_locfor5CheckBox.CheckState = CheckState.Indeterminate Then v_Found = False
        If C_sortlocCheckBox.CheckState = CheckState.Indeterminate Then v_Found = False
        If C_kitextraCheckBox.CheckState = CheckState.Indeterminate Then v_Found = False
        If C_woextraCheckBox.CheckState = CheckState.Indeterminate Then v_Found = False
        If C_activeCheckBox.CheckState = CheckState.Indeterminate Then v_Found = False
        If C_holdsysCheckBox.CheckState = CheckState.Indeterminate Then v_Found = False
        ' C_spare7CheckBox checked together with chop size index 2 is rejected; the second block
        ' tests the same pair from the other side.
        If C_spare7CheckBox.CheckState = CheckState.Checked Then
            If ChopSizeComboBox.SelectedIndex = 2 Then v_Found = False
        End If
        If ChopSizeComboBox.SelectedIndex = 2 Then
            If C_spare7CheckBox.CheckState = CheckState.Checked Then v_Found = False
        End If
        ' The same limits c_IsValidInput enforces on leaving a field are repeated here so that
        ' Apply reflects the current text, including fields not yet left.
        If ValidationUtilities.f_IsLessThanZeroInt(C_ctcounterTextBox.Text) Then
            v_Found = False
        End If
        If ValidationUtilities.f_IsLessThanZeroInt(C_vdcounterTextBox.Text) Then
            v_Found = False
        End If
        If ValidationUtilities.f_IsLessThanZeroInt(C_shcounterTextBox.Text) Then
            v_Found = False
        End If
        If ValidationUtilities.f_IsLessThanZeroInt(C_wocounterTextBox.Text) Then
            v_Found = False
        End If
        If ValidationUtilities.f_IsLessThanZeroInt(C_chcounterTextBox.Text) Then
            v_Found = False
        End If
        If ValidationUtilities.f_IsLessThanZeroInt(C_pocounterTextBox.Text) Then
            v_Found = False
        End If
        If ValidationUtilities.f_IsLessThanZeroDec(C_sttaxTextBox.Text) Then
            v_Found = False
        End If
        If ValidationUtilities.f_IsLessThanZeroDec(C_cttaxTextBox.Text) Then
            v_Found = False
        End If
        If ValidationUtilities.f_IsLessThanZeroDec(C_cytaxTextBox.Text) Then
            v_Found = False
        End If
        If ValidationUtilities.f_IsLessThanZeroInt(C_wocopyTextBox.Text) Then
            v_Found = False
        End If
        If ValidationUtilities.f_IsLessThanZeroInt(C_wocopykitTextBox.Text) Then
            v_Found = False
        End If
        If ValidationUtilities.f_IsLessThanZeroInt(C_ivcopyTextBox.Text) Then
            v_Found = False
        End If
        If ValidationUtilities.f_IsLessThanZeroInt(C_ivcopykitTextBox.Text) Then
            v_Found = False
        End If
        If ValidationUtilities.f_IsLessThanZeroInt(C_rtcopyTextBox.Text) Then
            v_Found = False
        End If
        ' Copy count rules: positive and within 10 to 250; unparsable text parses to 0 and fails.
        Dim v_sh As Short = 0
        Short.TryParse(C_rtcopyTextBox.Text, v_sh)
        If v_sh < 10 Or v_sh > 250 Then
            v_Found = False
        End If
        If ValidationUtilities.f_IsLessThanZeroInt(C_chopmaxTextBox.Text) Then
            v_Found = False
        End If
        If ValidationUtilities.f_IsStringEmpty(C_countryComboBox.Text) Then
            v_Found = False
        End If
        If Trim(C_wostyleComboBox.Text) = "Style III" Then
            v_Msg = "Work Order Only has a Style I or Style II Form... Defaulting to Style I"
            v_MsgIcon = 3
            p_GetOkOnly()
            ' Setting SelectedIndex changes the combo text, which raises TextChanged and runs this
            ' handler again, this time with a valid style.
            C_wostyleComboBox.SelectedIndex = 0
        End If
        If Trim(C_wostyleComboBox.Text) = "Style IV" Then
            v_Msg = "Work Order Only has a Style I or Style II Form... Defaulting to Style I"
            v_MsgIcon = 3
            p_GetOkOnly()
            C_wostyleComboBox.SelectedIndex = 0
        End If
        If Trim(C_ivstyleComboBox.Text) = "Style IV" Then
            v_Msg = "Invoice Only has a Style I, II or Style III Form... Defaulting to Style I"
            v_MsgIcon = 3
            p_GetOkOnly()
            C_ivstyleComboBox.SelectedIndex = 0
        End If
        If ValidationUtilities.f_IsStringEmpty(C_wostyleComboBox.Text) Then
            v_Found = False
        End If
        If ValidationUtilities.f_IsStringEmpty(C_ivstyleComboBox.Text) Then
            v_Found = False
        End If
        If ValidationUtilities.f_IsStringEmpty(C_rtstyleComboBox.Text) Then
            v_Found = False
        End If
        If ValidationUtilities.f_IsStringEmpty(C_curtprdTextBox.Text) Then
            v_Found = False
        End If
        If ValidationUtilities.f_IsStringEmpty(C_headivTextBox.Text) Then
            v_Found = False
        End If
        If ValidationUtilities.f_IsStringEmpty(C_headsoTextBox.Text) Then
            v_Found = False
        End If
        If ValidationUtilities.f_IsStringEmpty(C_headwoTextBox.Text) Then
            v_Found = False
        End If
        If ValidationUtilities.f_IsStringEmpty(C_headcfTextBox.Text) Then
            v_Found = False
        End If
        If ValidationUtilities.f_IsLessThanZeroInt(C_prttimerTextBox.Text) Then
            v_Found = False
        End If
        ' The memory limit must parse to at least 40, matching the timeout rule in c_IsValidInput.
        Dim v_shm As Short = 0
        Short.TryParse(C_timeoutTextBox.Text, v_shm)
        If v_shm < 40 Then
            v_Found = False
        End If
        ' Apply turns on only while the add button is disabled, that is, while a record is being
        ' edited or added; each valid change also re-stamps the update date.
        If CmdAddNewRec.Enabled = False And v_Found = True Then
            CmdApply.Enabled = True
            f_GetStrDate(True)
            C_dteupdatedTextBox.Text = v_StrToDayDate
        Else
            If CmdApply.Enabled = True Then CmdApply.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Hides the bound fields that have no place on screen; they still carry values, such as the
    ''' defaults written in CmdAddNewRec.
    ''' </summary>
    Private Sub UserGroup_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        C_selnameTextBox.Visible = False
        C_upsnoTextBox.Visible = False
        C_clbdefTextBox.Visible = False
        C_chplabsizeTextBox.Visible = False
        C_shplabsizeTextBox.Visible = False
        C_spare1TextBox.Visible = False
        C_spare2TextBox.Visible = False
        C_spare3TextBox.Visible = False
        C_spare4TextBox.Visible = False
        C_spare5TextBox.Visible = False
        C_spare6TextBox.Visible = False
        C_spare8CheckBox.Visible = False
    End Sub
    ''' <summary>
    ''' Checks a manager email list when the box is left; an empty box is just trimmed.
    ''' </summary>
    Private Sub C_manemailTextBox_Leave(sender As Object, e As EventArgs) Handles C_manemailTextBox.Leave
        If Len(Trim(C_manemailTextBox.Text)) > 0 Then
            Dim v_doexit As Boolean = False
            ' p_LoadEmailArray splits the text into v_SendToAry; up to 50 entries are read,
            ' stopping at the first empty one.
            p_LoadEmailArray(C_manemailTextBox.Text)
            For v_cnt As Integer = 0 To 49
                If ValidationUtilities.f_IsStringEmpty(v_SendToAry(v_cnt)) Then Exit For
                ' The first invalid address ends the scan and asks whether to keep the entry as
                ' typed.
                If Not ValidationUtilities.f_IsValidEmail(v_SendToAry(v_cnt)) Then
                    v_doexit = True
                    Exit For
                End If
            Next
            If v_doexit = True Then
                v_Msg = "Check email address... " + vbCr + "Continue with what's entered?"
                v_MsgIcon = 3
                p_GetYesNo()
                ' Any answer other than Yes returns focus and leaves the text untrimmed; accepting
                ' falls through to the trim below.
                If Not v_ans = "Yes" Then
                    C_manemailTextBox.Focus()
                    Exit Sub
                End If
            End If
        End If
        C_manemailTextBox.Text = Trim(C_manemailTextBox.Text)
    End Sub
    ''' <summary>
    ''' Only the main warehouse, whose ID starts "001", may edit the ch, ct, sh and vd counters and
    ''' their companion values; every other warehouse gets them read-only, and the wo and po
    ''' counters are not touched here.
    ''' </summary>
    Private Sub p_ReadOnlyFields()
        If Mid(C_sysidTextBox.Text, 1, 3) = "001" Then
            C_chcounteraTextBox.ReadOnly = False
            C_chcounterTextBox.ReadOnly = False
            C_ctcounterTextBox.ReadOnly = False
            C_ctcounteraTextBox.ReadOnly = False
            C_shcounterTextBox.ReadOnly = False
            C_shcounteraTextBox.ReadOnly = False
            C_vdcounterTextBox.ReadOnly = False
            C_vdcounteraTextBox.ReadOnly = False
        Else
            C_chcounteraTextBox.ReadOnly = True
            C_chcounterTextBox.ReadOnly = True
            C_ctcounterTextBox.ReadOnly = True
            C_ctcounteraTextBox.ReadOnly = True
            C_shcounterTextBox.ReadOnly = True
            C_shcounteraTextBox.ReadOnly = True
            C_vdcounterTextBox.ReadOnly = True
            C_vdcounteraTextBox.ReadOnly = True
        End If
    End Sub

End Class
