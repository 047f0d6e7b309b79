Partial Public Class OrdLineItems 'process line items
    Inherits System.Windows.Forms.Form

#Region " *****  CODE FOR CUSTOM CHOP  ***** "

    ''' <summary>
    ''' One handler serves all eighteen cut boxes and picks its block by the sender's Name prefix,
    ''' so at most one block does any work per event. A failing block sets v_Msg and icon 3, calls
    ''' p_GetOkOnly, puts focus back on the offending box and exits. Only a valid right-side
    ''' denominator goes on to run a calculation.
    ''' </summary>
    Private Sub ValidDimensions(ByVal sender As Object, ByVal e As System.EventArgs) _
            Handles DetailC_left1TextBox.Validated, DetailC_left2TextBox.Validated,
                    DetailC_left3TextBox.Validated, DetailC_right1TextBox.Validated,
                    DetailC_right2TextBox.Validated, DetailC_right3TextBox.Validated,
                    m_CutLeft1.Validated, m_CutLeft2.Validated, m_CutLeft3.Validated,
                    m_CutTop1.Validated, m_CutTop2.Validated, m_CutTop3.Validated,
                    m_CutRight1.Validated, m_CutRight2.Validated, m_CutRight3.Validated,
                    m_CutBot1.Validated, m_CutBot2.Validated, m_CutBot3.Validated

        ' Without the change flag, leaving a box after a reset would validate and recalculate
        ' stale zeros.
        If vp_InputHasChg2 = False Then
            Exit Sub

        Else
            ' Every event wired to this handler comes from a TextBox, so the cast holds for each
            ' sender.
            Dim vl_Tb As TextBox = CType(sender, TextBox)
            Dim vl_TbName As String = vl_Tb.Name

            ' v_Msg is staged ahead of each block, so a failing branch shows the text set most
            ' recently unless it overrides it.
            v_Msg = "Invalid Input - enter a numeric value from 0 to 999"

            If vl_TbName.StartsWith("DetailC_left1") Then
                ' An empty left whole value, or "99", works as an exit from custom entry. It
                ' writes "0" back and runs the same mode switching as m_BackToTopLink_LinkClicked.
                If f_IsStringEmpty(DetailC_left1TextBox.Text) Or Trim(DetailC_left1TextBox.Text) = "99" Then
                    vp_InputHasChg2 = False
                    DetailC_left1TextBox.Text = "0"
                    ItemCmdsOnOff(False, False, True, False)
                    ItemSetAltOnOff(False)

                    ' For a "Standard Unit" item with a positive alternate price, input is turned
                    ' off and the alternate-price controls are turned on instead of the plain
                    ' input set.
                    If Trim(DetailC_classTextBox.Text) = "Standard Unit" And _
                            f_IsGreaterThanZeroDec(ItemC_altprice1TextBox.Text) Then

                        ItemInputOnOff(False, False, False, False)
                        ItemSetAltOnOff(True)

                    Else
                        ItemInputOnOff(True, False, False, False)

                    End If
                    Exit Sub

                Else
                    ' The left whole value must be an integer and also greater than zero, so "0"
                    ' fails here even though 0 passes the integer check.
                    If f_IsValidInterger(DetailC_left1TextBox.Text) = False Then
                        v_MsgIcon = 3
                        p_GetOkOnly()
                        DetailC_left1TextBox.Focus()
                        Exit Sub

                    ElseIf f_IsGreaterThanZeroInt(DetailC_left1TextBox.Text) = False Then
                        v_Msg = "Invalid Input - enter a numeric value from 1 to 999"
                        v_MsgIcon = 3
                        p_GetOkOnly()
                        DetailC_left1TextBox.Focus()
                        Exit Sub

                    Else
                        ' The first three characters of ItemC_popcodeTextBox give the largest
                        ' allowed left whole value. For example, popcode "048036" allows left
                        ' values 1 to 48, so 50 fails.
                        If f_IsStringEmpty(ItemC_popcodeTextBox.Text) = False Then
                            Dim vl_TestVal As Int16 = 0
                            Dim vl_InputVal As Int16 = 0

                            Int16.TryParse(Mid(ItemC_popcodeTextBox.Text, 1, 3), vl_TestVal)
                            Int16.TryParse(DetailC_left1TextBox.Text, vl_InputVal)

                            ' A limit of 0 means no limit. Int16.TryParse yields 0 when the
                            ' popcode prefix is not numeric, so such a code disables the check.
                            If vl_InputVal > vl_TestVal And vl_TestVal <> 0 Then

                                v_Msg = "Invalid Input - (Chop Limitation) enter a value from 1 to " & Mid(ItemC_popcodeTextBox.Text, 1, 3)
                                v_MsgIcon = 3
                                p_GetOkOnly()
                                DetailC_left1TextBox.Focus()
                                Exit Sub
                            End If
                        End If
                    End If

                End If
            End If

            ' From here down, each value of v_Msg only matters if the block that follows matches
            ' the sender.
            v_Msg = "Invalid Input - enter a numeric value from 0 to 31"

            If vl_TbName.StartsWith("DetailC_left2") Then
                If f_IsValidInterger(DetailC_left2TextBox.Text) = False Then
                    v_MsgIcon = 3
                    p_GetOkOnly()
                    DetailC_left2TextBox.Focus()
                    Exit Sub
                End If
            End If

            v_Msg = "Invalid Input - enter a numeric value from 0 to 32"

            ' The denominator box is where the whole fraction gets checked. Focus returns to the
            ' numerator box because the pair is judged together.
            If vl_TbName.StartsWith("DetailC_left3") Then
                If f_IsValidInterger(DetailC_left3TextBox.Text) = False Then
                    v_MsgIcon = 3
                    p_GetOkOnly()
                    DetailC_left3TextBox.Focus()
                    Exit Sub

                ElseIf f_IsValidFraction(DetailC_left2TextBox.Text, DetailC_left3TextBox.Text) = False Then
                    v_Msg = "Invalid Fraction - Please enter a proper fraction from 1/8 to 31/32..."
                    v_MsgIcon = 3
                    p_GetOkOnly()
                    DetailC_left2TextBox.Focus()
                    Exit Sub

                End If
            End If

            v_Msg = "Invalid Input - enter a numeric value from 0 to 999"

            ' Unlike the left side, the right whole value may be 0, since only the integer test
            ' and the chop limit apply. This allows a single-dimension chop except where
            ' CalUnitInches demands a right side for "Square".
            If vl_TbName.StartsWith("DetailC_right1") Then
                If f_IsValidInterger(DetailC_right1TextBox.Text) = False Then
                    v_MsgIcon = 3
                    p_GetOkOnly()
                    DetailC_right1TextBox.Focus()
                    Exit Sub

                Else
                    If f_IsStringEmpty(ItemC_popcodeTextBox.Text) = False Then
                        Dim vl_TestVal As Int16 = 0
                        Dim vl_InputVal As Int16 = 0

                        ' Characters 4 to 6 of the popcode give the right-side limit. With
                        ' "048036", right values above 36 fail. Again, a parsed 0 turns the limit
                        ' off.
                        Int16.TryParse(Mid(ItemC_popcodeTextBox.Text, 4, 3), vl_TestVal)
                        Int16.TryParse(DetailC_right1TextBox.Text, vl_InputVal)

                        If vl_InputVal > vl_TestVal And vl_TestVal <> 0 Then

                            v_Msg = "Invalid Input - (Chop Limitation) enter a value from 0 to " & Mid(ItemC_popcodeTextBox.Text, 4, 3)
                            v_MsgIcon = 3
                            p_GetOkOnly()
                            DetailC_right1TextBox.Focus()
                            Exit Sub
                        End If
                    End If
                End If
            End If

            v_Msg = "Invalid Input - enter a numeric value from 0 to 31"

            If vl_TbName.StartsWith("DetailC_right2") Then
                If f_IsValidInterger(DetailC_right2TextBox.Text) = False Then
                    v_MsgIcon = 3
                    p_GetOkOnly()
                    DetailC_right2TextBox.Focus()
                    Exit Sub
                End If
            End If

            v_Msg = "Invalid Input - enter a numeric value from 0 to 32"

            ' The right denominator is the last box of the chop. Only after it passes does the
            ' handler compute a result, so the left and right values are read from the boxes as
            ' they stand at that moment.
            If vl_TbName.StartsWith("DetailC_right3") Then
                If f_IsValidInterger(DetailC_right3TextBox.Text) = False Then
                    v_MsgIcon = 3
                    p_GetOkOnly()
                    DetailC_right3TextBox.Focus()
                    Exit Sub

                ElseIf f_IsValidFraction(DetailC_right2TextBox.Text, DetailC_right3TextBox.Text) = False Then
                    v_Msg = "Invalid Fraction - Please enter a proper fraction from 1/8 to 31/32..."
                    v_MsgIcon = 3
                    p_GetOkOnly()
                    DetailC_right2TextBox.Focus()
                    Exit Sub

                Else
                    ' CalCutMatSize also zeroes every cut box, while CalUnitInches leaves them in
                    ' place for the priced line.
                    If vp_CutMatsOn = True Then
                        CalCutMatSize()

                    Else
                        CalUnitInches()
                    End If
                End If
            End If

            v_Msg = "Invalid Input - enter a numeric value from 0 to 999"

            ' The m_Cut boxes describe the four mat margins and follow the same whole, numerator,
            ' denominator pattern, but they have no chop limit.
            If vl_TbName.StartsWith("m_CutLeft1") Then
                If f_IsValidInterger(m_CutLeft1.Text) = False Then
                    v_MsgIcon = 3
                    p_GetOkOnly()
                    m_CutLeft1.Focus()
                    Exit Sub

                ElseIf f_IsGreaterThanZeroInt(m_CutLeft1.Text) = False Then
                    v_Msg = "Invalid Input - enter a numeric value from 1 to 999"
                    v_MsgIcon = 3
                End If
            End If

            v_Msg = "Invalid Input - enter a numeric value from 0 to 31"

            If vl_TbName.StartsWith("m_CutLeft2") Then
                If f_IsValidInterger(m_CutLeft2.Text) = False Then
                    v_MsgIcon = 3
                    p_GetOkOnly()
                    m_CutLeft2.Focus()
                    Exit Sub

                ElseIf Trim(m_CutLeft1.Text) = "0" And f_IsGreaterThanZeroInt(m_CutLeft2.Text) = False Then
                    v_Msg = "Invalid Input - enter a numeric value from 1 to 999"
                    v_MsgIcon = 3
                    p_GetOkOnly()
                    m_CutLeft2.Focus()
                    Exit Sub
                End If
            End If

            v_Msg = "Invalid Input - enter a numeric value from 0 to 32"

            If vl_TbName.StartsWith("m_CutLeft3") Then
                If f_IsValidInterger(m_CutLeft3.Text) = False Then
                    v_MsgIcon = 3
                    p_GetOkOnly()
                    m_CutLeft3.Focus()
                    Exit Sub

                ElseIf f_IsValidFraction(m_CutLeft2.Text, m_CutLeft3.Text) = False Then
                    v_Msg = "Invalid Fraction - Please enter a proper fraction from 1/8 to 31/32..."
                    v_MsgIcon = 3
                    p_GetOkOnly()
                    m_CutLeft2.Focus()
                    Exit Sub

                Else
                    ' A valid left margin is copied to the right margin, so margins start out
                    ' symmetric. Editing the right boxes afterwards overrides the copy.
                    m_CutRight1.Text = m_CutLeft1.Text
                    m_CutRight2.Text = m_CutLeft2.Text
                    m_CutRight3.Text = m_CutLeft3.Text
                End If
            End If

            v_Msg = "Invalid Input - enter a numeric value from 0 to 999"

            If vl_TbName.StartsWith("m_CutTop1") Then
                If f_IsValidInterger(m_CutTop1.Text) = False Then
                    v_MsgIcon = 3
                    p_GetOkOnly()
                    m_CutTop1.Focus()
                    Exit Sub

                ElseIf f_IsGreaterThanZeroInt(m_CutTop1.Text) = False Then
                    v_Msg = "Invalid Input - enter a numeric value from 1 to 999"
                    v_MsgIcon = 3
                End If
            End If

            v_Msg = "Invalid Input - enter a numeric value from 0 to 31"

            If vl_TbName.StartsWith("m_CutTop2") Then
                If f_IsValidInterger(m_CutTop2.Text) = False Then
                    v_MsgIcon = 3
                    p_GetOkOnly()
                    m_CutTop2.Focus()
                    Exit Sub

                ElseIf Trim(m_CutTop1.Text) = "0" And f_IsGreaterThanZeroInt(m_CutTop2.Text) = False Then
                    v_Msg = "Invalid Input - enter a numeric value from 1 to 999"
                    v_MsgIcon = 3
                    p_GetOkOnly()
                    m_CutTop2.Focus()
                    Exit Sub
                End If
            End If

            v_Msg = "Invalid Input - enter a numeric value from 0 to 32"

            If vl_TbName.StartsWith("m_CutTop3") Then
                If f_IsValidInterger(m_CutTop3.Text) = False Then
                    v_MsgIcon = 3
                    p_GetOkOnly()
                    m_CutTop3.Focus()
                    Exit Sub

                ElseIf f_IsValidFraction(m_CutTop2.Text, m_CutTop3.Text) = False Then
                    v_Msg = "Invalid Fraction - Please enter a proper fraction from 1/8 to 31/32..."
                    v_MsgIcon = 3
                    p_GetOkOnly()
                    m_CutTop2.Focus()
                    Exit Sub

                Else
                    ' In the same way, a valid top margin is copied to the bottom boxes.
                    m_CutBot1.Text = m_CutTop1.Text
                    m_CutBot2.Text = m_CutTop2.Text
                    m_CutBot3.Text = m_CutTop3.Text
                End If
            End If

            v_Msg = "Invalid Input - enter a numeric value from 0 to 999"

            If vl_TbName.StartsWith("m_CutRight1") Then
                If f_IsValidInterger(m_CutRight1.Text) = False Then
                    v_MsgIcon = 3
                    p_GetOkOnly()
                    m_CutRight1.Focus()
                    Exit Sub

                ElseIf f_IsGreaterThanZeroInt(m_CutRight1.Text) = False Then
                    v_Msg = "Invalid Input - enter a numeric value from 1 to 999"
                    v_MsgIcon = 3
                End If
            End If

            v_Msg = "Invalid Input - enter a numeric value from 0 to 31"

            If vl_TbName.StartsWith("m_CutRight2") Then
                If f_IsValidInterger(m_CutRight2.Text) = False Then
                    v_MsgIcon = 3
                    p_GetOkOnly()
                    m_CutRight2.Focus()
                    Exit Sub

                ElseIf Trim(m_CutRight1.Text) = "0" And f_IsGreaterThanZeroInt(m_CutRight2.Text) = False Then
                    v_Msg = "Invalid Input - enter a numeric value from 1 to 999"
                    v_MsgIcon = 3
                    p_GetOkOnly()
                    m_CutRight2.Focus()
                    Exit Sub
                End If
            End If

            v_Msg = "Invalid Input - enter a numeric value from 0 to 32"

            If vl_TbName.StartsWith("m_CutRight3") Then
                If f_IsValidInterger(m_CutRight3.Text) = False Then
                    v_MsgIcon = 3
                    p_GetOkOnly()
                    m_CutRight3.Focus()
                    Exit Sub

                ElseIf f_IsValidFraction(m_CutRight2.Text, m_CutRight3.Text) = False Then
                    v_Msg = "Invalid Fraction - Please enter a proper fraction from 1/8 to 31/32..."
                    v_MsgIcon = 3
                    p_GetOkOnly()
                    m_CutRight2.Focus()
                    Exit Sub
                End If
            End If

            v_Msg = "Invalid Input - enter a numeric value from 0 to 999"

            If vl_TbName.StartsWith("m_CutBot1") Then
                If f_IsValidInterger(m_CutBot1.Text) = False Then
                    v_MsgIcon = 3
                    p_GetOkOnly()
                    m_CutBot1.Focus()
                    Exit Sub

                ElseIf f_IsGreaterThanZeroInt(m_CutBot1.Text) = False Then
                    v_Msg = "Invalid Input - enter a numeric value from 1 to 999"
                    v_MsgIcon = 3
                End If
            End If

            v_Msg = "Invalid Input - enter a numeric value from 0 to 31"

            If vl_TbName.StartsWith("m_CutBot2") Then
                If f_IsValidInterger(m_CutBot2.Text) = False Then
                    v_MsgIcon = 3
                    p_GetOkOnly()
                    m_CutBot2.Focus()
                    Exit Sub

                ElseIf Trim(m_CutBot1.Text) = "0" And f_IsGreaterThanZeroInt(m_CutBot2.Text) = False Then
                    v_Msg = "Invalid Input - enter a numeric value from 1 to 999"
                    v_MsgIcon = 3
                    p_GetOkOnly()
                    m_CutBot2.Focus()
                    Exit Sub
                End If
            End If

            v_Msg = "Invalid Input - enter a numeric value from 0 to 32"

            If vl_TbName.StartsWith("m_CutBot3") Then
                If f_IsValidInterger(m_CutBot3.Text) = False Then
                    v_MsgIcon = 3
                    p_GetOkOnly()
                    m_CutBot3.Focus()
                    Exit Sub

                ElseIf f_IsValidFraction(m_CutBot2.Text, m_CutBot3.Text) = False Then
                    v_Msg = "Invalid Fraction - Please enter a proper fraction from 1/8 to 31/32..."
                    v_MsgIcon = 3
                    p_GetOkOnly()
                    m_CutBot2.Focus()
                    Exit Sub
                End If
            End If

        End If

    End Sub

    ''' <summary>
    ''' Leaves custom chop entry without computing anything. It clears the change flag and restores
    ''' the command and input states, taking the alternate-price path for a "Standard Unit" item
    ''' with a positive alternate price.
    ''' </summary>
    Private Sub m_BackToTopLink_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) _
            Handles m_BackToTopLink.LinkClicked

        vp_InputHasChg2 = False
        ItemCmdsOnOff(False, False, True, False)
        ItemSetAltOnOff(False)

        If Trim(DetailC_classTextBox.Text) = "Standard Unit" And _
                f_IsGreaterThanZeroDec(ItemC_altprice1TextBox.Text) Then

            ItemInputOnOff(False, False, False, False)
            ItemSetAltOnOff(True)

        Else
            ItemInputOnOff(True, False, False, False)

        End If

    End Sub

    ''' <summary>
    ''' Checks that the dimensions form a usable chop and writes them as text to
    ''' DetailC_chopsizeTextBox. It then passes the parts in slots 20 to 28 to the modal
    ''' OrderUpdates dialog and reads the results back from slots 20 to 23.
    ''' </summary>
    Private Sub CalUnitInches()

        ' A right fraction without a right whole value is rejected. For example, right 0 and 1/2
        ' fails, while right 0 and 0 passes as "no right side".
        If Trim(DetailC_right1TextBox.Text) = "0" And Trim(DetailC_right2TextBox.Text) <> "0" Then
            v_Msg = "Invalid Fraction - Right Side Whole Value cannot be Zero..."
            v_MsgIcon = 3
            p_GetOkOnly()
            DetailC_right1TextBox.Focus()
            Exit Sub
        End If

        ' The left whole value must be greater than zero, repeating the check in ValidDimensions
        ' in case the left box was never validated.
        Dim vl_FMsg As Boolean = True

        If f_IsGreaterThanZeroInt(DetailC_left1TextBox.Text) Then
            vl_FMsg = False
        End If

        If vl_FMsg = True Then
            v_Msg = "Invalid Fraction - You must enter a LEFT Side Whole Value..."
            v_MsgIcon = 3
            p_GetOkOnly()
            DetailC_left1TextBox.Focus()
            Exit Sub
        End If

        ' A "Square" sale needs both dimensions, so the right whole value must also be greater
        ' than zero.
        If Trim(DetailC_typesaleComboBox.Text) = "Square" Then

            vl_FMsg = True

            If f_IsGreaterThanZeroInt(DetailC_right1TextBox.Text) Then
                vl_FMsg = False
            End If

            If vl_FMsg = True Then
                v_Msg = "Invalid Fraction - You must enter a RIGHT Side for Square..."
                v_MsgIcon = 3
                p_GetOkOnly()
                DetailC_right1TextBox.Focus()
                Exit Sub
            End If
        End If

        Dim vl_OneVal As String = ""
        Dim vl_TwoVal As String = ""
        ' The chop text is rebuilt from scratch each time. Left 16 and 1/2 with right 20 and 0/0
        ' gives "16-1/2 X 20". A zero numerator drops its fraction, and a zero right whole value
        ' drops " X ".
        DetailC_chopsizeTextBox.Text = ""

        vl_OneVal = Trim(DetailC_left1TextBox.Text)

        If vl_OneVal <> "0" Then
            DetailC_chopsizeTextBox.Text = DetailC_chopsizeTextBox.Text & vl_OneVal
        End If

        vl_OneVal = Trim(DetailC_left2TextBox.Text)
        vl_TwoVal = Trim(DetailC_left3TextBox.Text)

        If vl_OneVal <> "0" Then
            DetailC_chopsizeTextBox.Text = DetailC_chopsizeTextBox.Text & "-" & vl_OneVal & "/" & vl_TwoVal
        End If

        Dim vl_NewVal As String = ""

        vl_NewVal = Trim(DetailC_right1TextBox.Text)

        If vl_NewVal <> "0" Then
            DetailC_chopsizeTextBox.Text = DetailC_chopsizeTextBox.Text & " X " & vl_NewVal
        End If

        vl_OneVal = Trim(DetailC_right2TextBox.Text)
        vl_TwoVal = Trim(DetailC_right3TextBox.Text)

        If vl_OneVal <> "0" Then
            vl_NewVal = "-" & vl_OneVal & "/" & vl_TwoVal
            DetailC_chopsizeTextBox.Text = DetailC_chopsizeTextBox.Text & vl_NewVal
        End If

        DetailC_chopsizeTextBox.Text = Trim(DetailC_chopsizeTextBox.Text)

        ' The slots must be filled before the dialog opens, because the dialog receives only a
        ' caption, the date text and NoAry.
        p_PassValuesC(20, DetailC_left1TextBox.Text)
        p_PassValuesC(21, DetailC_left2TextBox.Text)
        p_PassValuesC(22, DetailC_left3TextBox.Text)

        p_PassValuesC(23, DetailC_right1TextBox.Text)
        p_PassValuesC(24, DetailC_right2TextBox.Text)
        p_PassValuesC(25, DetailC_right3TextBox.Text)

        p_PassValuesC(26, ItemC_frmtypeTextBox.Text)
        p_PassValuesC(27, ItemC_iwidthTextBox.Text)
        p_PassValuesC(28, DetailC_typesaleComboBox.Text)

        ' ShowDialog blocks until the dialog closes, so the values read below are those it left
        ' behind. Using disposes the form afterwards.
        Using vl_Form As New OrderUpdates
            vl_Form.ReceiveVars("United Inches", DetailC_dterequireTextBox.Text, NoAry)
            vl_Form.TopLevel = True
            vl_Form.ShowDialog()
        End Using

        ' Slot 20 of the returned values is written into DetailC_footageTextBox.
        DetailC_footageTextBox.Text = (f_ReturnValuesC(New String() {"20", "1"}))

        vp_LastUSuInches2 = (f_ReturnValuesC(New String() {"22", "1"}))
        vp_LastMTuInches2 = (f_ReturnValuesC(New String() {"23", "1"}))

        ' The unit price from slot 21 is applied, and SetDiscountPrice run, only when the sale is
        ' not "Square" and the frame type is not "000". In those other cases, the existing price
        ' stays.
        If Trim(DetailC_typesaleComboBox.Text) <> "Square" And Trim(ItemC_frmtypeTextBox.Text) <> "000" Then
            DetailC_runitpriceTextBox.Text = (f_ReturnValuesC(New String() {"21", "1"}))
            SetDiscountPrice()
        End If

        ' Input is switched to the next stage only after a completed calculation. Every early exit
        ' above leaves the mode unchanged.
        ItemInputOnOff(False, False, True, False)

    End Sub

    ''' <summary>
    ''' Builds a text description of a mat opening, such as "Window=16-1/2 X 20
    ''' Margin=(2)(3/4)(2-1/2)(2)", and stores it in DetailC_comt3TextBox. It then clears all cut
    ''' boxes. No dialog or pricing is involved.
    ''' </summary>
    Private Sub CalCutMatSize()

        ' Both window sides are required, but only the literal "0" is tested here, not whether the
        ' value is greater than zero.
        If Trim(DetailC_left1TextBox.Text) = "0" Then
            v_Msg = "Invalid Fraction - You must enter a LEFT Side Whole Value..."
            v_MsgIcon = 3
            p_GetOkOnly()
            DetailC_left1TextBox.Focus()
            Exit Sub
        End If

        ' The right side is required here even though ValidDimensions lets it be 0.
        If Trim(DetailC_right1TextBox.Text) = "0" Then
            v_Msg = "Invalid Fraction - You must enter a Right Side Whole Value..."
            v_MsgIcon = 3
            p_GetOkOnly()
            DetailC_right1TextBox.Focus()
            Exit Sub
        End If

        Dim vl_OneVal As String = ""
        Dim vl_TwoVal As String = ""
        ' The window text is built exactly as in CalUnitInches and then copied into the comment
        ' below.
        DetailC_chopsizeTextBox.Text = ""

        vl_OneVal = Trim(DetailC_left1TextBox.Text)

        If vl_OneVal <> "0" Then
            DetailC_chopsizeTextBox.Text = DetailC_chopsizeTextBox.Text & vl_OneVal
        End If

        vl_OneVal = Trim(DetailC_left2TextBox.Text)
        vl_TwoVal = Trim(DetailC_left3TextBox.Text)

        If vl_OneVal <> "0" Then
            DetailC_chopsizeTextBox.Text = DetailC_chopsizeTextBox.Text & "-" & vl_OneVal & "/" & vl_TwoVal
        End If

        Dim vl_NewVal As String = ""

        vl_NewVal = Trim(DetailC_right1TextBox.Text)

        If vl_NewVal <> "0" Then
            DetailC_chopsizeTextBox.Text = DetailC_chopsizeTextBox.Text & " X " & vl_NewVal
        End If

        vl_OneVal = Trim(DetailC_right2TextBox.Text)
        vl_TwoVal = Trim(DetailC_right3TextBox.Text)

        If vl_OneVal <> "0" Then
            vl_NewVal = "-" & vl_OneVal & "/" & vl_TwoVal
            DetailC_chopsizeTextBox.Text = DetailC_chopsizeTextBox.Text & vl_NewVal
        End If

        DetailC_chopsizeTextBox.Text = Trim(DetailC_chopsizeTextBox.Text)

        ' Each margin becomes one bracketed group, in the order left, top, right, bottom. Whole 2
        ' with 0 gives "(2)", whole 0 with 3/4 gives "(3/4)", and whole 2 with 1/2 gives
        ' "(2-1/2)".
        vl_NewVal = ""

        vl_OneVal = Trim(m_CutLeft1.Text)

        If vl_OneVal <> "0" Then
            ' This opening bracket is closed later by the fraction branch or by the bare ")"
            ' branch.
            vl_NewVal = vl_NewVal & "(" & vl_OneVal
        End If

        vl_OneVal = Trim(m_CutLeft2.Text)
        vl_TwoVal = Trim(m_CutLeft3.Text)

        If vl_OneVal <> "0" Then
            ' With no whole value, the fraction opens its own bracket. Otherwise it joins the
            ' whole value with "-" and closes the group.
            If Trim(m_CutLeft1.Text) = "0" Then
                vl_NewVal = vl_NewVal & "(" & vl_OneVal & "/" & vl_TwoVal & ")"
            Else
                vl_NewVal = vl_NewVal & "-" & vl_OneVal & "/" & vl_TwoVal & ")"
            End If
        ElseIf Trim(m_CutLeft1.Text) <> "0" Then
            vl_NewVal = vl_NewVal & ")"
        End If

        ' The top margin gets the same treatment as the left.
        vl_OneVal = Trim(m_CutTop1.Text)

        If vl_OneVal <> "0" Then
            vl_NewVal = vl_NewVal & "(" & vl_OneVal
        End If

        vl_OneVal = Trim(m_CutTop2.Text)
        vl_TwoVal = Trim(m_CutTop3.Text)

        If vl_OneVal <> "0" Then
            If Trim(m_CutTop1.Text) = "0" Then
                vl_NewVal = vl_NewVal & "(" & vl_OneVal & "/" & vl_TwoVal & ")"
            Else
                vl_NewVal = vl_NewVal & "-" & vl_OneVal & "/" & vl_TwoVal & ")"
            End If
        ElseIf Trim(m_CutTop1.Text) <> "0" Then
            vl_NewVal = vl_NewVal & ")"
        End If

        ' The right margin, which may still hold the copy of the left margin made in
        ' ValidDimensions.
        vl_OneVal = Trim(m_CutRight1.Text)

        If vl_OneVal <> "0" Then
            vl_NewVal = vl_NewVal & "(" & vl_OneVal
        End If

        vl_OneVal = Trim(m_CutRight2.Text)
        vl_TwoVal = Trim(m_CutRight3.Text)

        If vl_OneVal <> "0" Then
            If Trim(m_CutRight1.Text) = "0" Then
                vl_NewVal = vl_NewVal & "(" & vl_OneVal & "/" & vl_TwoVal & ")"
            Else
                vl_NewVal = vl_NewVal & "-" & vl_OneVal & "/" & vl_TwoVal & ")"
            End If
        ElseIf Trim(m_CutRight1.Text) <> "0" Then
            vl_NewVal = vl_NewVal & ")"
        End If

        ' The bottom margin, which may still hold the copy of the top margin.
        vl_OneVal = Trim(m_CutBot1.Text)

        If vl_OneVal <> "0" Then
            vl_NewVal = vl_NewVal & "(" & vl_OneVal
        End If

        vl_OneVal = Trim(m_CutBot2.Text)
        vl_TwoVal = Trim(m_CutBot3.Text)

        If vl_OneVal <> "0" Then
            If Trim(m_CutBot1.Text) = "0" Then
                vl_NewVal = vl_NewVal & "(" & vl_OneVal & "/" & vl_TwoVal & ")"
            Else
                vl_NewVal = vl_NewVal & "-" & vl_OneVal & "/" & vl_TwoVal & ")"
            End If
        ElseIf Trim(m_CutBot1.Text) <> "0" Then
            vl_NewVal = vl_NewVal & ")"
        End If

        DetailC_comt3TextBox.Text = ""
        ' The comment field gets the window and margin text together. The chop size box is then
        ' emptied, so this path leaves no chop size on the line.
        DetailC_comt3TextBox.Text = "Window=" & Trim(DetailC_chopsizeTextBox.Text) & " Margin=" & Trim(vl_NewVal)
        DetailC_chopsizeTextBox.Text = ""

        ' Zeroing every box leaves the form ready for the next entry. These assignments do not
        ' raise Validated, so the handler does not run again here.
        DetailC_left1TextBox.Text = "0"
        DetailC_left2TextBox.Text = "0"
        DetailC_left3TextBox.Text = "0"

        DetailC_right1TextBox.Text = "0"
        DetailC_right2TextBox.Text = "0"
        DetailC_right3TextBox.Text = "0"

        m_CutLeft1.Text = "0"
        m_CutLeft2.Text = "0"
        m_CutLeft3.Text = "0"

        m_CutTop1.Text = "0"
        m_CutTop2.Text = "0"
        m_CutTop3.Text = "0"

        m_CutRight1.Text = "0"
        m_CutRight2.Text = "0"
        m_CutRight3.Text = "0"

        m_CutBot1.Text = "0"
        m_CutBot2.Text = "0"
        m_CutBot3.Text = "0"

        ' This switches input the same way as the end of CalUnitInches, so both paths end in the
        ' same input state.
        ItemInputOnOff(False, False, True, False)

    End Sub

#End Region 'end custom chops

End Class
