Partial Public Class OrdLineItems
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' On any failed check the method ends without touching a single box, so bad input leaves the
    ''' screen as it was.
    ''' </summary>
    Private Sub SetSizeMatDef(ByRef cSetComment As Boolean)
        Dim v_Max As Short = Len(vp_LastMatSize)
        ' In the size variables, 1 is whole inches, 2 the numerator and 3 the denominator. Top
        ' belongs to the width and Bot to the height.
        Dim v_MPos As Short = 0 : Dim v_1Top As Short = 0 : Dim v_1Bot As Short = 0 : Dim v_2Top As Short = 0 : Dim v_2Bot As Short = 0 : Dim v_3Top As Short = 0 : Dim v_3Bot As Short = 0
        Dim v_Temp As String = "" : Dim v_Others As String = "" : Dim v_TempText As String = ""

        Dim v_Before As Boolean = True : Dim v_TestOK As Boolean = True : Dim v_FieldNbr As String = "1"
        ' The border variables use the same 1, 2, 3 split, one set per side: Left, Right, Top2 for
        ' the top border and Bot2 for the bottom border.
        Dim v_1Left As Short = 0 : Dim v_1Right As Short = 0 : Dim v_1Top2 As Short = 0 : Dim v_1Bot2 As Short = 0 : Dim v_2Left As Short = 0 : Dim v_2Right As Short = 0 : Dim v_2Top2 As Short = 0 : Dim v_2Bot2 As Short = 0 : Dim v_3Left As Short = 0 : Dim v_3Right As Short = 0 : Dim v_3Top2 As Short = 0 : Dim v_3Bot2 As Short = 0
        ' v_3LRTB names the side the border parser is filling. It steps L, T, R, B at each ")".
        Dim v_3LRTB As String = "L" : Dim v_Frct As Short = 0


        ' Characters are collected from position 8 until the first "M". Mid returns "" past the
        ' end of the string, so a short string simply ends the text early.
        For I As Short = 8 To 100
            If Mid(vp_LastMatSize, I, 1) = "M" Then
                v_MPos = I + 7
                Exit For
            Else
                v_Temp = v_Temp & Mid(vp_LastMatSize, I, 1)
            End If
        Next I

        v_Temp = Trim(v_Temp)
        If v_MPos > 0 Then : v_Others = Mid(vp_LastMatSize, v_MPos, v_Max + 1 - v_MPos) : End If

        v_TestOK = True

        v_Max = Len(v_Temp)
        ' The size text must start with a digit 1 to 9 and end with a digit. "16 X 20" passes,
        ' while "16 X" fails.
        If v_Max = 0 OrElse Not f_IsThisCharPresent("123456789", Mid(v_Temp, 1, 1)) OrElse Not f_IsThisCharPresent("1234567890", Mid(v_Temp, v_Max, 1)) Then : v_TestOK = False : End If

        v_Max = Len(v_Others)
        ' The border text must open with "(" and close with ")".
        If v_Max = 0 OrElse Not f_IsThisCharPresent("(", Mid(v_Others, 1, 1)) OrElse Not f_IsThisCharPresent(")", Mid(v_Others, v_Max, 1)) Then : v_TestOK = False : End If

        If v_TestOK Then
            v_TempText = ""
            v_Max = Len(v_Temp)
            v_Before = True
            ' Digits build up in v_TempText. After every character, the digits so far are parsed
            ' into the slot chosen by v_FieldNbr and v_Before, so a separator reparses the pending
            ' digits before clearing them. Trace "16-1/2 X 20": 16, 1 and 2 fill the width; the
            ' space after X parses an empty text to 0; then 20 lands in v_1Bot.
            For I As Short = 1 To v_Max
                If f_IsThisCharPresent("1234567890", Mid(v_Temp, I, 1)) Then
                    v_TempText = v_TempText & Mid(v_Temp, I, 1)
                End If

                If v_FieldNbr = "1" Then
                    If v_Before Then
                        ' Short.TryParse sets its out value to 0 when parsing fails. An empty
                        ' digit run, or one above 32767, therefore yields 0 rather than keeping
                        ' the earlier value.
                        Short.TryParse(v_TempText, v_1Top)
                    Else
                        Short.TryParse(v_TempText, v_1Bot)
                    End If
                End If

                If v_FieldNbr = "2" Then
                    If v_Before Then
                        Short.TryParse(v_TempText, v_2Top)
                    Else
                        Short.TryParse(v_TempText, v_2Bot)
                    End If
                End If

                If v_FieldNbr = "3" Then
                    If v_Before Then
                        Short.TryParse(v_TempText, v_3Top)
                    Else
                        Short.TryParse(v_TempText, v_3Bot)
                    End If
                End If

                If Mid(v_Temp, I, 1) = "-" Then
                    v_TempText = ""
                    v_FieldNbr = "2"
                End If

                If Mid(v_Temp, I, 1) = "/" Then
                    v_TempText = ""
                    v_FieldNbr = "3"
                End If

                ' Only an upper-case "X" divides width from height. With "16x20" the digits run
                ' together as 1620, the height stays 0, and the check below fails.
                If Mid(v_Temp, I, 1) = "X" Then
                    v_TempText = ""
                    v_FieldNbr = "1"
                    v_Before = False
                End If

            Next I

            ' Whole inches must be positive on both sides. A fraction part of 0 means no fraction.
            If v_1Top <= 0 Then : v_TestOK = False : End If
            If v_2Top < 0 Then : v_TestOK = False : End If
            If v_3Top < 0 Then : v_TestOK = False : End If

            If v_1Bot <= 0 Then : v_TestOK = False : End If
            If v_2Bot < 0 Then : v_TestOK = False : End If
            If v_3Bot < 0 Then : v_TestOK = False : End If

        End If

        If v_TestOK Then
            v_FieldNbr = "1"
            v_TempText = ""
            v_Max = Len(v_Others)
            ' The borders use the same digit scheme, with each ")" closing a group and moving to
            ' the next side. "(2)(3)(2-1/4)(3)" gives left 2, top 3, right 2-1/4 and bottom 3.
            ' After B the side stops advancing, so a fifth group would overwrite the bottom
            ' values.
            For I As Short = 1 To v_Max
                If f_IsThisCharPresent("1234567890", Mid(v_Others, I, 1)) Then
                    v_TempText = v_TempText & Mid(v_Others, I, 1)
                End If

                If v_FieldNbr = "1" Then
                    If v_3LRTB = "L" Then
                        Short.TryParse(v_TempText, v_1Left)
                    End If
                    If v_3LRTB = "T" Then
                        Short.TryParse(v_TempText, v_1Top2)
                    End If
                    If v_3LRTB = "R" Then
                        Short.TryParse(v_TempText, v_1Right)
                    End If
                    If v_3LRTB = "B" Then
                        Short.TryParse(v_TempText, v_1Bot2)
                    End If
                End If

                If v_FieldNbr = "2" Then
                    If v_3LRTB = "L" Then
                        Short.TryParse(v_TempText, v_2Left)
                    End If
                    If v_3LRTB = "T" Then
                        Short.TryParse(v_TempText, v_2Top2)
                    End If
                    If v_3LRTB = "R" Then
                        Short.TryParse(v_TempText, v_2Right)
                    End If
                    If v_3LRTB = "B" Then
                        Short.TryParse(v_TempText, v_2Bot2)
                    End If
                End If

                If v_FieldNbr = "3" Then
                    If v_3LRTB = "L" Then
                        Short.TryParse(v_TempText, v_3Left)
                    End If
                    If v_3LRTB = "T" Then
                        Short.TryParse(v_TempText, v_3Top2)
                    End If
                    If v_3LRTB = "R" Then
                        Short.TryParse(v_TempText, v_3Right)
                    End If
                    If v_3LRTB = "B" Then
                        Short.TryParse(v_TempText, v_3Bot2)
                    End If
                End If


                If Mid(v_Others, I, 1) = "-" Then
                    v_TempText = ""
                    v_FieldNbr = "2"
                End If

                If Mid(v_Others, I, 1) = "/" Then
                    v_TempText = ""
                    v_FieldNbr = "3"
                End If

                If Mid(v_Others, I, 1) = ")" Then
                    v_TempText = ""
                    v_FieldNbr = "1"
                    If v_3LRTB = "L" Then
                        v_3LRTB = "T"
                    ElseIf v_3LRTB = "T" Then
                        v_3LRTB = "R"
                    ElseIf v_3LRTB = "R" Then
                        v_3LRTB = "B"
                    End If
                End If
            Next I

            ' Every side needs a positive whole-inch border. A missing group leaves its side at 0,
            ' which fails here.
            If v_1Left <= 0 Then
                v_TestOK = False
            End If
            If v_1Top2 <= 0 Then
                v_TestOK = False
            End If
            If v_1Right <= 0 Then
                v_TestOK = False
            End If
            If v_1Bot2 <= 0 Then
                v_TestOK = False
            End If
        End If


        If v_TestOK Then
            ' The width adds the whole inches first, then folds in the left fraction and then the
            ' right one. Each f_AddFraction carry goes into the whole inches, and its reduced
            ' fraction becomes the running fraction for the next step. Example: 16-1/2 with 2-1/4
            ' on each side gives 20, then 1/2 + 1/4 = 3/4, then 3/4 + 1/4 carries 1 and leaves
            ' 0/0, for 21.
            v_1Top = v_1Top + v_1Left + v_1Right
            v_Frct = f_AddFraction(v_2Top, v_3Top, v_2Left, v_3Left)
            v_1Top = v_1Top + v_Frct
            v_2Top = vp_TopSizeFrct
            v_3Top = vp_BotSizeFrct
            If v_2Top = 0 Then
                v_3Top = 0
            End If

            v_Frct = f_AddFraction(v_2Top, v_3Top, v_2Right, v_3Right)
            v_1Top = v_1Top + v_Frct
            v_2Top = vp_TopSizeFrct
            v_3Top = vp_BotSizeFrct
            If v_2Top = 0 Then
                v_3Top = 0
            End If

            ' The height is built the same way from the top and bottom borders.
            v_1Bot = v_1Bot + v_1Top2 + v_1Bot2
            v_Frct = f_AddFraction(v_2Bot, v_3Bot, v_2Top2, v_3Top2)
            v_1Bot = v_1Bot + v_Frct
            v_2Bot = vp_TopSizeFrct
            v_3Bot = vp_BotSizeFrct
            If v_2Bot = 0 Then
                v_3Bot = 0
            End If

            v_Frct = f_AddFraction(v_2Bot, v_3Bot, v_2Bot2, v_3Bot2)
            v_1Bot = v_1Bot + v_Frct
            v_2Bot = vp_TopSizeFrct
            v_3Bot = vp_BotSizeFrct
            If v_2Bot = 0 Then
                v_3Bot = 0
            End If

            If v_1Top <> 0 And v_1Bot <> 0 Then

                vp_InputHasChg2 = False
                ' "N0" prints a whole number with no decimals and with the culture's group
                ' separator.
                DetailC_left1TextBox.Text = v_1Top.ToString("N0")
                DetailC_left2TextBox.Text = v_2Top.ToString("N0")
                DetailC_left3TextBox.Text = v_3Top.ToString("N0")
                DetailC_right1TextBox.Text = v_1Bot.ToString("N0")
                DetailC_right2TextBox.Text = v_2Bot.ToString("N0")
                DetailC_right3TextBox.Text = v_3Bot.ToString("N0")
                ' The comment text is built as width, then " X ", then height, each with "-n/d"
                ' only when its numerator is not "0". A result of 21 by 26-3/8 becomes "Outside
                ' Cut 21 X 26-3/8".
                If cSetComment Then

                    Dim v_1Text As String = ""
                    Dim v_2Text As String = ""
                    DetailC_chopsizeTextBox.Text = ""
                    v_1Text = Trim(DetailC_left1TextBox.Text)
                    If v_1Text <> "0" Then
                        DetailC_chopsizeTextBox.Text = DetailC_chopsizeTextBox.Text & v_1Text
                    End If
                    v_1Text = Trim(DetailC_left2TextBox.Text)
                    v_2Text = Trim(DetailC_left3TextBox.Text)
                    If v_1Text <> "0" Then
                        DetailC_chopsizeTextBox.Text = DetailC_chopsizeTextBox.Text & "-" & v_1Text & "/" & v_2Text
                    End If

                    Dim v_3Text As String = ""
                    v_3Text = Trim(DetailC_right1TextBox.Text)
                    If v_3Text <> "0" Then
                        DetailC_chopsizeTextBox.Text = DetailC_chopsizeTextBox.Text & " X " & v_3Text
                    End If

                    v_1Text = Trim(DetailC_right2TextBox.Text)
                    v_2Text = Trim(DetailC_right3TextBox.Text)

                    If v_1Text <> "0" Then
                        v_3Text = "-" & v_1Text & "/" & v_2Text
                        DetailC_chopsizeTextBox.Text = DetailC_chopsizeTextBox.Text & v_3Text
                    End If

                    DetailC_chopsizeTextBox.Text = Trim(DetailC_chopsizeTextBox.Text)
                    DetailC_comt3TextBox.Text = "Outside Cut " & Trim(DetailC_chopsizeTextBox.Text)
                    ' Once the comment is written, the footage is set to "0.00", every size box
                    ' returns to "0" and the scratch box is cleared. On this path the computed
                    ' size survives only in the comment.
                    DetailC_footageTextBox.Text = "0.00"
                    DetailC_chopsizeTextBox.Text = ""
                    DetailC_left1TextBox.Text = "0"
                    DetailC_left2TextBox.Text = "0"
                    DetailC_left3TextBox.Text = "0"
                    DetailC_right1TextBox.Text = "0"
                    DetailC_right2TextBox.Text = "0"
                    DetailC_right3TextBox.Text = "0"
                End If

                vp_InputHasChg2 = True
            End If
        End If

    End Sub

    ''' <summary>
    ''' Adds two fractions given as numerator and denominator pairs, where a denominator of 0 means
    ''' that side has no fraction. It returns the whole-inch carry and leaves the reduced remainder
    ''' in vp_TopSizeFrct and vp_BotSizeFrct.
    ''' </summary>
    Public Function f_AddFraction(ByVal v_Top1 As Short, ByVal v_Bot1 As Short, ByVal v_Top2 As Short, ByVal v_Bot2 As Short) As Short
        Dim v_Ret As Short = 0 : Dim v_Tp2 As Short = 0 : Dim v_Tp1 As Short = 0 : Dim v_Bt2 As Short = 0 : Dim v_Bt1 As Short = 0
        vp_TopSizeFrct = 0 : vp_BotSizeFrct = 0
        v_Tp1 = v_Top1 : v_Bt1 = v_Bot1
        v_Tp2 = v_Top2 : v_Bt2 = v_Bot2

        ' The fraction with the smaller denominator is scaled up to the larger one. This is exact
        ' when the larger is a multiple of the smaller, as with 2, 4, 8, 16 or 32. For 1/2 + 3/8,
        ' the 1/2 becomes 4/8.
        If v_Bot2 < v_Bot1 And v_Bot2 <> 0 Then
            v_Tp2 = v_Bot1 / v_Bot2
            v_Tp2 = v_Tp2 * v_Top2
            v_Bt2 = v_Bot1
            v_Tp1 = v_Top1 : v_Bt1 = v_Bot1
        End If

        If v_Bot1 < v_Bot2 And v_Bot1 <> 0 Then
            v_Tp1 = v_Bot2 / v_Bot1
            v_Tp1 = v_Tp1 * v_Top1
            v_Bt1 = v_Bot2
            v_Tp2 = v_Top2 : v_Bt2 = v_Bot2
        End If

        ' Equal denominators, including both 0, pass through unchanged. When exactly one
        ' denominator is 0, none of the three branches runs, and the copies made above stand.
        If v_Bot2 = v_Bot1 Then
            v_Tp1 = v_Top1 : v_Bt1 = v_Bot1
            v_Tp2 = v_Top2 : v_Bt2 = v_Bot2
        End If

        ' The sum keeps v_Bt1 as its denominator, falling back to v_Bt2 when the first fraction
        ' was absent. So 0/0 + 1/4 gives 1/4.
        vp_TopSizeFrct = v_Tp1 + v_Tp2
        vp_BotSizeFrct = v_Bt1
        If vp_BotSizeFrct = 0 Then
            vp_BotSizeFrct = v_Bt2
        End If

        ' One subtraction is enough when both inputs are proper fractions, since their sum is then
        ' below 2. For example, 3/4 + 1/2 = 5/4 returns 1 and leaves 1/4.
        If vp_TopSizeFrct >= vp_BotSizeFrct And vp_BotSizeFrct > 0 Then
            v_Ret = v_Ret + 1
            vp_TopSizeFrct = vp_TopSizeFrct - vp_BotSizeFrct
        End If

        ' The halving checks run from the largest numerator down, so one halving can feed the next
        ' within the same block. 24/32 becomes 12/16, then 6/8, then 3/4. Only even numerators
        ' over 32, 16, 8 or 4 are reduced; any other denominator passes unchanged.
        If vp_BotSizeFrct = 32 Then
            If vp_TopSizeFrct = 30 Then
                vp_TopSizeFrct = vp_TopSizeFrct / 2
                vp_BotSizeFrct = vp_BotSizeFrct / 2
            End If
            If vp_TopSizeFrct = 28 Then
                vp_TopSizeFrct = vp_TopSizeFrct / 2
                vp_BotSizeFrct = vp_BotSizeFrct / 2
            End If
            If vp_TopSizeFrct = 26 Then
                vp_TopSizeFrct = vp_TopSizeFrct / 2
                vp_BotSizeFrct = vp_BotSizeFrct / 2
            End If
            If vp_TopSizeFrct = 24 Then
                vp_TopSizeFrct = vp_TopSizeFrct / 2
                vp_BotSizeFrct = vp_BotSizeFrct / 2
            End If
            If vp_TopSizeFrct = 22 Then
                vp_TopSizeFrct = vp_TopSizeFrct / 2
                vp_BotSizeFrct = vp_BotSizeFrct / 2
            End If
            If vp_TopSizeFrct = 20 Then
                vp_TopSizeFrct = vp_TopSizeFrct / 2
                vp_BotSizeFrct = vp_BotSizeFrct / 2
            End If
            If vp_TopSizeFrct = 18 Then
                vp_TopSizeFrct = vp_TopSizeFrct / 2
                vp_BotSizeFrct = vp_BotSizeFrct / 2
            End If
            If vp_TopSizeFrct = 16 Then
                vp_TopSizeFrct = vp_TopSizeFrct / 2
                vp_BotSizeFrct = vp_BotSizeFrct / 2
            End If
            If vp_TopSizeFrct = 14 Then
                vp_TopSizeFrct = vp_TopSizeFrct / 2
                vp_BotSizeFrct = vp_BotSizeFrct / 2
            End If
            If vp_TopSizeFrct = 12 Then
                vp_TopSizeFrct = vp_TopSizeFrct / 2
                vp_BotSizeFrct = vp_BotSizeFrct / 2
            End If
            If vp_TopSizeFrct = 10 Then
                vp_TopSizeFrct = vp_TopSizeFrct / 2
                vp_BotSizeFrct = vp_BotSizeFrct / 2
            End If
            If vp_TopSizeFrct = 8 Then
                vp_TopSizeFrct = vp_TopSizeFrct / 2
                vp_BotSizeFrct = vp_BotSizeFrct / 2
            End If
            If vp_TopSizeFrct = 6 Then
                vp_TopSizeFrct = vp_TopSizeFrct / 2
                vp_BotSizeFrct = vp_BotSizeFrct / 2
            End If
            If vp_TopSizeFrct = 4 Then
                vp_TopSizeFrct = vp_TopSizeFrct / 2
                vp_BotSizeFrct = vp_BotSizeFrct / 2
            End If
            If vp_TopSizeFrct = 2 Then
                vp_TopSizeFrct = vp_TopSizeFrct / 2
                vp_BotSizeFrct = vp_BotSizeFrct / 2
            End If
        End If

        ' Sixteenths are halved in the same descending way, so 12/16 goes to 6/8 and then to 3/4.
        If vp_BotSizeFrct = 16 Then
            If vp_TopSizeFrct = 14 Then
                vp_TopSizeFrct = vp_TopSizeFrct / 2
                vp_BotSizeFrct = vp_BotSizeFrct / 2
            End If
            If vp_TopSizeFrct = 12 Then
                vp_TopSizeFrct = vp_TopSizeFrct / 2
                vp_BotSizeFrct = vp_BotSizeFrct / 2
            End If
            If vp_TopSizeFrct = 10 Then
                vp_TopSizeFrct = vp_TopSizeFrct / 2
                vp_BotSizeFrct = vp_BotSizeFrct / 2
            End If
            If vp_TopSizeFrct = 8 Then
                vp_TopSizeFrct = vp_TopSizeFrct / 2
                vp_BotSizeFrct = vp_BotSizeFrct / 2
            End If
            If vp_TopSizeFrct = 6 Then
                vp_TopSizeFrct = vp_TopSizeFrct / 2
                vp_BotSizeFrct = vp_BotSizeFrct / 2
            End If
            If vp_TopSizeFrct = 4 Then
                vp_TopSizeFrct = vp_TopSizeFrct / 2
                vp_BotSizeFrct = vp_BotSizeFrct / 2
            End If
            If vp_TopSizeFrct = 2 Then
                vp_TopSizeFrct = vp_TopSizeFrct / 2
                vp_BotSizeFrct = vp_BotSizeFrct / 2
            End If
        End If

        ' For eighths, 6/8 becomes 3/4. 4/8 becomes 2/4 and then 1/2, because the check for 2
        ' follows the check for 4.
        If vp_BotSizeFrct = 8 Then
            If vp_TopSizeFrct = 6 Then
                vp_TopSizeFrct = vp_TopSizeFrct / 2
                vp_BotSizeFrct = vp_BotSizeFrct / 2
            End If
            If vp_TopSizeFrct = 4 Then
                vp_TopSizeFrct = vp_TopSizeFrct / 2
                vp_BotSizeFrct = vp_BotSizeFrct / 2
            End If
            If vp_TopSizeFrct = 2 Then
                vp_TopSizeFrct = vp_TopSizeFrct / 2
                vp_BotSizeFrct = vp_BotSizeFrct / 2
            End If
        End If

        ' Quarters can only reduce 2/4 to 1/2.
        If vp_BotSizeFrct = 4 Then
            If vp_TopSizeFrct = 2 Then
                vp_TopSizeFrct = vp_TopSizeFrct / 2
                vp_BotSizeFrct = vp_BotSizeFrct / 2
            End If
        End If

        ' A whole-inch sum, such as 3/4 + 1/4 after its carry, is cleared to 0/0. Callers
        ' therefore see no fraction, and SetSizeMatDef leaves the fraction out of the comment.
        If vp_BotSizeFrct = 0 Or vp_TopSizeFrct = 0 Then
            vp_TopSizeFrct = 0
            vp_BotSizeFrct = 0
        End If

        Return v_Ret

    End Function

End Class
