Partial Public Class Warehouse
    Inherits System.Windows.Forms.Form

#Region "Additional methods"
    ''' <summary>
    ''' Shows the close-date warning through p_GetOkOnly, then sets the current period to the one
    ''' after the period f_ReturnPeriod gives for the picked date. For example, "05" becomes "06",
    ''' and "12" wraps to "01".
    ''' </summary>
    Private Sub CloseDateMsg()
        v_Msg = "Make sure to Match this Date with the GL Close Date and Current Period Below...(See Payables/Check Register then Counters Tab to Set GL Close Date)"
        v_MsgIcon = 4
        p_GetOkOnly()
        With C_curtprdTextBox
            Dim L_val As String
            L_val = f_ReturnPeriod(C_lstcldateDateTimePicker.Value)
            Select Case L_val
                Case "01"
                    .Text = "02"
                Case "02"
                    .Text = "03"
                Case "03"
                    .Text = "04"
                Case "04"
                    .Text = "05"
                Case "05"
                    .Text = "06"
                Case "06"
                    .Text = "07"
                Case "07"
                    .Text = "08"
                Case "08"
                    .Text = "09"
                Case "09"
                    .Text = "10"
                Case "10"
                    .Text = "11"
                Case "11"
                    .Text = "12"
                Case "12"
                    .Text = "01"
                ' Any result outside "01" to "12" sets the period to "13".
                Case Else
                    .Text = "13"
            End Select
            ' Focus moves to the period box so the user can check the value just set.
            .Focus()
        End With
    End Sub

    ''' <summary>
    ''' Text that matches no listed size leaves SelectedIndex unchanged. Only the chop combo maps
    ''' "1x2"; the ship combo maps two sizes.
    ''' </summary>
    Private Sub SetSizeComBos(cWhat As Boolean)
        'if true set combo to value of sizes
        'if false set sizes to value of combos
        If (cWhat = True) Then
            With ChopSizeComboBox
                If Trim$(Me.C_chplabsizeTextBox.Text) = "4x2" Then .SelectedIndex = 0
                If Trim$(Me.C_chplabsizeTextBox.Text) = "4x3" Then .SelectedIndex = 1
                If Trim$(Me.C_chplabsizeTextBox.Text) = "1x2" Then .SelectedIndex = 2
            End With

            With ShipSizeComboBox
                If Trim$(Me.C_shplabsizeTextBox.Text) = "4x2" Then .SelectedIndex = 0
                If Trim$(Me.C_shplabsizeTextBox.Text) = "4x3" Then .SelectedIndex = 1
            End With
        End If
        ' Copying back uses the combos' trimmed display text, so the text boxes get exactly the
        ' selected size string.
        If cWhat = False Then
            C_chplabsizeTextBox.Text = Trim$(ChopSizeComboBox.Text)
            C_shplabsizeTextBox.Text = Trim$(ShipSizeComboBox.Text)
        End If
    End Sub
#End Region

    ''' <summary>
    ''' Validated fires each time the picker passes validation on losing focus, whether or not the
    ''' date changed. So the warning and the period reset repeat on every such exit.
    ''' </summary>
    Private Sub C_lstcldateDateTimePicker_Validated(sender As Object, e As EventArgs) Handles C_lstcldateDateTimePicker.Validated
        CloseDateMsg()
    End Sub

    Private Sub C_sysidTextBox_TextChanged(sender As Object, e As EventArgs) Handles C_sysidTextBox.TextChanged
        ' While vp_AddingNewItem is True, changes to the id do not resync the size combos.
        If vp_AddingNewItem = True Then
        Else
            ' The combo sync is deferred to a timer tick instead of running inside this event, so
            ' it happens after the current text change finishes.
            Timer1.Interval = 250
            vp_TimerCall = "1"
            vp_TimerCounter = 2
            vp_TimerOnOff = True
            Timer1.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' The counter starts at 2, so the first tick raises it to 3 and meets the "&gt;= 3" test. That
    ''' tick stops the timer and fills the combos, about 250 ms after the id changed. "1" is the
    ''' only call value handled.
    ''' </summary>
    Private Sub AfterCall_Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        If vp_TimerOnOff = False Then
            Timer1.Enabled = False
            Exit Sub
        Else
            vp_TimerCounter = vp_TimerCounter + 1
            Select Case vp_TimerCounter
                Case Is >= 3
                    Select Case vp_TimerCall
                        Case "1"
                            vp_TimerOnOff = False
                            Timer1.Enabled = False
                            SetSizeComBos(True)
                    End Select
            End Select
        End If
    End Sub

    Private Sub m_LinkEditDefPOShipTo_Click(sender As Object, e As EventArgs) Handles m_LinkEditDefPOShipTo.Click
        ' The ship-to key is "MASTS" followed by the id text, so id "01" gives "MASTS01".
        Dim L_Str As String = "MASTS" + C_sysidTextBox.Text
        Dim L_bol As Boolean = True
        ' Using disposes the dialog once the modal ShowDialog call returns.
        Using L_ShipTo As New SetShipTo()
            L_ShipTo.ReceiveVars(L_Str, L_bol, "P")
            L_ShipTo.TopLevel = True
            L_ShipTo.ShowDialog()
        End Using
    End Sub
End Class
