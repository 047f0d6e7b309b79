Partial Public Class OrderEntry3
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' "Empty" blanks the deletion slots. "AddCode" writes the current order number into the first
    ''' blank slot; when all 50 are taken, nothing is stored. Duplicates are not checked, and any
    ''' other v_SetID does nothing.
    ''' </summary>
    Private Sub f_SetUpDelete(v_SetID As String)
        If v_SetID = "Empty" Then
            For vLp = 0 To 49
                vp_DeletedCodes(vLp) = ""
            Next vLp
        ElseIf v_SetID = "AddCode" Then
            For vLp = 0 To 49
                If ValidationUtilities.f_IsStringEmpty(vp_DeletedCodes(vLp)) Then
                    vp_DeletedCodes(vLp) = C_invnoTextBox.Text
                    Exit For
                End If
            Next vLp
        End If
    End Sub
    ''' <summary>
    ''' Each print entry is the trimmed order number, then "Yes" or "-No", then the order type, then
    ''' any add-on text. For example, order 12345678 of type W with add-on 2, printed, gives
    ''' "12345678YesW2".
    ''' </summary>
    Private Sub f_SetUpPrintUpd(v_SetID As String, v_Print As Boolean)
        If v_SetID = "Empty" Then
            For vLp = 50 To 99
                vp_DeletedCodes(vLp) = ""
            Next vLp
        ElseIf v_SetID = "AddCode" Then
            Dim vPrint As String = "-No"
            If v_Print Then vPrint = "Yes"
            Dim vAddOn1 As String = ""
            If vp_AddOn Then vAddOn1 = Trim(C_addonTextBox.Text)
            Dim vAddCode As Boolean = True
            For vLp = 50 To 99
                ' Looks for an existing entry for this order by comparing the entry's first 8
                ' characters with the untrimmed order-number text. A match therefore needs an
                ' 8-character order number.
                If ValidationUtilities.f_IsStringEmpty(vp_DeletedCodes(vLp)) = False Then
                    If Mid(vp_DeletedCodes(vLp), 1, 8) = C_invnoTextBox.Text Then
                        ' An existing entry is rewritten only when printing, so a "-No" never
                        ' replaces a "Yes". Either way, the order is not added a second time.
                        If v_Print Then vp_DeletedCodes(vLp) = Trim(C_invnoTextBox.Text) & vPrint & C_typeorderTextBox.Text & vAddOn1
                        vAddCode = False
                        Exit For
                    End If
                End If
            Next vLp
            ' When no entry exists, the new one goes into the first blank print slot. If all 50
            ' are full, the entry is dropped without notice.
            If vAddCode Then
                For vLp = 50 To 99
                    If ValidationUtilities.f_IsStringEmpty(vp_DeletedCodes(vLp)) Then
                        vp_DeletedCodes(vLp) = Trim(C_invnoTextBox.Text) & vPrint & C_typeorderTextBox.Text & vAddOn1
                        Exit For
                    End If
                Next vLp
            End If
        End If
        vp_AddOn = False
    End Sub
    ''' <summary>
    ''' Any change to the order-number, customer, type or warehouse filter rebuilds the grid filter
    ''' at once. SetFilter(True) skips this while the grid is disabled for editing.
    ''' </summary>
    Private Sub AnySearch_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _
        m_TypeIDFilterOrderNo.TextChanged, m_TypeIDFilterCustNo.TextChanged, m_FilterType.SelectedIndexChanged, m_SeeOnlyMyWarehouse.Click

        SetFilter(True)
    End Sub
    Private Sub m_TypeIDFilterName_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles m_TypeIDFilterName.TextChanged
        Dim vTxtB1 As TextBox = CType(sender, TextBox)
        ' A trailing space returns before filtering. Typing "Acme Sup" therefore filters at
        ' "Acme", skips "Acme ", and filters again at "Acme S", which saves a refilter for each
        ' space typed in a multi-word name.
        If vTxtB1.Name.StartsWith("m_TypeIDFilterName") Then
            Dim vTal As Short = 0
            vTal = Len(m_TypeIDFilterName.Text)
            If vTal > 0 Then
                If Mid(m_TypeIDFilterName.Text, vTal, 1) = " " Then Exit Sub
            End If
        End If

        SetFilter(True)
    End Sub
    ''' <summary>
    ''' Builds a BindingSource filter expression from the search boxes, the type combo and the
    ''' warehouse check box, then tries to keep the current order selected. With cAllowSkip True, it
    ''' does nothing while the grid is disabled by CmdsOnOff.
    ''' </summary>
    Private Sub SetFilter(ByVal cAllowSkip As Boolean)
        If Not MasterDataGridView.Enabled And cAllowSkip Then Exit Sub
        Try
            Dim vKeepPos As String = C_invnoTextBox.Text
            ' Only one search box is used, in priority order: order number (1), then customer
            ' number (2), then company name (3). Type 4 means all are blank and only the type and
            ' warehouse limits apply.
            Dim vDFType As Short = 1
            Dim vSearchData As String = ""
            vSearchData = Trim(m_TypeIDFilterOrderNo.Text)
            If Len(vSearchData) = 0 Then
                vSearchData = Trim(m_TypeIDFilterCustNo.Text)
                vDFType = 2
            End If
            If Len(vSearchData) = 0 Then
                vSearchData = Trim(m_TypeIDFilterName.Text)
                vDFType = 3
            End If
            If Len(vSearchData) = 0 Then vDFType = 4
            ' Quotes are doubled so the text cannot end the filter literal, and the trailing %
            ' makes it a prefix match. Typing O'Br becomes 'O''Br%' and matches every company
            ' starting with O'Br.
            Dim vSearchDataCrit As String = Replace(vSearchData, "'", "''") & "%"
            Dim vFilterCrit As String = ""
            Dim vFilterCrit1 As String = ""
            Dim vTypeOrder As String = ""
            Dim crodercrap As String = "ZXZXZXZX"
            If m_FilterType.Text = "All Types" Then
                vTypeOrder = "Z"
                vTypeOrder = "C"
            End If
            If m_FilterType.Text = "Work Orders" Then vTypeOrder = "W"
            If m_FilterType.Text = "Confirmed" Then
                vTypeOrder = "Z"
                vTypeOrder = "C"
            End If
            If m_FilterType.Text = "Back Orders" Then vTypeOrder = "B"
            If m_FilterType.Text = "Returns" Then vTypeOrder = "R"
            If m_FilterType.Text = "Quotes" Then vTypeOrder = "Q"
            ' By default, warehouse codes are matched against the first three characters of
            ' v_CompNo. With the box unchecked, the pattern '0%' matches any warehouse code
            ' beginning with 0.
            Dim vUserWHS As String = Mid(v_CompNo, 1, 3)
            If m_SeeOnlyMyWarehouse.CheckState = CheckState.Unchecked Then vUserWHS = "0%"
            ' "All Types" uses NOT LIKE, keeping every order whose type differs from vTypeOrder.
            ' Every other choice uses LIKE, keeping only that type.
            If m_FilterType.Text = "All Types" Then
                If vDFType = 1 Then
                    vFilterCrit = "(c_invno LIKE '" & vSearchDataCrit & "' AND c_typeorder NOT LIKE '" & vTypeOrder & "' AND c_warehouse LIKE '" & vUserWHS & "')"
                    ' A NOT LIKE against a literal with no wildcard passes every row whose value
                    ' differs from that literal. vFilterCrit1 therefore limits rows only by type
                    ' and warehouse, and it is used only when no search text was given.
                    vFilterCrit1 = "(c_invno NOT LIKE '" & crodercrap & "' AND c_typeorder NOT LIKE '" & vTypeOrder & "' AND c_warehouse LIKE '" & vUserWHS & "')"
                End If
                If vDFType = 2 Then
                    crodercrap = "ZXZXZX"
                    vFilterCrit = "(c_custno LIKE '" & vSearchDataCrit & "' AND c_typeorder NOT LIKE '" & vTypeOrder & "' AND c_warehouse LIKE '" & vUserWHS & "')"
                    vFilterCrit1 = "(c_custno NOT LIKE '" & crodercrap & "' AND c_typeorder NOT LIKE '" & vTypeOrder & "' AND c_warehouse LIKE '" & vUserWHS & "')"
                End If
                If vDFType = 3 Then
                    vFilterCrit = "(c_company LIKE '" & vSearchDataCrit & "' AND c_typeorder NOT LIKE '" & vTypeOrder & "' AND c_warehouse LIKE '" & vUserWHS & "')"
                    vFilterCrit1 = "(c_company NOT LIKE '" & crodercrap & "' AND c_typeorder NOT LIKE '" & vTypeOrder & "' AND c_warehouse LIKE '" & vUserWHS & "')"
                End If
                If vDFType = 4 Then
                    vFilterCrit1 = "(c_invno NOT LIKE '" & crodercrap & "' AND c_typeorder NOT LIKE '" & vTypeOrder & "' AND c_warehouse LIKE '" & vUserWHS & "')"
                End If
            Else
                If vDFType = 1 Then
                    vFilterCrit = "(c_invno LIKE '" & vSearchDataCrit & "' AND c_typeorder LIKE '" & vTypeOrder & "' AND c_warehouse LIKE '" & vUserWHS & "')"
                    vFilterCrit1 = "(c_invno NOT LIKE '" & crodercrap & "' AND c_typeorder LIKE '" & vTypeOrder & "' AND c_warehouse LIKE '" & vUserWHS & "')"
                End If
                If vDFType = 2 Then
                    crodercrap = "ZXZXZX"
                    vFilterCrit = "(c_custno LIKE '" & vSearchDataCrit & "' AND c_typeorder LIKE '" & vTypeOrder & "' AND c_warehouse LIKE '" & vUserWHS & "')"
                    vFilterCrit1 = "(c_custno NOT LIKE '" & crodercrap & "' AND c_typeorder LIKE '" & vTypeOrder & "' AND c_warehouse LIKE '" & vUserWHS & "')"
                End If
                If vDFType = 3 Then
                    vFilterCrit = "(c_company LIKE '" & vSearchDataCrit & "' AND c_typeorder LIKE '" & vTypeOrder & "' AND c_warehouse LIKE '" & vUserWHS & "')"
                    vFilterCrit1 = "(c_company NOT LIKE '" & crodercrap & "' AND c_typeorder LIKE '" & vTypeOrder & "' AND c_warehouse LIKE '" & vUserWHS & "')"
                End If
                If vDFType = 4 Then
                    vFilterCrit1 = "(c_invno NOT LIKE '" & crodercrap & "' AND c_typeorder LIKE '" & vTypeOrder & "' AND c_warehouse LIKE '" & vUserWHS & "')"
                End If
            End If
            If vDFType = 4 Then
                MasterBindingSource.Filter = vFilterCrit1
            Else
                MasterBindingSource.Filter = vFilterCrit
            End If
            vp_ReSetFilter = False
            ' Reselects the order that was current before filtering. The bound order-number box
            ' follows the current row, so if it now shows a different number, the kept order was
            ' filtered out and the grid goes to its first row.
            MasterBindingSource.Position = MasterBindingSource.Find("c_invno", vKeepPos)
            If vKeepPos <> C_invnoTextBox.Text Then MasterBindingSource.MoveFirst()

        Catch ex As Exception
            ' Failures, such as a filter expression the data source rejects, are shown to the
            ' user, and the previous filter stays in place.
            MessageBox.Show(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Removes the row restriction only when a search is active (a non-zero type index, text in any
    ''' search box, or own-warehouse checked), and keeps the current order selected. The search
    ''' boxes keep their text, so a later SetFilter restores the same view.
    ''' </summary>
    Private Sub ClearFilter()
        If vp_ReSetFilter Then Exit Sub
        Dim vHasFilter As Boolean = False
        If m_FilterType.SelectedIndex <> 0 Then vHasFilter = True
        If ValidationUtilities.f_IsStringEmpty(m_TypeIDFilterOrderNo.Text) = False Then vHasFilter = True
        If ValidationUtilities.f_IsStringEmpty(m_TypeIDFilterCustNo.Text) = False Then vHasFilter = True
        If ValidationUtilities.f_IsStringEmpty(m_TypeIDFilterName.Text) = False Then vHasFilter = True
        If m_SeeOnlyMyWarehouse.CheckState = CheckState.Checked Then vHasFilter = True
        If vHasFilter Then
            Try
                Dim vKeepPos As String = C_invnoTextBox.Text
                Dim vFilterCrit As String
                vFilterCrit = "(c_invno NOT LIKE 'ZXZXZXZX')"
                MasterBindingSource.Filter = vFilterCrit
                MasterBindingSource.Position = MasterBindingSource.Find("c_invno", vKeepPos)
                vp_ReSetFilter = True
            Catch ex As Exception
                MessageBox.Show(ex.Message)
            End Try
        End If
    End Sub
