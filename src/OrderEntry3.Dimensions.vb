Imports EvmeRel.DeclareSystemVar
Imports EvmeRel.Main
Imports EvmeRel.ValidationUtilities

Partial Public Class OrderEntry3
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' One handler serves all eighteen dimension boxes. It finds the sender by a name prefix and
    ''' runs only the block whose prefix matches. A failing check shows v_Msg, puts focus back on
    ''' the offending box and returns. v_Msg is reset to a default before each block, so every block
    ''' starts from its own range text.
    ''' </summary>
    Private Sub ValidDimensions(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DetailC_left1TextBox.Validated, DetailC_left2TextBox.Validated, DetailC_left3TextBox.Validated, DetailC_right1TextBox.Validated, DetailC_right2TextBox.Validated, DetailC_right3TextBox.Validated, m_CutLeft1.Validated, m_CutLeft2.Validated, m_CutLeft3.Validated, m_CutTop1.Validated, m_CutTop2.Validated, m_CutTop3.Validated, m_CutRight1.Validated, m_CutRight2.Validated, m_CutRight3.Validated, m_CutBot1.Validated, m_CutBot2.Validated, m_CutBot3.Validated

        If vp_InputHasChg2 = False Then Exit Sub
        Dim TextBoxName As String = CType(sender, TextBox).Name
        v_Msg = "Invalid Input - enter a numeric value from 0 to 999"
        ' The prefix "DetailC_left1" matches the designer name DetailC_left1TextBox, so the same
        ' StartsWith test works for the TextBox-suffixed Detail boxes and the bare m_Cut names.
        If TextBoxName.StartsWith("DetailC_left1") Then
            If f_IsValidInterger(DetailC_left1TextBox.Text) = False Then
                v_MsgIcon = 3
                p_GetOkOnly()
                DetailC_left1TextBox.Focus()
                Exit Sub
            Else
                If f_IsGreaterThanZeroInt(DetailC_left1TextBox.Text) = False Then
                    v_Msg = "Invalid Input - enter a numeric value from 1 to 999"
                    v_MsgIcon = 3
                    p_GetOkOnly()
                    DetailC_left1TextBox.Focus()
                    Exit Sub
                Else
                    ' The first three characters of ItemC_popcodeTextBox give the left-side limit.
                    ' For example, a popcode of "048036" parses LeftNum as 48, so 50 is rejected
                    ' and 48 is accepted. If those characters do not parse, LeftNum stays 0 and no
                    ' limit applies.
                    If f_IsStringEmpty(ItemC_popcodeTextBox.Text) = False Then
                        Dim LeftNum As Short = 0
                        Dim LeftEntered As Short = 0
                        Short.TryParse(Mid(ItemC_popcodeTextBox.Text, 1, 3), LeftNum)
                        Short.TryParse(DetailC_left1TextBox.Text, LeftEntered)
                        If LeftEntered > LeftNum And LeftNum <> 0 Then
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
        v_Msg = "Invalid Input - enter a numeric value from 0 to 31"
        If TextBoxName.StartsWith("DetailC_left2") Then
            If f_IsValidInterger(DetailC_left2TextBox.Text) = False Then
                v_MsgIcon = 3
                p_GetOkOnly()
                DetailC_left2TextBox.Focus()
                Exit Sub
            End If
        End If

        v_Msg = "Invalid Input - enter a numeric value from 0 to 32"
        If TextBoxName.StartsWith("DetailC_left3") Then
            If f_IsValidInterger(DetailC_left3TextBox.Text) = False Then
                v_MsgIcon = 3
                p_GetOkOnly()
                DetailC_left3TextBox.Focus()
                Exit Sub
            Else
                ' The fraction is checked only when the denominator box is left, using both
                ' numerator and denominator. On failure, focus goes to the numerator box so the
                ' pair is re-entered from the top.
                If f_IsValidFraction(DetailC_left2TextBox.Text, DetailC_left3TextBox.Text) = False Then
                    v_Msg = "Invalid Fraction - Please enter a proper fraction from 1/8 to 31/32..."
                    v_MsgIcon = 3
                    p_GetOkOnly()
                    DetailC_left2TextBox.Focus()
                    Exit Sub
                End If
            End If
        End If

        v_Msg = "Invalid Input - enter a numeric value from 0 to 999"
        If TextBoxName.StartsWith("DetailC_right1") Then
            If f_IsValidInterger(DetailC_right1TextBox.Text) = False Then
                v_MsgIcon = 3
                p_GetOkOnly()
                DetailC_right1TextBox.Focus()
                Exit Sub
            Else
                ' Unlike the left side, the right whole value has no greater-than-zero check here.
                ' Zero is allowed for a one-sided size, and the chop limit message starts at 0 to
                ' match.
                If f_IsStringEmpty(ItemC_popcodeTextBox.Text) = False Then
                    Dim RightNum As Short = 0
                    Dim RightEntered As Short = 0
                    ' Characters 4 to 6 of the popcode give the right-side limit. With "048036"
                    ' RightNum is 36, so 40 is rejected. A popcode shorter than four characters
                    ' gives an empty Mid result, the parse fails, and no limit applies.
                    Short.TryParse(Mid(ItemC_popcodeTextBox.Text, 4, 3), RightNum)
                    Short.TryParse(DetailC_right1TextBox.Text, RightEntered)
                    If RightEntered > RightNum And RightNum <> 0 Then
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
        If TextBoxName.StartsWith("DetailC_right2") Then
            If f_IsValidInterger(DetailC_right2TextBox.Text) = False Then
                v_MsgIcon = 3
                p_GetOkOnly()
                DetailC_right2TextBox.Focus()
                Exit Sub
            End If
        End If

        v_Msg = "Invalid Input - enter a numeric value from 0 to 32"
        If TextBoxName.StartsWith("DetailC_right3") Then
            If f_IsValidInterger(DetailC_right3TextBox.Text) = False Then
                v_MsgIcon = 3
                p_GetOkOnly()
                DetailC_right3TextBox.Focus()
                Exit Sub
            Else
                If f_IsValidFraction(DetailC_right2TextBox.Text, DetailC_right3TextBox.Text) = False Then
                    v_Msg = "Invalid Fraction - Please enter a proper fraction from 1/8 to 31/32..."
                    v_MsgIcon = 3
                    p_GetOkOnly()
                    DetailC_right2TextBox.Focus()
                    Exit Sub
                Else
                    ' This is the only place either calculation starts, so the size is built or
                    ' priced only when the right denominator box is left after its fraction
                    ' passes. Changing the left boxes alone does not recalculate.
                    If vp_CutMatsOn = True Then
                        CalCutMatSize()
                    Else
                        Call CalUnitInches()
                    End If
                End If
            End If
        End If

        v_Msg = "Invalid Input - enter a numeric value from 0 to 999"
        If TextBoxName.StartsWith("m_CutLeft1") Then
            If f_IsValidInterger(m_CutLeft1.Text) = False Then
                v_MsgIcon = 3
                p_GetOkOnly()
                m_CutLeft1.Focus()
                Exit Sub
            Else
                If f_IsGreaterThanZeroInt(m_CutLeft1.Text) = False Then
                    v_Msg = "Invalid Input - enter a numeric value from 1 to 999"
                    v_MsgIcon = 3
                End If
            End If

        End If
        v_Msg = "Invalid Input - enter a numeric value from 0 to 31"
        If TextBoxName.StartsWith("m_CutLeft2") Then
            If f_IsValidInterger(m_CutLeft2.Text) = False Then
                v_MsgIcon = 3
                p_GetOkOnly()
                m_CutLeft2.Focus()
                Exit Sub
            Else
                ' A margin may have a zero whole part only if the numerator is above zero. This
                ' rejects a margin that is zero in total, while a pure fraction such as 0 and 3/8
                ' is accepted.
                If Trim(m_CutLeft1.Text) = "0" And f_IsGreaterThanZeroInt(m_CutLeft2.Text) = False Then
                    v_Msg = "Invalid Input - enter a numeric value from 1 to 999"
                    v_MsgIcon = 3
                    p_GetOkOnly()
                    m_CutLeft2.Focus()
                    Exit Sub
                End If
            End If
        End If

        v_Msg = "Invalid Input - enter a numeric value from 0 to 32"
        If TextBoxName.StartsWith("m_CutLeft3") Then
            If f_IsValidInterger(m_CutLeft3.Text) = False Then
                v_MsgIcon = 3
                p_GetOkOnly()
                m_CutLeft3.Focus()
                Exit Sub
            Else
                If f_IsValidFraction(m_CutLeft2.Text, m_CutLeft3.Text) = False Then
                    v_Msg = "Invalid Fraction - Please enter a proper fraction from 1/8 to 31/32..."
                    v_MsgIcon = 3
                    p_GetOkOnly()
                    m_CutLeft2.Focus()
                    Exit Sub
                Else
                    m_CutRight1.Text = m_CutLeft1.Text
                    m_CutRight2.Text = m_CutLeft2.Text
                    m_CutRight3.Text = m_CutLeft3.Text
                End If
            End If
        End If

        v_Msg = "Invalid Input - enter a numeric value from 0 to 999"
        If TextBoxName.StartsWith("m_CutTop1") Then
            If f_IsValidInterger(m_CutTop1.Text) = False Then
                v_MsgIcon = 3
                p_GetOkOnly()
                m_CutTop1.Focus()
                Exit Sub
            Else
                If f_IsGreaterThanZeroInt(m_CutTop1.Text) = False Then
                    v_Msg = "Invalid Input - enter a numeric value from 1 to 999"
                    v_MsgIcon = 3
                End If
            End If
        End If
        v_Msg = "Invalid Input - enter a numeric value from 0 to 31"
        If TextBoxName.StartsWith("m_CutTop2") Then
            If f_IsValidInterger(m_CutTop2.Text) = False Then
                v_MsgIcon = 3
                p_GetOkOnly()
                m_CutTop2.Focus()
                Exit Sub
            Else
                If Trim(m_CutTop1.Text) = "0" And f_IsGreaterThanZeroInt(m_CutTop2.Text) = False Then
                    v_Msg = "Invalid Input - enter a numeric value from 1 to 999"
                    v_MsgIcon = 3
                    p_GetOkOnly()
                    m_CutTop2.Focus()
                    Exit Sub
                End If
            End If
        End If

        v_Msg = "Invalid Input - enter a numeric value from 0 to 32"
        If TextBoxName.StartsWith("m_CutTop3") Then
            If f_IsValidInterger(m_CutTop3.Text) = False Then
                v_MsgIcon = 3
                p_GetOkOnly()
                m_CutTop3.Focus()
                Exit Sub
            Else
                If f_IsValidFraction(m_CutTop2.Text, m_CutTop3.Text) = False Then
                    v_Msg = "Invalid Fraction - Please enter a proper fraction from 1/8 to 31/32..."
                    v_MsgIcon = 3
                    p_GetOkOnly()
                    m_CutTop2.Focus()
                    Exit Sub
                Else
                    m_CutBot1.Text = m_CutTop1.Text
                    m_CutBot2.Text = m_CutTop2.Text
                    m_CutBot3.Text = m_CutTop3.Text
                End If
            End If
        End If

        v_Msg = "Invalid Input - enter a numeric value from 0 to 999"
        If TextBoxName.StartsWith("m_CutRight1") Then
            If f_IsValidInterger(m_CutRight1.Text) = False Then
                v_MsgIcon = 3
                p_GetOkOnly()
                m_CutRight1.Focus()
                Exit Sub
            Else
                If f_IsGreaterThanZeroInt(m_CutRight1.Text) = False Then
                    v_Msg = "Invalid Input - enter a numeric value from 1 to 999"
                    v_MsgIcon = 3
                End If
            End If

        End If
        v_Msg = "Invalid Input - enter a numeric value from 0 to 31"
        If TextBoxName.StartsWith("m_CutRight2") Then
            If f_IsValidInterger(m_CutRight2.Text) = False Then
                v_MsgIcon = 3
                p_GetOkOnly()
                m_CutRight2.Focus()
                Exit Sub
            Else
                If Trim(m_CutRight1.Text) = "0" And f_IsGreaterThanZeroInt(m_CutRight2.Text) = False Then
                    v_Msg = "Invalid Input - enter a numeric value from 1 to 999"
                    v_MsgIcon = 3
                    p_GetOkOnly()
                    m_CutRight2.Focus()
                    Exit Sub
                End If
            End If
        End If

        v_Msg = "Invalid Input - enter a numeric value from 0 to 32"
        If TextBoxName.StartsWith("m_CutRight3") Then
            If f_IsValidInterger(m_CutRight3.Text) = False Then
                v_MsgIcon = 3
                p_GetOkOnly()
                m_CutRight3.Focus()
                Exit Sub
            Else
                If f_IsValidFraction(m_CutRight2.Text, m_CutRight3.Text) = False Then
                    v_Msg = "Invalid Fraction - Please enter a proper fraction from 1/8 to 31/32..."
                    v_MsgIcon = 3
                    p_GetOkOnly()
                    m_CutRight2.Focus()
                    Exit Sub
                End If
            End If
        End If
        v_Msg = "Invalid Input - enter a numeric value from 0 to 999"
        If TextBoxName.StartsWith("m_CutBot1") Then
            If f_IsValidInterger(m_CutBot1.Text) = False Then
                v_MsgIcon = 3
                p_GetOkOnly()
                m_CutBot1.Focus()
                Exit Sub
            Else
                If f_IsGreaterThanZeroInt(m_CutBot1.Text) = False Then
                    v_Msg = "Invalid Input - enter a numeric value from 1 to 999"
                    v_MsgIcon = 3
                End If
            End If
        End If

        v_Msg = "Invalid Input - enter a numeric value from 0 to 31"
        If TextBoxName.StartsWith("m_CutBot2") Then
            If f_IsValidInterger(m_CutBot2.Text) = False Then
                v_MsgIcon = 3
                p_GetOkOnly()
                m_CutBot2.Focus()
                Exit Sub
            Else
                If Trim(m_CutBot1.Text) = "0" And f_IsGreaterThanZeroInt(m_CutBot2.Text) = False Then
                    v_Msg = "Invalid Input - enter a numeric value from 1 to 999"
                    v_MsgIcon = 3
                    p_GetOkOnly()
                    m_CutBot2.Focus()
                    Exit Sub
                End If
            End If
        End If

        v_Msg = "Invalid Input - enter a numeric value from 0 to 32"
        If TextBoxName.StartsWith("m_CutBot3") Then
            If f_IsValidInterger(m_CutBot3.Text) = False Then
                v_MsgIcon = 3
                p_GetOkOnly()
                m_CutBot3.Focus()
                Exit Sub
            Else
                If f_IsValidFraction(m_CutBot2.Text, m_CutBot3.Text) = False Then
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
    ''' Checks the frame size, builds the display size string, then hands the values to the
    ''' OrderUpdates dialog and reads back the footage, the unit price and two further values. All
    ''' pricing comes from that dialog; this method only formats, passes and collects values.
    ''' </summary>
    Private Sub CalUnitInches()
        ' A right side written as a bare fraction, such as 0 and 1/2, is rejected. This means the
        ' fraction-only right segment built further down is never reached from here.
        If Trim(DetailC_right1TextBox.Text) = "0" And Trim(DetailC_right2TextBox.Text) <> "0" Then
            v_Msg = "Invalid Fraction - Right Side Whole Value cannot be Zero..."
            v_MsgIcon = 3
            p_GetOkOnly()
            DetailC_right1TextBox.Focus()
            Exit Sub
        End If
        Dim LeftOut1 As Boolean = True
        Dim RightOut1 As Boolean = True
        If f_IsGreaterThanZeroInt(DetailC_left1TextBox.Text) = True Then
            LeftOut1 = False
        End If

        If LeftOut1 Then
            v_Msg = "Invalid Fraction - You must enter a LEFT Side Whole Value..."
            v_MsgIcon = 3
            p_GetOkOnly()
            DetailC_left1TextBox.Focus()
            Exit Sub
        End If
        ' Only the "Square" sale type needs a right side above zero. Other sale types accept a
        ' left-only size, whose chop string then has no " X " part.
        If Trim(DetailC_typesaleComboBox.Text) = "Square" Then
            If f_IsGreaterThanZeroInt(DetailC_right1TextBox.Text) = True Then
                RightOut1 = False
            End If
            If RightOut1 Then
                v_Msg = "Invalid Fraction - You must enter a RIGHT Side for Square..."
                v_MsgIcon = 3
                p_GetOkOnly()
                DetailC_right1TextBox.Focus()
                Exit Sub
            End If
        End If
        ' Builds a string such as "16-1/2 X 20-3/4". Left 16 and 1/2 with right 20 and 0 gives
        ' "16-1/2 X 20", and left 24 with nothing on the right gives "24". Zero parts are dropped
        ' by comparing the trimmed text with "0".
        Dim vTempString As String = ""
        Dim vDenom As String = ""
        DetailC_chopsizeTextBox.Text = ""
        vTempString = Trim(DetailC_left1TextBox.Text)
        If vTempString <> "0" Then
            DetailC_chopsizeTextBox.Text = DetailC_chopsizeTextBox.Text & vTempString
        End If
        vTempString = Trim(DetailC_left2TextBox.Text)
        vDenom = Trim(DetailC_left3TextBox.Text)
        If vTempString <> "0" Then
            DetailC_chopsizeTextBox.Text = DetailC_chopsizeTextBox.Text & "-" & vTempString & "/" & vDenom
        End If
        Dim LeftRightweight As String = ""
        LeftRightweight = Trim(DetailC_right1TextBox.Text)
        If LeftRightweight <> "0" Then
            DetailC_chopsizeTextBox.Text = DetailC_chopsizeTextBox.Text & " X " & LeftRightweight
        End If
        vTempString = Trim(DetailC_right2TextBox.Text)
        vDenom = Trim(DetailC_right3TextBox.Text)
        If vTempString <> "0" Then
            LeftRightweight = "-" & vTempString & "/" & vDenom
            DetailC_chopsizeTextBox.Text = DetailC_chopsizeTextBox.Text & LeftRightweight
        End If
        DetailC_chopsizeTextBox.Text = Trim(DetailC_chopsizeTextBox.Text)

        ' Slots 20 to 28 of p_PassValuesC carry the raw left and right parts, the frame type, the
        ' item width and the sale type to the dialog. These values must be stored before
        ' ShowDialog, because the dialog is created only after they are set.
        p_PassValuesC(20, DetailC_left1TextBox.Text)
        p_PassValuesC(21, DetailC_left2TextBox.Text)
        p_PassValuesC(22, DetailC_left3TextBox.Text)
        p_PassValuesC(23, DetailC_right1TextBox.Text)
        p_PassValuesC(24, DetailC_right2TextBox.Text)
        p_PassValuesC(25, DetailC_right3TextBox.Text)
        p_PassValuesC(26, ItemC_frmtypeTextBox.Text)
        p_PassValuesC(27, ItemC_iwidthTextBox.Text)
        p_PassValuesC(28, DetailC_typesaleComboBox.Text)
        ' ShowDialog blocks until the user closes OrderUpdates, so the f_ReturnValuesC reads below
        ' see its results. Using disposes the dialog even if it throws.
        Using OrdUpd1 As New OrderUpdates()
            OrdUpd1.ReceiveVars("United Inches", C_dteaddedTextBox.Text, NoAry)
            OrdUpd1.TopLevel = True
            OrdUpd1.ShowDialog()
        End Using
        ' The results come back through slots 20 to 23 of f_ReturnValuesC: footage, unit price,
        ' then the two vp_Last values. The slot numbers must stay matched to what OrderUpdates
        ' writes.
        DetailC_footageTextBox.Text = f_ReturnValuesC(20, 1)
        vp_LastUSuInches2 = f_ReturnValuesC(22, 1)
        vp_LastMTuInches2 = f_ReturnValuesC(23, 1)

        ' The returned unit price is applied, and the discount recalculated, only when the sale
        ' type is not "Square" and the frame type is not "000". Otherwise the existing unit price
        ' is kept.
        If Trim(DetailC_typesaleComboBox.Text) <> "Square" And
           Trim(ItemC_frmtypeTextBox.Text) <> "000" Then
            DetailC_runitpriceTextBox.Text = f_ReturnValuesC(21, 1)
            SetDiscountPrice()
        End If
        ' Resets tab and input availability after a calculation. Tab switching is skipped while a
        ' new item is being added.
        If vp_AddingNewItem = False Then
            SetTabsOnOff(False, True, False, False, False, False, False)
        End If
        ItemInputOnOff(False, False, True, False)
    End Sub

    ''' <summary>
    ''' Mat path. Instead of pricing anything, this writes a description of the mat window and its
    ''' four margins into DetailC_comt3TextBox. It then zeroes every dimension box, so each
    ''' validation produces one description and the next mat starts clean.
    ''' </summary>
    Private Sub CalCutMatSize()
        ' Here both whole values must be nonzero and are tested by exact text "0". Unlike
        ' CalUnitInches, a right side is required whatever the sale type.
        If Trim(DetailC_left1TextBox.Text) = "0" Then
            v_Msg = "Invalid Fraction - You must enter a LEFT Side Whole Value..."
            v_MsgIcon = 3
            p_GetOkOnly()
            DetailC_left1TextBox.Focus()
            Exit Sub
        End If
        If Trim(DetailC_right1TextBox.Text) = "0" Then
            v_Msg = "Invalid Fraction - You must enter a Right Side Whole Value..."
            v_MsgIcon = 3
            p_GetOkOnly()
            DetailC_right1TextBox.Focus()
            Exit Sub
        End If
        ' The window string uses the same rules as CalUnitInches, for example "16-1/2 X 20". It is
        ' kept only long enough to be copied into the comment line and is cleared afterwards.
        Dim vTempString As String = ""
        Dim vDenom As String = ""
        DetailC_chopsizeTextBox.Text = ""
        vTempString = Trim(DetailC_left1TextBox.Text)
        If vTempString <> "0" Then
            DetailC_chopsizeTextBox.Text = DetailC_chopsizeTextBox.Text & vTempString
        End If
        vTempString = Trim(DetailC_left2TextBox.Text)
        vDenom = Trim(DetailC_left3TextBox.Text)
        If vTempString <> "0" Then
            DetailC_chopsizeTextBox.Text = DetailC_chopsizeTextBox.Text & "-" & vTempString & "/" & vDenom

        End If
        Dim LeftRightweight As String = ""
        LeftRightweight = Trim(DetailC_right1TextBox.Text)
        If LeftRightweight <> "0" Then
            DetailC_chopsizeTextBox.Text = DetailC_chopsizeTextBox.Text & " X " & LeftRightweight
        End If
        vTempString = Trim(DetailC_right2TextBox.Text)
        vDenom = Trim(DetailC_right3TextBox.Text)
        If vTempString <> "0" Then
            LeftRightweight = "-" & vTempString & "/" & vDenom
            DetailC_chopsizeTextBox.Text = DetailC_chopsizeTextBox.Text & LeftRightweight

        End If
        DetailC_chopsizeTextBox.Text = Trim(DetailC_chopsizeTextBox.Text)
        ' Each margin becomes one parenthesised group. Whole 2 with 1/4 gives "(2-1/4)", whole 2
        ' alone gives "(2)", 0 with 3/8 gives "(3/8)", and 0 alone adds nothing. The groups run
        ' in the order left, top, right, bottom, for example "(2-1/4)(2)(2-1/4)(2)".
        Dim strCutting As String = ""
        vTempString = Trim(m_CutLeft1.Text)
        If vTempString <> "0" Then
            strCutting = strCutting & "(" & vTempString
        End If
        vTempString = Trim(m_CutLeft2.Text)
        vDenom = Trim(m_CutLeft3.Text)
        If vTempString <> "0" Then
            ' A zero whole part opens its own parenthesis here, because the whole-number step
            ' above did not emit one.
            If Trim(m_CutLeft1.Text) = "0" Then
                strCutting = strCutting & "(" & vTempString & "/" & vDenom & ")"
            Else
                strCutting = strCutting & "-" & vTempString & "/" & vDenom & ")"
            End If
        ElseIf Trim(m_CutLeft1.Text) <> "0" Then
            strCutting = strCutting & ")"
        End If
        vTempString = Trim(m_CutTop1.Text)
        If vTempString <> "0" Then
            strCutting = strCutting & "(" & vTempString
        End If
        vTempString = Trim(m_CutTop2.Text)
        vDenom = Trim(m_CutTop3.Text)
        If vTempString <> "0" Then
            If Trim(m_CutTop1.Text) = "0" Then
                strCutting = strCutting & "(" & vTempString & "/" & vDenom & ")"
            Else
                strCutting = strCutting & "-" & vTempString & "/" & vDenom & ")"
            End If
        ElseIf Trim(m_CutTop1.Text) <> "0" Then
            strCutting = strCutting & ")"
        End If
        vTempString = Trim(m_CutRight1.Text)
        If vTempString <> "0" Then
            strCutting = strCutting & "(" & vTempString
        End If
        vTempString = Trim(m_CutRight2.Text)
        vDenom = Trim(m_CutRight3.Text)
        If vTempString <> "0" Then
            If Trim(m_CutRight1.Text) = "0" Then
                strCutting = strCutting & "(" & vTempString & "/" & vDenom & ")"
            Else
                strCutting = strCutting & "-" & vTempString & "/" & vDenom & ")"
            End If
        ElseIf Trim(m_CutRight1.Text) <> "0" Then
            strCutting = strCutting & ")"
        End If
        vTempString = Trim(m_CutBot1.Text)
        If vTempString <> "0" Then
            strCutting = strCutting & "(" & vTempString
        End If
        vTempString = Trim(m_CutBot2.Text)
        vDenom = Trim(m_CutBot3.Text)
        If vTempString <> "0" Then
            If Trim(m_CutBot1.Text) = "0" Then
                strCutting = strCutting & "(" & vTempString & "/" & vDenom & ")"
            Else
                strCutting = strCutting & "-" & vTempString & "/" & vDenom & ")"
            End If
        ElseIf Trim(m_CutBot1.Text) <> "0" Then
            strCutting = strCutting & ")"
        End If
        ' For window 16 X 20 with 2-inch margins all round, the line reads "Window=16 X 20
        ' Margin=(2)(2)(2)(2)".
        DetailC_comt3TextBox.Text = ""
        DetailC_comt3TextBox.Text = "Window=" & Trim(DetailC_chopsizeTextBox.Text) & " Margin=" & Trim(strCutting)
        ' Every box is set to "0" rather than left empty, because the string building and
        ' validation above compare trimmed text with "0".
        DetailC_chopsizeTextBox.Text = ""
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
        ' The same tab and input reset as CalUnitInches, but no footage or price is changed on
        ' this path.
        If vp_AddingNewItem = False Then
            SetTabsOnOff(False, True, False, False, False, False, False)
        End If
        ItemInputOnOff(False, False, True, False)
    End Sub

End Class
