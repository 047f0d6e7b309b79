Partial Public Class OrderEntry2
    Inherits System.Windows.Forms.Form

    Private Sub AnySubCmd_Click(sender As Object, e As EventArgs) Handles CmdAddOn.Click, CmdConfirm.Click, CmdPost.Click, CmdPrint.Click
        ' The sender is cast to Button, which holds because only the four buttons are wired here;
        ' its name picks one of the four separate If blocks below.
        Dim vp_CmdName As String = CType(sender, System.Windows.Forms.Button).Name
        If vp_CmdName.StartsWith("CmdAddOn") Then
            vp_AddOn = True
            ' Advances the add-on letter by one, so a blank becomes "A" and "C" becomes "D"; "P"
            ' or any text outside the "" to "O" cases has no matching Case and is left unchanged.
            Select Case Trim(C_addonTextBox.Text)
                Case ""
                    C_addonTextBox.Text = "A"
                Case "A"
                    C_addonTextBox.Text = "B"
                Case "B"
                    C_addonTextBox.Text = "C"
                Case "C"
                    C_addonTextBox.Text = "D"
                Case "D"
                    C_addonTextBox.Text = "E"
                Case "E"
                    C_addonTextBox.Text = "F"
                Case "F"
                    C_addonTextBox.Text = "G"
                Case "G"
                    C_addonTextBox.Text = "H"
                Case "H"
                    C_addonTextBox.Text = "I"
                Case "I"
                    C_addonTextBox.Text = "J"
                Case "J"
                    C_addonTextBox.Text = "K"
                Case "K"
                    C_addonTextBox.Text = "L"
                Case "L"
                    C_addonTextBox.Text = "M"
                Case "M"
                    C_addonTextBox.Text = "N"
                Case "N"
                    C_addonTextBox.Text = "O"
                Case "O"
                    C_addonTextBox.Text = "P"
            End Select
            v_Msg = "AddOn " & Trim(C_addonTextBox.Text) & " Continue to add new items..." & vbCr & _
                    "This Addon Order will be added to the Print Queue..."
            v_MsgIcon = 4
            p_GetOkOnly()
            ' Disabling the button stops a second click from advancing the letter again.
            CmdAddOn.Enabled = FItemFalse
        End If
        '***********************************************************************************************************
        If vp_CmdName.StartsWith("CmdConfirm") Then
            vp_PostShipment = FItemFalse
            ' Confirming sets the same tab layout as posting; the two differ only in
            ' vp_PostShipment, the dates and the option boxes.
            SetTabsOnOff(FItemTrue, FItemFalse, FItemFalse, FItemFalse, FItemTrue, FItemFalse, FItemFalse)
            SetActiveTabsOff()
            vp_TabsOnOff(2, 4) = FItemTrue
            ' Defaults to now and is replaced by the last confirm date only when character 3 of
            ' v_UserDefaults is "Y"; Mid returns an empty string past the end, so a short defaults
            ' string keeps the current date.
            C_dteconfirmDateTimePicker.Value = Date.Now
            If Mid(v_UserDefaults, 3, 1) = "Y" Then
                C_dteconfirmDateTimePicker.Value = vp_LastConfirmDte
            End If
            ' f_ReturnStrDate must run before the next line because it fills v_StrToDayDate, which
            ' the text box copies.
            f_ReturnStrDate(FItemFalse, C_dteconfirmDateTimePicker.Value)
            C_dteconfirmTextBox.Text = v_StrToDayDate
            vp_FillDetails = FItemTrue
            ' A confirmation always prints; payment and load-out are disabled here, though
            ' load-out can still come up ticked from character 6 of the defaults.
            m_PrintCheckBox.CheckState = CheckState.Checked
            m_PostPaymentCheckBox.CheckState = CheckState.Unchecked
            m_PostPaymentCheckBox.Enabled = FItemFalse
            m_LoadOutCheckBox.CheckState = CheckState.Unchecked
            m_LoadOutCheckBox.Enabled = FItemFalse
            If Mid(v_UserDefaults, 6, 1) = "Y" Then
                m_LoadOutCheckBox.CheckState = CheckState.Checked
            End If

            TabControl1.SelectedTab = Shipment
        End If
        '***********************************************************************************************************
        If vp_CmdName.StartsWith("CmdPost") Then
            vp_PostShipment = FItemTrue
            SetTabsOnOff(FItemTrue, FItemFalse, FItemFalse, FItemFalse, FItemTrue, FItemFalse, FItemFalse)
            SetActiveTabsOff()
            vp_TabsOnOff(2, 4) = FItemTrue
            C_dteshipDateTimePicker.Value = Date.Now
            If Mid(v_UserDefaults, 1, 1) = "Y" Then
                C_dteshipDateTimePicker.Value = vp_LastPostDte
            End If
            f_ReturnStrDate(FItemFalse, C_dteshipDateTimePicker.Value)
            C_dteshipTextBox.Text = v_StrToDayDate
            ' For any order type but "C", the confirm date follows the ship date; a "C" order
            ' keeps its confirm picker value and only has its text re-formatted from it.
            If Not C_typeorderTextBox.Text = "C" Then
                C_dteconfirmTextBox.Text = C_dteshipTextBox.Text
                C_dteconfirmDateTimePicker.Value = C_dteshipDateTimePicker.Value
            Else
                f_ReturnStrDate(FItemFalse, C_dteconfirmDateTimePicker.Value)
                C_dteconfirmTextBox.Text = v_StrToDayDate
            End If
            vp_FillDetails = FItemTrue
            ' Print, payment and load-out defaults come from characters 4, 5 and 6 of
            ' v_UserDefaults; the override checks after them run later, so they win.
            m_PrintCheckBox.CheckState = CheckState.Unchecked
            m_PostPaymentCheckBox.CheckState = CheckState.Unchecked
            m_PostPaymentCheckBox.Enabled = FItemTrue
            m_LoadOutCheckBox.CheckState = CheckState.Unchecked
            m_LoadOutCheckBox.Enabled = FItemTrue

            If Mid(v_UserDefaults, 4, 1) = "Y" Then
                m_PrintCheckBox.CheckState = CheckState.Checked
            End If
            If Mid(v_UserDefaults, 5, 1) = "Y" Then
                m_PostPaymentCheckBox.CheckState = CheckState.Checked
            End If
            If Mid(v_UserDefaults, 6, 1) = "Y" Then
                m_LoadOutCheckBox.CheckState = CheckState.Checked
            End If

            ' GetChar is 1-based and throws an ArgumentException if v_UsersOptions is shorter than
            ' 32 characters, unlike the Mid calls above.
            If GetChar(v_UsersOptions, 32) = "N" Then
                m_PostPaymentCheckBox.CheckState = CheckState.Unchecked
                m_PostPaymentCheckBox.Enabled = FItemFalse
            End If

            ' An "R" type order never posts payment, whatever the user default says.
            If C_typeorderTextBox.Text = "R" Then
                m_PostPaymentCheckBox.CheckState = CheckState.Unchecked
                m_PostPaymentCheckBox.Enabled = FItemFalse
            End If
            ' Or evaluates both sides; either an in-house order or a False
            ' v_cWareHouseOpt(FItemEleven) turns payment off and locks the box.
            If C_inhouseCheckBox.CheckState = CheckState.Checked Or v_cWareHouseOpt(FItemEleven) = FItemFalse Then
                m_PostPaymentCheckBox.CheckState = CheckState.Unchecked
                m_PostPaymentCheckBox.Enabled = FItemFalse
            End If

            TabControl1.SelectedTab = Shipment
        End If
        '***********************************************************************************************************
        If vp_CmdName.StartsWith("CmdPrint") Then
            ' Queues the current order through f_SetUpPrintUpd; the message tells the user the
            ' queue only runs at Save All or Print Queue.
            f_SetUpPrintUpd("AddCode", FItemTrue)
            v_Msg = "This order has been added to the Print Queue..." & vbCr & _
                    "Activated at Save All or Print Queue (Data - Server Database)"
            v_MsgIcon = 4
            p_GetOkOnly()
            ' Set after the message, marking that this order was queued by hand rather than
            ' through an add-on.
            vp_IsManualPrt = FItemTrue
        End If
    End Sub

    ''' <summary>
    ''' Does nothing when OnOff is False; with True it resets the add and change flags, then
    ''' replaces every binding source filter.
    ''' </summary>
    Private Sub UnFilterAll(ByVal OnOff As Boolean)
        If OnOff = FItemTrue Then
            vp_AddingNewItem = FItemFalse
            vp_AddingNewOrder = FItemFalse
            vp_AddingNewOrderSet = FItemFalse
            vp_InputHasChg = FItemFalse
            vp_InputHasChg2 = FItemFalse
            vp_InputHasChgCell = FItemFalse

            ' Each filter is a fixed NOT LIKE test on the source's key column, and it replaces
            ' whatever narrower filter was set before.
            Dim vpExpression As String = "(c_itemno NOT LIKE 'XXZXZXZXDXZZDFX')"
            InventoryBindingSource.Filter = vpExpression

            vpExpression = "(c_invno NOT LIKE 'XXZXZXZX')"
            MasterBindingSource.Filter = vpExpression
            InvoiceBindingSource.Filter = vpExpression

            vpExpression = "(c_invno NOT LIKE 'XXZXZXZX')"
            DetailsBindingSource.Filter = vpExpression

            ' The billing, payment and distribution sources are keyed by customer number, so they
            ' share one customer expression.
            vpExpression = "(c_custno NOT LIKE 'XXZXZX')"
            BillingBindingSource.Filter = vpExpression
            PaymentBindingSource.Filter = vpExpression
            DistributionBindingSource.Filter = vpExpression
        End If
    End Sub

    ''' <summary>
    ''' Rewrites type and status on every line of the invoice shown in C_invnoTextBox, skipping
    ''' lines whose status is "D".
    ''' </summary>
    Private Sub SubUpdOrdType(ByVal vp_ConVertTo As String, ByVal vp_StatCode As String)
        Dim tblx As DataTable = OrdersDataSet.Details
        Dim vp_invno As String = ""
        vp_invno = Trim(C_invnoTextBox.Text)
        For Each row In tblx.Rows
            ' And is not short-circuiting, so both tests run for every row.
            If row.c_invno = vp_invno And row.c_statcode <> "D" Then
                row.c_typeorder = vp_ConVertTo
                row.c_statcode = vp_StatCode
                ' Only a "P" status stamps the ship picker's date onto the line; other status
                ' codes leave c_dteship as it was.
                If vp_StatCode = "P" Then
                    row.c_dteship = C_dteshipDateTimePicker.Value
                End If

                ' f_SetUpBackOrd is called once per qualifying line, so converting to "S" with
                ' status "P" on three lines, two with positive c_qtyback, calls it twice.
                If vp_ConVertTo = "S" And vp_StatCode = "P" AndAlso f_IsGreaterThanZeroDec(row.c_qtyback) Then
                    f_SetUpBackOrd("AddCode")
                End If
            End If
        Next
    End Sub
    ''' <summary>
    ''' Copies the required-date picker onto every line of the current invoice, including status "D"
    ''' lines that SubUpdOrdType skips.
    ''' </summary>
    Private Sub SubUpdReqDate()
        Dim tblx As DataTable = OrdersDataSet.Details
        Dim vp_invno As String = ""
        vp_invno = Trim(C_invnoTextBox.Text)
        For Each row In tblx.Rows
            If row.c_invno = vp_invno Then
                row.c_dterequire = C_dterequireDateTimePicker.Value
            End If
        Next
    End Sub
End Class