#Region "**Procedures**"
    ''' <summary>
    ''' OnOff drives navigation, add, delete, save, refresh and print-queue commands. OnOffEdit
    ''' drives Edit, the search inputs and the grid. Disabling the grid also makes SetFilter(True)
    ''' skip, so filter events are ignored while an order is being edited.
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

        ' Save All stays off whenever vp_AllowSaveAll is False, whatever OnOff says.
        If vp_AllowSaveAll = False Then CmdSaveAll.Enabled = False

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
        m_SeeOnlyMyWarehouse.Enabled = OnOffEdit

        ' A navigator position of 0 means there is no current record, so there is nothing to
        ' delete or edit.
        If CType(BindingNavigatorPositionItem.Text, Double) = CType(0, Double) Then
            CmdDeleteRec.Enabled = False
            CmdEdit.Enabled = False
        End If
        ' AddCode fills print slots from slot 50 upward and Empty clears them all, so a blank slot
        ' 50 means the print queue is empty. The queue command also needs vp_IsManualPrt.
        If ValidationUtilities.f_IsStringEmpty(vp_DeletedCodes(50)) Or vp_IsManualPrt = False Then
            CmdPrtQue.Enabled = False
        End If
        If OnOffEdit Then m_TypeIDFilterOrderNo.Focus()
    End Sub
    ''' <summary>
    ''' Sets the header title from the order type and enables the detail inputs, then narrows them
    ''' by new-order state, order type, warehouse and the character flags in v_UsersOptions. The
    ''' narrowing runs after the blanket OnOff assignments, so it always has the last word.
    ''' </summary>
    Private Sub InputsOnOff(ByVal OnOff As Boolean)
        Dim vOrderFormName As String
        ' W and any type not listed below fall back to the "Work Order" title.
        vOrderFormName = "Work Order - "
        Select Case C_typeorderTextBox.Text
            Case "B"
                vOrderFormName = "Back Order - "
            Case "C"
                vOrderFormName = "Confirmed Order - "
            Case "R"
                vOrderFormName = "Return Order - "
            Case "Q"
                vOrderFormName = "Quote Order - "
        End Select

        If Not OnOff Then
            FormHeader.Text = "Make Order Selection"
        Else
            FormHeader.Text = vOrderFormName & C_invnoTextBox.Text & " - " & Trim(C_companyTextBox.Text)
            Main.f_ReturnStrDate(False, C_dterequireDateTimePicker.Value)
        End If
        C_termsComboBox.Enabled = OnOff
        C_shipviaComboBox.Enabled = OnOff
        C_routeTextBox.Enabled = OnOff
        C_ponumTextBox.Enabled = OnOff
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
        ' A new order cannot yet set sales tax, shipping, cash discount or the collect amount.
        ' These boxes open only for existing orders.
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

        If C_typeorderTextBox.Text <> "Q" Then C_convquoteCheckBox.Enabled = False
        ' GetChar is 1-based. The in-house box opens only for a new W order when position 35 of
        ' v_UsersOptions is not "N".
        If GetChar(v_UsersOptions, 35) = "N" Or C_typeorderTextBox.Text <> "W" Then C_inhouseCheckBox.Enabled = False

        If vp_AddingNewOrder = False Then C_inhouseCheckBox.Enabled = False

        ' Print, add-on, confirm, post and shipping labels stay off while a new order is being
        ' added or when vp_PostShipment2 is set.
        If vp_AddingNewOrder = True Or vp_PostShipment2 = True Then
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
                ' For example, a B order in the user's own warehouse, with position 31 not "N",
                ' gets Print, Confirm and Post but no Add-On, because Add-On needs W and Confirm
                ' needs W or B.
                If C_typeorderTextBox.Text <> "W" Then CmdAddOn.Enabled = False
                If C_typeorderTextBox.Text <> "W" And C_typeorderTextBox.Text <> "B" Then CmdConfirm.Enabled = False
                If C_typeorderTextBox.Text = "Q" Or C_typeorderTextBox.Text = "S" Then CmdPost.Enabled = False
                If GetChar(v_UsersOptions, 33) = "N" And C_typeorderTextBox.Text = "R" Then CmdPost.Enabled = False
                If GetChar(v_UsersOptions, 31) = "N" And C_typeorderTextBox.Text <> "R" Then CmdPost.Enabled = False
                ' Confirm and Post are available only when the order's warehouse equals the first
                ' three characters of v_CompNo.
                If Mid(v_CompNo, 1, 3) <> C_warehouseTextBox.Text Then
                    CmdConfirm.Enabled = False
                    CmdPost.Enabled = False
                End If
            End If
        End If
        vp_ValidateEntry = False

        ' The link is cleared first, so it stays off when inputs are disabled. When they are
        ' enabled, SetUp_SelCC_Link decides its state.
        m_SelCC_Link.Enabled = False
        If OnOff Then SetUp_SelCC_Link()

        m_DefaultRoutesCmd.Enabled = OnOff
        ' The default-routes button needs text in the m_DefaultRoutes label.
        If OnOff And Trim(m_DefaultRoutes.Text) = "" Then m_DefaultRoutesCmd.Enabled = False

        If OnOff Then
            Dim vLocked As Boolean = False
            ' Terms are locked only for users whose options have "N" at position 41, and only when
            ' the current terms match a listed entry after trimming. The lock overrides the enable
            ' done earlier, and focus moves to ship-via instead of terms.
            If GetChar(v_UsersOptions, 41) = "N" Then
                For vLp = 0 To 74
                    If ValidationUtilities.f_IsStringEmpty(vp_LockTermsAry(vLp)) Then Exit For
                    If Trim(vp_LockTermsAry(vLp)) = Trim(C_termsComboBox.Text) Then
                        vLocked = True
                        Exit For
                    End If
                Next vLp
            End If
            If vLocked Then
                C_termsComboBox.Enabled = False
                C_shipviaComboBox.Focus()
            Else
                C_termsComboBox.Focus()
            End If
        End If

    End Sub
#End Region
    Private Sub C_dterequireDateTimePicker_ValueChanged(sender As Object, e As EventArgs) Handles C_dterequireDateTimePicker.ValueChanged
        ' Date changes are handled only while vp_InputHasChg is True. The required date is updated
        ' first, and then p_SetApplyMast is called.
        If vp_InputHasChg Then SubUpdReqDate() : p_SetApplyMast()
    End Sub
End Class
