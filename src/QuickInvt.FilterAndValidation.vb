Partial Public Class QuickInvt
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Builds a BindingSource filter from three inputs: the search box, the selected search-field
    ''' radio button and the warehouse check box. It then applies that filter to
    ''' InventoryBindingSource. Every expression drops items whose c_itemno begins with SHIPPING. If
    ''' the search box is empty, only the warehouse part is kept, so the grid lists everything in
    ''' the chosen warehouse scope.
    ''' </summary>
    Private Sub SetFilter()
        ' Nothing is filtered while the grid is disabled; the routine returns before it touches
        ' the search box.
        If InventoryDataGridView.Enabled Then Else Exit Sub
        Try

            ' The trimmed text is written back to the box. The positions used by Mid below then
            ' count from the first non-space character, and the empty test at the end treats a box
            ' of spaces as empty.
            Me.m_TypeIDFilter.Text = Trim(Me.m_TypeIDFilter.Text)
            'STD Filters
            Dim var_cmdStr As String = "%" & EscapeLikeText(Me.m_TypeIDFilter.Text) & "%"
            If m_CatalogRadio.Checked Or m_VendNoRadio.Checked Then
                ' Catalog and vendor searches match from the start only, so "FR" becomes "FR%".
                var_cmdStr = EscapeLikeText(Me.m_TypeIDFilter.Text) & "%"
            End If

            ' Holds the second half of a "six characters, comma, rest" search. It stays empty for
            ' any other input, so the two-field branches further down are skipped.
            Dim var_VendorFilter As String = ""
            'Vendor Filters
            If m_VendNoRadio.Checked Then
                Dim var_MaxLen6 As Short = 0
                ' The split needs more than six characters and a comma in position 7. Take
                ' "ABC123,XY", length 9: var_VendorFilter becomes Mid(text, 8, 2) & "%" = "XY%"
                ' and var_cmdStr becomes "ABC123%". In vendor mode the second part is tested
                ' against c_catalog.
                If Len(Me.m_TypeIDFilter.Text) > 6 AndAlso Mid(Me.m_TypeIDFilter.Text, 7, 1) = "," Then

                    var_MaxLen6 = Len(Me.m_TypeIDFilter.Text)
                    var_VendorFilter = EscapeLikeText(Mid(Me.m_TypeIDFilter.Text, 8, var_MaxLen6 - 7)) & "%"

                    ' The first six characters replace the whole search text, so only the part
                    ' before the comma is used as the primary pattern.
                    var_cmdStr = EscapeLikeText(Mid(Me.m_TypeIDFilter.Text, 1, 6)) & "%"
                End If
            End If

            ' Catalog mode uses the same split with the fields swapped: "ABC123,XY" gives
            ' c_catalog LIKE 'ABC123%' and c_vendno LIKE 'XY%'.
            If m_CatalogRadio.Checked Then
                Dim var_MaxLen6 As Short = 0

                If Len(Me.m_TypeIDFilter.Text) > 6 AndAlso Mid(Me.m_TypeIDFilter.Text, 7, 1) = "," Then

                    var_MaxLen6 = Len(Me.m_TypeIDFilter.Text)
                    var_VendorFilter = EscapeLikeText(Mid(Me.m_TypeIDFilter.Text, 8, var_MaxLen6 - 7)) & "%"

                    var_cmdStr = EscapeLikeText(Mid(Me.m_TypeIDFilter.Text, 1, 6)) & "%"
                End If
            End If
            ' End Filters

            ' quotes in the search text must be doubled inside the filter expression
            var_cmdStr = Replace(var_cmdStr, "'", "''")
            ' The second part also needs its quotes doubled, because it sits inside its own quoted
            ' literal in the expression.
            var_VendorFilter = Replace(var_VendorFilter, "'", "''")

            ' The warehouse code is the first three characters of v_CompNo. With the check box on,
            ' c_warehouse must equal it, since this pattern has no wildcard.
            Dim var_WarehouseCae As String = Mid(v_CompNo, 1, 3)

            ' The main filter is used when search text is present and the summary filter when the
            ' box is empty. If no radio button is checked, both stay empty, and assigning an empty
            ' string to Filter removes all filtering.
            Dim var_MainFilter As String = ""
            Dim var_SummFilter As String = ""
            ' The radio blocks are separate If statements, not ElseIf. If more than one radio
            ' button were checked, the last matching block would decide the filter.
            If m_ItemNoRadio.Checked Then
                If m_WarehouseCheckBox.Checked Then
                    var_MainFilter = "(c_itemno NOT LIKE 'SHIPPING%' AND c_itemno LIKE '" & var_cmdStr & "' AND c_warehouse LIKE '" & var_WarehouseCae & "')"
                    var_SummFilter = "(c_itemno NOT LIKE 'SHIPPING%' AND c_warehouse LIKE '" & var_WarehouseCae & "')"
                Else
                    ' Without the warehouse check box the search covers every warehouse. The only
                    ' rows left out are those whose c_warehouse equals the literal 'XYZ'.
                    var_MainFilter = "(c_itemno NOT LIKE 'SHIPPING%' AND c_itemno LIKE '" & var_cmdStr & "' AND c_warehouse NOT LIKE 'XYZ')"
                    var_SummFilter = "(c_itemno NOT LIKE 'SHIPPING%' AND c_warehouse NOT LIKE 'XYZ')"
                End If
            End If

            If m_VPNRadio.Checked Then
                If m_WarehouseCheckBox.Checked Then
                    var_MainFilter = "(c_itemno NOT LIKE 'SHIPPING%' AND c_vpartno LIKE '" & var_cmdStr & "' AND c_warehouse LIKE '" & var_WarehouseCae & "')"
                    var_SummFilter = "(c_itemno NOT LIKE 'SHIPPING%' AND c_warehouse LIKE '" & var_WarehouseCae & "')"
                Else
                    var_MainFilter = "(c_itemno NOT LIKE 'SHIPPING%' AND c_vpartno LIKE '" & var_cmdStr & "' AND c_warehouse NOT LIKE 'XYZ')"
                    var_SummFilter = "(c_itemno NOT LIKE 'SHIPPING%' AND c_warehouse NOT LIKE 'XYZ')"
                End If
            End If

            If m_AuxRadio.Checked Then
                If m_WarehouseCheckBox.Checked Then
                    var_MainFilter = "(c_itemno NOT LIKE 'SHIPPING%' AND c_auxitemno LIKE '" & var_cmdStr & "' AND c_warehouse LIKE '" & var_WarehouseCae & "')"
                    var_SummFilter = "(c_itemno NOT LIKE 'SHIPPING%' AND c_warehouse LIKE '" & var_WarehouseCae & "')"
                Else
                    var_MainFilter = "(c_itemno NOT LIKE 'SHIPPING%' AND c_auxitemno LIKE '" & var_cmdStr & "' AND c_warehouse NOT LIKE 'XYZ')"
                    var_SummFilter = "(c_itemno NOT LIKE 'SHIPPING%' AND c_warehouse NOT LIKE 'XYZ')"
                End If
            End If

            If m_DescripRadio.Checked Then
                If m_WarehouseCheckBox.Checked Then
                    var_MainFilter = "(c_itemno NOT LIKE 'SHIPPING%' AND c_descrip LIKE '" & var_cmdStr & "' AND c_warehouse LIKE '" & var_WarehouseCae & "')"
                    var_SummFilter = "(c_itemno NOT LIKE 'SHIPPING%' AND c_warehouse LIKE '" & var_WarehouseCae & "')"
                Else
                    var_MainFilter = "(c_itemno NOT LIKE 'SHIPPING%' AND c_descrip LIKE '" & var_cmdStr & "' AND c_warehouse NOT LIKE 'XYZ')"
                    var_SummFilter = "(c_itemno NOT LIKE 'SHIPPING%' AND c_warehouse NOT LIKE 'XYZ')"
                End If
            End If

            If m_CatalogRadio.Checked Then
                ' Without a comma split only c_catalog is tested. With a split, c_vendno must also
                ' match the part after the comma.
                If Trim(var_VendorFilter) = "" Then
                    If m_WarehouseCheckBox.Checked Then
                        var_MainFilter = "(c_itemno NOT LIKE 'SHIPPING%' AND c_catalog LIKE '" & var_cmdStr & "' AND c_warehouse LIKE '" & var_WarehouseCae & "')"
                        var_SummFilter = "(c_itemno NOT LIKE 'SHIPPING%' AND c_warehouse LIKE '" & var_WarehouseCae & "')"
                    Else
                        var_MainFilter = "(c_itemno NOT LIKE 'SHIPPING%' AND c_catalog LIKE '" & var_cmdStr & "' AND c_warehouse NOT LIKE 'XYZ')"
                        var_SummFilter = "(c_itemno NOT LIKE 'SHIPPING%' AND c_warehouse NOT LIKE 'XYZ')"
                    End If
                Else
                    If m_WarehouseCheckBox.Checked Then
                        var_MainFilter = "(c_itemno NOT LIKE 'SHIPPING%' AND c_catalog LIKE '" & var_cmdStr & "' AND c_warehouse LIKE '" & var_WarehouseCae & "' AND c_vendno LIKE '" & var_VendorFilter & "')"
                        var_SummFilter = "(c_itemno NOT LIKE 'SHIPPING%' AND c_warehouse LIKE '" & var_WarehouseCae & "')"
                    Else
                        var_MainFilter = "(c_itemno NOT LIKE 'SHIPPING%' AND c_catalog LIKE '" & var_cmdStr & "' AND c_warehouse NOT LIKE 'XYZ' AND c_vendno LIKE '" & var_VendorFilter & "')"
                        var_SummFilter = "(c_itemno NOT LIKE 'SHIPPING%' AND c_warehouse NOT LIKE 'XYZ')"
                    End If
                End If
            End If

            If m_VendNoRadio.Checked Then
                ' This mirrors the catalog case, except that the part after the comma is tested
                ' against c_catalog.
                If Trim(var_VendorFilter) = "" Then
                    If m_WarehouseCheckBox.Checked Then
                        var_MainFilter = "(c_itemno NOT LIKE 'SHIPPING%' AND c_vendno LIKE '" & var_cmdStr & "' AND c_warehouse LIKE '" & var_WarehouseCae & "')"
                        var_SummFilter = "(c_itemno NOT LIKE 'SHIPPING%' AND c_warehouse LIKE '" & var_WarehouseCae & "')"
                    Else
                        var_MainFilter = "(c_itemno NOT LIKE 'SHIPPING%' AND c_vendno LIKE '" & var_cmdStr & "' AND c_warehouse NOT LIKE 'XYZ')"
                        var_SummFilter = "(c_itemno NOT LIKE 'SHIPPING%' AND c_warehouse NOT LIKE 'XYZ')"
                    End If
                Else
                    If m_WarehouseCheckBox.Checked Then
                        var_MainFilter = "(c_itemno NOT LIKE 'SHIPPING%' AND c_vendno LIKE '" & var_cmdStr & "' AND c_warehouse LIKE '" & var_WarehouseCae & "' AND c_catalog LIKE '" & var_VendorFilter & "')"
                        var_SummFilter = "(c_itemno NOT LIKE 'SHIPPING%' AND c_warehouse LIKE '" & var_WarehouseCae & "')"
                    Else
                        var_MainFilter = "(c_itemno NOT LIKE 'SHIPPING%' AND c_vendno LIKE '" & var_cmdStr & "' AND c_warehouse NOT LIKE 'XYZ' AND c_catalog LIKE '" & var_VendorFilter & "')"
                        var_SummFilter = "(c_itemno NOT LIKE 'SHIPPING%' AND c_warehouse NOT LIKE 'XYZ')"
                    End If
                End If
            End If

            ' The box was trimmed above, so a box holding only spaces also selects the summary
            ' filter.
            If Me.m_TypeIDFilter.Text = "" Then
                Me.InventoryBindingSource.Filter = var_SummFilter
            Else
                Me.InventoryBindingSource.Filter = var_MainFilter
            End If

        Catch ex As Exception
            ' Only the exception's message is shown, and the routine then returns normally to its
            ' caller.
            MessageBox.Show(ex.Message)
        End Try
    End Sub

#Region "Required for any QuickEntry"

    ''' <summary>
    ''' Fills the display-only helper boxes from bound values. These are the available quantity and
    ''' the two chop size limits, which p_SetApplyInvt and ValidInput check later.
    ''' </summary>
    Private Sub Set_mVariables()
        ' Set approriate controls here before the Filter 
        Dim var_Available As Decimal = 0
        ' TryParse leaves 0 when the text is not a number, so a blank or bad on-hand or allocated
        ' value counts as zero instead of throwing.
        Decimal.TryParse(m_onhandTextBox.Text, var_Available)
        Dim var_Holding As Decimal = 0
        Decimal.TryParse(m_alocTextBox.Text, var_Holding)
        ' Available is on hand minus allocated and can go negative. On hand "12.5" with allocated
        ' "2" gives 10.50; a blank on hand with allocated "3" gives -3.00.
        var_Available = var_Available - var_Holding
        ' "N2" formats with two decimals and the current culture's group separator, so 1234.5
        ' shows as 1,234.50 in an English culture.
        m_AvailableTextBox.Text = var_Available.ToString("N2")

        ' Both limits are cleared first, so a record whose popcode is "ZNULL" shows them empty
        ' instead of keeping the previous record's values.
        m_LeftLimitChr.Text = ""
        m_RightLimitChr.Text = ""

        Dim var_temp As String = ""
        var_temp = Trim(Me.C_popcodeTextBox.Text)

        ' popcode packs the two limits as three characters each, so "012024" gives left "012" and
        ' right "024". Mid reads the untrimmed text, and a shorter popcode leaves the right limit
        ' short or empty.
        If var_temp <> "ZNULL" Then
            m_LeftLimitChr.Text = Mid(Me.C_popcodeTextBox.Text, 1, 3)
            m_RightLimitChr.Text = Mid(Me.C_popcodeTextBox.Text, 4, 3)
        End If

    End Sub

    ''' <summary>
    ''' The key, last-sync and popcode boxes stay on the form so code can still read and write them.
    ''' They are only hidden from the user once the form appears.
    ''' </summary>
    Private Sub Form_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        Me.C_keyidTextBox.Visible = False
        Me.C_lstsyncTextBox.Visible = False
        Me.C_popcodeTextBox.Visible = False
    End Sub

    ' This first Sub sets the rules for enabling Apply button
    ' Do only simple tests here like the RADIO buttons have to be pressed and TEXT input or 
    ' SelIndex on Combos not Zero OR string.lenght>1 ....
    ' (or never "delete" and only "add or update" exiting Customer Record - see how Cash in uses in update mode)
    Private Sub AnyTextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles C_frmtypeComboBox.SelectedIndexChanged,
            C_colorComboBox.SelectedIndexChanged, C_altitemsTextBox.TextChanged, C_auxitemnoTextBox.TextChanged, C_vpartnoTextBox.TextChanged,
            C_nonstockCheckBox.Click, C_taxableCheckBox.Click, C_iwidthComboBox.SelectedIndexChanged, C_discontinuedCheckBox.Click,
            C_webimageTextBox.TextChanged, C_webtypeComboBox.SelectedIndexChanged, C_websiteCheckBox.Click,
            m_dtepoetaTextBox.TextChanged, m_pointlockCheckBox.Click, C_altdisc4CheckBox.Click, C_altdisc3CheckBox.Click,
            C_activeCheckBox.Click, C_altdisc2CheckBox.Click, C_altdisc1CheckBox.Click,
            C_altuom3ComboBox.SelectedIndexChanged, C_altuom2ComboBox.SelectedIndexChanged, C_altuom1ComboBox.SelectedIndexChanged,
            C_uomComboBox.SelectedIndexChanged

        ' Combo box and check box changes go straight to the Apply check. Events raised while
        ' vp_InputHasChg is False, such as those during a class reset, are ignored.
        If vp_InputHasChg Then Else Exit Sub
        p_SetApplyInvt()
    End Sub

    ''' <summary>
    ''' Recomputes whether the entry is complete. Every test runs and can only clear var_AllSet, so
    ''' the order of tests does not matter and a single failure disables Apply. The result is stored
    ''' in vp_IsApplyOn as well as on CmdApply.
    ''' </summary>
    Private Sub p_SetApplyInvt()
        If vp_InputHasChg Then Else Exit Sub

        Dim var_AllSet As Boolean = True

        'Checkbox test
        If C_activeCheckBox.CheckState = CheckState.Indeterminate Then var_AllSet = False
        ' Any of these check boxes left in the indeterminate state blocks Apply; only Checked or
        ' Unchecked passes.
        If C_discontinuedCheckBox.CheckState = CheckState.Indeterminate Then var_AllSet = False
        If C_taxableCheckBox.CheckState = CheckState.Indeterminate Then var_AllSet = False
        If C_nonstockCheckBox.CheckState = CheckState.Indeterminate Then var_AllSet = False
        If C_websiteCheckBox.CheckState = CheckState.Indeterminate Then var_AllSet = False
        If C_altdisc1CheckBox.CheckState = CheckState.Indeterminate Then var_AllSet = False
        If C_altdisc2CheckBox.CheckState = CheckState.Indeterminate Then var_AllSet = False
        If C_altdisc3CheckBox.CheckState = CheckState.Indeterminate Then var_AllSet = False
        If C_altdisc4CheckBox.CheckState = CheckState.Indeterminate Then var_AllSet = False

        If m_pointlockCheckBox.CheckState = CheckState.Indeterminate Then var_AllSet = False

        '5-Sep-2020 T 12829 no "Apply" @Zero Input check for WEBIMAGE and ITEM COLOR - not needed

        ' is entry above EMPTY
        If f_IsStringEmpty(C_descripTextBox.Text) Then var_AllSet = False
        ' The description (tested just above), class, web type, type, width and unit of measure
        ' must all hold text.
        If f_IsStringEmpty(C_classComboBox.Text) Then var_AllSet = False

        If f_IsStringEmpty(C_colorComboBox.Text) Then
        End If
        If f_IsStringEmpty(C_webtypeComboBox.Text) Then var_AllSet = False

        If f_IsStringEmpty(C_typeComboBox.Text) Then var_AllSet = False

        If f_IsStringEmpty(C_iwidthComboBox.Text) Then var_AllSet = False '9-Apr-2021 T14981
        If f_IsStringEmpty(C_uomComboBox.Text) Then var_AllSet = False

        ' Quantity, price, cost and stock fields must pass the same f_IsLessThanZeroInt or
        ' f_IsLessThanZeroDec tests that ValidInput applies when each box is left.
        If f_IsLessThanZeroInt(C_altqty1TextBox.Text) Then var_AllSet = False
        If f_IsLessThanZeroInt(C_altqty2TextBox.Text) Then var_AllSet = False
        If f_IsLessThanZeroInt(C_altqty3TextBox.Text) Then var_AllSet = False
        If f_IsLessThanZeroInt(C_altqty4TextBox.Text) Then var_AllSet = False

        If f_IsLessThanZeroDec(C_price1TextBox.Text) Then var_AllSet = False
        If f_IsLessThanZeroDec(C_price2TextBox.Text) Then var_AllSet = False
        If f_IsLessThanZeroDec(C_price3TextBox.Text) Then var_AllSet = False
        If f_IsLessThanZeroDec(C_price4TextBox.Text) Then var_AllSet = False
        If f_IsLessThanZeroDec(C_price5TextBox.Text) Then var_AllSet = False

        If f_IsLessThanZeroDec(C_altprice1TextBox.Text) Then var_AllSet = False
        If f_IsLessThanZeroDec(C_altprice2TextBox.Text) Then var_AllSet = False
        If f_IsLessThanZeroDec(C_altprice3TextBox.Text) Then var_AllSet = False
        If f_IsLessThanZeroDec(C_altprice4TextBox.Text) Then var_AllSet = False

        If f_IsLessThanZeroDec(C_avgboxTextBox.Text) Then var_AllSet = False
        If f_IsLessThanZeroDec(C_wasteTextBox.Text) Then var_AllSet = False
        If f_IsLessThanZeroDec(m_reorderTextBox.Text) Then var_AllSet = False
        If f_IsLessThanZeroDec(m_onhandTextBox.Text) Then
        End If

        ' 25-Apr-2023 T18877 popcode NOT REQUIRED - used to be required in "MOULDING" ClassType

        If f_IsLessThanZeroDec(m_onorderTextBox.Text) Then var_AllSet = False
        If f_IsLessThanZeroDec(C_costTextBox.Text) Then var_AllSet = False

        ' Only the Moulding class requires both chop limits to be valid integers; every other
        ' class ignores them here.
        If Trim(C_classComboBox.Text) = "Moulding" Then
            If f_IsValidInterger(m_LeftLimitChr.Text) Then Else var_AllSet = False
            If f_IsValidInterger(m_RightLimitChr.Text) Then Else var_AllSet = False
        End If

        If var_AllSet Then
            vp_IsApplyOn = True
            CmdApply.Enabled = True
            ' Make Sure Update the date so "trigger" does not pick up as SYNC change
            f_GetStrDate(True)
            Me.C_dteupdatedTextbox.Text = v_StrToDayDate
            Me.C_lstsyncTextBox.Text = v_StrToDayDate
        Else
            vp_IsApplyOn = False
            CmdApply.Enabled = False
        End If
    End Sub


    ' The next three Subs (ValidInput, C_typeComboBox_Changed, AnyLookUpChg) contain all the rules and lookup logic
    Private Sub ValidInput(sender As Object, e As System.EventArgs) Handles C_auxitemnoTextBox.Validated, C_descripTextBox.Validated,
            C_vpartnoTextBox.Validated, C_type2TextBox.Validated, C_avgboxTextBox.Validated, C_wasteTextBox.Validated, C_price1TextBox.Validated,
            C_price2TextBox.Validated, C_price3TextBox.Validated, C_price4TextBox.Validated, C_price5TextBox.Validated, C_altprice1TextBox.Validated,
            C_altprice2TextBox.Validated, C_altprice3TextBox.Validated, C_altprice4TextBox.Validated, C_costTextBox.Validated,
            C_altqty1TextBox.Validated, C_altqty2TextBox.Validated, C_altqty3TextBox.Validated, C_altqty4TextBox.Validated,
            m_onhandTextBox.Validated, m_onorderTextBox.Validated, m_reorderTextBox.Validated, m_LeftLimitChr.Validated, m_RightLimitChr.Validated

        ' Runs when one of the listed boxes has been validated on leaving. It does nothing while a
        ' new item is being added or while input tracking is off. The sender's name picks the
        ' single test that applies. On failure it shows v_Msg with icon 3 through p_GetOkOnly,
        ' returns focus to the box and exits. In that case the Apply state is not recomputed and
        ' vp_DidTextChg keeps its value.
        If vp_AddingNewItem Then Exit Sub

        If vp_InputHasChg Then Else Exit Sub

        ' Get the name of whatever called it
        Dim var_Name As String = DirectCast(sender, System.Windows.Forms.TextBox).Name

        'these "C" tests ignore empty strings
        v_Msg = "Invalid Input - enter a numeric value from 0 to 9"

        v_Msg = "Invalid Input - Must be at least 3 characters long using proper keys"
        ' If they do contain something then test it
        If var_Name.StartsWith("C_descrip") Then
            If Not f_IsInputEmptyQ(C_descripTextBox.Text) Then
                v_MsgIcon = 3
                p_GetOkOnly()
                C_descripTextBox.Focus()
                Exit Sub
            End If
        End If

        ' The vendor part number and the auxiliary item number are tested only when they hold
        ' text, so either may be left blank.
        If var_Name.StartsWith("C_vpartnoText") Then
            If Not f_IsStringEmpty(C_vpartnoTextBox.Text) Then
                'Testing vpartno has no illegal characters
                If Not f_IsInputEmpty(C_vpartnoTextBox.Text) Then
                    v_MsgIcon = 3
                    p_GetOkOnly()
                    C_vpartnoTextBox.Focus()
                    Exit Sub
                End If
            End If
        End If

        If var_Name.StartsWith("C_auxitemnoText") Then
            If Not f_IsStringEmpty(C_auxitemnoTextBox.Text) Then
                'Testing auxitemno has no illegal characters
                If Not f_IsInputEmpty(C_auxitemnoTextBox.Text) Then
                    v_MsgIcon = 3
                    p_GetOkOnly()
                    C_auxitemnoTextBox.Focus()
                    Exit Sub
                End If
            End If
        End If

        v_Msg = "Invalid Input - Must be at least 2 characters long"
        ' The second type box is always tested with f_IsValidID2ad, even when it is empty.
        If var_Name.StartsWith("C_type2Text") Then
            If Not f_IsValidID2ad(C_type2TextBox.Text) Then
                v_MsgIcon = 3
                p_GetOkOnly()
                C_type2TextBox.Focus()
                Exit Sub
            End If
        End If

        'negative tests
        v_Msg = "Invalid Input - Must be greater than ZERO and Not Blank..."
        ' Tests match the control name by prefix. "C_price1" selects only C_price1TextBox, because
        ' the alternate price boxes start with "C_altprice".
        If var_Name.StartsWith("C_price1") Then
            If f_IsLessThanZeroDec(C_price1TextBox.Text) Then
                v_MsgIcon = 3
                p_GetOkOnly()
                C_price1TextBox.Focus()
                Exit Sub
            End If
        End If
        If var_Name.StartsWith("C_price2") Then
            If f_IsLessThanZeroDec(C_price2TextBox.Text) Then
                v_MsgIcon = 3
                p_GetOkOnly()
                C_price2TextBox.Focus()
                Exit Sub
            End If
        End If
        If var_Name.StartsWith("C_price3") Then
            If f_IsLessThanZeroDec(C_price3TextBox.Text) Then
                v_MsgIcon = 3
                p_GetOkOnly()
                C_price3TextBox.Focus()
                Exit Sub
            End If
        End If
        If var_Name.StartsWith("C_price4") Then
            If f_IsLessThanZeroDec(C_price4TextBox.Text) Then
                v_MsgIcon = 3
                p_GetOkOnly()
                C_price4TextBox.Focus()
                Exit Sub
            End If
        End If
        If var_Name.StartsWith("C_price5") Then
            If f_IsLessThanZeroDec(C_price5TextBox.Text) Then
                v_MsgIcon = 3
                p_GetOkOnly()
                C_price5TextBox.Focus()
                Exit Sub
            End If
        End If

        If var_Name.StartsWith("C_altprice1") Then
            If f_IsLessThanZeroDec(C_altprice1TextBox.Text) Then
                v_MsgIcon = 3
                p_GetOkOnly()
                C_altprice1TextBox.Focus()
                Exit Sub
            End If
        End If
        If var_Name.StartsWith("C_altprice2") Then
            If f_IsLessThanZeroDec(C_altprice2TextBox.Text) Then
                v_MsgIcon = 3
                p_GetOkOnly()
                C_altprice2TextBox.Focus()
                Exit Sub
            End If
        End If
        If var_Name.StartsWith("C_altprice3") Then
            If f_IsLessThanZeroDec(C_altprice3TextBox.Text) Then
                v_MsgIcon = 3
                p_GetOkOnly()
                C_altprice3TextBox.Focus()
                Exit Sub
            End If
        End If
        If var_Name.StartsWith("C_altprice4") Then
            If f_IsLessThanZeroDec(C_altprice4TextBox.Text) Then
                v_MsgIcon = 3
                p_GetOkOnly()
                C_altprice4TextBox.Focus()
                Exit Sub
            End If
        End If

        If var_Name.StartsWith("C_avgbox") Then
            If f_IsLessThanZeroDec(C_avgboxTextBox.Text) Then
                v_MsgIcon = 3
                p_GetOkOnly()
                C_avgboxTextBox.Focus()
                Exit Sub
            End If
        End If

        If var_Name.StartsWith("C_wasteText") Then
            If f_IsLessThanZeroDec(C_wasteTextBox.Text) Then
                v_MsgIcon = 3
                p_GetOkOnly()
                C_wasteTextBox.Focus()
                Exit Sub
            End If
        End If

        ' Alternate quantities use the integer test. Prices, cost and the stock figures below use
        ' the decimal test.
        If var_Name.StartsWith("C_altqty1") Then
            If f_IsLessThanZeroInt(C_altqty1TextBox.Text) Then
                v_MsgIcon = 3
                p_GetOkOnly()
                C_altqty1TextBox.Focus()
                Exit Sub
            End If
        End If
        If var_Name.StartsWith("C_altqty2") Then
            If f_IsLessThanZeroInt(C_altqty2TextBox.Text) Then
                v_MsgIcon = 3
                p_GetOkOnly()
                C_altqty2TextBox.Focus()
                Exit Sub
            End If
        End If
        If var_Name.StartsWith("C_altqty3") Then
            If f_IsLessThanZeroInt(C_altqty3TextBox.Text) Then
                v_MsgIcon = 3
                p_GetOkOnly()
                C_altqty3TextBox.Focus()
                Exit Sub
            End If
        End If
        If var_Name.StartsWith("C_altqty4") Then
            If f_IsLessThanZeroInt(C_altqty4TextBox.Text) Then
                v_MsgIcon = 3
                p_GetOkOnly()
                C_altqty4TextBox.Focus()
                Exit Sub
            End If
        End If

        If var_Name.StartsWith("m_reorderText") Then
            If f_IsLessThanZeroDec(m_reorderTextBox.Text) Then
                v_MsgIcon = 3
                p_GetOkOnly()
                m_reorderTextBox.Focus()
                Exit Sub
            End If
        End If

        If var_Name.StartsWith("m_onorderText") Then
            If f_IsLessThanZeroDec(m_onorderTextBox.Text) Then
                v_MsgIcon = 3
                p_GetOkOnly()
                m_onorderTextBox.Focus()
                Exit Sub
            End If
        End If

        If var_Name.StartsWith("m_onhandText") Then
            If f_IsLessThanZeroDec(m_onhandTextBox.Text) Then
                v_MsgIcon = 3
                p_GetOkOnly()
                m_onhandTextBox.Focus()
                Exit Sub
            End If
        End If

        If var_Name.StartsWith("C_costText") Then
            If f_IsLessThanZeroDec(C_costTextBox.Text) Then
                v_MsgIcon = 3
                p_GetOkOnly()
                C_costTextBox.Focus()
                Exit Sub
            End If
        End If

        'positive tests
        v_Msg = "Invalid Input (Chop Size) - enter a numeric value from 0 to 999"
        ' Chop size limits must be valid integers; v_Msg states the range.
        If var_Name.StartsWith("m_LeftLimitChr") Then
            If Not f_IsValidInterger(m_LeftLimitChr.Text) Then
                v_MsgIcon = 3
                p_GetOkOnly()
                m_LeftLimitChr.Focus()
                Exit Sub
            End If
        End If
        If var_Name.StartsWith("m_RightLimitChr") Then
            If Not f_IsValidInterger(m_RightLimitChr.Text) Then
                v_MsgIcon = 3
                p_GetOkOnly()
                m_RightLimitChr.Focus()
                Exit Sub
            End If
        End If

        'Reset when a change of VALUE in a TEXTBOX 
        If vp_DidTextChg Then p_SetApplyInvt()

        ' Cleared after a full pass, so the Apply check reruns here only after AnyPriceChg sets
        ' the flag again on a later price edit.
        vp_DidTextChg = False
    End Sub

    ''' <summary>
    ''' Reruns the Apply check when the item type changes, because an empty type blocks Apply.
    ''' </summary>
    Private Sub C_typeComboBox_Changed(sender As Object, e As System.EventArgs) Handles C_typeComboBox.SelectedIndexChanged

        If vp_InputHasChg Then Else Exit Sub
        'FORCE Apply a change on the Type of Item
        vp_InputHasChg = False

        vp_InputHasChg = True
        p_SetApplyInvt()
    End Sub

    ''' <summary>
    ''' Clears fields that do not belong to the newly chosen class, then runs the Apply check once.
    ''' vp_InputHasChg is turned off first, so the changes made here do not trigger AnyPriceChg's
    ''' date stamp or an Apply check for every field. It is turned back on at the end.
    ''' </summary>
    Private Sub C_classComboBox_Changed(sender As Object, e As System.EventArgs) Handles C_classComboBox.SelectedIndexChanged
        If vp_InputHasChg Then Else Exit Sub

        vp_InputHasChg = False
        '20-Apr-2021 T14978 Need to have different Class changing buttons enabled/disabled when not FRAME
        '6-May-2023 REQ14981 IWIDTH is now always ON regardless of class

        'mid, std, fab, misc   just reset prices and some fields not needed

        If Trim(C_classComboBox.Text) <> "Moulding" Then
            ' Every class other than Moulding loses prices 1, 2, 3 and 5, the waste factor and the
            ' frame type selection. Price 4 is kept.
            C_price1TextBox.Text = "0.00"
            C_price2TextBox.Text = "0.00"
            C_price3TextBox.Text = "0.00"
            C_price5TextBox.Text = "0.00"
            C_wasteTextBox.Text = "0.00000"
            C_frmtypeComboBox.SelectedIndex = 0
        End If

        If Trim(C_classComboBox.Text) = "Moulding" Then
        End If

        If Trim(C_classComboBox.Text) = "Standard Unit" Then
            Dim var_TestStd As Boolean = False 'this test current on DYNAMC or EDGBND or STRCPL in 3
            If C_typeComboBox.SelectedIndex = 0 Or C_typeComboBox.SelectedIndex = 8 Or C_typeComboBox.SelectedIndex = 9 Then var_TestStd = True
        End If

        If Trim(C_classComboBox.Text) = "Misc" Then
            Dim var_TestMisc As Boolean = False 'this test current not on STRCPL DYNAMIC or EDGBND in 3
            If C_typeComboBox.SelectedIndex <> 7 And C_typeComboBox.SelectedIndex <> 8 And C_typeComboBox.SelectedIndex <> 9 Then var_TestMisc = True
        End If

        ' Only Standard Unit keeps the alternate prices, quantities and discount flags; every
        ' other class, Moulding included, resets them.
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
        End If

        ' Called while vp_InputHasChg is still False, after the resets above.
        SetClassFields(True)

        vp_InputHasChg = True
        p_SetApplyInvt()
    End Sub

    ''' <summary>
    ''' Typing in the location, vendor or catalog box sets vp_ValidateEntry. The matching Validated
    ''' handler then opens its lookup when the box loses focus. A box the user never edited skips
    ''' the lookup.
    ''' </summary>
    Private Sub AnyLookUpChg(sender As Object, e As EventArgs) Handles C_locationTextBox.TextChanged,
                C_vendnoTextBox.TextChanged, C_catalogTextBox.TextChanged

        If vp_InputHasChg Then Else Exit Sub
        ' Get the name of whatever called it
        Dim var_Name As String = DirectCast(sender, System.Windows.Forms.TextBox).Name

        If var_Name.StartsWith("C_locationTextBox") Then
            vp_ValidateEntry = True
        End If
        If var_Name.StartsWith("C_vendnoTextBox") Then
            vp_ValidateEntry = True
        End If
        If var_Name.StartsWith("C_catalogTextBox") Then
            vp_ValidateEntry = True
        End If

        If var_Name.StartsWith("C_frmtypeTextBox") Then
            vp_ValidateEntry = True
        End If
        If var_Name.StartsWith("C_altvnd1TextBox") Then
            vp_ValidateEntry = True
        End If
        If var_Name.StartsWith("C_altvnd2TextBox") Then
            vp_ValidateEntry = True
        End If
        If var_Name.StartsWith("C_altvnd3TextBox") Then
            vp_ValidateEntry = True
        End If

    End Sub

    'any Form Look Up FIELD can only have one Look Up Form behind LINKED
    Private Sub C_locationTextBox_Validated(sender As Object, e As EventArgs) Handles C_locationTextBox.Validated


        ' The location lookup runs only if the box was edited since the last lookup.
        If vp_ValidateEntry Then Else Exit Sub

        Dim var_ReturnVendCode As String = ""
        var_ReturnVendCode = Me.C_locationTextBox.Text

        '7-Jul17  Only turn warehouse on in  
        If Not f_IsStringEmpty(var_ReturnVendCode) Then
            ' The lookup opens only when the text is non-empty and warehouse option 9 is on.
            ' Otherwise the typed text is kept unchanged.
            If v_cWareHouseOpt(9) Then
                ' The typed text goes in through slot 5. The chosen value comes back from
                ' f_ReturnValuesC(5, 1) after the modal dialog closes, and the Using block
                ' disposes the dialog.
                p_PassValuesC(5, var_ReturnVendCode)

                Dim var_FrmCaller As String = "Location"
                Using Look As New LookUp2Sel()
                    Look.ReceiveVars(var_FrmCaller)
                    Look.TopLevel = True
                    Look.ShowDialog()
                End Using

                Me.C_locationTextBox.Text = f_ReturnValuesC(5, 1)
            End If
        End If

        ' The flag is cleared after the result is written. Writing the box raises TextChanged,
        ' which sets the flag again through AnyLookUpChg; clearing it last stops the next focus
        ' change from reopening the lookup.
        vp_ValidateEntry = False
        p_SetApplyInvt()
    End Sub

    'Need to use both Vendor Code and the Code for Catalog Look Up
    Private Sub AnyVendorLookUp(sender As Object, e As EventArgs) Handles C_vendnoTextBox.Validated

        ' Get the name of whatever called it
        Dim var_Name As String = DirectCast(sender, System.Windows.Forms.TextBox).Name

        '26-Oct-2022 REQ16563 Need to look up Vendor Catalogs (not just Vendors) - so need both Vendor Code and Catalo 6 CODE
        '   Datagridview will already pop the VENDccc ... Will just need to open the form up and pk the return values back out
        '       When form first loaded, first line put CMD=VNDCAT for lookup 1 key etc 

        If vp_ValidateEntry Then Else Exit Sub

        Dim var_ReturnVendCode As String = ""

        If var_Name.StartsWith("C_vendno") Then
            ' Only the first six characters are sent as the vendor code, so a stored "ABC123,XY"
            ' goes out as "ABC123". The box is emptied before the dialog opens, so if the lookup
            ' returns nothing in slot 11 the box stays empty.
            var_ReturnVendCode = Mid(C_vendnoTextBox.Text, 1, 6)
            C_vendnoTextBox.Text = ""
        End If

        'The rest is similar to other combo box look ups
        If Not f_IsStringEmpty(var_ReturnVendCode) Then

            ' Slot 11 carries the code in and brings the chosen vendor back; slot 12 returns that
            ' vendor's catalog.
            p_PassValuesC(11, var_ReturnVendCode)

            Dim var_FrmCaller As String = "Vendor"

            Using Look As New LookUpVendor()
                Look.ReceiveVars(var_FrmCaller)
                Look.TopLevel = True
                Look.ShowDialog()
            End Using

            ' The result is written as vendor, comma, catalog: "ABC123" and "XY" give "ABC123,XY".
            ' This is the same layout that SetFilter splits at position 7.
            If Not f_IsStringEmpty(f_ReturnValuesC(11, 1)) Then
                If var_Name.StartsWith("C_vendno") Then
                    ' 9-Nov-2022 T16563 add catalog to Vendor
                    C_vendnoTextBox.Text = Trim(f_ReturnValuesC(11, 1)) & "," & Trim(f_ReturnValuesC(12, 1))
                End If
            End If
        End If

        '18-Nov-15  no matter what happened - set that text box for verify
        vp_ValidateEntry = False
        ' Apply is rechecked whatever the lookup returned.
        p_SetApplyInvt()
    End Sub

    ''' <summary>
    ''' Follows the same pattern for the catalog. The typed text is moved out of the box and passed
    ''' through slot 11 to the catalog dialog. The trimmed return value then replaces it, so an
    ''' empty return leaves the box empty.
    ''' </summary>
    Private Sub C_catalogTextBox_Validated(sender As Object, e As EventArgs) Handles C_catalogTextBox.Validated
        If vp_ValidateEntry Then Else Exit Sub

        If Not f_IsStringEmpty(C_catalogTextBox.Text) Then 'This disables going back looking
            Dim var_String1 As String = Me.C_catalogTextBox.Text
            Me.C_catalogTextBox.Text = ""
            p_PassValuesC(11, var_String1)

            Dim var_FrmCaller As String = "SelName"

            Using Look As New LookUpCatalog()
                Look.ReceiveVars(var_FrmCaller)
                Look.TopLevel = True
                Look.ShowDialog()
            End Using

            Me.C_catalogTextBox.Text = Trim(f_ReturnValuesC(11, 1))

        End If

        ' Cleared after the write for the same reason as in the location handler: the write sets
        ' the flag again through AnyLookUpChg.
        vp_ValidateEntry = False
        p_SetApplyInvt()
    End Sub

    ' PRICE LEVEL has been adjusted - 
    '22-May-2017 REQ17183 Always record date for each price level change
    Private Sub AnyPriceChg(sender As Object, e As EventArgs) Handles C_price1TextBox.TextChanged, C_price4TextBox.TextChanged,
                C_price3TextBox.TextChanged, C_price2TextBox.TextChanged, C_price5TextBox.TextChanged, C_altprice4TextBox.TextChanged, C_altprice3TextBox.TextChanged, C_altprice2TextBox.TextChanged, C_altprice1TextBox.TextChanged

        ' Price edits count only while input tracking is on, so the resets done in
        ' C_classComboBox_Changed do not stamp a date.
        If vp_InputHasChg Then Else Exit Sub
        ' Tells ValidInput to rerun the Apply check when the price box is left.
        vp_DidTextChg = True

        ' Every keystroke in any of the nine price boxes rewrites the price-change date with
        ' today's date. That date is the v_StrToDayDate value read after f_GetStrDate(True).
        f_GetStrDate(True)
        C_dteprcchgTextBox.Text = v_StrToDayDate

    End Sub

#End Region

End Class
