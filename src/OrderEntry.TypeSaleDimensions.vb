Imports Microsoft.VisualBasic.PowerPacks
Imports Microsoft.Reporting.WinForms
Imports System.Data.SqlClient
Imports System.Drawing.Printing
Imports System.Math
Imports CustomReports.ReportControl
Imports CustomReports.PageControl
Imports CustomReports.EvmeRelReports

Partial Public Class OrderEntry
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Runs when focus leaves the type-sale combo. It rejects a type sale that does not fit the
    ''' item's class, type and alt id, and otherwise resets size fields, reprices and enables the
    ''' matching input group.
    ''' </summary>
    Private Sub Detail_TypeSaleCombo_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles DetailC_typesaleComboBox.Leave

        If vp_InputHasChg2 = True Then
            ' Adder ends True when the choice must be rejected. The message is built beforehand
            ' but shown only in that case.
            Dim Adder As Boolean = False
            v_Msg = "This Type Sale is not available for this Item Class... " & Trim(DetailC_classTextBox.Text) & "  Select Another!"

            ' Type sales not listed here fall through with Adder still False and are accepted.
            Select Case Trim(DetailC_typesaleComboBox.Text)
                ' Chop, Length, Join, Box and Split Box are allowed only for the Moulding class.
                Case "Chop"
                    If Trim(DetailC_classTextBox.Text) <> "Moulding" Then Adder = True
                Case "Length"
                    If Trim(DetailC_classTextBox.Text) <> "Moulding" Then Adder = True
                Case "Join"
                    If Trim(DetailC_classTextBox.Text) <> "Moulding" Then Adder = True
                Case "Box"
                    If Trim(DetailC_classTextBox.Text) <> "Moulding" Then Adder = True
                Case "Split Box"
                    If Trim(DetailC_classTextBox.Text) <> "Moulding" Then Adder = True

                ' Units needs a class other than Moulding and an alt id other than "4".
                Case "Units"
                    If Trim(DetailC_classTextBox.Text) = "Moulding" Then Adder = True
                    If DetailC_altidTextBox.Text = "4" Then Adder = True

                ' Square needs a class other than Moulding and an alt id of exactly "4". For
                ' example, class "Mats" with alt id "4" accepts Square but rejects Units.
                Case "Square"
                    If Trim(DetailC_classTextBox.Text) = "Moulding" Then Adder = True
                    If DetailC_altidTextBox.Text = "4" Then
                    Else
                        Adder = True
                    End If

                ' Mat-Cut needs a class other than Moulding, an alt id other than "4" and the type
                ' "Mats". Only when all three hold is mat cutting switched on.
                Case "Mat-Cut"
                    If Trim(DetailC_classTextBox.Text) = "Moulding" Then Adder = True
                    If DetailC_altidTextBox.Text = "4" Then Adder = True
                    If Trim(DetailC_typeTextBox.Text) <> "Mats" Then Adder = True
                    If Adder = False Then vp_CutMatsOn = True
                    DetailC_typesaleComboBox.SelectedIndex = 5

            End Select

            ' Rejection shows an OK-only message with icon 3 and returns focus to the combo, so
            ' the user must pick again before moving on.
            If Adder = True Then
                v_MsgIcon = 3
                p_GetOkOnly()
                DetailC_typesaleComboBox.Focus()

            Else

                ' These four type sales take no chop size, so footage, size text and every size
                ' box are reset to zero. The gate is dropped during the writes and restored
                ' afterwards.
                If Trim(DetailC_typesaleComboBox.Text) = "Length" Or Trim(DetailC_typesaleComboBox.Text) = "Box" Or Trim(DetailC_typesaleComboBox.Text) = "Split Box" Or Trim(DetailC_typesaleComboBox.Text) = "Units" Then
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
                ' Price is recomputed now unless the sale is Chop or Join with a frame type other
                ' than "000". In that case CalUnitInches sets the unit price after the dialog,
                ' once a size is known.
                If Not ((Trim(DetailC_typesaleComboBox.Text) = "Chop" Or Trim(DetailC_typesaleComboBox.Text) = "Join") And Trim(ItemC_frmtypeTextBox.Text) <> "000") Then
                    SetDiscountPrice()
                End If

                If vp_AddingNewItem = False Then SetTabsOnOff(False, True, False, False, False, False, False)

                ' Chop, Square and Join enable the second input group (size entry). Mat-Cut
                ' enables the fourth. Every other accepted type enables the third.
                If Trim(DetailC_typesaleComboBox.Text) = "Chop" Or Trim(DetailC_typesaleComboBox.Text) = "Square" Or Trim(DetailC_typesaleComboBox.Text) = "Join" Then
                    ItemInputOnOff(False, True, False, False)
                ElseIf vp_CutMatsOn = True Then
                    ItemInputOnOff(False, False, False, True)
                Else
                    ItemInputOnOff(False, False, True, False)
                End If
            End If
        End If

    End Sub


    ''' <summary>
    ''' A single Validated handler serves all eighteen size boxes. It finds the sending box by name
    ''' prefix and runs only that box's block. Each block sets v_Msg before its checks because
    ''' p_GetOkOnly is called after v_Msg and v_MsgIcon are set. Every failure returns focus to the
    ''' offending box and leaves the handler.
    ''' </summary>
    Private Sub ValidDimensions(ByVal sender As Object, ByVal e As System.EventArgs) Handles _
        DetailC_left1TextBox.Validated, DetailC_left2TextBox.Validated, DetailC_left3TextBox.Validated, _
        DetailC_right1TextBox.Validated, DetailC_right2TextBox.Validated, DetailC_right3TextBox.Validated, _
            m_CutLeft1.Validated, m_CutLeft2.Validated, m_CutLeft3.Validated, m_CutTop1.Validated, m_CutTop2.Validated, m_CutTop3.Validated,
            m_CutRight1.Validated, m_CutRight2.Validated, m_CutRight3.Validated, _
            m_CutBot1.Validated, m_CutBot2.Validated, m_CutBot3.Validated

        ' Size checks run only while the gate is on, so the programmatic resets in the type-sale
        ' handler are not validated.
        If vp_InputHasChg2 = True Then
            ' Every control listed in Handles is a TextBox, so the cast always succeeds here.
            Dim TextBoxName As String = CType(sender, TextBox).Name ' Assign the sender (which control generated this event) to a variable.
            v_Msg = "Invalid Input - enter a numeric value from 0 to 999"
            If TextBoxName.StartsWith("DetailC_left1") = True Then
                If Not f_IsValidInterger(DetailC_left1TextBox.Text) Then
                    v_MsgIcon = 3
                    p_GetOkOnly()
                    DetailC_left1TextBox.Focus()
                    Exit Sub
                End If
                ' The left whole value must be at least 1, unlike the right whole value, which may
                ' be 0.
                If Not f_IsGreaterThanZeroInt(DetailC_left1TextBox.Text) Then
                    v_Msg = "Invalid Input - enter a numeric value from 1 to 999"
                    v_MsgIcon = 3
                    p_GetOkOnly()
                    DetailC_left1TextBox.Focus()
                    Exit Sub
                End If
                ' Chop limit: the first three characters of the item code become CLim. For
                ' example, "048" with a left value of 50 is rejected and 48 passes. If the
                ' characters do not parse, or parse to 0, there is no limit.
                If Not f_IsStringEmpty(ItemC_popcodeTextBox.Text) Then
                    Dim CLim As Int16 = 0 : Dim SLim As Int16 = 0
                    Int16.TryParse(Mid(ItemC_popcodeTextBox.Text, 1, 3), CLim)
                    Int16.TryParse(DetailC_left1TextBox.Text, SLim)
                    If SLim > CLim And CLim <> 0 Then
                        v_Msg = "Invalid Input - (Chop Limitation) enter a value from 1 to " & Mid(ItemC_popcodeTextBox.Text, 1, 3)
                        v_MsgIcon = 3
                        p_GetOkOnly()
                        DetailC_left1TextBox.Focus()
                        Exit Sub
                    End If
                End If
            End If

            ' The message is reset before every block, so an earlier block's text never leaks into
            ' a later one's failure.
            v_Msg = "Invalid Input - enter a numeric value from 0 to 31"
            If TextBoxName.StartsWith("DetailC_left2") Then
                If Not f_IsValidInterger(DetailC_left2TextBox.Text) Then
                    v_MsgIcon = 3
                    p_GetOkOnly()
                    DetailC_left2TextBox.Focus()
                    Exit Sub
                End If
            End If

            v_Msg = "Invalid Input - enter a numeric value from 0 to 32"
            If TextBoxName.StartsWith("DetailC_left3") Then
                If Not f_IsValidInterger(DetailC_left3TextBox.Text) Then
                    v_MsgIcon = 3
                    p_GetOkOnly()
                    DetailC_left3TextBox.Focus()
                    Exit Sub
                End If
                ' The numerator and denominator are checked as a pair only once the denominator is
                ' entered. Focus returns to the numerator, which is the box the user usually needs
                ' to change.
                If Not f_IsValidFraction(DetailC_left2TextBox.Text, DetailC_left3TextBox.Text) Then
                    v_Msg = "Invalid Fraction - Please enter a proper fraction from 1/8 to 31/32..."
                    v_MsgIcon = 3
                    p_GetOkOnly()
                    DetailC_left2TextBox.Focus()
                    Exit Sub

                End If

            End If

            v_Msg = "Invalid Input - enter a numeric value from 0 to 999"
            If TextBoxName.StartsWith("DetailC_right1") Then
                If Not f_IsValidInterger(DetailC_right1TextBox.Text) Then
                    v_MsgIcon = 3
                    p_GetOkOnly()
                    DetailC_right1TextBox.Focus()
                    Exit Sub
                End If
                ' The right whole value gets the same chop-limit check, using characters 4 to 6 of
                ' the item code. It has no greater-than-zero check, so 0 is allowed.
                If Not f_IsStringEmpty(ItemC_popcodeTextBox.Text) Then
                    Dim CLim As Int16 = 0 : Dim SLim As Int16 = 0
                    Int16.TryParse(Mid(ItemC_popcodeTextBox.Text, 4, 3), CLim)
                    Int16.TryParse(DetailC_right1TextBox.Text, SLim)
                    If SLim > CLim And CLim <> 0 Then
                        v_Msg = "Invalid Input - (Chop Limitation) enter a value from 0 to " & Mid(ItemC_popcodeTextBox.Text, 4, 3)
                        v_MsgIcon = 3
                        p_GetOkOnly()
                        DetailC_right1TextBox.Focus()
                        Exit Sub
                    End If
                End If
            End If

            v_Msg = "Invalid Input - enter a numeric value from 0 to 31"
            If TextBoxName.StartsWith("DetailC_right2") Then
                If Not f_IsValidInterger(DetailC_right2TextBox.Text) Then
                    v_MsgIcon = 3
                    p_GetOkOnly()
                    DetailC_right2TextBox.Focus()
                    Exit Sub
                End If
            End If

            v_Msg = "Invalid Input - enter a numeric value from 0 to 32"
            ' The right denominator is the last size box, so a valid fraction here triggers the
            ' size calculation: CalCutMatSize when mat cutting is on, otherwise CalUnitInches.
            If TextBoxName.StartsWith("DetailC_right3") Then
                If Not f_IsValidInterger(DetailC_right3TextBox.Text) Then
                    v_MsgIcon = 3
                    p_GetOkOnly()
                    DetailC_right3TextBox.Focus()
                    Exit Sub

                End If
                If Not f_IsValidFraction(DetailC_right2TextBox.Text, DetailC_right3TextBox.Text) Then
                    v_Msg = "Invalid Fraction - Please enter a proper fraction from 1/8 to 31/32..."
                    v_MsgIcon = 3
                    p_GetOkOnly()
                    DetailC_right2TextBox.Focus()
                    Exit Sub
                End If

                'Calculate total unit length --------------------------------------
                If vp_CutMatsOn = True Then CalCutMatSize() Else CalUnitInches()

            End If

            v_Msg = "Invalid Input - enter a numeric value from 0 to 999"
            If TextBoxName.StartsWith("m_CutLeft1") Then
                If Not f_IsValidInterger(m_CutLeft1.Text) Then
                    v_MsgIcon = 3
                    p_GetOkOnly()
                    m_CutLeft1.Focus()
                    Exit Sub
                End If
                If Not f_IsGreaterThanZeroInt(m_CutLeft1.Text) Then
                    v_Msg = "Invalid Input - enter a numeric value from 1 to 999"
                    v_MsgIcon = 3
                End If
            End If

            v_Msg = "Invalid Input - enter a numeric value from 0 to 31"
            If TextBoxName.StartsWith("m_CutLeft2") Then
                If Not f_IsValidInterger(m_CutLeft2.Text) Then
                    v_MsgIcon = 3
                    p_GetOkOnly()
                    m_CutLeft2.Focus()
                    Exit Sub
                End If
                ' A side may have a zero whole value only if its numerator is above zero. For
                ' example, 0 and 5/8 passes, but 0 and 0/8 is rejected.
                If Trim(m_CutLeft1.Text) = "0" And Not f_IsGreaterThanZeroInt(m_CutLeft2.Text) Then
                    v_Msg = "Invalid Input - enter a numeric value from 1 to 999"
                    v_MsgIcon = 3
                    p_GetOkOnly()
                    m_CutLeft2.Focus()
                    Exit Sub
                End If
            End If

            v_Msg = "Invalid Input - enter a numeric value from 0 to 32"
            If TextBoxName.StartsWith("m_CutLeft3") Then
                If Not f_IsValidInterger(m_CutLeft3.Text) Then
                    v_MsgIcon = 3
                    p_GetOkOnly()
                    m_CutLeft3.Focus()
                    Exit Sub
                End If
                ' The mat-cut fraction is checked when its denominator is entered, with focus sent
                ' back to the numerator on failure.
                If Not f_IsValidFraction(m_CutLeft2.Text, m_CutLeft3.Text) Then
                    v_Msg = "Invalid Fraction - Please enter a proper fraction from 1/8 to 31/32..."
                    v_MsgIcon = 3
                    p_GetOkOnly()
                    m_CutLeft2.Focus()
                    Exit Sub
                End If

                ' A valid left side is copied to the right side so opposite sides start equal. The
                ' copy runs only from left to right, so the right side can still be edited on its
                ' own afterwards.
                m_CutRight1.Text = m_CutLeft1.Text
                m_CutRight2.Text = m_CutLeft2.Text
                m_CutRight3.Text = m_CutLeft3.Text
            End If

            v_Msg = "Invalid Input - enter a numeric value from 0 to 999"
            If TextBoxName.StartsWith("m_CutTop1") Then
                If Not f_IsValidInterger(m_CutTop1.Text) Then
                    v_MsgIcon = 3
                    p_GetOkOnly()
                    m_CutTop1.Focus()
                    Exit Sub
                End If
                If Not f_IsGreaterThanZeroInt(m_CutTop1.Text) Then
                    v_Msg = "Invalid Input - enter a numeric value from 1 to 999"
                    v_MsgIcon = 3
                End If
            End If

            v_Msg = "Invalid Input - enter a numeric value from 0 to 31"
            If TextBoxName.StartsWith("m_CutTop2") Then
                If Not f_IsValidInterger(m_CutTop2.Text) Then
                    v_MsgIcon = 3
                    p_GetOkOnly()
                    m_CutTop2.Focus()
                    Exit Sub
                End If
                If Trim(m_CutTop1.Text) = "0" And Not f_IsGreaterThanZeroInt(m_CutTop2.Text) Then
                    v_Msg = "Invalid Input - enter a numeric value from 1 to 999"
                    v_MsgIcon = 3
                    p_GetOkOnly()
                    m_CutTop2.Focus()
                    Exit Sub
                End If
            End If

            v_Msg = "Invalid Input - enter a numeric value from 0 to 32"
            If TextBoxName.StartsWith("m_CutTop3") Then
                If Not f_IsValidInterger(m_CutTop3.Text) Then
                    v_MsgIcon = 3
                    p_GetOkOnly()
                    m_CutTop3.Focus()
                    Exit Sub
                End If
                If Not f_IsValidFraction(m_CutTop2.Text, m_CutTop3.Text) Then
                    v_Msg = "Invalid Fraction - Please enter a proper fraction from 1/8 to 31/32..."
                    v_MsgIcon = 3
                    p_GetOkOnly()
                    m_CutTop2.Focus()
                    Exit Sub

                End If
                ' A valid top side is copied to the bottom in the same way. Editing the bottom
                ' never writes back to the top.
                m_CutBot1.Text = m_CutTop1.Text
                m_CutBot2.Text = m_CutTop2.Text
                m_CutBot3.Text = m_CutTop3.Text

            End If

            v_Msg = "Invalid Input - enter a numeric value from 0 to 999"
            If TextBoxName.StartsWith("m_CutRight1") Then
                If Not f_IsValidInterger(m_CutRight1.Text) Then
                    v_MsgIcon = 3
                    p_GetOkOnly()
                    m_CutRight1.Focus()
                    Exit Sub
                End If
                If Not f_IsGreaterThanZeroInt(m_CutRight1.Text) Then
                    v_Msg = "Invalid Input - enter a numeric value from 1 to 999"
                    v_MsgIcon = 3
                End If
            End If

            v_Msg = "Invalid Input - enter a numeric value from 0 to 31"
            If TextBoxName.StartsWith("m_CutRight2") Then
                If Not f_IsValidInterger(m_CutRight2.Text) Then
                    v_MsgIcon = 3
                    p_GetOkOnly()
                    m_CutRight2.Focus()
                    Exit Sub
                End If
                If Trim(m_CutRight1.Text) = "0" And Not f_IsGreaterThanZeroInt(m_CutRight2.Text) Then
                    v_Msg = "Invalid Input - enter a numeric value from 1 to 999"
                    v_MsgIcon = 3
                    p_GetOkOnly()
                    m_CutRight2.Focus()
                    Exit Sub
                End If
            End If

            v_Msg = "Invalid Input - enter a numeric value from 0 to 32"
            If TextBoxName.StartsWith("m_CutRight3") Then
                If Not f_IsValidInterger(m_CutRight3.Text) Then
                    v_MsgIcon = 3
                    p_GetOkOnly()
                    m_CutRight3.Focus()
                    Exit Sub
                End If
                ' The right-side fraction check copies nothing, unlike the left and top sides.
                If Not f_IsValidFraction(m_CutRight2.Text, m_CutRight3.Text) Then
                    v_Msg = "Invalid Fraction - Please enter a proper fraction from 1/8 to 31/32..."
                    v_MsgIcon = 3
                    p_GetOkOnly()
                    m_CutRight2.Focus()
                    Exit Sub
                End If
            End If

            v_Msg = "Invalid Input - enter a numeric value from 0 to 999"
            If TextBoxName.StartsWith("m_CutBot1") Then
                If Not f_IsValidInterger(m_CutBot1.Text) Then
                    v_MsgIcon = 3
                    p_GetOkOnly()
                    m_CutBot1.Focus()
                    Exit Sub
                End If
                If Not f_IsGreaterThanZeroInt(m_CutBot1.Text) Then
                    v_Msg = "Invalid Input - enter a numeric value from 1 to 999"
                    v_MsgIcon = 3
                End If
            End If

            v_Msg = "Invalid Input - enter a numeric value from 0 to 31"
            If TextBoxName.StartsWith("m_CutBot2") Then
                If Not f_IsValidInterger(m_CutBot2.Text) Then
                    v_MsgIcon = 3
                    p_GetOkOnly()
                    m_CutBot2.Focus()
                    Exit Sub
                End If
                If Trim(m_CutBot1.Text) = "0" And Not f_IsGreaterThanZeroInt(m_CutBot2.Text) Then
                    v_Msg = "Invalid Input - enter a numeric value from 1 to 999"
                    v_MsgIcon = 3
                    p_GetOkOnly()
                    m_CutBot2.Focus()
                    Exit Sub
                End If

            End If

            v_Msg = "Invalid Input - enter a numeric value from 0 to 32"
            If TextBoxName.StartsWith("m_CutBot3") Then
                If Not f_IsValidInterger(m_CutBot3.Text) Then
                    v_MsgIcon = 3
                    p_GetOkOnly()
                    m_CutBot3.Focus()
                    Exit Sub
                End If
                If Not f_IsValidFraction(m_CutBot2.Text, m_CutBot3.Text) Then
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
    ''' Checks the detail size boxes, builds the size text, passes the size and item values to the
    ''' united-inches dialog, then reads back footage and, where it applies, the unit price.
    ''' </summary>
    Private Sub CalUnitInches()

        ' A right side of 0 with a nonzero numerator, such as 0-3/8, is rejected before anything
        ' is built.
        If Trim(DetailC_right1TextBox.Text) = "0" And Trim(DetailC_right2TextBox.Text) <> "0" Then
            v_Msg = "Invalid Fraction - Right Side Whole Value cannot be Zero..."
            v_MsgIcon = 3
            p_GetOkOnly()
            DetailC_right1TextBox.Focus()
            Exit Sub
        End If

        ' The left whole value must be above zero. Without it the method stops before any size
        ' text or dialog.
        Dim CntError As Boolean = True
        If f_IsGreaterThanZeroInt(DetailC_left1TextBox.Text) Then
            CntError = False
        End If

        If CntError = True Then
            v_Msg = "Invalid Fraction - You must enter a LEFT Side Whole Value..."
            v_MsgIcon = 3
            p_GetOkOnly()
            DetailC_left1TextBox.Focus()
            Exit Sub
        End If

        If Trim(DetailC_typesaleComboBox.Text) = "Square" Then
            CntError = True
            If f_IsGreaterThanZeroInt(DetailC_right1TextBox.Text) Then
                CntError = False
            End If
            If CntError = True Then
                v_Msg = "Invalid Fraction - You must enter a RIGHT Side for Square..."
                v_MsgIcon = 3
                p_GetOkOnly()
                DetailC_right1TextBox.Focus()
                Exit Sub
            End If
        End If


        ' Builds the size text piece by piece. For example, left 16, 1, 2 and right 20, 0, 0 give
        ' "16" then "16-1/2" then "16-1/2 X 20", and the right fraction is skipped because its
        ' numerator is "0".
        Dim StrSingleVal As String = ""
        Dim StrWhole As String = ""

        DetailC_chopsizeTextBox.Text = ""

        StrSingleVal = Trim(DetailC_left1TextBox.Text)
        If StrSingleVal <> "0" Then DetailC_chopsizeTextBox.Text = DetailC_chopsizeTextBox.Text & StrSingleVal

        StrWhole = Trim(DetailC_left2TextBox.Text)
        StrSingleVal = Trim(DetailC_left3TextBox.Text)
        ' A fraction is added only when its numerator is not "0", so a zero numerator drops the
        ' whole fraction whatever its denominator.
        If StrWhole <> "0" Then DetailC_chopsizeTextBox.Text = DetailC_chopsizeTextBox.Text & "-" & StrWhole & "/" & StrSingleVal

        Dim Dimension1 As String = ""

        Dimension1 = Trim(DetailC_right1TextBox.Text)
        ' A right whole value of "0" leaves out the " X " part entirely, so a right side given
        ' only as a fraction would have no separator.
        If Dimension1 <> "0" Then DetailC_chopsizeTextBox.Text = DetailC_chopsizeTextBox.Text & " X " & Dimension1

        StrWhole = Trim(DetailC_right2TextBox.Text)
        StrSingleVal = Trim(DetailC_right3TextBox.Text)
        If StrWhole <> "0" Then
            Dimension1 = "-" & StrWhole & "/" & StrSingleVal
            DetailC_chopsizeTextBox.Text = DetailC_chopsizeTextBox.Text & Dimension1
        End If

        DetailC_chopsizeTextBox.Text = Trim(DetailC_chopsizeTextBox.Text)

        ' Slots 20 to 28 are filled before the dialog opens: the six size parts, the frame type,
        ' the item width and the type sale.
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
        Using NewOrderUpdate As New OrderUpdates
            NewOrderUpdate.ReceiveVars("United Inches", C_dteaddedTextBox.Text, NoAry)
            NewOrderUpdate.TopLevel = True
            NewOrderUpdate.ShowDialog()
        End Using

        ' After the dialog, slot 20 gives footage and slots 22 and 23 are kept in the form fields.
        ' Slot 21 is used as the unit price only under the condition below.
        DetailC_footageTextBox.Text = f_ReturnValuesC(20, 1)
        vp_LastUSuInches2 = f_ReturnValuesC(22, 1)
        vp_LastMTuInches2 = f_ReturnValuesC(23, 1)

        ' Square sales, and items with frame type "000", keep their unit price here. Other sales
        ' take the price from slot 21 and are repriced.
        If Trim(DetailC_typesaleComboBox.Text) <> "Square" And Trim(ItemC_frmtypeTextBox.Text) <> "000" Then
            DetailC_runitpriceTextBox.Text = f_ReturnValuesC(21, 1)
            SetDiscountPrice()
        End If

        If vp_AddingNewItem = False Then SetTabsOnOff(False, True, False, False, False, False, False)
        ' Always enables the third input group once the calculation finishes, whatever the type
        ' sale.
        ItemInputOnOff(False, False, True, False)

    End Sub


End Class
