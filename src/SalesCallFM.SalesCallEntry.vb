Imports System.Data.SqlClient
Imports System.Windows.Forms
Imports Microsoft.Reporting.WinForms.ReportPageSettings
Imports Microsoft.VisualBasic
Imports Microsoft.VisualBasic.ApplicationServices

Partial Public Class SalesCallFM
    Inherits System.Windows.Forms.Form

    '****************************************************************************************************************  
    Private Sub p_SetStrToNullShip(ByVal DoWhat As Boolean)

        ' A True argument puts v_eNULL into every blank text box listed below, and a False
        ' argument turns any box holding the marker back into an empty string. Boxes with real
        ' text are left as they are either way, so a True call needs a later False call before the
        ' form is shown again, or the marker stays visible.
        If DoWhat Then
            If f_IsStringEmpty(C_addr1ShipToTextBox.Text) Then C_addr1ShipToTextBox.Text = v_eNULL
            If f_IsStringEmpty(C_addr2ShipToTextBox.Text) Then C_addr2ShipToTextBox.Text = v_eNULL
            If f_IsStringEmpty(C_addr3ShipToTextBox.Text) Then C_addr3ShipToTextBox.Text = v_eNULL
            If f_IsStringEmpty(C_addr4ShipToTextBox.Text) Then C_addr4ShipToTextBox.Text = v_eNULL

            If f_IsStringEmpty(C_cityShipToTextBox.Text) Then C_cityShipToTextBox.Text = v_eNULL
            If f_IsStringEmpty(C_zipShipToTextBox.Text) Then C_zipShipToTextBox.Text = v_eNULL
            If f_IsStringEmpty(C_stateShipToTextBox.Text) Then C_stateShipToTextBox.Text = v_eNULL
            ' The territory and tax code boxes get only the first three characters of the marker,
            ' unlike every other box here, which gets the whole of v_eNULL.
            If f_IsStringEmpty(C_terrcodeTextBox.Text) Then C_terrcodeTextBox.Text = Mid(v_eNULL, 1, 3)
            If f_IsStringEmpty(C_taxcodeTextBox.Text) Then C_taxcodeTextBox.Text = Mid(v_eNULL, 1, 3)
            If f_IsStringEmpty(C_contactShipToTextBox.Text) Then C_contactShipToTextBox.Text = v_eNULL

            If f_IsStringEmpty(C_locphoneShipToTextBox.Text) Then C_locphoneShipToTextBox.Text = v_eNULL
            If f_IsStringEmpty(C_tolphoneShipToTextBox.Text) Then C_tolphoneShipToTextBox.Text = v_eNULL
            If f_IsStringEmpty(C_locfaxphoneShipToTextBox.Text) Then C_locfaxphoneShipToTextBox.Text = v_eNULL
            If f_IsStringEmpty(C_mobilephoneShipToTextBox.Text) Then C_mobilephoneShipToTextBox.Text = v_eNULL

            If f_IsStringEmpty(C_websiteShipToTextBox.Text) Then C_websiteShipToTextBox.Text = v_eNULL
            If f_IsStringEmpty(C_emailShipToTextBox.Text) Then C_emailShipToTextBox.Text = v_eNULL

            If f_IsStringEmpty(C_comt1TextBox.Text) Then C_comt1TextBox.Text = v_eNULL
            If f_IsStringEmpty(C_comt2TextBox.Text) Then C_comt2TextBox.Text = v_eNULL
            If f_IsStringEmpty(C_comt3TextBox.Text) Then C_comt3TextBox.Text = v_eNULL
            If f_IsStringEmpty(C_hotnotesTextBox.Text) Then C_hotnotesTextBox.Text = v_eNULL
            If f_IsStringEmpty(C_route1TextBox.Text) Then C_route1TextBox.Text = v_eNULL
            If f_IsStringEmpty(C_route2TextBox.Text) Then C_route2TextBox.Text = v_eNULL
            If f_IsStringEmpty(C_route3TextBox.Text) Then C_route3TextBox.Text = v_eNULL
            If f_IsStringEmpty(C_route4TextBox.Text) Then C_route4TextBox.Text = v_eNULL
            If f_IsStringEmpty(C_route5TextBox.Text) Then C_route5TextBox.Text = v_eNULL
            If f_IsStringEmpty(C_ownerTextBox.Text) Then C_ownerTextBox.Text = v_eNULL
            If f_IsStringEmpty(C_managerTextBox.Text) Then C_managerTextBox.Text = v_eNULL
            If f_IsStringEmpty(C_framerTextBox.Text) Then C_framerTextBox.Text = v_eNULL
            If f_IsStringEmpty(C_otherTextBox.Text) Then C_otherTextBox.Text = v_eNULL
            If f_IsStringEmpty(C_bushoursTextBox.Text) Then C_bushoursTextBox.Text = v_eNULL
            If f_IsStringEmpty(C_noteShipToTextBox.Text) Then C_noteShipToTextBox.Text = v_eNULL
            If f_IsStringEmpty(C_mapcodeTextBox.Text) Then C_mapcodeTextBox.Text = v_eNULL
            If f_IsStringEmpty(C_misc1ShipToTextBox.Text) Then C_misc1ShipToTextBox.Text = v_eNULL
            If f_IsStringEmpty(C_misc2ShipToTextBox.Text) Then C_misc2ShipToTextBox.Text = v_eNULL
            If f_IsStringEmpty(C_misc3ShipToTextBox.Text) Then C_misc3ShipToTextBox.Text = v_eNULL
            If f_IsStringEmpty(C_misc4ShipToTextBox.Text) Then C_misc4ShipToTextBox.Text = v_eNULL
            f_IsStringEmpty(C_misc5ShipToWarehouseComboBox.Text)
            If f_IsStringEmpty(C_mailnameShipToTextBox.Text) Then C_mailnameShipToTextBox.Text = v_eNULL
            If f_IsStringEmpty(C_glvendorTextBox.Text) Then C_glvendorTextBox.Text = v_eNULL
            If f_IsStringEmpty(C_mdvendorTextBox.Text) Then C_mdvendorTextBox.Text = v_eNULL
            If f_IsStringEmpty(C_mbvendorTextBox.Text) Then C_mbvendorTextBox.Text = v_eNULL
            If f_IsStringEmpty(C_fbvendorTextBox.Text) Then C_fbvendorTextBox.Text = v_eNULL

        Else
            ' DBNull.Value.ToString yields an empty string, so each box that f_IsEnull flags goes
            ' back to blank.
            If f_IsEnull(C_addr1ShipToTextBox.Text) Then C_addr1ShipToTextBox.Text = DBNull.Value.ToString
            If f_IsEnull(C_addr2ShipToTextBox.Text) Then C_addr2ShipToTextBox.Text = DBNull.Value.ToString
            If f_IsEnull(C_addr3ShipToTextBox.Text) Then C_addr3ShipToTextBox.Text = DBNull.Value.ToString
            If f_IsEnull(C_addr4ShipToTextBox.Text) Then C_addr4ShipToTextBox.Text = DBNull.Value.ToString

            If f_IsEnull(C_cityShipToTextBox.Text) Then C_cityShipToTextBox.Text = DBNull.Value.ToString
            If f_IsEnull(C_zipShipToTextBox.Text) Then C_zipShipToTextBox.Text = DBNull.Value.ToString
            If f_IsEnull(C_stateShipToTextBox.Text) Then C_stateShipToTextBox.Text = DBNull.Value.ToString
            If f_IsEnull(C_terrcodeTextBox.Text) Then C_terrcodeTextBox.Text = DBNull.Value.ToString
            If f_IsEnull(C_taxcodeTextBox.Text) Then C_taxcodeTextBox.Text = DBNull.Value.ToString
            If f_IsEnull(C_contactShipToTextBox.Text) Then C_contactShipToTextBox.Text = DBNull.Value.ToString

            If f_IsEnull(C_locphoneShipToTextBox.Text) Then C_locphoneShipToTextBox.Text = DBNull.Value.ToString
            If f_IsEnull(C_tolphoneShipToTextBox.Text) Then C_tolphoneShipToTextBox.Text = DBNull.Value.ToString
            If f_IsEnull(C_locfaxphoneShipToTextBox.Text) Then C_locfaxphoneShipToTextBox.Text = DBNull.Value.ToString
            If f_IsEnull(C_mobilephoneShipToTextBox.Text) Then C_mobilephoneShipToTextBox.Text = DBNull.Value.ToString

            If f_IsEnull(C_websiteShipToTextBox.Text) Then C_websiteShipToTextBox.Text = DBNull.Value.ToString
            If f_IsEnull(C_emailShipToTextBox.Text) Then C_emailShipToTextBox.Text = DBNull.Value.ToString

            If f_IsEnull(C_comt1TextBox.Text) Then C_comt1TextBox.Text = DBNull.Value.ToString
            If f_IsEnull(C_comt2TextBox.Text) Then C_comt2TextBox.Text = DBNull.Value.ToString
            If f_IsEnull(C_comt3TextBox.Text) Then C_comt3TextBox.Text = DBNull.Value.ToString
            If f_IsEnull(C_hotnotesTextBox.Text) Then C_hotnotesTextBox.Text = DBNull.Value.ToString
            If f_IsEnull(C_route1TextBox.Text) Then C_route1TextBox.Text = DBNull.Value.ToString
            If f_IsEnull(C_route2TextBox.Text) Then C_route2TextBox.Text = DBNull.Value.ToString
            If f_IsEnull(C_route3TextBox.Text) Then C_route3TextBox.Text = DBNull.Value.ToString
            If f_IsEnull(C_route4TextBox.Text) Then C_route4TextBox.Text = DBNull.Value.ToString
            If f_IsEnull(C_route5TextBox.Text) Then C_route5TextBox.Text = DBNull.Value.ToString
            If f_IsEnull(C_ownerTextBox.Text) Then C_ownerTextBox.Text = DBNull.Value.ToString
            If f_IsEnull(C_managerTextBox.Text) Then C_managerTextBox.Text = DBNull.Value.ToString
            If f_IsEnull(C_framerTextBox.Text) Then C_framerTextBox.Text = DBNull.Value.ToString
            If f_IsEnull(C_otherTextBox.Text) Then C_otherTextBox.Text = DBNull.Value.ToString
            If f_IsEnull(C_bushoursTextBox.Text) Then C_bushoursTextBox.Text = DBNull.Value.ToString
            If f_IsEnull(C_noteShipToTextBox.Text) Then C_noteShipToTextBox.Text = DBNull.Value.ToString
            If f_IsEnull(C_mapcodeTextBox.Text) Then C_mapcodeTextBox.Text = DBNull.Value.ToString
            If f_IsEnull(C_misc1ShipToTextBox.Text) Then C_misc1ShipToTextBox.Text = DBNull.Value.ToString
            If f_IsEnull(C_misc2ShipToTextBox.Text) Then C_misc2ShipToTextBox.Text = DBNull.Value.ToString
            If f_IsEnull(C_misc3ShipToTextBox.Text) Then C_misc3ShipToTextBox.Text = DBNull.Value.ToString
            If f_IsEnull(C_misc4ShipToTextBox.Text) Then C_misc4ShipToTextBox.Text = DBNull.Value.ToString
            f_IsEnull(C_misc5ShipToWarehouseComboBox.Text)
            If f_IsEnull(C_mailnameShipToTextBox.Text) Then C_mailnameShipToTextBox.Text = DBNull.Value.ToString
            If f_IsEnull(C_glvendorTextBox.Text) Then C_glvendorTextBox.Text = DBNull.Value.ToString
            If f_IsEnull(C_mdvendorTextBox.Text) Then C_mdvendorTextBox.Text = DBNull.Value.ToString
            If f_IsEnull(C_mbvendorTextBox.Text) Then C_mbvendorTextBox.Text = DBNull.Value.ToString
            If f_IsEnull(C_fbvendorTextBox.Text) Then C_fbvendorTextBox.Text = DBNull.Value.ToString

        End If


    End Sub
    '****************************************************************************************************************
    Private Sub InputSlsCallOnOff(ByVal OnOff As Boolean)

        ' Enables or disables the visit-entry controls as a group: the posted date, salesman,
        ' three note boxes, the thirty task checkboxes and the three note buttons.
        C_SlsCall_dtepostedDateTimePicker.Enabled = OnOff
        C_SlsCall_salesmanTextBox.Enabled = OnOff
        C_SlsCall_note1TextBox.Enabled = OnOff
        C_SlsCall_note2TextBox.Enabled = OnOff
        C_SlsCall_note3TextBox.Enabled = OnOff
        C_donea0CheckBox.Enabled = OnOff
        C_donea1CheckBox.Enabled = OnOff
        C_donea2CheckBox.Enabled = OnOff
        C_donea3CheckBox.Enabled = OnOff
        C_donea4CheckBox.Enabled = OnOff
        C_donea5CheckBox.Enabled = OnOff
        C_donea6CheckBox.Enabled = OnOff
        C_donea7CheckBox.Enabled = OnOff
        C_donea8CheckBox.Enabled = OnOff
        C_donea9CheckBox.Enabled = OnOff
        C_doneb0CheckBox.Enabled = OnOff
        C_doneb1CheckBox.Enabled = OnOff
        C_doneb2CheckBox.Enabled = OnOff
        C_doneb3CheckBox.Enabled = OnOff
        C_doneb4CheckBox.Enabled = OnOff
        C_doneb5CheckBox.Enabled = OnOff
        C_doneb6CheckBox.Enabled = OnOff
        C_doneb7CheckBox.Enabled = OnOff
        C_doneb8CheckBox.Enabled = OnOff
        C_doneb9CheckBox.Enabled = OnOff
        C_donec0CheckBox.Enabled = OnOff
        C_donec1CheckBox.Enabled = OnOff
        C_donec2CheckBox.Enabled = OnOff
        C_donec3CheckBox.Enabled = OnOff
        C_donec4CheckBox.Enabled = OnOff
        C_donec5CheckBox.Enabled = OnOff
        C_donec6CheckBox.Enabled = OnOff
        C_donec7CheckBox.Enabled = OnOff
        C_donec8CheckBox.Enabled = OnOff
        C_donec9CheckBox.Enabled = OnOff
        CmdSalesCallNote1.Enabled = OnOff
        CmdSalesCallNote2.Enabled = OnOff
        CmdSalesCallNote3.Enabled = OnOff
        ' vp_InputHasChg2 follows the enabled state, so p_SetApplySlsCall and C_SlsCall_AnyChange
        ' only re-check the Apply button while a visit is being entered.
        vp_InputHasChg2 = OnOff

    End Sub
    '****************************************************************************************************************
    Private Sub CmdSlsCallOnOff(ByVal OnOff As Boolean, ByVal OnOffNew As Boolean, ByVal OnOffApply As Boolean, ByVal OnOffCancel As Boolean)

        ' OnOff locks or unlocks the visit grid, and the other three flags set the New, Apply and
        ' Cancel buttons one by one. During entry the grid is locked so the current row of
        ' SalesCallTranBindingSource cannot move away from the pending new row.
        SalesCallTranDataGridView.Enabled = OnOff
        CmdSlsCallNew.Enabled = OnOffNew
        CmdSlsCallApply.Enabled = OnOffApply
        CmdSlsCallCancel.Enabled = OnOffCancel

    End Sub

    '****************************************************************************************************************
    Private Sub C_SlsCall_salesmanTextBox_Validated(sender As Object, e As EventArgs) Handles C_SlsCall_salesmanTextBox.Validated

        Dim v_Tmp As String

        ' The lookup runs only while vp_ValidateEntry is set, and the flag is cleared below, so a
        ' later Validated event does not reopen the dialog until the flag is set again.
        If vp_ValidateEntry = True Then

            If f_IsStringEmpty(C_SlsCall_salesmanTextBox.Text) = False Then
                v_Tmp = C_SlsCall_salesmanTextBox.Text
                ' The typed text goes out through slot 5 of p_PassValuesC, LookUp2Sel is opened
                ' with the "Salesman" argument, and whatever f_ReturnValuesC(5, 1) holds
                ' afterwards replaces the typed text.
                p_PassValuesC(5, v_Tmp)
                v_Tmp = "Salesman"
                Using frm As New LookUp2Sel
                    frm.ReceiveVars(v_Tmp)
                    frm.TopLevel = True
                    frm.ShowDialog()
                End Using
                C_SlsCall_salesmanTextBox.Text = f_ReturnValuesC(5, 1)
            End If

            vp_ValidateEntry = False
            ' This also runs when the box is empty, and an empty salesman makes p_SetApplySlsCall
            ' switch Apply off.
            p_SetApplySlsCall()
        End If

    End Sub
    '****************************************************************************************************************
    Private Sub CmdSlsCallNew_Click(sender As Object, e As EventArgs) Handles CmdSlsCallNew.Click

        ' GLUpdates is handed "SlsCallTranNo", and the next visit key is then read from
        ' f_ReturnValuesC(9, 1).
        Using LookUp As New GLUpdates
            LookUp.ReceiveVars("SlsCallTranNo")
            LookUp.TopLevel = True
            LookUp.ShowDialog()
        End Using

        f_ReturnValuesC(9, 1)

        ' A result starting with "NOGOOD" shows the message and leaves before AddNew, so no empty
        ' row is added to the binding source.
        If Mid(f_ReturnValuesC(9, 1), 1, 6) = "NOGOOD" Then
            v_Msg = "Sales Call Tran Counter not found... Check with administrator..."
            v_MsgIcon = 1
            p_GetOkOnly()
            Exit Sub
        End If

        ' Clearing the flag first keeps the TextChanged, Click and ValueChanged events that fire
        ' while the fields are reset from re-checking Apply. InputSlsCallOnOff(True) sets the flag
        ' again at the end.
        vp_InputHasChg2 = False
        SalesCallTranBindingSource.AddNew()
        ' The new row takes the trimmed key from slot 9 plus the customer and ship-to numbers of
        ' the account shown on the form. f_SetNewKeyID later copies this key into vp_HistoryCodes.
        C_SlsCall_keyidTextBox.Text = Trim(f_ReturnValuesC(9, 1))
        C_SlsCall_custnoTextBox.Text = Trim(C_custnoShipToTextBox.Text)
        C_SlsCall_shipnoTextBox.Text = Trim(C_shipnoTextBox.Text)
        ' Only the first three characters of the warehouse combo text are stored. A combo reading
        ' "ABC - Main" stores "ABC".
        C_SlsCall_warehouseTextBox.Text = Mid(C_misc5ShipToWarehouseComboBox.Text, 1, 3)
        C_SlsCall_dtepostedDateTimePicker.Value = Date.Now
        C_SlsCall_salesmanTextBox.Text = ""
        ' The salesman from the last applied visit, saved in CmdSlsCallApply_Click, is filled in
        ' ahead of time. Before any visit has been applied the box stays blank.
        If f_IsStringEmpty(vp_LastSalesManCode) = False Then
            C_SlsCall_salesmanTextBox.Text = vp_LastSalesManCode
        End If
        C_donea0CheckBox.CheckState = CheckState.Unchecked
        C_donea1CheckBox.CheckState = CheckState.Unchecked
        C_donea2CheckBox.CheckState = CheckState.Unchecked
        C_donea3CheckBox.CheckState = CheckState.Unchecked
        C_donea4CheckBox.CheckState = CheckState.Unchecked
        C_donea5CheckBox.CheckState = CheckState.Unchecked
        C_donea6CheckBox.CheckState = CheckState.Unchecked
        C_donea7CheckBox.CheckState = CheckState.Unchecked
        C_donea8CheckBox.CheckState = CheckState.Unchecked
        C_donea9CheckBox.CheckState = CheckState.Unchecked
        C_doneb0CheckBox.CheckState = CheckState.Unchecked
        C_doneb1CheckBox.CheckState = CheckState.Unchecked
        C_doneb2CheckBox.CheckState = CheckState.Unchecked
        C_doneb3CheckBox.CheckState = CheckState.Unchecked
        C_doneb4CheckBox.CheckState = CheckState.Unchecked
        C_doneb5CheckBox.CheckState = CheckState.Unchecked
        C_doneb6CheckBox.CheckState = CheckState.Unchecked
        C_doneb7CheckBox.CheckState = CheckState.Unchecked
        C_doneb8CheckBox.CheckState = CheckState.Unchecked
        C_doneb9CheckBox.CheckState = CheckState.Unchecked
        C_donec0CheckBox.CheckState = CheckState.Unchecked
        C_donec1CheckBox.CheckState = CheckState.Unchecked
        C_donec2CheckBox.CheckState = CheckState.Unchecked
        C_donec3CheckBox.CheckState = CheckState.Unchecked
        C_donec4CheckBox.CheckState = CheckState.Unchecked
        C_donec5CheckBox.CheckState = CheckState.Unchecked
        C_donec6CheckBox.CheckState = CheckState.Unchecked
        C_donec7CheckBox.CheckState = CheckState.Unchecked
        C_donec8CheckBox.CheckState = CheckState.Unchecked
        C_donec9CheckBox.CheckState = CheckState.Unchecked
        C_SlsCall_note1TextBox.Text = ""
        C_SlsCall_note2TextBox.Text = ""
        C_SlsCall_note3TextBox.Text = ""
        C_SlsCall_note4TextBox.Text = ""
        ' The visit takes the account's current territory code.
        C_SlsCall_terrcodeTextBox.Text = C_terrcodeTextBox.Text
        InputSlsCallOnOff(True)
        ' Only Cancel stays enabled. Apply stays off until p_SetApplySlsCall finds a salesman and
        ' no indeterminate checkbox.
        CmdSlsCallOnOff(False, False, False, True)

        C_SlsCall_dtepostedDateTimePicker.Focus()

    End Sub

    '****************************************************************************************************************
    Private Sub CmdSlsCallCancel_Click(sender As Object, e As EventArgs) Handles CmdSlsCallCancel.Click

        ' CancelEdit drops the row that AddNew created, because EndEdit has not been called on it
        ' yet.
        SalesCallTranBindingSource.CancelEdit()
        InputSlsCallOnOff(False)
        CmdSlsCallOnOff(True, True, False, False)

    End Sub

    '****************************************************************************************************************
    Private Sub CmdSlsCallApply_Click(sender As Object, e As EventArgs) Handles CmdSlsCallApply.Click

        Dim v_Tmp As Int16 = 0

        ' EndEdit commits the pending row to SalesCallTran before its key is recorded in
        ' vp_HistoryCodes.
        SalesCallTranBindingSource.EndEdit()
        vp_LastSalesManCode = C_SlsCall_salesmanTextBox.Text
        f_SetNewKeyID("AddCode")
        vp_IsApplyOn = True
        ' If the weeks text does not parse, v_Tmp becomes 0 and the next call date equals the
        ' posted date. Values up to 4681 keep the product inside Int16, and a larger value makes
        ' the multiplication throw an OverflowException.
        Int16.TryParse(C_weekincTextBox.Text, v_Tmp)
        ' The weeks count becomes days for AddDays. A weeks value of 2 gives 14, so the next call
        ' date falls fourteen days after the posted date.
        v_Tmp = v_Tmp * 7
        C_ncdateDateTimePicker.Value = C_SlsCall_dtepostedDateTimePicker.Value.AddDays(v_Tmp)
        ' The last call date box takes v_StrToDayDate, read right after f_ReturnStrDate is given
        ' the posted date.
        f_ReturnStrDate(True, C_SlsCall_dtepostedDateTimePicker.Value)
        C_lcdateTextBox.Text = v_StrToDayDate
        ' Turning the inputs off also clears vp_InputHasChg2, and the grid and New button come
        ' back while Apply and Cancel go off.
        InputSlsCallOnOff(False)
        CmdSlsCallOnOff(True, True, False, False)

    End Sub

    Private Sub p_SetApplySlsCall()

        ' Nothing is checked outside visit entry, so Apply keeps whatever state CmdSlsCallOnOff
        ' last gave it.
        If vp_InputHasChg2 Then

            Dim v_Tmp As Boolean = True
            ' Apply needs three things: the ship-to active checkbox and the first task checkbox
            ' are not indeterminate, and a salesman code is present. Any one failure leaves Apply
            ' disabled.
            If C_activeShipToCheckBox.CheckState = CheckState.Indeterminate Then v_Tmp = False
            If C_donea0CheckBox.CheckState = CheckState.Indeterminate Then v_Tmp = False
            If f_IsStringEmpty(C_SlsCall_salesmanTextBox.Text) = True Then v_Tmp = False

            If v_Tmp = True Then
                CmdSlsCallApply.Enabled = True
            Else
                ' Apply is only written when it is currently enabled, so a button that is already
                ' off is not set again.
                If CmdSlsCallApply.Enabled = True Then CmdSlsCallApply.Enabled = False
            End If

        End If

    End Sub

    '****************************************************************************************************************
    Private Sub C_SlsCall_AnyChange(sender As Object, e As EventArgs) _
        Handles C_donec9CheckBox.Click, C_donec8CheckBox.Click, C_donec7CheckBox.Click, C_donec6CheckBox.Click,
        C_donec5CheckBox.Click, C_donec4CheckBox.Click, C_donec3CheckBox.Click, C_donec2CheckBox.Click, C_donec1CheckBox.Click, C_donec0CheckBox.Click,
        C_doneb9CheckBox.Click, C_doneb8CheckBox.Click, C_doneb7CheckBox.Click, C_doneb6CheckBox.Click, C_doneb5CheckBox.Click, C_doneb4CheckBox.Click,
        C_doneb3CheckBox.Click, C_doneb2CheckBox.Click, C_doneb1CheckBox.Click, C_doneb0CheckBox.Click, C_donea9CheckBox.Click, C_donea8CheckBox.Click,
        C_donea7CheckBox.Click, C_donea6CheckBox.Click, C_donea5CheckBox.Click, C_donea4CheckBox.Click, C_donea3CheckBox.Click, C_donea2CheckBox.Click,
        C_donea1CheckBox.Click, C_donea0CheckBox.Click, C_SlsCall_note3TextBox.TextChanged, C_SlsCall_note2TextBox.TextChanged, C_SlsCall_note1TextBox.TextChanged,
        C_SlsCall_dtepostedDateTimePicker.ValueChanged

        ' Checkbox Click, note-text TextChanged and date ValueChanged events all send Apply back
        ' through the same check. The fourth note box and the salesman box are not wired here, and
        ' the salesman check runs from its own Validated event.
        If vp_InputHasChg2 Then p_SetApplySlsCall()

    End Sub

    '****************************************************************************************************************
    Private Sub CloneSlsHistory(ByVal DoWhat As String)

        Dim v_Tmp As Integer = 0
        Dim v_keyID As String = ""
        ' TableOne is the same object as CustomerDataSet.SalesCallTran, so clearing that table
        ' below also empties TableOne.
        Dim TableOne As DataTable = Me.CustomerDataSet.SalesCallTran
        Dim TableTwo As DataTable = CustomerDataSetClone.Tables("SalesCallTran")

        ' "S" copies out every row whose key is listed in vp_HistoryCodes. The walk stops at the
        ' first blank slot, and for each code it scans the whole table, so 100 codes over n rows
        ' means up to 100 times n comparisons.
        If DoWhat = "S" Then
            For v_Tmp = 0 To 99
                If f_IsStringEmpty(vp_HistoryCodes(v_Tmp)) Then Exit For
                v_keyID = Trim(vp_HistoryCodes(v_Tmp))
                For Each rowx In TableOne.Rows
                    ' rowx is compared through late binding on its c_keyid column. Every row with
                    ' a matching key is imported, so several matches all reach the clone.
                    If rowx.c_keyid = v_keyID Then
                        TableTwo.ImportRow(rowx)

                        ' The flag records that at least one row was copied out, and the "U"
                        ' branch depends on it.
                        vp_NewTranPosted = True
                    End If
                Next
            Next
        ElseIf DoWhat = "U" And vp_NewTranPosted = True Then
            ' After Clear, the merge leaves SalesCallTran with only the rows held in the clone.
            ' Rows not copied there by an earlier "S" call are gone from the form's table.
            Me.CustomerDataSet.SalesCallTran.Clear()
            TableOne.Merge(TableTwo)
        End If

    End Sub

    '****************************************************************************************************************
    Private Sub f_SetNewKeyID(ByVal v_SetID As String)

        Dim v_Tmp As Integer = 0

        ' "Empty" blanks all 100 history slots, "AddCode" stores the current visit key in the
        ' first blank slot, and any other argument does nothing.
        If v_SetID = "Empty" Then
            For v_Tmp = 0 To 99
                vp_HistoryCodes(v_Tmp) = ""
            Next
        ElseIf v_SetID = "AddCode" Then
            For v_Tmp = 0 To 99
                ' When all 100 slots are filled, the loop ends without storing the key, so that
                ' visit is not copied by a later CloneSlsHistory("S").
                If f_IsStringEmpty(vp_HistoryCodes(v_Tmp)) Then
                    vp_HistoryCodes(v_Tmp) = C_SlsCall_keyidTextBox.Text
                    Exit For
                End If
            Next
        End If
    End Sub

End Class
