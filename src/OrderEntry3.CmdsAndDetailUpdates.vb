Partial Public Class OrderEntry3
    Inherits System.Windows.Forms.Form

#Region " Sub-Routines "

    ''' <summary>
    ''' One handler serves all four buttons and branches on the sender's control name. The checks
    ''' are separate Ifs, not ElseIf, but the four names differ, so only one branch runs per click.
    ''' </summary>
    Private Sub AnySubCmd_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CmdPrint.Click, CmdPost.Click, CmdConfirm.Click, CmdAddOn.Click

        Dim v_Source As String = CType(sender, Button).Name

        ' Advances the add-on letter one step, for example "B" becomes "C". Any value outside ""
        ' to "O", including "P", matches no case and stays as it is. The message still shows and
        ' the button is still disabled.
        If v_Source.StartsWith("CmdAddOn") Then
            vp_AddOn = True

            Dim vp_Switch As String = Trim(C_addonTextBox.Text)

            Select Case vp_Switch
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

            ' Read after the Select, so the message shows the letter just set.
            v_Msg = "AddOn " & Trim(C_addonTextBox.Text) & " Continue to add new items..." & Chr(13) & "This Addon Order will be added to the Print Queue..."
            v_MsgIcon = 4
            p_GetOkOnly()
            ' Disabling the button means a second add-on can't be started from this screen until
            ' something else enables it again.
            CmdAddOn.Enabled = False
        End If

        If v_Source.StartsWith("CmdConfirm") Then
            vp_PostShipment = False
            ' vp_TabsOnOff(2, 4) is written after SetTabsOnOff and SetActiveTabsOff, so its True
            ' stands whatever those calls put there.
            SetTabsOnOff(True, False, False, False, True, False, False)
            SetActiveTabsOff()
            vp_TabsOnOff(2, 4) = True

            ' Defaults to now. Mid is 1-based and returns an empty string past the end, so a short
            ' v_UserDefaults leaves the current time in place.
            C_dteconfirmDateTimePicker.Value = System.DateTime.Now
            If Mid(v_UserDefaults, 3, 1) = "Y" Then
                C_dteconfirmDateTimePicker.Value = vp_LastConfirmDte
            End If
            vp_FillDetails = True

            ' A confirm always checks print and turns off and locks post-payment and load-out.
            ' Load-out may then be checked from the sixth default, but it stays disabled.
            m_PrintCheckBox.CheckState = CheckState.Checked
            m_PostPaymentCheckBox.CheckState = CheckState.Unchecked
            m_PostPaymentCheckBox.Enabled = False
            m_LoadOutCheckBox.CheckState = CheckState.Unchecked
            m_LoadOutCheckBox.Enabled = False
            If Mid(v_UserDefaults, 6, 1) = "Y" Then
                m_LoadOutCheckBox.CheckState = CheckState.Checked
            End If

            TabControl1.SelectedTab = Shipment
        End If

        If v_Source.StartsWith("CmdPost") Then
            vp_PostShipment = True
            SetTabsOnOff(True, False, False, False, True, False, False)
            SetActiveTabsOff()
            vp_TabsOnOff(2, 4) = True

            ' Same date rule as Confirm, but this uses the first default character and the last
            ' post date.
            C_dteshipDateTimePicker.Value = System.DateTime.Now
            If Mid(v_UserDefaults, 1, 1) = "Y" Then
                C_dteshipDateTimePicker.Value = vp_LastPostDte
            End If
            ' Except for type "C" orders, the confirm date follows the ship date just chosen.
            If C_typeorderTextBox.Text <> "C" Then
                C_dteconfirmDateTimePicker.Value = C_dteshipDateTimePicker.Value
            End If
            vp_FillDetails = True

            ' All three boxes are cleared and enabled first, then the fourth to sixth default
            ' characters check them.
            m_PrintCheckBox.CheckState = CheckState.Unchecked
            m_PostPaymentCheckBox.CheckState = CheckState.Unchecked
            m_PostPaymentCheckBox.Enabled = True
            m_LoadOutCheckBox.CheckState = CheckState.Unchecked
            m_LoadOutCheckBox.Enabled = True
            If Mid(v_UserDefaults, 4, 1) = "Y" Then
                m_PrintCheckBox.CheckState = CheckState.Checked
            End If
            If Mid(v_UserDefaults, 5, 1) = "Y" Then
                m_PostPaymentCheckBox.CheckState = CheckState.Checked
            End If
            If Mid(v_UserDefaults, 6, 1) = "Y" Then
                m_LoadOutCheckBox.CheckState = CheckState.Checked
            End If
            ' The three blocks below come after the defaults so they can force post-payment off
            ' and locked even when the fifth default checked it. GetChar is 1-based, so index 32
            ' is the 32nd character, and it throws if the string is shorter.
            If GetChar(v_UsersOptions, 32) = "N" Then
                m_PostPaymentCheckBox.CheckState = CheckState.Unchecked
                m_PostPaymentCheckBox.Enabled = False
            End If

            If C_typeorderTextBox.Text = "R" Then
                m_PostPaymentCheckBox.CheckState = CheckState.Unchecked
                m_PostPaymentCheckBox.Enabled = False
            End If

            ' VB's Or is not short-circuit, so v_cWareHouseOpt(11) is read even when the order is
            ' in-house.
            If C_inhouseCheckBox.CheckState = CheckState.Checked _
            Or v_cWareHouseOpt(11) = False Then
                m_PostPaymentCheckBox.CheckState = CheckState.Unchecked
                m_PostPaymentCheckBox.Enabled = False
            End If
            TabControl1.SelectedTab = Shipment
        End If

        If v_Source.StartsWith("CmdPrint") Then

            ' The print request is only queued here; the message says it takes effect at Save All
            ' or Print Queue.
            f_SetUpPrintUpd("AddCode", True)
            v_Msg = "This order has been added to the Print Queue..." & Chr(13) & "Activated at Save All or Print Queue (Data - Server Database)"
            v_MsgIcon = 4
            p_GetOkOnly()
            ' Set after the user acknowledges the message.
            vp_IsManualPrt = True
        End If

    End Sub

    ''' <summary>
    ''' Does nothing when OnOff is False. When True, it resets the editing flags and replaces each
    ''' binding source's earlier filter with a fixed NOT LIKE expression.
    ''' </summary>
    Private Sub UnFilterAll(ByVal OnOff As Boolean)

        If OnOff Then
            vp_AddingNewItem = False
            vp_AddingNewOrder = False
            vp_AddingNewOrderSet = False
            vp_InputHasChg = False
            vp_InputHasChg2 = False
            vp_InputHasChgCell = False

            Dim v_String As String = "(c_itemno NOT LIKE 'XXZXZXZXDXZZDFX')"
            InventoryBindingSource.Filter = v_String

            ' MasterBindingSource and InvoiceBindingSource share one expression;
            ' DetailsBindingSource gets the same text assigned again.
            v_String = "(c_invno NOT LIKE 'XXZXZXZX')"
            MasterBindingSource.Filter = v_String
            InvoiceBindingSource.Filter = v_String

            v_String = "(c_invno NOT LIKE 'XXZXZXZX')"
            DetailsBindingSource.Filter = v_String

            ' The billing, payment and distribution lists are filtered on c_custno rather than
            ' c_invno.
            v_String = "(c_custno NOT LIKE 'XXZXZX')"
            BillingBindingSource.Filter = v_String
            PaymentBindingSource.Filter = v_String
            DistributionBindingSource.Filter = v_String
        End If

    End Sub

    ''' <summary>
    ''' Changes every Details row of the invoice in the text box, except rows with status "D", to
    ''' the given order type and status. With invoice "1001" and three rows, one of them "D", only
    ''' two rows change.
    ''' </summary>
    Private Sub SubUpdOrdType(ByVal vp_ConVertTo As String, ByVal vp_StatCode As String)

        Dim v_Table As DataTable = OrdersDataSet.Details
        Dim v_InvNo As String = ""
        v_InvNo = Trim(C_invnoTextBox.Text)

        ' For Each without As types v_Row as Object, so c_invno and the other columns are found
        ' late-bound at run time.
        For Each v_Row In v_Table.Rows
            ' Matches the trimmed text box value exactly against the stored invoice number.
            If v_Row.c_invno = v_InvNo _
            And v_Row.c_statcode <> "D" Then
                v_Row.c_typeorder = vp_ConVertTo
                v_Row.c_statcode = vp_StatCode

                ' Only a "P" status stamps the row with the shipment tab's ship date.
                If vp_StatCode = "P" Then
                    v_Row.c_dteship = C_dteshipDateTimePicker.Value
                End If

                ' f_SetUpBackOrd runs once for each matching row with a back-order quantity above
                ' zero, so several such rows queue several calls.
                If vp_ConVertTo = "S" _
                And vp_StatCode = "P" Then
                    If f_IsGreaterThanZeroDec(v_Row.c_qtyback) Then
                        f_SetUpBackOrd("AddCode")
                    End If
                End If
            End If
        Next v_Row

    End Sub

    ''' <summary>
    ''' Unlike SubUpdOrdType, this skips no status, so rows with status "D" also get the new
    ''' required date.
    ''' </summary>
    Private Sub SubUpdReqDate()

        Dim v_Table As DataTable = OrdersDataSet.Details
        Dim v_InvNo As String = ""
        v_InvNo = Trim(C_invnoTextBox.Text)

        For Each v_Row In v_Table.Rows
            If v_Row.c_invno = v_InvNo Then
                v_Row.c_dterequire = C_dterequireDateTimePicker.Value
            End If
        Next v_Row

    End Sub

#End Region

End Class
