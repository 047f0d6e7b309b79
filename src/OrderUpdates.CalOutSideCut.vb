Partial Class OrderUpdates
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Works out the unit-inch value and the chop price per unit inch for the current order line.
    ''' It reads its inputs from slots 22, 23, 26, 27 and 28 of f_ReturnValuesC and writes its
    ''' results to slots 20 to 23 through p_PassValuesC. The caller needs to read those four slots
    ''' after this returns.
    ''' </summary>
    Private Sub pp_CalOutSideCut()
        ' Refresh repaints the status label right away, so the message shows before the table
        ' fills below hold the UI thread.
        UpdTitle.Text = "Calculating Unit Inches"
        UpdTitle.Refresh()
        Dim y_InSize As Int16 = 00
        Dim y_In1 As Decimal = 0.0
        ' The price starts at zero, so a skipped or unmatched chop lookup still passes back a zero
        ' price rather than a value left over from an earlier call.
        vp_cReturnPrice = CDec("0.00")
        Dim y_UnitInches As String = "0.00"
        Dim i_Size As Int16 = 0
        ' Slot 22 holds the size used for the unit-inch lookup and slot 23 holds the length used
        ' for the chop lookup. If TryParse fails it sets the value to 0, so blank or non-numeric
        ' text becomes size 0 rather than raising an error.
        Int16.TryParse(f_ReturnValuesC(22, 1), i_Size)
        Int16.TryParse(f_ReturnValuesC(23, 1), y_InSize)
        ' The three codes are trimmed because they are compared exactly below. The edge code "000"
        ' turns off rounding and the chop lookup, and a sheet of "Square" turns off both lookups.
        Dim c_EdgeUi As String = Trim(f_ReturnValuesC(26, 1))
        Dim c_Sheetui As String = Trim(f_ReturnValuesC(27, 1))
        Dim c_Sheet As String = Trim(f_ReturnValuesC(28, 1))
        ' Both sizes get the same outside-cut allowance before any rounding or lookup, so the
        ' tables are always searched with the adjusted sizes.
        y_InSize = y_InSize + v_cOutSideCut
        i_Size = i_Size + v_cOutSideCut
        ' Only the unit-inch size has an upper cap here. It has no lower bound, and 160 is also
        ' the point where the upward search below gives up.
        If i_Size > 160 Then
            i_Size = 160
        End If
        ' The chain below rounds the adjusted length up to a standard cut length. Lengths are
        ' clamped to 18..144, odd lengths up to 43 step up to the next even number, lengths 45..72
        ' go up in steps of 4, and lengths above 72 go up in steps of 6. For example, 47 becomes
        ' 48, 73 becomes 78 and 140 becomes 144. Each value ends at the top of its range, and no
        ' later test matches that top, so every length changes at most once. Every result is one
        ' of the cases in the chop Select Case further down.
        If Not c_EdgeUi = "000" And Not c_Sheet = "Square" Then
            If y_InSize < 18 Then
                y_InSize = 18
            End If
            If y_InSize > 144 Then
                y_InSize = 144
            End If
            If y_InSize = 19 Then
                y_InSize = 20
            End If
            If y_InSize = 21 Then
                y_InSize = 22
            End If
            If y_InSize = 23 Then
                y_InSize = 24
            End If
            If y_InSize = 25 Then
                y_InSize = 26
            End If
            If y_InSize = 27 Then
                y_InSize = 28
            End If
            If y_InSize = 29 Then
                y_InSize = 30
            End If
            If y_InSize = 31 Then
                y_InSize = 32
            End If
            If y_InSize = 33 Then
                y_InSize = 34
            End If
            If y_InSize = 35 Then
                y_InSize = 36
            End If
            If y_InSize = 37 Then
                y_InSize = 38
            End If
            If y_InSize = 39 Then
                y_InSize = 40
            End If
            If y_InSize = 41 Then
                y_InSize = 42
            End If
            If y_InSize = 43 Then
                y_InSize = 44
            End If
            ' From here the tests are ranges rather than single values. An exact boundary such as
            ' 48 or 52 falls in its own range and is left unchanged.
            If y_InSize > 44 And y_InSize < 49 Then
                y_InSize = 48
            End If
            If y_InSize > 48 And y_InSize < 53 Then
                y_InSize = 52
            End If
            If y_InSize > 52 And y_InSize < 57 Then
                y_InSize = 56
            End If
            If y_InSize > 56 And y_InSize < 61 Then
                y_InSize = 60
            End If
            If y_InSize > 60 And y_InSize < 65 Then
                y_InSize = 64
            End If
            If y_InSize > 64 And y_InSize < 69 Then
                y_InSize = 68
            End If
            If y_InSize > 68 And y_InSize < 73 Then
                y_InSize = 72
            End If
            If y_InSize > 72 And y_InSize < 79 Then
                y_InSize = 78
            End If
            If y_InSize > 78 And y_InSize < 85 Then
                y_InSize = 84
            End If
            If y_InSize > 84 And y_InSize < 91 Then
                y_InSize = 90
            End If
            If y_InSize > 90 And y_InSize < 97 Then
                y_InSize = 96
            End If
            If y_InSize > 96 And y_InSize < 103 Then
                y_InSize = 102
            End If
            If y_InSize > 102 And y_InSize < 109 Then
                y_InSize = 108
            End If
            If y_InSize > 108 And y_InSize < 115 Then
                y_InSize = 114
            End If
            If y_InSize > 114 And y_InSize < 121 Then
                y_InSize = 120
            End If
            If y_InSize > 120 And y_InSize < 127 Then
                y_InSize = 126
            End If
            If y_InSize > 126 And y_InSize < 133 Then
                y_InSize = 132
            End If
            If y_InSize > 132 And y_InSize < 139 Then
                y_InSize = 138
            End If
            ' This test catches 139..144 and lifts them to 144. Values above 144 were already
            ' clamped at the top of the chain.
            If y_InSize > 138 Then
                y_InSize = 144
            End If
        End If
        ' iLoop only counts chop rows that are passed over, and nothing below reads it.
        Dim iLoop As Integer = 1
        ' The unit-inch lookup needs only a non-square sheet. It does not check the edge code, so
        ' it can run when the chop lookup is skipped.
        If Not c_Sheet = "Square" Then
            ' FillByTypeID reloads the SelOptions table with type "05" rows. The loop then takes
            ' the code of the first row whose trimmed name equals the sheet code. If nothing
            ' matches, y_Mat stays empty, no material column is chosen, and the unit-inch value
            ' stays 0.
            Me.SelOptionsTableAdapter.FillByTypeID(Me.SystemDataSet.SelOptions, "05")
            Dim dtVaWrap As DataTable = SystemDataSet.SelOptions
            Dim y_Mat As String = ""
            ' The loop variable has no declared type, so each row's fields are reached by late
            ' binding. A renamed column fails only at run time.
            For Each rowSO In dtVaWrap.Rows
                If rowSO.c_typeid = "05" And Trim(rowSO.c_selname) = c_Sheetui Then
                    y_Mat = rowSO.c_codeid
                    Exit For
                End If
            Next

            ' Each material code "001".."056" picks the matching c_wthNNN column of the UnitInches
            ' row for that size. A code outside that range leaves the value at 0.
            Me.UnitInchesTableAdapter.Fill(Me.SystemDataSet.UnitInches)
            Dim dtUnitInches As DataTable
            dtUnitInches = Me.SystemDataSet.UnitInches
            Dim yStatus As Boolean = False
            ' If no row has exactly the current size, the search moves up one size at a time and
            ' scans all rows again. It stops at the first size that matches or after it passes
            ' 160, so a gap in the table returns the next larger size's value. If nothing matches
            ' up to 160, the value stays "0.00".
            While yStatus = False
                For Each rowUi In dtUnitInches.Rows
                    If rowUi.c_ui = i_Size Then
                        Select Case y_Mat
                            Case "001"
                                y_In1 = rowUi.c_wth001
                            Case "002"
                                y_In1 = rowUi.c_wth002
                            Case "003"
                                y_In1 = rowUi.c_wth003
                            Case "004"
                                y_In1 = rowUi.c_wth004
                            Case "005"
                                y_In1 = rowUi.c_wth005
                            Case "006"
                                y_In1 = rowUi.c_wth006
                            Case "007"
                                y_In1 = rowUi.c_wth007
                            Case "008"
                                y_In1 = rowUi.c_wth008
                            Case "009"
                                y_In1 = rowUi.c_wth009
                            Case "010"
                                y_In1 = rowUi.c_wth010
                            Case "011"
                                y_In1 = rowUi.c_wth011
                            Case "012"
                                y_In1 = rowUi.c_wth012
                            Case "013"
                                y_In1 = rowUi.c_wth013
                            Case "014"
                                y_In1 = rowUi.c_wth014
                            Case "015"
                                y_In1 = rowUi.c_wth015
                            Case "016"
                                y_In1 = rowUi.c_wth016
                            Case "017"
                                y_In1 = rowUi.c_wth017
                            Case "018"
                                y_In1 = rowUi.c_wth018
                            Case "019"
                                y_In1 = rowUi.c_wth019
                            Case "020"
                                y_In1 = rowUi.c_wth020
                            Case "021"
                                y_In1 = rowUi.c_wth021
                            Case "022"
                                y_In1 = rowUi.c_wth022
                            Case "023"
                                y_In1 = rowUi.c_wth023
                            Case "024"
                                y_In1 = rowUi.c_wth024
                            Case "025"
                                y_In1 = rowUi.c_wth025
                            Case "026"
                                y_In1 = rowUi.c_wth026
                            Case "027"
                                y_In1 = rowUi.c_wth027
                            Case "028"
                                y_In1 = rowUi.c_wth028
                            Case "029"
                                y_In1 = rowUi.c_wth029
                            Case "030"
                                y_In1 = rowUi.c_wth030
                            Case "031"
                                y_In1 = rowUi.c_wth031
                            Case "032"
                                y_In1 = rowUi.c_wth032
                            Case "033"
                                y_In1 = rowUi.c_wth033
                            Case "034"
                                y_In1 = rowUi.c_wth034
                            Case "035"
                                y_In1 = rowUi.c_wth035
                            Case "036"
                                y_In1 = rowUi.c_wth036
                            Case "037"
                                y_In1 = rowUi.c_wth037
                            Case "038"
                                y_In1 = rowUi.c_wth038
                            Case "039"
                                y_In1 = rowUi.c_wth039
                            Case "040"
                                y_In1 = rowUi.c_wth040
                            Case "041"
                                y_In1 = rowUi.c_wth041
                            Case "042"
                                y_In1 = rowUi.c_wth042
                            Case "043"
                                y_In1 = rowUi.c_wth043
                            Case "044"
                                y_In1 = rowUi.c_wth044
                            Case "045"
                                y_In1 = rowUi.c_wth045
                            Case "046"
                                y_In1 = rowUi.c_wth046
                            Case "047"
                                y_In1 = rowUi.c_wth047
                            Case "048"
                                y_In1 = rowUi.c_wth048
                            Case "049"
                                y_In1 = rowUi.c_wth049
                            Case "050"
                                y_In1 = rowUi.c_wth050
                            Case "051"
                                y_In1 = rowUi.c_wth051
                            Case "052"
                                y_In1 = rowUi.c_wth052
                            Case "053"
                                y_In1 = rowUi.c_wth053
                            Case "054"
                                y_In1 = rowUi.c_wth054
                            Case "055"
                                y_In1 = rowUi.c_wth055
                            Case "056"
                                y_In1 = rowUi.c_wth056
                        End Select
                        yStatus = True
                        ' The "N" format gives two decimals with the current culture's separators.
                        ' For example, 12.5 becomes "12.50".
                        y_UnitInches = y_In1.ToString("N")
                        Exit For
                    End If
                Next
                If yStatus Then
                    Exit While
                End If
                i_Size = i_Size + 1
                If i_Size > 160 Then
                    Exit While
                End If
            End While
        End If
        ' This uses the same condition as the rounding block. That is why y_InSize is always a
        ' standard length here and the Select Case below always finds a column.
        If Not c_EdgeUi = "000" And Not c_Sheet = "Square" Then
            ' Only the first chop row whose c_ui equals the edge code is used. Columns
            ' c_wth001..c_wth033 map in order to the standard lengths 18 through 144.
            Me.ChopMatrixTableAdapter.Fill(Me.SystemDataSet.ChopMatrix)
            Dim dtChop As DataTable
            dtChop = Me.SystemDataSet.ChopMatrix
            Dim y_Chop As Decimal = 0.0
            For Each rowChop In dtChop.Rows
                If rowChop.c_ui = c_EdgeUi Then
                    Select Case y_InSize
                        Case 18
                            y_Chop = rowChop.c_wth001
                        Case 20
                            y_Chop = rowChop.c_wth002
                        Case 22
                            y_Chop = rowChop.c_wth003
                        Case 24
                            y_Chop = rowChop.c_wth004
                        Case 26
                            y_Chop = rowChop.c_wth005
                        Case 28
                            y_Chop = rowChop.c_wth006
                        Case 30
                            y_Chop = rowChop.c_wth007
                        Case 32
                            y_Chop = rowChop.c_wth008
                        Case 34
                            y_Chop = rowChop.c_wth009
                        Case 36
                            y_Chop = rowChop.c_wth010
                        Case 38
                            y_Chop = rowChop.c_wth011
                        Case 40
                            y_Chop = rowChop.c_wth012
                        Case 42
                            y_Chop = rowChop.c_wth013
                        Case 44
                            y_Chop = rowChop.c_wth014
                        Case 48
                            y_Chop = rowChop.c_wth015
                        Case 52
                            y_Chop = rowChop.c_wth016
                        Case 56
                            y_Chop = rowChop.c_wth017
                        Case 60
                            y_Chop = rowChop.c_wth018
                        Case 64
                            y_Chop = rowChop.c_wth019
                        Case 68
                            y_Chop = rowChop.c_wth020
                        Case 72
                            y_Chop = rowChop.c_wth021
                        Case 78
                            y_Chop = rowChop.c_wth022
                        Case 84
                            y_Chop = rowChop.c_wth023
                        Case 90
                            y_Chop = rowChop.c_wth024
                        Case 96
                            y_Chop = rowChop.c_wth025
                        Case 102
                            y_Chop = rowChop.c_wth026
                        Case 108
                            y_Chop = rowChop.c_wth027
                        Case 114
                            y_Chop = rowChop.c_wth028
                        Case 120
                            y_Chop = rowChop.c_wth029
                        Case 126
                            y_Chop = rowChop.c_wth030
                        Case 132
                            y_Chop = rowChop.c_wth031
                        Case 138
                            y_Chop = rowChop.c_wth032
                        Case 144
                            y_Chop = rowChop.c_wth033
                    End Select
                    ' The chop price for the length is divided by the unit-inch value to give a
                    ' price per unit inch. For example, 30.00 over 12 gives 2.50. If either value
                    ' is 0, the raw chop value is kept, which also avoids dividing by zero.
                    If y_In1 > 0.0 And y_Chop > 0.0 Then
                        y_Chop = y_Chop / y_In1
                    End If
                    ' The formatted text is stored in vp_cReturnPrice. If no chop row matches the
                    ' edge code, the zero set at the start is passed back instead.
                    vp_cReturnPrice = y_Chop.ToString("N")
                    Exit For
                End If
                iLoop = iLoop + 1
            Next
        End If
        ' The results go back in a fixed slot order: unit inches, price, the size after the
        ' unit-inch search, and the rounded cut length. The last two are formatted as whole
        ' numbers. When a lookup is skipped, its slot gets the zero it started with.
        p_PassValuesC(20, y_UnitInches)
        p_PassValuesC(21, vp_cReturnPrice)
        p_PassValuesC(22, i_Size.ToString("N0"))
        p_PassValuesC(23, y_InSize.ToString("N0"))
    End Sub
End Class
