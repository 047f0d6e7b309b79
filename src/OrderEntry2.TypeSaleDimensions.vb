Partial Public Class OrderEntry2
    Inherits System.Windows.Forms.Form

#Region "Event Handlers"

    Private Sub Detail_TypeSaleCombo_Leave(sender As System.Object, e As System.EventArgs) Handles DetailC_typesaleComboBox.Leave
        ' First checks the type sale against the item and warns and exits on a mismatch. Then it
        ' clears the size boxes for sales that don't use them, reprices where the rules allow, and
        ' switches the tabs and input groups.
        Dim Msge As Boolean
        Dim ComboSel As String

        If vp_InputHasChg2 = True Then
            Msge = False
            ' Prepared before the checks but shown only if Msge ends True. It names the trimmed
            ' class so the user sees why the choice failed.
            v_Msg = "This Type Sale is not available for this Item Class... " & Trim(DetailC_classTextBox.Text) & "  Select Another!"
            ComboSel = Trim(DetailC_typesaleComboBox.Text)

            ' Chop, Length, Join, Box and Split Box pass only for class "Moulding". Units passes
            ' for any other class unless the alt id is "4". Square passes only for a non-Moulding
            ' class with alt id "4". Mat-Cut needs a non-Moulding class, an alt id other than "4"
            ' and type "Mats". Any other text passes with no check. Example: class "Moulding" with
            ' "Units" sets Msge and is rejected.
            Select Case ComboSel
                Case "Chop"
                    ' Exit Select leaves Msge False, so the sale is accepted.
                    If Trim(DetailC_classTextBox.Text) = "Moulding" Then Exit Select
                    Msge = True
                Case "Length"
                    If Trim(DetailC_classTextBox.Text) = "Moulding" Then Exit Select
                    Msge = True
                Case "Join"
                    If Trim(DetailC_classTextBox.Text) = "Moulding" Then Exit Select
                    Msge = True
                Case "Box"
                    If Trim(DetailC_classTextBox.Text) = "Moulding" Then Exit Select
                    Msge = True
                Case "Split Box"
                    If Trim(DetailC_classTextBox.Text) = "Moulding" Then Exit Select
                    Msge = True
                Case "Units"
                    ' Both tests can set Msge; either one alone rejects Units.
                    If Trim(DetailC_classTextBox.Text) = "Moulding" Then
                        Msge = True
                    End If
                    If DetailC_altidTextBox.Text = "4" Then
                        Msge = True
                    End If
                Case "Square"
                    ' A Moulding class has already set Msge here, so the Exit Select below accepts
                    ' only a non-Moulding item with alt id "4".
                    If Trim(DetailC_classTextBox.Text) = "Moulding" Then
                        Msge = True
                    End If
                    If DetailC_altidTextBox.Text = "4" Then
                        Exit Select
                    End If
                    Msge = True
                Case "Mat-Cut"
                    If Trim(DetailC_classTextBox.Text) = "Moulding" Then
                        Msge = True
                    End If
                    If DetailC_altidTextBox.Text = "4" Then
                        Msge = True
                    End If
                    If Trim(DetailC_typeTextBox.Text) <> "Mats" Then
                        Msge = True
                    End If
                    ' vp_CutMatsOn is raised only when none of the three Mat-Cut tests set Msge.
                    If Msge <> True Then
                        vp_CutMatsOn = True
                    End If
                    ' Index 5 is selected after the Mat-Cut checks, whether they passed or not.
                    DetailC_typesaleComboBox.SelectedIndex = 5
            End Select

            ' On rejection, icon 3 is used, the message is shown, focus goes back to the combo,
            ' and the handler exits. No box is reset and no price is recalculated, so the line
            ' keeps its earlier values.
            If Msge = True Then
                v_MsgIcon = 3
                p_GetOkOnly()
                DetailC_typesaleComboBox.Focus()
                Exit Sub
            End If

            ' These four sales take no frame dimensions, so footage, size text and all six size
            ' boxes are reset. The flag is lowered while this happens, so handlers that test it,
            ' such as ValidDimensions, skip their checks.
            If ((Trim(DetailC_typesaleComboBox.Text) = "Length") Or (Trim(DetailC_typesaleComboBox.Text) = "Box") Or (Trim(DetailC_typesaleComboBox.Text) = "Split Box") Or (Trim(DetailC_typesaleComboBox.Text) = "Units")) Then
                vp_InputHasChg2 = False
                DetailC_footageTextBox.Text = "0.00"
                DetailC_chopsizeTextBox.Text = ""
                DetailC_left1TextBox.Text = "0"
                DetailC_left2TextBox.Text = "0"
                DetailC_left3TextBox.Text = "0"
                DetailC_right1TextBox.Text = "0"
                DetailC_right2TextBox.Text = "0"
                DetailC_right3TextBox.Text = "0"
                vp_InputHasChg2 = True
            End If

            ' Chop and Join on a frame type other than "000" are not priced here. CalUnitInches
            ' reprices them once the size dialog returns.
            If (((Trim(DetailC_typesaleComboBox.Text) = "Chop") Or (Trim(DetailC_typesaleComboBox.Text) = "Join")) And Trim(ItemC_frmtypeTextBox.Text) <> "000") Then
                'skip price calc
            Else
                Call SetDiscountPrice()
            End If

            ' Only an existing line gets its tabs switched here.
            If vp_AddingNewItem = False Then
                Call SetTabsOnOff(False, True, False, False, False, False, False)
            End If

            ' Chop, Square and Join enable the group picked by ItemInputOnOff's second flag. Other
            ' sales get the fourth group when mat cuts are on, otherwise the third.
            If Trim(DetailC_typesaleComboBox.Text) = "Chop" Or Trim(DetailC_typesaleComboBox.Text) = "Square" Or Trim(DetailC_typesaleComboBox.Text) = "Join" Then
                Call ItemInputOnOff(False, True, False, False)
            Else
                If vp_CutMatsOn = True Then
                    Call ItemInputOnOff(False, False, False, True)
                Else
                    Call ItemInputOnOff(False, False, True, False)
                End If
            End If
        End If
    End Sub

    '*************************************************************************************************************
    ' Check all inputs for valid range; set flag if all are valid.
    '*************************************************************************************************************
    Private Sub ValidDimensions(ByVal sender As System.Object, ByVal e As System.EventArgs) _
        Handles DetailC_left1TextBox.Validated, DetailC_left2TextBox.Validated, DetailC_left3TextBox.Validated, DetailC_right1TextBox.Validated, DetailC_right2TextBox.Validated, DetailC_right3TextBox.Validated, m_CutTop1.Validated, m_CutTop2.Validated, m_CutTop3.Validated, m_CutBot1.Validated, m_CutBot2.Validated, m_CutBot3.Validated, m_CutRight1.Validated, m_CutRight2.Validated, m_CutRight3.Validated, m_CutLeft1.Validated, m_CutLeft2.Validated, m_CutLeft3.Validated
        ' One Validated handler serves all eighteen size and mat-cut boxes. It picks its branch
        ' from the sender's name and sets v_Msg to the branch's range before each test. Any
        ' failure shows that message, puts focus back on the box and exits.
        Dim lv_TextBoxNm As String

        If vp_InputHasChg2 = True Then
            ' The cast holds because the handler is attached only to TextBox controls.
            lv_TextBoxNm = CType(sender, System.Windows.Forms.TextBox).Name
            v_Msg = "Invalid Input - enter a numeric value from 0 to 999"
            ' StartsWith matches the designer name: "DetailC_left1TextBox" starts with
            ' "DetailC_left1". The trailing digit keeps the 1, 2 and 3 boxes apart.
            If lv_TextBoxNm.StartsWith("DetailC_left1") Then
                If f_IsValidInterger(DetailC_left1TextBox.Text) = False Then
                    v_MsgIcon = 3
                    p_GetOkOnly()
                    DetailC_left1TextBox.Focus()
                    Exit Sub
                Else
                    ' The left whole value must be 1 or more, because it is the first dimension.
                    ' CalUnitInches demands the same thing again.
                    If f_IsGreaterThanZeroInt(DetailC_left1TextBox.Text) = False Then
                        v_Msg = "Invalid Input - enter a numeric value from 1 to 999"
                        v_MsgIcon = 3
                        p_GetOkOnly()
                        DetailC_left1TextBox.Focus()
                        Exit Sub
                    End If
                End If
            End If
            v_Msg = "Invalid Input - enter a numeric value from 0 to 31"
            If lv_TextBoxNm.StartsWith("DetailC_left2") Then
                If f_IsValidInterger(DetailC_left2TextBox.Text) = False Then
                    v_MsgIcon = 3
                    p_GetOkOnly()
                    DetailC_left2TextBox.Focus()
                    Exit Sub
                End If
            End If
            v_Msg = "Invalid Input - enter a numeric value from 0 to 32"
            If lv_TextBoxNm.StartsWith("DetailC_left3") Then
                If f_IsValidInterger(DetailC_left3TextBox.Text) = False Then
                    v_MsgIcon = 3
                    p_GetOkOnly()
                    DetailC_left3TextBox.Focus()
                    Exit Sub
                Else
                    ' The fraction is checked only when the denominator box is left, paired with
                    ' the numerator box. Focus returns to the numerator so the user fixes the top
                    ' of the fraction first.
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
            ' The right whole value has no greater-than-zero test here. A right side of 0 gives a
            ' one-dimension size, and CalUnitInches rejects it only for Square or when a right
            ' numerator is given.
            If lv_TextBoxNm.StartsWith("DetailC_right1") Then
                If f_IsValidInterger(DetailC_right1TextBox.Text) = False Then
                    v_MsgIcon = 3
                    p_GetOkOnly()
                    DetailC_right1TextBox.Focus()
                    Exit Sub
                End If
            End If
            v_Msg = "Invalid Input - enter a numeric value from 0 to 31"
            If lv_TextBoxNm.StartsWith("DetailC_right2") Then
                If f_IsValidInterger(DetailC_right2TextBox.Text) = False Then
                    v_MsgIcon = 3
                    p_GetOkOnly()
                    DetailC_right2TextBox.Focus()
                    Exit Sub
                End If
            End If
            v_Msg = "Invalid Input - enter a numeric value from 0 to 32"
            If lv_TextBoxNm.StartsWith("DetailC_right3") Then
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
                    End If
                End If
                ' Leaving the right denominator completes the frame size, so the size is computed
                ' here. Every failed check above exits first, so the computation runs only after a
                ' valid right fraction.
                If vp_CutMatsOn = True Then
                    Call CalCutMatSize()
                Else
                    Call CalUnitInches()
                End If
            End If
            v_Msg = "Invalid Input - enter a numeric value from 0 to 999"
            If lv_TextBoxNm.StartsWith("m_CutLeft1") Then
                If Main.f_IsValidInterger(m_CutLeft1.Text) = False Then
                    v_MsgIcon = 3
                    Main.p_GetOkOnly()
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
            If lv_TextBoxNm.StartsWith("m_CutLeft2") Then
                If Main.f_IsValidInterger(m_CutLeft2.Text) = False Then
                    v_MsgIcon = 3
                    Main.p_GetOkOnly()
                    m_CutLeft2.Focus()
                    Exit Sub
                Else
                    ' A mat side may have 0 whole inches only if its numerator is above zero. So
                    ' 0-1/2 is accepted, but a side with both values 0 is rejected.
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
            If lv_TextBoxNm.StartsWith("m_CutLeft3") Then
                If Main.f_IsValidInterger(m_CutLeft3.Text) = False Then
                    v_MsgIcon = 3
                    Main.p_GetOkOnly()
                    m_CutLeft3.Focus()
                    Exit Sub
                Else
                    ' The fraction is validated against the left numerator before anything is
                    ' copied, so an invalid left fraction never reaches the right boxes.
                    If Main.f_IsValidFraction(m_CutLeft2.Text, m_CutLeft3.Text) = False Then
                        v_Msg = "Invalid Fraction - Please enter a proper fraction from 1/8 to 31/32..."
                        v_MsgIcon = 3
                        Main.p_GetOkOnly()
                        m_CutLeft2.Focus()
                        Exit Sub
                    End If

                    ' The left margin is mirrored to the right. The right boxes can still be
                    ' edited later, because their own branches validate without copying back.
                    m_CutRight1.Text = m_CutLeft1.Text
                    m_CutRight2.Text = m_CutLeft2.Text
                    m_CutRight3.Text = m_CutLeft3.Text

                End If
            End If
            v_Msg = "Invalid Input - enter a numeric value from 0 to 999"
            If lv_TextBoxNm.StartsWith("m_CutTop1") Then
                If Main.f_IsValidInterger(m_CutTop1.Text) = False Then
                    v_MsgIcon = 3
                    Main.p_GetOkOnly()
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
            If lv_TextBoxNm.StartsWith("m_CutTop2") Then
                If Main.f_IsValidInterger(m_CutTop2.Text) = False Then
                    v_MsgIcon = 3
                    Main.p_GetOkOnly()
                    m_CutTop2.Focus()
                    Exit Sub
                Else
                    ' Same zero rule as the left side: a top margin of 0 whole inches needs a
                    ' numerator above zero.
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
            If lv_TextBoxNm.StartsWith("m_CutTop3") Then
                If Main.f_IsValidInterger(m_CutTop3.Text) = False Then
                    v_MsgIcon = 3
                    p_GetOkOnly()
                    m_CutTop3.Focus()
                    Exit Sub
                Else
                    If Main.f_IsValidFraction(m_CutTop2.Text, m_CutTop3.Text) = False Then
                        v_Msg = "Invalid Fraction - Please enter a proper fraction from 1/8 to 31/32..."
                        v_MsgIcon = 3
                        p_GetOkOnly()
                        m_CutTop2.Focus()
                        Exit Sub
                    End If

                    ' The top margin is mirrored to the bottom, in the same way the left margin is
                    ' copied to the right.
                    m_CutBot1.Text = m_CutTop1.Text
                    m_CutBot2.Text = m_CutTop2.Text
                    m_CutBot3.Text = m_CutTop3.Text

                End If
            End If
            v_Msg = "Invalid Input - enter a numeric value from 0 to 999"
            If lv_TextBoxNm.StartsWith("m_CutRight1") Then
                If Main.f_IsValidInterger(m_CutRight1.Text) = False Then
                    v_MsgIcon = 3
                    Main.p_GetOkOnly()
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
            If lv_TextBoxNm.StartsWith("m_CutRight2") Then
                If Main.f_IsValidInterger(m_CutRight2.Text) = False Then
                    v_MsgIcon = 3
                    Main.p_GetOkOnly()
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
            If lv_TextBoxNm.StartsWith("m_CutRight3") Then
                If Main.f_IsValidInterger(m_CutRight3.Text) = False Then
                    v_MsgIcon = 3
                    p_GetOkOnly()
                    m_CutRight3.Focus()
                    Exit Sub
                Else
                    ' The right and bottom denominator branches only validate. Nothing is copied
                    ' from them to the opposite side.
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
            If lv_TextBoxNm.StartsWith("m_CutBot1") Then
                If Main.f_IsValidInterger(m_CutBot1.Text) = False Then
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
            If lv_TextBoxNm.StartsWith("m_CutBot2") Then
                If Main.f_IsValidInterger(m_CutBot2.Text) = False Then
                    v_MsgIcon = 3
                    Main.p_GetOkOnly()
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
            If lv_TextBoxNm.StartsWith("m_CutBot3") Then
                If Main.f_IsValidInterger(m_CutBot3.Text) = False Then
                    v_MsgIcon = 3
                    p_GetOkOnly()
                    m_CutBot3.Focus()
                    Exit Sub
                Else
                    If Main.f_IsValidFraction(m_CutBot2.Text, m_CutBot3.Text) = False Then
                        v_Msg = "Invalid Fraction - Please enter a proper fraction from 1/8 to 31/32..."
                        v_MsgIcon = 3
                        p_GetOkOnly()
                        m_CutBot2.Focus()
                        Exit Sub
                    End If
                End If
            End If
        End If
    End Sub

