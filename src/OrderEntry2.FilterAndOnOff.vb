Partial Public Class OrderEntry2
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' "Empty" blanks slots 50 to 99, and "AddCode" adds or refreshes the current order's entry.
    ''' Any other value only clears vp_AddOn. An entry is the trimmed order number, a
    ''' three-character print flag ("Yes" or "-No"), the order type letter and, for add-ons, the
    ''' add-on text. For example, order 12345678, printed, type W, no add-on gives "12345678YesW".
    ''' </summary>
    Private Sub f_SetUpPrintUpd(ByVal v_SetID As String, ByVal v_Print As Boolean)
        'After order is processed - All the order numbers are saved in an Array, when and invoice abort occurs
        'ALl records are reset to origional. This routine rests the array when the ofice calls are finished
        'to free up space. 
        If v_SetID = "Empty" Then
            For i As Integer = 50 To 99
                vp_DeletedCodes(i) = ""
            Next
            ' Returning here leaves vp_AddOn untouched, unlike every other path through this
            ' method.
            Return
        End If

        If v_SetID = "AddCode" Then
            Dim v_PrintOnOff = "-No"
            If v_Print Then
                v_PrintOnOff = "Yes"
            End If

            Dim v_AddOnChar As String = ""
            If vp_AddOn Then
                v_AddOnChar = Trim(C_addonTextBox.Text)
            End If

            Dim v_AddIt As Boolean = True
            ' An order already queued is matched on its first eight characters. Its entry is
            ' rewritten only when v_Print is True, so a later non-print call never turns "Yes"
            ' back into "-No". No duplicate entry is added in either case.
            For i As Integer = 50 To 99
                If Not ValidationUtilities.f_IsStringEmpty(vp_DeletedCodes(i)) Then
                    If Mid(vp_DeletedCodes(i), 1, 8) = C_invnoTextBox.Text Then
                        If v_Print Then
                            vp_DeletedCodes(i) = Trim(C_invnoTextBox.Text) + v_PrintOnOff + C_typeorderTextBox.Text + v_AddOnChar
                        End If
                        v_AddIt = False
                        Exit For
                    End If
                End If
            Next

            If v_AddIt Then
                ' A new entry takes the first blank slot. If all fifty slots are filled, the order
                ' is not queued and no message is given.
                For i As Integer = 50 To 99
                    If ValidationUtilities.f_IsStringEmpty(vp_DeletedCodes(i)) Then
                        vp_DeletedCodes(i) = Trim(C_invnoTextBox.Text) + v_PrintOnOff + C_typeorderTextBox.Text + v_AddOnChar
                        Exit For
                    End If
                Next
            End If
        End If

        ' The add-on flag applies to a single call, so the next entry leaves out the add-on text
        ' unless vp_AddOn is set again.
        vp_AddOn = False


    End Sub

    ''' <summary>
    ''' Every change to a filter control, including a click on the warehouse check box, rebuilds the
    ''' whole filter rather than adjusting the current one.
    ''' </summary>
    Private Sub AnySearch_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles m_TypeIDFilterOrderNo.TextChanged, m_TypeIDFilterCustNo.TextChanged, m_TypeIDFilterName.TextChanged, m_FilterType.SelectedIndexChanged, m_SeeOnlyMyWarehouse.Click
        SetFilter()
    End Sub

    ''' <summary>
    ''' Does nothing while the grid is disabled, which CmdsOnOff does whenever it turns the Edit
    ''' button off. Otherwise builds a BindingSource filter expression from the search boxes, the
    ''' type list and the warehouse box, then tries to stay on the order that was current.
    ''' </summary>
    Private Sub SetFilter()
        If MasterDataGridView.Enabled Then
            Try
                Dim v_invno As String = C_invnoTextBox.Text
                Dim v_Type As Short = 1
                Dim v_InvFilter As String = ""
                v_InvFilter = Trim(m_TypeIDFilterOrderNo.Text)


                ' Type 1 is order number, 2 customer number, 3 company name and 4 nothing typed.
                ' Earlier boxes win, so with both the order and customer boxes filled, only the
                ' order number is used.
                If Len(v_InvFilter) = 0 Then
                    v_InvFilter = Trim(m_TypeIDFilterCustNo.Text)
                    v_Type = 2
                End If

                If Len(v_InvFilter) = 0 Then
                    v_InvFilter = Trim(m_TypeIDFilterName.Text)
                    v_Type = 3
                End If

                If Len(v_InvFilter) = 0 Then
                    v_Type = 4
                End If

                ' Single quotes are doubled so the text stays inside the filter literal, and the
                ' trailing % makes it a prefix match. For example, O'Brien becomes O''Brien% and
                ' matches "O'Brien Supply".
                Dim v_InvFilter2 As String = Replace(v_InvFilter, "'", "''") + "%"
                Dim v_Filter As String = ""
                Dim v_Filter1 As String = ""
                Dim v_Filter2 As String = ""
                ' NOT LIKE against this wildcard-free text excludes only a value exactly equal to
                ' it. The v_Filter1 expressions therefore keep every row on that column and filter
                ' only on type and warehouse.
                Dim v_AllStr As String = "ZXZXZXZX"

                ' "All Types" pairs "Z" with NOT LIKE, keeping every type except exactly Z. The
                ' other captions pair a single letter with LIKE, which is an exact type match. A
                ' caption not listed here leaves v_Filter2 empty.
                If m_FilterType.Text = "All Types" Then
                    v_Filter2 = "Z"
                End If

                If m_FilterType.Text = "Work Orders" Then
                    v_Filter2 = "W"
                End If

                If m_FilterType.Text = "Confirmed" Then
                    v_Filter2 = "C"
                End If

                If m_FilterType.Text = "Back Orders" Then
                    v_Filter2 = "B"
                End If

                If m_FilterType.Text = "Returns" Then
                    v_Filter2 = "R"
                End If

                If m_FilterType.Text = "Quotes" Then
                    v_Filter2 = "Q"
                End If

                ' The value is used with LIKE on c_warehouse. When the box is checked, it is the
                ' three-character code itself. When unchecked, "0%" keeps only warehouses whose
                ' code starts with 0.
                Dim v_GetWarehouse As String = Mid(v_CompNo, 1, 3)


                If m_SeeOnlyMyWarehouse.CheckState = CheckState.Unchecked Then
                    v_GetWarehouse = "0%"
                End If

                If m_FilterType.Text = "All Types" Then
                    If v_Type = 1 Then 'Order Number
                        v_Filter = "(c_invno LIKE '" + v_InvFilter2 + "' AND c_typeorder NOT LIKE '" + v_Filter2 + "' AND c_warehouse LIKE '" + v_GetWarehouse + "')"
                        v_Filter1 = "(c_invno NOT LIKE '" + v_AllStr + "' AND c_typeorder NOT LIKE '" + v_Filter2 + "' AND c_warehouse LIKE '" + v_GetWarehouse + "')"
                    End If

                    If v_Type = 2 Then 'Customer Number
                        v_AllStr = "ZXZXZX" 'CHARACTER(6) A1
                        v_Filter = "(c_custno LIKE '" + v_InvFilter2 + "' AND c_typeorder NOT LIKE '" + v_Filter2 + "' AND c_warehouse LIKE '" + v_GetWarehouse + "')"
                        v_Filter1 = "(c_custno NOT LIKE '" + v_AllStr + "' AND c_typeorder NOT LIKE '" + v_Filter2 + "' AND c_warehouse LIKE '" + v_GetWarehouse + "')"

                    End If

                    If v_Type = 3 Then 'Company Name
                        v_Filter = "(c_company LIKE '" + v_InvFilter2 + "' AND c_typeorder NOT LIKE '" + v_Filter2 + "' AND c_warehouse LIKE '" + v_GetWarehouse + "')"
                        v_Filter1 = "(c_company NOT LIKE '" + v_AllStr + "' AND c_typeorder NOT LIKE '" + v_Filter2 + "' AND c_warehouse LIKE '" + v_GetWarehouse + "')"
                    End If

                    If v_Type = 4 Then 'Blank Filter
                        v_Filter1 = "(c_invno NOT LIKE '" + v_AllStr + "' AND c_typeorder NOT LIKE '" + v_Filter2 + "' AND c_warehouse LIKE '" + v_GetWarehouse + "')"
                    End If
                Else 'with a FILTER
                    ' Example: order box "12", type Work Orders and the warehouse box unchecked
                    ' give (c_invno LIKE '12%' AND c_typeorder LIKE 'W' AND c_warehouse LIKE
                    ' '0%').
                    If v_Type = 1 Then 'Order Number
                        v_Filter = "(c_invno LIKE '" + v_InvFilter2 + "' AND c_typeorder LIKE '" + v_Filter2 + "' AND c_warehouse LIKE '" + v_GetWarehouse + "')"
                        v_Filter1 = "(c_invno NOT LIKE '" + v_AllStr + "' AND c_typeorder LIKE '" + v_Filter2 + "' AND c_warehouse LIKE '" + v_GetWarehouse + "')"
                    End If

                    If v_Type = 2 Then 'Customer Number
                        v_AllStr = "ZXZXZX" 'CHARACTER(6) A1
                        v_Filter = "(c_custno LIKE '" + v_InvFilter2 + "' AND c_typeorder LIKE '" + v_Filter2 + "' AND c_warehouse LIKE '" + v_GetWarehouse + "')"
                        v_Filter1 = "(c_custno NOT LIKE '" + v_AllStr + "' AND c_typeorder LIKE '" + v_Filter2 + "' AND c_warehouse LIKE '" + v_GetWarehouse + "')"

                    End If

                    If v_Type = 3 Then 'Company Name
                        v_Filter = "(c_company LIKE '" + v_InvFilter2 + "' AND c_typeorder LIKE '" + v_Filter2 + "' AND c_warehouse LIKE '" + v_GetWarehouse + "')"
                        v_Filter1 = "(c_company NOT LIKE '" + v_AllStr + "' AND c_typeorder LIKE '" + v_Filter2 + "' AND c_warehouse LIKE '" + v_GetWarehouse + "')"
                    End If

                    If v_Type = 4 Then 'Blank Filter
                        v_Filter1 = "(c_invno NOT LIKE '" + v_AllStr + "' AND c_typeorder LIKE '" + v_Filter2 + "' AND c_warehouse LIKE '" + v_GetWarehouse + "')"
                    End If
                End If

                ' v_Filter stays empty for type 4, so the blank case must use v_Filter1. Every
                ' other case uses v_Filter.
                If (v_Type = 4) Then
                    MasterBindingSource.Filter = v_Filter1
                Else
                    MasterBindingSource.Filter = v_Filter
                End If
                ' Cleared so the next ClearFilter call will widen the list again.
                vp_ReSetFilter = False
                ' Find gives the row index of the order that was current before filtering. If the
                ' order number shown has changed after repositioning, the list moves to its first
                ' row instead.
                MasterBindingSource.Position = MasterBindingSource.Find("c_invno", v_invno)
                If v_invno <> C_invnoTextBox.Text Then
                    MasterBindingSource.MoveFirst()
                End If

            Catch ex As Exception

                ' Any error, such as a rejected filter expression, is only shown. The method does
                ' not retry or reset the filter.
                MessageBox.Show(ex.Message)

            End Try
        End If
    End Sub

    ''' <summary>
    ''' Widens the list back to all orders while keeping the current order selected. It acts only if
    ''' some filter is active and it has not already done so. The filter boxes keep their text, so a
    ''' later SetFilter reapplies the same criteria.
    ''' </summary>
    Private Sub ClearFilter()
        If vp_ReSetFilter Then
            Return
        End If
        Dim v_ReFilterField As Boolean = False
        If m_FilterType.SelectedIndex <> 0 Then
            v_ReFilterField = True
        End If

        If Not ValidationUtilities.f_IsStringEmpty(m_TypeIDFilterOrderNo.Text) Then
            v_ReFilterField = True
        End If

        If Not ValidationUtilities.f_IsStringEmpty(m_TypeIDFilterCustNo.Text) Then
            v_ReFilterField = True
        End If

        If Not ValidationUtilities.f_IsStringEmpty(m_TypeIDFilterName.Text) Then
            v_ReFilterField = True
        End If

        If m_SeeOnlyMyWarehouse.CheckState = CheckState.Checked Then
            v_ReFilterField = True
        End If

        If v_ReFilterField Then

            Try
                Dim v_invno As String = C_invnoTextBox.Text

                ' This keeps every row except one whose c_invno is exactly this text, and it drops
                ' the type and warehouse conditions entirely.
                Dim v_Filter1 As String = "(c_invno NOT LIKE 'ZXZXZXZX')"
                MasterBindingSource.Filter = v_Filter1
                MasterBindingSource.Position = MasterBindingSource.Find("c_invno", v_invno)
                vp_ReSetFilter = True
            Catch ex As Exception
                MessageBox.Show(ex.Message)

            End Try

        End If

    End Sub


    ''' <summary>
    ''' OnOff drives navigation, add, delete, save-all, refresh and the print queue. OnOffEdit
    ''' drives Edit, the filter inputs and the grid. OnOffApply and OnOffCancel drive Apply and
    ''' Cancel. The checks after these assignments can only turn buttons off, never on.
    ''' </summary>
    Private Sub CmdsOnOff(ByVal OnOff As Boolean, ByVal OnOffEdit As Boolean, ByVal OnOffApply As Boolean, ByVal OnOffCancel As Boolean)

        CmdMoveFirstRec.Enabled = OnOff
        CmdMovePrvRec.Enabled = OnOff
        CmdMoveLastRec.Enabled = OnOff
        CmdMoveNextRec.Enabled = OnOff
        CmdAddNewRec.Enabled = OnOff
        CmdDeleteRec.Enabled = OnOff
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

        m_TypeIDFilterOrderNo.Enabled = OnOffEdit
        m_TypeIDFilterCustNo.Enabled = OnOffEdit
        m_TypeIDFilterName.Enabled = OnOffEdit
        MasterDataGridView.Enabled = OnOffEdit
        m_FilterType.Enabled = OnOffEdit

        ' Position text 0 means there is no current record, so there is nothing to edit or delete.
        ' The text is converted to a number for this comparison.
        If BindingNavigatorPositionItem.Text = 0 Then
            CmdDeleteRec.Enabled = False
            CmdEdit.Enabled = False
        End If

        ' The print queue button needs both an entry in slot 50 and vp_IsManualPrt.
        If ValidationUtilities.f_IsStringEmpty(vp_DeletedCodes(50)) Or (Not vp_IsManualPrt) Then
            CmdPrtQue.Enabled = False
        End If

        If OnOffEdit Then
            m_TypeIDFilterOrderNo.Focus()
        End If

    End Sub

    ''' <summary>
    ''' Sets the header and opens the order fields, then narrows them by order type, new-order
    ''' state, user option characters and warehouse. It finishes by choosing where focus goes.
    ''' </summary>
    Private Sub InputsOnOff(ByVal OnOff As Boolean)

        ' Type W and any letter not listed below keep this default header.
        Dim v_FormHeader As String = "Work Order - "
        'TypeOrder        
        Select Case C_typeorderTextBox.Text
            Case "B"
                v_FormHeader = "Back Order - "
            Case "C"
                v_FormHeader = "Confirmed Order - "
            Case "R"
                v_FormHeader = "Return Order - "
            Case "Q"
                v_FormHeader = "Quote Order - "
        End Select

        If Not OnOff Then
            FormHeader.Text = "Make Order Selection"
            C_dterequireTextBox.Text = ""
        Else
            FormHeader.Text = v_FormHeader + C_invnoTextBox.Text + " - " + Trim(C_companyTextBox.Text)
            ' f_ReturnStrDate is called for its effect on v_StrToDayDate, which is read right
            ' after. Both date handlers use the same pattern.
            f_ReturnStrDate(False, C_dterequireDateTimePicker.Value)
            C_dterequireTextBox.Text = v_StrToDayDate
        End If

        C_termsComboBox.Enabled = OnOff
        C_shipviaComboBox.Enabled = OnOff
        C_routeTextBox.Enabled = OnOff
        C_ponumTextBox.Enabled = OnOff
        C_dterequireTextBox.Enabled = OnOff
        C_dterequireDateTimePicker.Enabled = OnOff

        C_terrcodeTextBox.Enabled = OnOff
        C_taxcodeTextBox.Enabled = OnOff
        C_deptcodeTextBox.Enabled = OnOff
        C_mapcodeTextBox.Enabled = OnOff

        C_convquoteCheckBox.Enabled = OnOff
        C_taxitemCheckBox.Enabled = OnOff
        C_inhouseCheckBox.Enabled = OnOff
        C_salestaxCheckBox.Enabled = OnOff
        C_shippingCheckBox.Enabled = OnOff
        C_cashdiscCheckBox.Enabled = OnOff
        C_colamtTextBox.Enabled = OnOff

        ' A new order keeps sales tax, shipping, cash discount and C_colamtTextBox disabled even
        ' while the other fields open.
        If vp_AddingNewOrder And OnOff Then
            C_salestaxCheckBox.Enabled = False
            C_shippingCheckBox.Enabled = False
            C_cashdiscCheckBox.Enabled = False
            C_colamtTextBox.Enabled = False
        End If


        C_comt1TextBox.Enabled = OnOff
        C_comt2TextBox.Enabled = OnOff
        C_comt3TextBox.Enabled = OnOff
        Comt1ShipToCmd.Enabled = OnOff
        Comt2ShipToCmd.Enabled = OnOff
        Comt3ShipToCmd.Enabled = OnOff
        If C_typeorderTextBox.Text <> "Q" Then
            C_convquoteCheckBox.Enabled = False
        End If

        ' In-house is enabled only when option character 35 is not N, the type is W and a new
        ' order is being added. An existing W order therefore never gets it.
        If GetChar(v_UsersOptions, 35) = "N" Or C_typeorderTextBox.Text <> "W" Then
            C_inhouseCheckBox.Enabled = False
        End If

        If Not vp_AddingNewOrder Then
            C_inhouseCheckBox.Enabled = False
        End If

        ' These action controls depend only on the two flags and OnOff here; the type and
        ' warehouse checks below can only disable them further.
        If vp_AddingNewOrder Or vp_PostShipment2 Then
            CmdPrint.Enabled = False
            CmdAddOn.Enabled = False
            CmdConfirm.Enabled = False
            CmdPost.Enabled = False
            LinkShipLabels.Enabled = False
        Else
            CmdPrint.Enabled = OnOff
            CmdAddOn.Enabled = OnOff
            CmdConfirm.Enabled = OnOff
            CmdPost.Enabled = OnOff
            LinkShipLabels.Enabled = OnOff


            If OnOff Then
                If C_typeorderTextBox.Text <> "W" Then
                    CmdAddOn.Enabled = False
                End If

                If C_typeorderTextBox.Text <> "W" And C_typeorderTextBox.Text <> "B" Then
                    CmdConfirm.Enabled = False
                End If

                ' Example: an existing B order in the user's own warehouse, with options 31 and 33
                ' not N, ends with Print, Confirm and Post enabled and Add-On disabled.
                If C_typeorderTextBox.Text = "Q" Or C_typeorderTextBox.Text = "S" Then
                    CmdPost.Enabled = False
                End If


                ' Option 33 governs posting for returns, and option 31 governs posting for every
                ' other type.
                If GetChar(v_UsersOptions, 33) = "N" And C_typeorderTextBox.Text = "R" Then
                    CmdPost.Enabled = False
                End If

                If GetChar(v_UsersOptions, 31) = "N" And C_typeorderTextBox.Text <> "R" Then
                    CmdPost.Enabled = False
                End If

                ' Orders whose warehouse differs from the first three characters of v_CompNo can
                ' still be printed, but cannot be confirmed or posted.
                If Mid(v_CompNo, 1, 3) <> C_warehouseTextBox.Text Then
                    CmdConfirm.Enabled = False
                    CmdPost.Enabled = False
                End If

            End If

        End If


        ' Reset on every call, whether inputs are being opened or closed.
        vp_ValidateEntry = False

        If OnOff Then
            Dim v_LockIt As Boolean = False
            ' When option character 41 is N, any terms value found in vp_LockTermsAry cannot be
            ' changed. The scan stops at the first empty entry, so entries after a gap are not
            ' checked.
            If GetChar(v_UsersOptions, 41) = "N" Then
                For i As Integer = 0 To 74
                    If ValidationUtilities.f_IsStringEmpty(vp_LockTermsAry(i)) Then
                        Exit For
                    End If
                    If Trim(vp_LockTermsAry(i)) = Trim(C_termsComboBox.Text) Then
                        v_LockIt = True
                        Exit For
                    End If
                Next
            End If

            If v_LockIt Then
                C_termsComboBox.Enabled = False
                ' Focus skips to ship-via because the terms box has just been disabled.
                C_shipviaComboBox.Focus()
            Else
                C_termsComboBox.Focus()
            End If
        End If


    End Sub

    ''' <summary>
    ''' Validates the typed date and pushes it into the picker only when it differs from the
    ''' picker's own formatted text. Skipping equal values avoids setting Value, which would raise
    ''' ValueChanged and repeat the update.
    ''' </summary>
    Private Sub C_dterequireTextBox_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C_dterequireTextBox.Leave
        If vp_InputHasChg Then
            v_Msg = "Invalid Date - Please reenter the Date..."
            If Not ValidationUtilities.f_IsValidDate(C_dterequireTextBox.Text) Then
                ' An invalid date keeps focus in the box and returns before p_SetApplyMast, so the
                ' Apply state is not updated.
                v_MsgIcon = 3
                p_GetOkOnly()
                C_dterequireTextBox.Focus()
                Return
            End If
            f_ReturnStrDate(False, C_dterequireDateTimePicker.Value)
            If C_dterequireTextBox.Text <> v_StrToDayDate Then
                ' The text is converted to a date implicitly. Setting Value raises ValueChanged,
                ' which, while vp_InputHasChg is set, rewrites the text box and runs SubUpdReqDate
                ' and p_SetApplyMast. Those calls then run again below.
                C_dterequireDateTimePicker.Value = C_dterequireTextBox.Text
                C_dterequireDateTimePicker.Value = f_ReturnMidNightOrDay(True, C_dterequireDateTimePicker.Value)
                SubUpdReqDate()
            End If
            p_SetApplyMast()
        End If

    End Sub


    ''' <summary>
    ''' Copies the picker value into the text box in the same string form InputsOnOff uses, then
    ''' updates the required dates and the Apply state.
    ''' </summary>
    Private Sub C_dterequireDateTimePicker_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C_dterequireDateTimePicker.ValueChanged
        If vp_InputHasChg Then
            f_ReturnStrDate(False, C_dterequireDateTimePicker.Value)
            C_dterequireTextBox.Text = v_StrToDayDate
            SubUpdReqDate()
            p_SetApplyMast()
        End If
    End Sub
End Class
