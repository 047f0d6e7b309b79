''' <summary>
''' Input checks shared by every screen. Each function takes one value (the text of a box, a
''' slot of a shared array or a field of a row, so DBNull and Nothing can arrive) and answers
''' True or False. The "LessThan" tests flag a value the caller rejects, so text that is not a
''' number is flagged too; the "GreaterThan" tests accept only a number above zero.
''' </summary>
Module ValidationUtilities
    '**********************************************************************************
    '*                    VB$ PROGRAM =  INPUT VALIDATION FOR ALL PROGRAMS            *
    '**********************************************************************************

#Region "EMPTY AND NULL TESTS"

    Function f_IsStringEmpty(ByVal strIn As Object) As Boolean
        '**********************************************************************************
        '*                    VB$ PROGRAM =  NOTHING, DBNULL OR BLANK TEXT
        '**********************************************************************************
        If IsNothing(strIn) OrElse IsDBNull(strIn) Then
            Return True
        End If
        Return Len(Trim(CStr(strIn))) = 0
    End Function

    Function f_IsEnull(ByVal strIn As Object) As Boolean
        '**********************************************************************************
        '*                    VB$ PROGRAM =  NULL MARKER "ZNULL" (v_eNULL), NOTHING OR DBNULL
        '**********************************************************************************
        If IsNothing(strIn) OrElse IsDBNull(strIn) Then
            Return True
        End If
        Return Trim(CStr(strIn)) = v_eNULL
    End Function

#End Region

#Region "TEXT INPUT - AT LEAST 3 CHARACTERS, PROPER KEYS"

    Function f_IsInputEmpty(ByVal strIn As Object) As Boolean
        '**********************************************************************************
        '*                    VB$ PROGRAM =  AT LEAST 3 CHARACTERS, NO CONTROL KEYS
        '**********************************************************************************
        '* True when the input is good; False when it is shorter or holds a return key...
        If f_IsStringEmpty(strIn) Then Return False
        Return System.Text.RegularExpressions.Regex.IsMatch(Trim(CStr(strIn)), "^([^\x00-\x1F\x7F]{3,})$")
    End Function

    Function f_IsInputEmptyQ(ByVal strIn As String) As Boolean
        '**********************************************************************************
        '*                    VB$ PROGRAM =  DESCRIPTION 3 TO 50 CHARACTERS, NO CONTROL KEYS
        '**********************************************************************************
        If f_IsStringEmpty(strIn) Then Return False
        Return System.Text.RegularExpressions.Regex.IsMatch(Trim(strIn), "^([^\x00-\x1F\x7F]{3,50})$")
    End Function

    Function f_IsInputEmptyV(ByVal strIn As String) As Boolean
        '**********************************************************************************
        '*                    VB$ PROGRAM =  VENDOR NO 3 TO 57 CHARACTERS, NO CONTROL KEYS
        '**********************************************************************************
        If f_IsStringEmpty(strIn) Then Return False
        Return System.Text.RegularExpressions.Regex.IsMatch(Trim(strIn), "^([^\x00-\x1F\x7F]{3,57})$")
    End Function

#End Region

#Region "NUMERIC TESTS"

    Function f_IsLessThanZeroDec(ByVal strIn As Object) As Boolean
        '**********************************************************************************
        '*                    VB$ PROGRAM =  NEGATIVE OR NOT A NUMBER
        '**********************************************************************************
        If Not IsNumeric(strIn) Then Return True
        Return CDec(strIn) < 0
    End Function

    Function f_IsLessThanZeroInt(ByVal strIn As Object) As Boolean
        '**********************************************************************************
        '*                    VB$ PROGRAM =  NEGATIVE OR NOT A WHOLE NUMBER
        '**********************************************************************************
        If Not IsNumeric(strIn) Then Return True
        If CDec(strIn) <> Fix(CDec(strIn)) Then Return True
        Return CDec(strIn) < 0
    End Function

    Function f_IsLessThanOneInt(ByVal strIn As Object) As Boolean
        '**********************************************************************************
        '*                    VB$ PROGRAM =  BLANK, ZERO, NEGATIVE OR NOT A WHOLE NUMBER
        '**********************************************************************************
        If Not IsNumeric(strIn) Then Return True
        If CDec(strIn) <> Fix(CDec(strIn)) Then Return True
        Return CDec(strIn) < 1
    End Function

    Function f_IsLessThanOneDec(ByVal strIn As Object) As Boolean
        '**********************************************************************************
        '*                    VB$ PROGRAM =  BELOW 1.00 OR NOT A NUMBER
        '**********************************************************************************
        If Not IsNumeric(strIn) Then Return True
        Return CDec(strIn) < 1
    End Function

    Function f_IsGreaterThanZeroDec(ByVal strIn As Object) As Boolean
        '**********************************************************************************
        '*                    VB$ PROGRAM =  A NUMBER ABOVE ZERO
        '**********************************************************************************
        If Not IsNumeric(strIn) Then Return False
        Return CDec(strIn) > 0
    End Function

    Function f_IsGreaterThanZeroInt(ByVal strIn As Object) As Boolean
        '**********************************************************************************
        '*                    VB$ PROGRAM =  A WHOLE NUMBER ABOVE ZERO
        '**********************************************************************************
        If Not IsNumeric(strIn) Then Return False
        If CDec(strIn) <> Fix(CDec(strIn)) Then Return False
        Return CDec(strIn) > 0
    End Function

#End Region

#Region "FORMAT TESTS"

    Function f_IsValidEmail(ByVal strIn As String) As Boolean
        '**********************************************************************************
        '*                    VB$ PROGRAM =  ONE EMAIL ADDRESS  name@domain.xx
        '**********************************************************************************
        If f_IsStringEmpty(strIn) Then Return False
        Return System.Text.RegularExpressions.Regex.IsMatch(Trim(strIn), "^([\w\-\.\+']+@([\w\-]+\.)+[A-Za-z]{2,})$")
    End Function

    Function f_IsValidPhone(ByVal strIn As Object) As Boolean
        '**********************************************************************************
        '*                    VB$ PROGRAM =  PHONE NUMBER BY COUNTRY (v_cCountry)
        '**********************************************************************************
        '* US/CA - 123-123-1234 xxxxxxx (1- in front allowed),  UK/AU - xx then (anything)
        If f_IsStringEmpty(strIn) Then Return False
        Select Case v_cCountry
            Case "United States", "Canada"
                Return System.Text.RegularExpressions.Regex.IsMatch(Trim(CStr(strIn)), "^((1-)?\d{3}-\d{3}-\d{4}( .*)?)$")
            Case "United Kingdom", "Australia"
                Return System.Text.RegularExpressions.Regex.IsMatch(Trim(CStr(strIn)), "^(\d{2}.*)$")
            Case Else
                Return True
        End Select
    End Function

    Function f_IsValidZipCode(ByVal strIn As Object) As Boolean
        '**********************************************************************************
        '*                    VB$ PROGRAM =  ZIP / POSTAL CODE BY COUNTRY (v_cCountry)
        '**********************************************************************************
        If f_IsStringEmpty(strIn) Then Return False
        Select Case v_cCountry
            Case "United States"      '12345 or 12345-1234
                Return System.Text.RegularExpressions.Regex.IsMatch(Trim(CStr(strIn)), "^(\d{5}(-\d{4})?)$")
            Case "Canada"             'A1A 1A1
                Return System.Text.RegularExpressions.Regex.IsMatch(Trim(CStr(strIn)), "^([A-Za-z]\d[A-Za-z] ?\d[A-Za-z]\d)$")
            Case "United Kingdom"     'A1 1AA, A11 1AA, AA1 1AA, AA11 1AA, A1A 1AA, AA1A 1AA
                Return System.Text.RegularExpressions.Regex.IsMatch(Trim(CStr(strIn)), "^([A-Za-z]{1,2}\d[A-Za-z\d]? ?\d[A-Za-z]{2})$")
            Case "Australia"          '1234
                Return System.Text.RegularExpressions.Regex.IsMatch(Trim(CStr(strIn)), "^(\d{4})$")
            Case Else
                Return True
        End Select
    End Function

    Function f_IsValidDate(ByVal strIn As String) As Boolean
        '**********************************************************************************
        '*                    VB$ PROGRAM =  TEXT IS A DATE
        '**********************************************************************************
        If f_IsStringEmpty(strIn) Then Return False
        Return IsDate(Trim(strIn))
    End Function

    Function f_IsValidID2ad(ByVal strIn As String) As Boolean
        '**********************************************************************************
        '*                    VB$ PROGRAM =  2 CHARACTERS 0-9 OR A-Z
        '**********************************************************************************
        If f_IsStringEmpty(strIn) Then Return False
        Return System.Text.RegularExpressions.Regex.IsMatch((strIn), "^([0-9A-Za-z]{2})$")
    End Function

    Function f_IsValidID2d(ByVal strIn As String) As Boolean
        '**********************************************************************************
        '*                    VB$ PROGRAM =  2 NUMERIC DIGITS ONLY
        '**********************************************************************************
        If f_IsStringEmpty(strIn) Then Return False
        Return System.Text.RegularExpressions.Regex.IsMatch((strIn), "^(\d{2})$")
    End Function

    Function f_IsValidID3d(ByVal strIn As String) As Boolean
        '**********************************************************************************
        '*                    VB$ PROGRAM =  3 NUMERIC DIGITS ONLY
        '**********************************************************************************
        If f_IsStringEmpty(strIn) Then Return False
        Return System.Text.RegularExpressions.Regex.IsMatch((strIn), "^(\d{3})$")
    End Function

    Function f_IsValidID8ad(ByVal strIn As String) As Boolean
        '**********************************************************************************
        '*                    VB$ PROGRAM =  ORDER NUMBER - 8 CHARACTERS 0-9 OR A-Z
        '**********************************************************************************
        If f_IsStringEmpty(strIn) Then Return False
        Return System.Text.RegularExpressions.Regex.IsMatch((strIn), "^([0-9A-Za-z]{8})$")
    End Function

    Function f_IsItemNumberValid(ByVal strIn As Object) As Boolean
        '**********************************************************************************
        '*                    VB$ PROGRAM =  ITEM NUMBER - 0-9, A-Z OR -, 2 TO 15 CHARACTERS
        '**********************************************************************************
        If f_IsStringEmpty(strIn) Then Return False
        Return System.Text.RegularExpressions.Regex.IsMatch(CStr(strIn), "^([0-9A-Za-z\-]{2,15})$")
    End Function

#End Region

End Module