#End Region


    '*************************************************************************************************************
    ' Use the DIM and FRAC Inputs to build the ChopSizeTextBox
    '*************************************************************************************************************
    Private Sub CalUnitInches()
        ' Checks the frame size boxes, builds the size text, and passes the size parts to the
        ' value slots. It then opens the United Inches dialog and reads back the footage and unit
        ' price, repricing where allowed. Any failed check shows a message and exits before the
        ' size text is touched.
        Dim ChopSizeTab As String = ""
        Dim Chop_WholeR1 As String = ""
        Dim Chop_WholeR2 As String = ""
        Dim Chop_WholeL1 As String = ""
        Dim Chop_WholeL2 As String = ""
        Dim BadInput As Boolean

        ' A right fraction needs a right whole value. For example, right whole 0 with numerator 3
        ' is rejected.
        If Trim(DetailC_right1TextBox.Text) = "0" And Trim(DetailC_right2TextBox.Text) <> "0" Then
            v_Msg = "Invalid Fraction - Right Side Whole Value cannot be Zero..."
            v_MsgIcon = 3
            p_GetOkOnly()
            DetailC_right1TextBox.Focus()
            Exit Sub
        End If

        ' The left whole value is checked again here, because the left boxes may never have been
        ' validated. An empty or zero value is refused.
        BadInput = True                 'IT'S BAD INPUT UNLESS WE PROVE OTHERWISE
        If f_IsGreaterThanZeroInt(DetailC_left1TextBox.Text) Then BadInput = False

        If BadInput = True Then
            v_Msg = "Invalid Fraction - You must enter a LEFT Side Whole Value..."
            v_MsgIcon = 3
            p_GetOkOnly()
            DetailC_left1TextBox.Focus()
            Exit Sub
        End If

        ' Square needs a right side of 1 or more whole inches, since it is priced on both
        ' dimensions.
        If Trim(DetailC_typesaleComboBox.Text) = "Square" Then
            BadInput = True
            If f_IsGreaterThanZeroInt(DetailC_right1TextBox.Text) Then BadInput = False
            If BadInput = True Then
                v_Msg = "Invalid Fraction - You must enter a RIGHT Side for Square..."
                v_MsgIcon = 3
                p_GetOkOnly()
                DetailC_right1TextBox.Focus()
                Exit Sub
            End If
        End If

        ' The text is rebuilt from scratch. Each part is appended only when its leading value is
        ' not "0". Trace: left 24, 1, 2 and right 36, 0, 0 give "24", then "24-1/2", then "24-1/2
        ' X 36", and the right fraction is skipped.
        DetailC_chopsizeTextBox.Text = ""

        Chop_WholeL1 = Trim(DetailC_left1TextBox.Text)
        If Chop_WholeL1 <> "0" Then
            DetailC_chopsizeTextBox.Text = DetailC_chopsizeTextBox.Text & Chop_WholeL1
        End If

        Chop_WholeL1 = Trim(DetailC_left2TextBox.Text)
        Chop_WholeL2 = Trim(DetailC_left3TextBox.Text)
        ' Only the numerator decides whether the fraction is shown. The denominator is appended as
        ' it stands.
        If Chop_WholeL1 <> "0" Then
            DetailC_chopsizeTextBox.Text = DetailC_chopsizeTextBox.Text & "-" & Chop_WholeL1 & "/" & Chop_WholeL2
        End If

        ChopSizeTab = ""
        ChopSizeTab = Trim(DetailC_right1TextBox.Text)
        ' When the right whole value is "0", no " X " part is added, so the result is a single
        ' dimension such as "24-1/2".
        If ChopSizeTab <> "0" Then
            DetailC_chopsizeTextBox.Text = DetailC_chopsizeTextBox.Text & " X " & ChopSizeTab
        End If

        Chop_WholeR1 = Trim(DetailC_right2TextBox.Text)
        Chop_WholeR2 = Trim(DetailC_right3TextBox.Text)
        If Chop_WholeR1 <> "0" Then
            ChopSizeTab = "-" & Chop_WholeR1 & "/" & Chop_WholeR2
            DetailC_chopsizeTextBox.Text = DetailC_chopsizeTextBox.Text & ChopSizeTab
        End If

        DetailC_chopsizeTextBox.Text = Trim(DetailC_chopsizeTextBox.Text)
        ' Slots 20 to 28 get the untrimmed size boxes, the frame type, the width and the type sale
        ' text before the dialog is shown.
        p_PassValuesC(20, DetailC_left1TextBox.Text)    'chopwholel1
        p_PassValuesC(21, DetailC_left2TextBox.Text)    'chopdiml1
        p_PassValuesC(22, DetailC_left3TextBox.Text)
        p_PassValuesC(23, DetailC_right1TextBox.Text)    'chopwholer1
        p_PassValuesC(24, DetailC_right2TextBox.Text)    'chopdimr1
        p_PassValuesC(25, DetailC_right3TextBox.Text)
        p_PassValuesC(26, ItemC_frmtypeTextBox.Text)
        p_PassValuesC(27, ItemC_iwidthTextBox.Text)
        p_PassValuesC(28, DetailC_typesaleComboBox.Text)

        ' The Using block disposes the modal dialog once ShowDialog returns. The results below
        ' come from f_ReturnValuesC, not from the closed form.
        Using DialogOrderUpdates As New OrderUpdates
            DialogOrderUpdates.ReceiveVars("United Inches", C_dteaddedTextBox.Text, NoAry)
            DialogOrderUpdates.TopLevel = True
            DialogOrderUpdates.ShowDialog()
        End Using

        ' Returned value 20 becomes the footage, whatever way the dialog was closed.
        DetailC_footageTextBox.Text = f_ReturnValuesC(20, 1)

        vp_LastUSuInches2 = f_ReturnValuesC(22, 1)
        vp_LastMTuInches2 = f_ReturnValuesC(23, 1)

        ' Square keeps its current price, and frame type "000" was already priced when the type
        ' sale was left. So only the other cases take returned value 21 and recompute the
        ' discount.
        If Trim(DetailC_typesaleComboBox.Text) <> "Square" And Trim(ItemC_frmtypeTextBox.Text) <> "000" Then
            DetailC_runitpriceTextBox.Text = f_ReturnValuesC(21, 1)
            Call SetDiscountPrice()
        End If

        If vp_AddingNewItem = False Then
            Call SetTabsOnOff(False, True, False, False, False, False, False)
        End If

        ' The third input group is always enabled after sizing, whichever type sale is selected.
        Call ItemInputOnOff(False, False, True, False)

    End Sub

End Class
