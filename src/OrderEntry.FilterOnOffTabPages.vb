Imports System
Imports Microsoft.VisualBasic
Imports System.Data
Imports System.Convert
Imports System.Data.SqlClient
Imports System.Data.Common
Imports System.Data.OleDb
Imports CustomReports
Imports APIREST
Imports System.Drawing.Printing
Imports Microsoft.ReportingServices.RdlExpressions.ExpressionHostObjectModel


Partial Public Class OrderEntry
    Inherits System.Windows.Forms.Form


#Region " Declarations "


    ''' <summary>
    ''' Rebuilds the master grid's row filter from the first non-empty search box (order number,
    ''' then customer number, then name) and the order-type dropdown, then tries to keep the current
    ''' order selected. When cAllowSkip is True and the grid is disabled, which CmdsOnOff does
    ''' whenever OnOffEdit is False, the call does nothing.
    ''' </summary>
    Private Sub SetFilter(ByVal cAllowSkip As Boolean)

        If MasterDataGridView.Enabled = False And cAllowSkip = True Then Return

        Try

            Dim v_FindInvNo As String = C_invnoTextBox.Text
            ' Search type 1 = order number, 2 = customer number, 3 = company name, 4 = all boxes
            ' blank. Only the first non-blank box is used, so a blank order number with customer
            ' "AB1" gives type 2 and the name box is ignored.
            Dim v_SearchType As Int16 = 1
            Dim s_Search As String = ""

            s_Search = Trim(m_TypeIDFilterOrderNo.Text)

            If Len(s_Search) = 0 Then
                s_Search = Trim(m_TypeIDFilterCustNo.Text)
                v_SearchType = 2
            End If

            If Len(s_Search) = 0 Then
                s_Search = Trim(m_TypeIDFilterName.Text)
                v_SearchType = 3
            End If

            If Len(s_Search) = 0 Then
                v_SearchType = 4
            End If

            ' Single quotes are doubled so the text stays inside the quoted LIKE literal, and a
            ' trailing % makes it a prefix match: "O'Neil" becomes "O''Neil%".
            Dim FilterSString As String = Replace(s_Search, "'", "''") & "%"
            Dim FilterString As String = ""
            Dim FilterString2 As String = ""
            Dim FilterString3 As String = ""
            ' FilterString2 uses NOT LIKE against this exact text, so it passes every row whose
            ' value is not exactly this literal. It is used when no search text was entered.
            Dim FilterStringNO As String = "ZXZXZXZX"

            If m_FilterType.Text = "All Types" Then
                FilterString3 = "Z"
                FilterString3 = "C"
            End If

            If m_FilterType.Text = "Work Orders" Then
                FilterString3 = "W"
            End If

            If m_FilterType.Text = "Confirmed" Then
                FilterString3 = "Z"
                FilterString3 = "C"
            End If

            If m_FilterType.Text = "Back Orders" Then
                FilterString3 = "B"
            End If

            If m_FilterType.Text = "Returns" Then
                FilterString3 = "R"
            End If

            If m_FilterType.Text = "Quotes" Then
                FilterString3 = "Q"
            End If

            ' With "All Types", FilterString3 is applied as NOT LIKE and excludes that one type
            ' code. Every other choice applies it as LIKE and keeps only that type.
            If m_FilterType.Text = "All Types" Then
                'No Filtering required
                If v_SearchType = 1 Then
                    FilterString = "(c_invno LIKE '" & FilterSString & "' AND c_typeorder NOT LIKE '" & FilterString3 & "')"
                    FilterString2 = "(c_invno NOT LIKE '" & FilterStringNO & "' AND c_typeorder NOT LIKE '" & FilterString3 & "')"
                End If

                If v_SearchType = 2 Then
                    FilterStringNO = "ZXZXZX"
                    FilterString = "(c_custno LIKE '" & FilterSString & "' AND c_typeorder NOT LIKE '" & FilterString3 & "')"
                    FilterString2 = "(c_custno NOT LIKE '" & FilterStringNO & "' AND c_typeorder NOT LIKE '" & FilterString3 & "')"
                End If

                If v_SearchType = 3 Then
                    FilterString = "(c_company LIKE '" & FilterSString & "' AND c_typeorder NOT LIKE '" & FilterString3 & "')"
                    FilterString2 = "(c_company NOT LIKE '" & FilterStringNO & "' AND c_typeorder NOT LIKE '" & FilterString3 & "')"
                End If

                If v_SearchType = 4 Then
                    FilterString2 = "(c_invno NOT LIKE '" & FilterStringNO & "' AND c_typeorder NOT LIKE '" & FilterString3 & "')"
                End If

            Else
                ' Worked case: customer box "AB1" with "Back Orders" selected gives "(c_custno
                ' LIKE 'AB1%' AND c_typeorder LIKE 'B')".
                If v_SearchType = 1 Then
                    FilterString = "(c_invno LIKE '" & FilterSString & "' AND c_typeorder LIKE '" & FilterString3 & "')"
                    FilterString2 = "(c_invno NOT LIKE '" & FilterStringNO & "' AND c_typeorder LIKE '" & FilterString3 & "')"
                End If

                If v_SearchType = 2 Then
                    FilterStringNO = "ZXZXZX"
                    FilterString = "(c_custno LIKE '" & FilterSString & "' AND c_typeorder LIKE '" & FilterString3 & "')"
                    FilterString2 = "(c_custno NOT LIKE '" & FilterStringNO & "' AND c_typeorder LIKE '" & FilterString3 & "')"
                End If

                If v_SearchType = 3 Then
                    FilterString = "(c_company LIKE '" & FilterSString & "' AND c_typeorder LIKE '" & FilterString3 & "')"
                    FilterString2 = "(c_company NOT LIKE '" & FilterStringNO & "' AND c_typeorder LIKE '" & FilterString3 & "')"
                End If

                If v_SearchType = 4 Then
                    FilterString2 = "(c_invno NOT LIKE '" & FilterStringNO & "' AND c_typeorder LIKE '" & FilterString3 & "')"
                End If

            End If


            ' Type 4 has only FilterString2 built. Types 1 to 3 use the prefix filter in
            ' FilterString.
            If v_SearchType = 4 Then
                MasterBindingSource.Filter = FilterString2
            Else
                MasterBindingSource.Filter = FilterString
            End If

            ' Tells ClearFilter that a filter is active again, so its next call is allowed to
            ' reset the view.
            vp_ReSetFilter = False
            ' v_FindInvNo was read before the filter changed, so Find looks for the order that was
            ' on screen before filtering.
            MasterBindingSource.Position = MasterBindingSource.Find("c_invno", v_FindInvNo)
            ' The bound text box follows the current row. If it no longer shows the same order,
            ' that order fell outside the new filter, and the view is moved to the first row
            ' instead.
            If v_FindInvNo <> C_invnoTextBox.Text Then MasterBindingSource.MoveFirst()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Resets the master view to its unfiltered state while keeping the current order selected. It
    ''' returns early if a reset is already in effect (vp_ReSetFilter True) or if no search box or
    ''' type choice is set.
    ''' </summary>
    Private Sub ClearFilter()

        If vp_ReSetFilter = True Then Return

        Dim v_Filter As Boolean = False

        ' Index 0 of the type dropdown counts as "no type filter". Any other index, or text in any
        ' search box, makes a reset necessary.
        If m_FilterType.SelectedIndex <> 0 Then v_Filter = True

        If f_IsStringEmpty(m_TypeIDFilterOrderNo.Text) = False Then v_Filter = True

        If f_IsStringEmpty(m_TypeIDFilterCustNo.Text) = False Then v_Filter = True

        If f_IsStringEmpty(m_TypeIDFilterName.Text) = False Then v_Filter = True

        If v_Filter = False Then Return

        Try
            Dim v_FindInvNo As String = C_invnoTextBox.Text
            Dim FilterString As String = "(c_invno NOT LIKE 'ZXZXZXZX')"
            MasterBindingSource.Filter = FilterString

            MasterBindingSource.Position = MasterBindingSource.Find("c_invno", v_FindInvNo)
            ' Set only after the filter and position succeed. Further calls return at once until
            ' SetFilter clears the flag.
            vp_ReSetFilter = True

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' OnOff drives navigation, add, delete, save-all, refresh and print-queue. OnOffEdit drives
    ''' the Edit button, the search boxes, the type filter and the grid. OnOffApply and OnOffCancel
    ''' drive Apply and Cancel. Overrides that follow can force some of these off even when the
    ''' flags are True.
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

        ' Save All stays off for users without vp_AllowSaveAll, whatever OnOff says.
        If vp_AllowSaveAll = False Then
            CmdSaveAll.Enabled = False
        End If

        BindingNavigatorPositionItem.Enabled = OnOff

        CmdEdit.Enabled = OnOffEdit

        ' vp_IsApplyOn keeps a copy of the Apply button state for other code to read.
        CmdApply.Enabled = OnOffApply : vp_IsApplyOn = OnOffApply
        CmdCancelEdit.Enabled = OnOffCancel

        m_TypeIDFilterOrderNo.Enabled = OnOffEdit
        m_TypeIDFilterCustNo.Enabled = OnOffEdit
        m_TypeIDFilterName.Enabled = OnOffEdit
        ' Disabling the grid here is what makes SetFilter(True) skip filtering while editing.
        MasterDataGridView.Enabled = OnOffEdit
        m_FilterType.Enabled = OnOffEdit

        ' In a single-line If, both colon-separated statements belong to Then. A navigator
        ' position of 0 (an empty list) disables both Delete and Edit.
        If BindingNavigatorPositionItem.Text = 0 Then CmdDeleteRec.Enabled = False : CmdEdit.Enabled = False

        ' The print-queue button needs vp_DeletedCodes(50) to be non-empty and manual printing
        ' (vp_IsManualPrt) to be on.
        If f_IsStringEmpty(vp_DeletedCodes(50)) = True Or vp_IsManualPrt = False Then CmdPrtQue.Enabled = False

        If OnOffEdit = True Then m_TypeIDFilterOrderNo.Focus()

    End Sub

    ''' <summary>
    ''' Sets the header caption from the order type and enables or disables the order fields and
    ''' action buttons. The rules come from the type code (W, B, C, R, Q, S), whether a new order is
    ''' being added, whether shipment posting is active, and single-character flags in
    ''' v_UsersOptions.
    ''' </summary>
    Private Sub InputsOnOff(ByVal OnOff As Boolean)
        ' ##################################################################################################
        ' If OnOff is true then enable Inputing.
        ' ##################################################################################################

        Dim TitleString As String = "Work Order - "

        ' Any type code not listed keeps the "Work Order - " caption, so W and unknown codes share
        ' it.
        Select Case C_typeorderTextBox.Text
            Case "B"
                TitleString = "Back Order - "
            Case "C"
                TitleString = "Confirmed Order - "
            Case "R"
                TitleString = "Return Order - "
            Case "Q"
                TitleString = "Quote Order - "
        End Select

        If OnOff = False Then
            Me.FormHeader.Text = "Make Order Selection"
        Else
            Me.FormHeader.Text = TitleString & C_invnoTextBox.Text & " - " & Trim(C_companyTextBox.Text)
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

        ' A new order keeps sales tax, shipping, cash discount and collection amount locked even
        ' in input mode. They can only be changed when an existing order is edited.
        If vp_AddingNewOrder = True And OnOff = True Then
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

        ' Quote conversion only makes sense on a quote, so the box is off for every other type.
        If C_typeorderTextBox.Text <> "Q" Then C_convquoteCheckBox.Enabled = False

        ' GetChar is 1-based, so this reads character 35 of v_UsersOptions. In-house is allowed
        ' only for work orders, only when that flag is not "N", and only while a new order is
        ' being added.
        If (GetChar(v_UsersOptions, 35) = "N") Or (C_typeorderTextBox.Text <> "W") Then C_inhouseCheckBox.Enabled = False
        If vp_AddingNewOrder = False Then C_inhouseCheckBox.Enabled = False

        ' While a new order is being added or shipment posting is active, the print, add-on,
        ' confirm, post and ship-label actions stay off no matter what OnOff says.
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

            If OnOff = True Then
                ' Add-on needs a work order. Confirm needs a work order or back order.
                If C_typeorderTextBox.Text <> "W" Then CmdAddOn.Enabled = False

                If C_typeorderTextBox.Text <> "W" And C_typeorderTextBox.Text <> "B" Then CmdConfirm.Enabled = False

                ' Post is blocked for Q and S orders. For returns it depends on option character
                ' 33, and for every other type on character 31; an "N" in either blocks posting.
                If C_typeorderTextBox.Text = "Q" Or C_typeorderTextBox.Text = "S" Then CmdPost.Enabled = False
                If (GetChar(v_UsersOptions, 33) = "N") And (C_typeorderTextBox.Text = "R") Then CmdPost.Enabled = False
                If (GetChar(v_UsersOptions, 31) = "N") And (C_typeorderTextBox.Text <> "R") Then CmdPost.Enabled = False

            End If

        End If

        ' Entry validation is reset on every call. The CC link starts disabled and only
        ' SetUp_SelCC_Link can turn it back on in input mode.
        vp_ValidateEntry = False : m_SelCC_Link.Enabled = False
        If OnOff = True Then SetUp_SelCC_Link()

        m_DefaultRoutesCmd.Enabled = OnOff
        ' The default-routes button stays off when there is no default route text to apply.
        If OnOff = True And Trim(m_DefaultRoutes.Text) = "" Then m_DefaultRoutesCmd.Enabled = False

        If OnOff = True Then
            Dim t_Founded As Boolean = False

            ' When option character 41 is "N", the terms are checked against vp_LockTermsAry. The
            ' scan stops at the first empty entry and at most at index 74, so the list must be
            ' packed from the start.
            If GetChar(v_UsersOptions, 41) = "N" Then
                For i = 0 To 74
                    If f_IsStringEmpty(vp_LockTermsAry(i)) = True Then Exit For

                    If Trim(vp_LockTermsAry(i)) = Trim(C_termsComboBox.Text) Then
                        t_Founded = True : Exit For
                    End If

                Next
            End If

            ' Locked terms leave the terms combo disabled and send focus to Ship Via. Otherwise
            ' focus starts on Terms.
            If t_Founded = True Then
                C_termsComboBox.Enabled = False : C_shipviaComboBox.Focus()
            Else
                C_termsComboBox.Focus()
            End If
        End If

    End Sub

