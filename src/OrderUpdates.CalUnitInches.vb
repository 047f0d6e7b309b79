Imports System.Data

Partial Public Class OrderUpdates
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Reads the piece's sizes and cut settings from the shared value slots and derives a unit-inch
    ''' size. For a square shape it then works out an area; for any other shape it looks up a width
    ''' value in UnitInches. For a cut type other than "000" on a non-square shape it also finds a
    ''' chop figure in ChopMatrix, divided by that width value. The results go back through slots 20
    ''' to 23.
    ''' </summary>
    Private Sub pp_CalUnitInches()

        Dim vl_cLength As Short = 0     'Length of Parts
        Dim vl_cWidth As Short = 0      'Width of Parts
        Dim vl_cAlC01 As Short = 0      'Alters to Parts Length Decrease
        Dim vl_cAlC02 As Short = 0      'Alters to Parts Length Increase
        Dim vl_cAlC03 As Short = 0      'Alters to Parts Width Decrease
        Dim vl_cAlC04 As Short = 0      'Alters to Parts Width Increase
        ' Decimal locals start at 0 in Visual Basic, so when a divisor below is zero or negative
        ' its share of the allowance stays 0 and adds nothing.
        Dim vl_dLenDec As Decimal       'Accumulated Alters Length Decrease 
        Dim vl_dLenInc As Decimal       'Accumulated Alters Length Increase
        Dim vl_cUnitInches As Short = 0 'Converted UnitInches from LxlxWid
        Dim vl_dWUnitInches As Decimal  'Converted W/ UnitInches
        Dim vl_cUInches As Short        'Unit Inches to Convert Wth and UnitInches
        Dim vl_cWUnitInches As String   'Matrix W/ Unit Inches


        ' Refresh repaints the title at once, since the table lookups below run on the UI thread
        ' and the form would not redraw until they finish.
        UpdTitle.Text = "Calculating Unit Inches"
        UpdTitle.Refresh()

        ' Reset before any branch, so a call that skips the chop lookup, such as a square shape or
        ' cut type "000", hands back "0.00" rather than the previous call's figure.
        vp_cReturnPrice = "0.00"    'Initialize ReturnPrice value
        ' Stays "0.00" for a non-square shape when the UnitInches search passes 160 without a
        ' matching row.
        vl_cWUnitInches = "0.00"    'Initialize return value on not found

        ' TryParse sets the target to 0 when the slot text is not a whole number in the Short
        ' range, so blank or bad entries count as 0 instead of throwing.
        Short.TryParse(Main.f_ReturnValuesC(20, 1), vl_cLength)
        Short.TryParse(Main.f_ReturnValuesC(21, 1), vl_cWidth)
        Short.TryParse(Main.f_ReturnValuesC(22, 1), vl_cAlC01)
        Short.TryParse(Main.f_ReturnValuesC(23, 1), vl_cAlC02)
        Short.TryParse(Main.f_ReturnValuesC(24, 1), vl_cAlC03)
        Short.TryParse(Main.f_ReturnValuesC(25, 1), vl_cAlC04)

        ' "000" and "Square" are compared as exact strings to choose the branches, and the cut
        ' area is matched against trimmed SelOptions names.
        Dim vl_cCutType As String = Trim(Main.f_ReturnValuesC(26, 1))
        Dim vl_cCutArea As String = Trim(Main.f_ReturnValuesC(27, 1))
        Dim vl_cShapeID As String = Trim(Main.f_ReturnValuesC(28, 1))

        'Calculate UnitInches for Rectangle
        vl_cUnitInches = vl_cLength + vl_cAlC02

        ' The "/" operator divides as floating point, so Width 8 over AlC01 16 gives 0.5, not 0.
        If vl_cAlC01 > 0 Then
            vl_dLenDec = vl_cWidth / vl_cAlC01
        End If

        If vl_cAlC04 > 0 Then
            vl_dLenInc = vl_cAlC03 / vl_cAlC04
        End If

        ' Example: Length 20 plus AlC02 4 gives 24; 8/16 = 0.5 plus AlC03 1 over AlC04 4 = 0.25
        ' sums to 0.75, which is above 0 but not above 1, so one inch is added for 25.
        vl_dLenDec = vl_dLenDec + vl_dLenInc

        ' Any combined fraction above 1 adds exactly 2, so 1.1 and 9.0 both add two inches.
        If vl_dLenDec > 1 Then
            vl_cUnitInches = vl_cUnitInches + 2
        ElseIf vl_dLenDec > 0 Then
            vl_cUnitInches = vl_cUnitInches + 1
        End If

        'Assigne UnitInches to the lowest 3 inches UI
        If vl_cUnitInches < 3 Then vl_cUnitInches = 3
        ' With the floor above, the size stays within 3 to 160, the same range the UnitInches
        ' search later walks through.
        If vl_cUnitInches > 160 Then vl_cUnitInches = 160
        ' vl_cUInches keeps this rectangle size for the UnitInches search even when the glass pass
        ' below replaces vl_cUnitInches.
        vl_cUInches = vl_cUnitInches

        ' The glass pass runs under the same test that later gates the chop lookup, so
        ' vl_cUnitInches is always snapped when the chop table reads it.
        If vl_cCutType <> "000" And vl_cShapeID <> "Square" Then

            'Calculate UnitInches for in-line glass
            vl_cUnitInches = vl_cLength + vl_cAlC02
            ' Cleared because vl_dLenDec still holds the rectangle pass's sum, which a skipped
            ' division would otherwise carry over.
            vl_dLenDec = 0
            vl_dLenInc = 0

            If vl_cAlC01 > 0 Then
                vl_dLenDec = vl_cWidth / vl_cAlC01
            End If

            If vl_cAlC04 > 0 Then
                vl_dLenInc = vl_cAlC03 / vl_cAlC04
            End If

            vl_dLenDec = vl_dLenDec + vl_dLenInc

            ' Rounds more gently than the rectangle pass: a sum above 1 adds one inch and is
            ' halved, then anything above 0.5 adds one more. Sum 1.5 adds 1, halves to 0.75 and
            ' adds 1 more; sum 0.75 adds 1; sum 0.4 adds nothing.
            If vl_dLenDec > 1 Then
                vl_cUnitInches = vl_cUnitInches + 1
                vl_dLenDec = vl_dLenDec / 2
            End If

            If vl_dLenDec > 0.5 Then vl_cUnitInches = vl_cUnitInches + 1

            'Assigne UnitInches to the lowest even UI
            If vl_cUnitInches < 18 Then vl_cUnitInches = 18
            ' After the 18 to 144 clamp, the lines below raise the size to the next allowed value:
            ' even numbers 18 to 44, then steps of 4 up to 72, then steps of 6 up to 144. Those 33
            ' values are exactly the chop Select's cases. Example: 25 becomes 26, 45 becomes 48,
            ' 73 becomes 78.
            If vl_cUnitInches > 144 Then vl_cUnitInches = 144

            If vl_cUnitInches = 19 Then vl_cUnitInches = 20
            If vl_cUnitInches = 21 Then vl_cUnitInches = 22
            If vl_cUnitInches = 23 Then vl_cUnitInches = 24
            If vl_cUnitInches = 25 Then vl_cUnitInches = 26
            If vl_cUnitInches = 27 Then vl_cUnitInches = 28
            If vl_cUnitInches = 29 Then vl_cUnitInches = 30
            If vl_cUnitInches = 31 Then vl_cUnitInches = 32
            If vl_cUnitInches = 33 Then vl_cUnitInches = 34
            If vl_cUnitInches = 35 Then vl_cUnitInches = 36
            If vl_cUnitInches = 37 Then vl_cUnitInches = 38
            If vl_cUnitInches = 39 Then vl_cUnitInches = 40
            If vl_cUnitInches = 41 Then vl_cUnitInches = 42
            If vl_cUnitInches = 43 Then vl_cUnitInches = 44
            ' Each test reads the value left by earlier lines, but a raised value never falls
            ' inside a later range, so a size moves at most once.
            If vl_cUnitInches > 44 And vl_cUnitInches < 49 Then vl_cUnitInches = 48
            If vl_cUnitInches > 48 And vl_cUnitInches < 53 Then vl_cUnitInches = 52
            If vl_cUnitInches > 52 And vl_cUnitInches < 57 Then vl_cUnitInches = 56
            If vl_cUnitInches > 56 And vl_cUnitInches < 61 Then vl_cUnitInches = 60
            If vl_cUnitInches > 60 And vl_cUnitInches < 65 Then vl_cUnitInches = 64
            If vl_cUnitInches > 64 And vl_cUnitInches < 69 Then vl_cUnitInches = 68
            If vl_cUnitInches > 68 And vl_cUnitInches < 73 Then vl_cUnitInches = 72
            If vl_cUnitInches > 72 And vl_cUnitInches < 79 Then vl_cUnitInches = 78
            If vl_cUnitInches > 78 And vl_cUnitInches < 85 Then vl_cUnitInches = 84
            If vl_cUnitInches > 84 And vl_cUnitInches < 91 Then vl_cUnitInches = 90
            If vl_cUnitInches > 90 And vl_cUnitInches < 97 Then vl_cUnitInches = 96
            If vl_cUnitInches > 96 And vl_cUnitInches < 103 Then vl_cUnitInches = 102
            If vl_cUnitInches > 102 And vl_cUnitInches < 109 Then vl_cUnitInches = 108
            If vl_cUnitInches > 108 And vl_cUnitInches < 115 Then vl_cUnitInches = 114
            If vl_cUnitInches > 114 And vl_cUnitInches < 121 Then vl_cUnitInches = 120
            If vl_cUnitInches > 120 And vl_cUnitInches < 127 Then vl_cUnitInches = 126
            If vl_cUnitInches > 126 And vl_cUnitInches < 133 Then vl_cUnitInches = 132
            If vl_cUnitInches > 132 And vl_cUnitInches < 139 Then vl_cUnitInches = 138
            ' Anything from 139 up goes to 144, the clamp ceiling.
            If vl_cUnitInches > 138 Then vl_cUnitInches = 144

        End If

        Dim vl_cWth As Integer = 1

        ' For a square the result is an area: one side is Length plus Width/AlC01, the other is
        ' AlC02 plus AlC03/AlC04, and their product is divided by 144. Example: Length 24 and
        ' AlC02 18 with no other allowances give 432/144 = 3.00.
        If vl_cShapeID = "Square" Then

            'Calculate UnitInches for Square
            Dim vl_cSquareInches As Decimal = 0
            ' Both accumulators are reused as the two sides, so the fractions from the earlier
            ' passes must be cleared.
            vl_dLenDec = 0
            vl_dLenInc = 0

            'Add Pre-Opening to Lenght and Width
            If vl_cAlC01 > 0 Then
                vl_dLenDec = vl_cWidth / vl_cAlC01
            End If
            If vl_cAlC04 > 0 Then
                vl_dLenInc = vl_cAlC03 / vl_cAlC04
            End If

            vl_dLenDec = vl_dLenDec + vl_cLength

            vl_dLenInc = vl_dLenInc + vl_cAlC02

            'Calculate UnitInches
            vl_cSquareInches = (vl_dLenDec * vl_dLenInc) / 144

            ' Any product under 144 still reports 1.00.
            If vl_cSquareInches < 1 Then vl_cSquareInches = 1

            ' "N" gives two decimals with the current culture's group separator, such as
            ' "1,234.50" under en-US.
            vl_cWUnitInches = vl_cSquareInches.ToString("N")

        Else

            'Retrieve Option Value for Cut Type
            SelOptionsTableAdapter.FillByTypeID(SystemDataSet.SelOptions, "05")

            ' If no option name equals the cut area, this stays empty, no Case matches, and the
            ' width value stays 0, so the result is "0.00" once a UnitInches row is found.
            Dim vl_cSelID As String = ""
            Dim vl_dtSelOptions As DataTable = SystemDataSet.SelOptions

            For Each vl_drSelOptions In vl_dtSelOptions.Rows
                ' Exit For keeps the first matching row when option names repeat.
                If vl_drSelOptions.c_typeid = "05" And Trim(vl_drSelOptions.c_selname) = vl_cCutArea Then
                    vl_cSelID = vl_drSelOptions.c_codeid
                    Exit For
                End If
            Next

            'Retrieve WthUnitInches
            UnitInchesTableAdapter.Fill(SystemDataSet.UnitInches)
            Dim vl_dtUnitInches As DataTable = SystemDataSet.UnitInches
            Dim vl_lDataFound As Boolean = False

            ' Searches upward from the rectangle size: if no row's c_ui equals vl_cUInches, the
            ' whole table is scanned again for the next size, until a row matches or the size
            ' passes 160.
            While vl_lDataFound = False
                For Each vl_drUnitInches In vl_dtUnitInches.Rows
                    If vl_drUnitInches.c_ui = vl_cUInches Then
                        Select Case vl_cSelID
                            Case "001" : vl_dWUnitInches = vl_drUnitInches.c_wth001
                            Case "002" : vl_dWUnitInches = vl_drUnitInches.c_wth002
                            Case "003" : vl_dWUnitInches = vl_drUnitInches.c_wth003
                            Case "004" : vl_dWUnitInches = vl_drUnitInches.c_wth004
                            Case "005" : vl_dWUnitInches = vl_drUnitInches.c_wth005
                            Case "006" : vl_dWUnitInches = vl_drUnitInches.c_wth006
                            Case "007" : vl_dWUnitInches = vl_drUnitInches.c_wth007
                            Case "008" : vl_dWUnitInches = vl_drUnitInches.c_wth008
                            Case "009" : vl_dWUnitInches = vl_drUnitInches.c_wth009
                            Case "010" : vl_dWUnitInches = vl_drUnitInches.c_wth010
                            Case "011" : vl_dWUnitInches = vl_drUnitInches.c_wth011
                            Case "012" : vl_dWUnitInches = vl_drUnitInches.c_wth012
                            Case "013" : vl_dWUnitInches = vl_drUnitInches.c_wth013
                            Case "014" : vl_dWUnitInches = vl_drUnitInches.c_wth014
                            Case "015" : vl_dWUnitInches = vl_drUnitInches.c_wth015
                            Case "016" : vl_dWUnitInches = vl_drUnitInches.c_wth016
                            Case "017" : vl_dWUnitInches = vl_drUnitInches.c_wth017
                            Case "018" : vl_dWUnitInches = vl_drUnitInches.c_wth018
                            Case "019" : vl_dWUnitInches = vl_drUnitInches.c_wth019
                            Case "020" : vl_dWUnitInches = vl_drUnitInches.c_wth020
                            Case "021" : vl_dWUnitInches = vl_drUnitInches.c_wth021
                            Case "022" : vl_dWUnitInches = vl_drUnitInches.c_wth022
                            Case "023" : vl_dWUnitInches = vl_drUnitInches.c_wth023
                            Case "024" : vl_dWUnitInches = vl_drUnitInches.c_wth024
                            Case "025" : vl_dWUnitInches = vl_drUnitInches.c_wth025
                            Case "026" : vl_dWUnitInches = vl_drUnitInches.c_wth026
                            Case "027" : vl_dWUnitInches = vl_drUnitInches.c_wth027
                            Case "028" : vl_dWUnitInches = vl_drUnitInches.c_wth028
                            Case "029" : vl_dWUnitInches = vl_drUnitInches.c_wth029
                            Case "030" : vl_dWUnitInches = vl_drUnitInches.c_wth030
                            Case "031" : vl_dWUnitInches = vl_drUnitInches.c_wth031
                            Case "032" : vl_dWUnitInches = vl_drUnitInches.c_wth032
                            Case "033" : vl_dWUnitInches = vl_drUnitInches.c_wth033
                            Case "034" : vl_dWUnitInches = vl_drUnitInches.c_wth034
                            Case "035" : vl_dWUnitInches = vl_drUnitInches.c_wth035
                            Case "036" : vl_dWUnitInches = vl_drUnitInches.c_wth036
                            Case "037" : vl_dWUnitInches = vl_drUnitInches.c_wth037
                            Case "038" : vl_dWUnitInches = vl_drUnitInches.c_wth038
                            Case "039" : vl_dWUnitInches = vl_drUnitInches.c_wth039
                            Case "040" : vl_dWUnitInches = vl_drUnitInches.c_wth040
                            Case "041" : vl_dWUnitInches = vl_drUnitInches.c_wth041
                            Case "042" : vl_dWUnitInches = vl_drUnitInches.c_wth042
                            Case "043" : vl_dWUnitInches = vl_drUnitInches.c_wth043
                            Case "044" : vl_dWUnitInches = vl_drUnitInches.c_wth044
                            Case "045" : vl_dWUnitInches = vl_drUnitInches.c_wth045
                            Case "046" : vl_dWUnitInches = vl_drUnitInches.c_wth046
                            Case "047" : vl_dWUnitInches = vl_drUnitInches.c_wth047
                            Case "048" : vl_dWUnitInches = vl_drUnitInches.c_wth048
                            Case "049" : vl_dWUnitInches = vl_drUnitInches.c_wth049
                            Case "050" : vl_dWUnitInches = vl_drUnitInches.c_wth050
                            Case "051" : vl_dWUnitInches = vl_drUnitInches.c_wth051
                            Case "052" : vl_dWUnitInches = vl_drUnitInches.c_wth052
                            Case "053" : vl_dWUnitInches = vl_drUnitInches.c_wth053
                            Case "054" : vl_dWUnitInches = vl_drUnitInches.c_wth054
                            Case "055" : vl_dWUnitInches = vl_drUnitInches.c_wth055
                            Case "056" : vl_dWUnitInches = vl_drUnitInches.c_wth056
                        End Select

                        vl_lDataFound = True

                        ' When AlC02 is 0 the table value is halved, so 3.50 becomes 1.75.
                        If vl_cAlC02 = 0 Then vl_dWUnitInches = vl_dWUnitInches / 2

                        ' Only the text is formatted; the unrounded Decimal stays in
                        ' vl_dWUnitInches for the chop division.
                        vl_cWUnitInches = vl_dWUnitInches.ToString("N")

                        Exit For
                    End If
                Next

                ' After a match the loop ends here, so the size later passed in slot 22 is the
                ' c_ui that matched. When nothing matches, it ends at 161.
                If vl_lDataFound Then Exit While
                vl_cUInches += 1

                If vl_cUInches > 160 Then Exit While
            End While

        End If

        ' Same test as the glass pass, so vl_cUnitInches is one of the 33 snapped sizes here.
        If vl_cCutType <> "000" And vl_cShapeID <> "Square" Then

            'Retrieve Chop Inches
            ChopMatrixTableAdapter.Fill(SystemDataSet.ChopMatrix)
            Dim vl_dtChopMatrix As DataTable = SystemDataSet.ChopMatrix
            Dim vl_dChopInches As Decimal = 0

            ' If no row carries this cut type, the loop ends without touching vp_cReturnPrice,
            ' which keeps "0.00".
            For Each vl_drChopMatrix In vl_dtChopMatrix.Rows
                ' Here c_ui is matched against the cut type code, not a size, and the first
                ' matching row is used.
                If vl_drChopMatrix.c_ui = vl_cCutType Then
                    Select Case vl_cUnitInches
                        Case 18 : vl_dChopInches = vl_drChopMatrix.c_wth001
                        Case 20 : vl_dChopInches = vl_drChopMatrix.c_wth002
                        Case 22 : vl_dChopInches = vl_drChopMatrix.c_wth003
                        Case 24 : vl_dChopInches = vl_drChopMatrix.c_wth004
                        Case 26 : vl_dChopInches = vl_drChopMatrix.c_wth005
                        Case 28 : vl_dChopInches = vl_drChopMatrix.c_wth006
                        Case 30 : vl_dChopInches = vl_drChopMatrix.c_wth007
                        Case 32 : vl_dChopInches = vl_drChopMatrix.c_wth008
                        Case 34 : vl_dChopInches = vl_drChopMatrix.c_wth009
                        Case 36 : vl_dChopInches = vl_drChopMatrix.c_wth010
                        Case 38 : vl_dChopInches = vl_drChopMatrix.c_wth011
                        Case 40 : vl_dChopInches = vl_drChopMatrix.c_wth012
                        Case 42 : vl_dChopInches = vl_drChopMatrix.c_wth013
                        Case 44 : vl_dChopInches = vl_drChopMatrix.c_wth014
                        Case 48 : vl_dChopInches = vl_drChopMatrix.c_wth015
                        Case 52 : vl_dChopInches = vl_drChopMatrix.c_wth016
                        Case 56 : vl_dChopInches = vl_drChopMatrix.c_wth017
                        Case 60 : vl_dChopInches = vl_drChopMatrix.c_wth018
                        Case 64 : vl_dChopInches = vl_drChopMatrix.c_wth019
                        Case 68 : vl_dChopInches = vl_drChopMatrix.c_wth020
                        Case 72 : vl_dChopInches = vl_drChopMatrix.c_wth021
                        Case 78 : vl_dChopInches = vl_drChopMatrix.c_wth022
                        Case 84 : vl_dChopInches = vl_drChopMatrix.c_wth023
                        Case 90 : vl_dChopInches = vl_drChopMatrix.c_wth024
                        Case 96 : vl_dChopInches = vl_drChopMatrix.c_wth025
                        Case 102 : vl_dChopInches = vl_drChopMatrix.c_wth026
                        Case 108 : vl_dChopInches = vl_drChopMatrix.c_wth027
                        Case 114 : vl_dChopInches = vl_drChopMatrix.c_wth028
                        Case 120 : vl_dChopInches = vl_drChopMatrix.c_wth029
                        Case 126 : vl_dChopInches = vl_drChopMatrix.c_wth030
                        Case 132 : vl_dChopInches = vl_drChopMatrix.c_wth031
                        Case 138 : vl_dChopInches = vl_drChopMatrix.c_wth032
                        Case 144 : vl_dChopInches = vl_drChopMatrix.c_wth033
                    End Select

                    ' The chop amount is divided by the width value only when both are positive.
                    ' Example: 12.00 over 4.00 gives 3.00. A zero width value, as when no option
                    ' or UnitInches row matched, leaves the raw chop amount.
                    If vl_dWUnitInches > 0 And vl_dChopInches > 0 Then
                        vl_dChopInches = vl_dChopInches / vl_dWUnitInches
                    End If

                    vp_cReturnPrice = vl_dChopInches.ToString("N")

                    Exit For
                End If
                vl_cWth += 1
            Next

        End If

        ' Slot 20 gets the width value or square area, and 21 gets the chop figure. Slot 22 gets
        ' the searched size, and 23 the rectangle or snapped glass size. "N0" writes the sizes as
        ' whole numbers.
        Main.p_PassValuesC(20, vl_cWUnitInches)
        Main.p_PassValuesC(21, vp_cReturnPrice)
        Main.p_PassValuesC(22, vl_cUInches.ToString("N0"))
        Main.p_PassValuesC(23, vl_cUnitInches.ToString("N0"))

    End Sub

End Class