#End Region


    Private Sub C_dterequireDateTimePicker_ValueChanged(sender As Object, e As EventArgs) Handles C_dterequireDateTimePicker.ValueChanged
        ' The required-date update and the Apply state only run when vp_InputHasChg is set. Value
        ' changes made while the flag is off do nothing here.
        If vp_InputHasChg = True Then
            SubUpdReqDate()
            p_SetApplyMast()
        End If
    End Sub

    Private Sub AnyTabPage_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Details.Enter, Payment.Enter, ShipTo.Enter, Shipment.Enter, Items.Enter, Shipping.Enter
        ' #######################################################################################
        ' The TabControl1.SelectTab rule - Do not force a Tab after it has loaded data.
        ' It is okay to force a tab if it has not yet loaded data.
        ' #######################################################################################

        If vp_IsTabLoading = True Then Return

        Dim TabName As String = CType(sender, TabPage).Name

        ' vp_IsTabActive becomes True if any of the six tab flags in row 1 of vp_TabsOnOff is set,
        ' in the order Details, Payment, ShipTo, Shipment, Items, Shipping.
        vp_IsTabActive = False

        If vp_TabsOnOff(1, 1) = True Then vp_IsTabActive = True
        If vp_TabsOnOff(1, 2) = True Then vp_IsTabActive = True
        If vp_TabsOnOff(1, 3) = True Then vp_IsTabActive = True
        If vp_TabsOnOff(1, 4) = True Then vp_IsTabActive = True
        If vp_TabsOnOff(1, 5) = True Then vp_IsTabActive = True
        If vp_TabsOnOff(1, 6) = True Then vp_IsTabActive = True

        Dim V_OpenForce As Boolean = True : V_OpenForce = False

        ' While some tab is active, entering a tab whose own flag is off returns without loading
        ' anything, so only enabled tabs do their set-up.
        If vp_IsTabActive = True And V_OpenForce = False Then
            If TabName.StartsWith("Details") = True And vp_TabsOnOff(1, 1) = False Then Return
            If TabName.StartsWith("Payment") = True And vp_TabsOnOff(1, 2) = False Then Return
            If TabName.StartsWith("ShipTo") = True And vp_TabsOnOff(1, 3) = False Then Return
            If TabName.StartsWith("Shipment") = True And vp_TabsOnOff(1, 4) = False Then Return
            If TabName.StartsWith("Items") = True And vp_TabsOnOff(1, 5) = False Then Return
            If TabName.StartsWith("Shipping") = True And vp_TabsOnOff(1, 6) = False Then Return
        End If

        ' With no active tab at all, the else branch sends the user back to the Header tab.
        If vp_IsTabActive = True Then

            ' Cancel and Apply are turned off while a working tab is entered, so the header cannot
            ' be applied or cancelled from inside it.
            CmdCancelEdit.Enabled = False
            CmdApply.Enabled = False

            If TabName.StartsWith("Shipping") = True Then
                ' vp_ShippingUPS(n, 0, 0) holds the caption and vp_ShippingUPS(n, 1, 0) the
                ' default value for each of the four shipping columns, n = 1 to 4.
                m_UPS1Header.Text = Trim(vp_ShippingUPS(1, 0, 0))
                m_UPS2Header.Text = Trim(vp_ShippingUPS(2, 0, 0))
                m_UPS3Header.Text = Trim(vp_ShippingUPS(3, 0, 0))
                m_UPS4Header.Text = Trim(vp_ShippingUPS(4, 0, 0))

                m_DefUPS1.Text = Trim(vp_ShippingUPS(1, 1, 0))
                m_DefUPS2.Text = Trim(vp_ShippingUPS(2, 1, 0))
                m_DefUPS3.Text = Trim(vp_ShippingUPS(3, 1, 0))
                m_DefUPS4.Text = Trim(vp_ShippingUPS(4, 1, 0))

                m_TotalShipAmt.Text = C_shipamtTextBox.Text

            End If

            If TabName.StartsWith("Shipment") = True Then
                ' Setting vp_PostShipment2 is what InputsOnOff checks to keep print, add-on,
                ' confirm, post and ship labels disabled during shipment handling.
                vp_PostShipment2 = True
                vp_InputHasChgCell = True
                Dim DistributionTable As DataTable = Me.OrdersDataSet.Details
                Dim s_FindInvNo As String = "" : Dim s_Filter As String = Nothing
                Dim s_FindInvNo2 As String = "" : Dim s_Filter2 As String = Nothing

                ' The detail rows are prepared only once per load. vp_FillDetails is cleared at
                ' the end of this block.
                If vp_FillDetails = True Then

                    s_FindInvNo = Trim(C_invnoTextBox.Text)

                    ' The loop goes over every row in the Details table, not the filtered view,
                    ' and matches on the trimmed order number. Lines flagged "Y" in c_discid6 get
                    ' their ordered quantity copied into the shipped quantity, and the flag is
                    ' then reset to "N".
                    For Each NewRow In DistributionTable.Rows
                        If NewRow.c_invno = s_FindInvNo Then
                            If NewRow.c_discid6 = "Y" Then NewRow.c_qtyship = NewRow.c_qtyord
                            NewRow.c_discid6 = "N"
                            NewRow.c_done = True
                            vp_HasDetailsChg = True

                            ' The load-out check box decides c_ship for every line of this order
                            ' at once.
                            If m_LoadOutCheckBox.CheckState = CheckState.Checked Then
                                NewRow.c_ship = True
                            Else
                                NewRow.c_ship = False
                            End If
                        End If
                    Next

                    CmdPrint.Enabled = False
                    CmdAddOn.Enabled = False
                    CmdConfirm.Enabled = False
                    CmdPost.Enabled = False

                    s_FindInvNo2 = C_invnoTextBox.Text
                    ' Shows only this order's lines, skipping status D, in c_sortkey order.
                    s_Filter2 = "(c_invno LIKE '" & s_FindInvNo2 & "' AND c_statcode NOT LIKE 'D')"
                    DetailsBindingSource.Filter = s_Filter2
                    DetailsBindingSource.Sort = "c_sortkey"
                    DetailsBindingSource.MoveFirst()
                    ' The walk moves the binding position so that DetailC_invnoTextBox shows each
                    ' row in turn. f_SetLostSalesAryUpd is called once per matching line.
                    For i = 0 To DetailsBindingSource.Count - 1
                        If Trim(DetailC_invnoTextBox.Text) = s_FindInvNo2 Then f_SetLostSalesAryUpd("AddCode", "1")
                        DetailsBindingSource.MoveNext()
                    Next
                    DetailsBindingSource.MoveFirst()

                    vp_FillDetails = False
                End If

                ' vp_PostShipment picks the mode: posting enables the ship date and titles returns
                ' as credit returns, while confirming enables the confirm date instead.
                If vp_PostShipment = True Then
                    ShipHeader.Text = "Post Shipment"
                    If C_typeorderTextBox.Text = "R" Then ShipHeader.Text = "Post Credit Return"
                    C_dteshipDateTimePicker.Enabled = True
                    C_dteconfirmDateTimePicker.Enabled = False
                Else
                    ShipHeader.Text = "Confirm Order"
                    C_dteshipDateTimePicker.Enabled = False
                    C_dteconfirmDateTimePicker.Enabled = True
                End If

                Dim s_Filter3 As String = ""
                ' This filter passes every inventory row except those whose item number or
                ' warehouse is exactly the excluded literal.
                s_Filter3 = "(c_itemno NOT LIKE 'XXZXZXZX' AND c_warehouse NOT LIKE 'XYZ')"
                InventoryBindingSource.Filter = s_Filter3

            End If

            ' Details loads only while vp_FillDetails is set. It filters to this order's lines
            ' without status D, sorted by c_keyid, so the last row holds the highest key.
            If TabName.StartsWith("Details") = True And vp_FillDetails = True Then
                Dim s_FindInvNo As String = Nothing : Dim s_Filter As String = Nothing

                s_FindInvNo = C_invnoTextBox.Text
                s_Filter = "(c_invno LIKE '" & s_FindInvNo & "' AND c_statcode NOT LIKE 'D')"
                DetailsBindingSource.Filter = s_Filter
                DetailsBindingSource.Sort = "c_keyid"
                Dim i_Count As Integer = DetailsBindingSource.Count

                DetailsBindingSource.MoveLast()
                ' Characters 9 to 12 of the last key are parsed as the running line counter. If
                ' they read "0007", vp_KeyIDCount becomes 7, and non-numeric text leaves it at 0.
                Dim v_KeyID As Int16 = 0 : Int16.TryParse(Mid(DetailC_keyidTextBox.Text, 9, 4), v_KeyID) : vp_KeyIDCount = v_KeyID
                DetailsBindingSource.MoveFirst()

                vp_InputHasChg2 = False : vp_AddingNewItem = False : vp_IncMentCounter = False

                vp_FillDetails = False

                ' The last flag passed to ItemCmdsOnOff depends on whether the order has any
                ' visible lines. ItemInputOnOff is then called with all four flags off.
                If i_Count > 0 Then
                    ItemCmdsOnOff(True, False, False, True)
                Else
                    ItemCmdsOnOff(True, False, False, False)
                End If

                ItemInputOnOff(False, False, False, False)

            End If

            If TabName.StartsWith("Payment") Then
                ' The payment set-up runs only on the first entry to the tab. vp_PaymentLoaded
                ' blocks any repeat unless the batch number lookup failed.
                If vp_PaymentLoaded = False Then
                    vp_PaymentLoaded = True

                    ' The GLUpdates dialog must finish before f_ReturnValuesC(9, 1) is read,
                    ' because that value is taken as the batch number.
                    p_PassValuesC(15, "Single")
                    Using gl_form As New GLUpdates
                        gl_form.ReceiveVars("BatchNo")
                        gl_form.ShowDialog()
                    End Using
                    Dim t_Value As String = f_ReturnValuesC(9, 1)
                    ' A returned value starting with "NOGOOD" aborts the payment. The user is
                    ' warned, commands and tabs are reset, and the view goes back to Header before
                    ' any payment row is added.
                    If Mid(t_Value, 1, 6) = "NOGOOD" Then
                        v_Msg = "Counter not found... Check with administrator..." : v_MsgIcon = 1 : p_GetOkOnly()
                        vp_PaymentLoaded = False
                        vp_InputHasChg2 = False

                        CmdsOnOff(True, True, False, False)
                        SetTabsOnOff(True, False, False, False, False, False, False)
                        SetActiveTabsOff()
                        vp_TabsOnOff(2, 0) = True
                        TabControl1.SelectedTab = Header
                        Return
                    End If

                    PaymentBindingSource.AddNew()

                    ' The cash ID is characters 5 and 6 of the customer number plus the current
                    ' time as HHmmss. For customer "AB123456" at 14:05:09 it is "34140509", so two
                    ' payments for that customer in the same second get the same ID.
                    Dim s_CashIDNo = Mid(C_custnoTextBox.Text, 5, 2) & System.DateTime.Now.ToString("HHmmss")

                    CashC_batchTextBox.Text = t_Value
                    CashC_cashidTextBox.Text = s_CashIDNo
                    CashC_custnoTextBox.Text = C_custnoTextBox.Text
                    CashC_warehouseTextBox.Text = C_warehouseTextBox.Text
                    CashC_companyTextBox.Text = BillingC_companyTextBox.Text
                    CashC_refnoTextBox.Text = "DEFAULTREF"
                    CashC_dtepaidDateTimePicker.Value = System.DateTime.Now
                    ' When character 2 of v_UserDefaults is "Y", the payment date follows the ship
                    ' date instead of today.
                    If Mid(v_UserDefaults, 2, 1) = "Y" Then CashC_dtepaidDateTimePicker.Value = C_dteshipDateTimePicker.Value
                    CashC_amtpaidTextBox.Text = C_ibalTextBox.Text
                    CashC_amtpaidTextBox.Text = C_totbalpluscolTextBox.Text
                    CashC_openbalTextBox.Text = "0.00"
                    CashC_arcodeTextBox.Text = "P"
                    CashC_useridTextBox.Text = Mid(v_UserSelName, 1, 3)
                    CashC_cardnameTextBox.Text = ""
                    CashC_cardexpdteTextBox.Text = ""
                    CashC_cardnumberTextBox.Text = ""
                    CashC_cardvcodeTextBox.Text = ""
                    CashC_typeComboBox.SelectedIndex = 0
                    ' EndEdit commits the new cash row before the distribution row is added,
                    ' because the distribution row copies its cash ID.
                    PaymentBindingSource.EndEdit()

                    Me.m_BillBalance.Text = BillingC_balanceTextBox.Text
                    Me.m_BillpBalance.Text = BillingC_pbalanceTextBox.Text
                    Me.m_BillcBalance.Text = BillingC_cbalanceTextBox.Text

                    DistributionBindingSource.AddNew()
                    C_DistcashidTextBox.Text = CashC_cashidTextBox.Text
                    ' The first distribution entry's key is the cash ID plus "0001", for example
                    ' "341405090001". Its paid and discount amounts start at zero.
                    C_DistkeyidTextBox.Text = Trim(CashC_cashidTextBox.Text) & "0001"
                    Me.m_PayInvNo.Text = C_invnoTextBox.Text
                    C_DistcustnoTextBox.Text = C_custnoTextBox.Text
                    C_DistamtpaidTextBox.Text = "0.00"
                    C_DistdiscamtTextBox.Text = "0.00"
                    m_Payibal.Text = C_ibalTextBox.Text
                    m_PayTerms.Text = C_termsComboBox.Text
                    m_PayDiscBal.Text = C_discbalTextBox.Text
                    DistributionBindingSource.EndEdit()

                    m_PayInvBalance.Text = C_ibalTextBox.Text
                    m_PayColAmt.Text = C_colamtTextBox.Text

                    ' Despite its name, d_AmtPaid receives the discount amount here. Text that
                    ' fails to parse counts as 0.
                    Dim d_AmtPaid As Decimal = Convert.ToDecimal(0)
                    Dim d_AmtBalance As Decimal = Convert.ToDecimal(0)
                    Decimal.TryParse(CashC_amtpaidTextBox.Text, d_AmtBalance)
                    Decimal.TryParse(C_discamtTextBox.Text, d_AmtPaid)
                    ' The discount is subtracted from the cash amount: 250.00 paid with a 5.00
                    ' discount shows 245.00, in N2 format.
                    Dim d_NewValue As Decimal = Decimal.Subtract(d_AmtBalance, d_AmtPaid)

                    m_PayTopDiscBal.Text = d_NewValue.ToString("N2")

                    CashC_dtepaidDateTimePicker.Enabled = True
                    CashC_dtepaidDateTimePicker.Focus()

                    ' Return skips the rest of the handler, since the payment tab's set-up is
                    ' complete at this point.
                    Return

                End If

            End If

        Else
            TabControl1.SelectedTab = Header

        End If

    End Sub

    ''' <summary>
    ''' Runs when the Shipping tab is left, and only while tab loading is finished and a working tab
    ''' is active.
    ''' </summary>
    Private Sub AnyTabPage_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Shipping.Leave
        If vp_IsTabLoading = True Then Return
        If vp_IsTabActive = False Then Return

        Dim TabName As String = CType(sender, TabPage).Name

        If TabName.StartsWith("Profile") = True Then
            v_Msg = "All e-mail options have been turned off - No e-mail Address Entry..."
        End If

        If TabName.StartsWith("Discounts") = True Then
            v_Msg = "Changes made during Edit Mode will be lost, You sould complete the Edit before leaving this Tab Page..."
        End If

        If TabName.StartsWith("ShipTo") = True Then
            v_Msg = "Changes made during Edit Mode will be lost, You sould complete the Edit before leaving this Tab Page..."
        End If

        If TabName.StartsWith("Details") = True Then
            v_Msg = "Changes made during Edit Mode will be lost, You sould complete the Edit before leaving this Tab Page..."
        End If

        ' Leaving Shipping recalculates the cash discount, but only when the discount amount
        ' parses to a non-zero value. Blank or non-numeric text counts as 0 and skips the
        ' recalculation.
        If TabName.StartsWith("Shipping") = True Then
            Dim d_CheckDecimal As Decimal = Convert.ToDecimal(0)
            Decimal.TryParse(C_discamtTextBox.Text, d_CheckDecimal)

            If Convert.ToDouble(d_CheckDecimal) <> 0 Then
                CalCashDiscount()
            End If

            If f_IsGreaterThanZeroDec(C_shipamtTextBox.Text) = False And f_IsLessThanZeroDec(C_shipamtTextBox.Text) = False Then
            End If
        End If

    End Sub

End Class
