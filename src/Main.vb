''' <summary>
''' Provides shared helpers for the program's forms, and many of them work through module-level
''' variables rather than return values. The date routines write v_StrToDayDate, the message boxes
''' read v_Msg and v_MsgIcon and write v_ans, and numbered slot arrays (v_PassVarC and its siblings)
''' carry values between routines and dialogs. Date strings and date parts follow v_cCountry:
''' month-first for the United States and Canada, day-first for Australia and the United Kingdom.
''' The journal, customer-balance and lost-sales routines keep fixed-size shared arrays whose row
''' ranges depend on a program code. A command argument clears each of those arrays, and new entries
''' go into the first empty row.
''' </summary>
Module Main
    '**********************************************************************************
    '*                    VB$ PROGRAM =  MAIN ROUTINES FOR ALL PROGRAMS               *
    '**********************************************************************************

#Region "Set Date and Convert"

    ''' <summary>
    ''' Writes the current date into the shared v_StrToDayDate. When vIsLong is True, it also adds
    ''' the 12-hour time with AM/PM (hh gives 01-12). The order is month-first or day-first by
    ''' country. For any v_cCountry other than the four named, the variable keeps whatever it held
    ''' before, so callers see a stale value rather than an error.
    ''' </summary>
    Public Sub f_GetStrDate(ByVal vIsLong As Boolean)
        '**********************************************************************************
        '*                    VB$ PROGRAM =  STRING CONVERT AND GET DATE
        '**********************************************************************************
        '* Date Variables: needed for printing date that is saved in SQL datbase -- 
        Select Case v_cCountry
            Case "United States"      'mm/dd/YYYY

                If vIsLong Then
                    v_StrToDayDate = DateTime.Now.ToString("MM/dd/yyyy hh:mm tt")
                Else
                    v_StrToDayDate = DateTime.Now.ToString("MM/dd/yyyy")
                End If

            Case "Canada"          'mm/dd/YYYY

                If vIsLong Then
                    v_StrToDayDate = DateTime.Now.ToString("MM/dd/yyyy hh:mm tt")
                Else
                    v_StrToDayDate = DateTime.Now.ToString("MM/dd/yyyy")
                End If

            Case "Australia"         'dd/mm/yyyy

                If vIsLong Then
                    v_StrToDayDate = DateTime.Now.ToString("dd/MM/yyyy hh:mm tt")
                Else
                    v_StrToDayDate = DateTime.Now.ToString("dd/MM/yyyy")
                End If

            Case "United Kingdom"     'dd/mm/yyyy

                If vIsLong Then
                    v_StrToDayDate = DateTime.Now.ToString("dd/MM/yyyy hh:mm tt")
                Else
                    v_StrToDayDate = DateTime.Now.ToString("dd/MM/yyyy")
                End If

        End Select

    End Sub

    ''' <summary>
    ''' Does the same as f_GetStrDate but formats the given vDate instead of now. vDate is ByRef yet
    ''' is only read. f_ReturnPeriod calls this to refresh v_StrToDayDate with today's short date.
    ''' </summary>
    Public Sub f_ReturnStrDate(ByVal vIsLong As Boolean, ByRef vDate As Date)
        '**********************************************************************************
        '*                    VB$ PROGRAM =  STRING CONVERT AND GET DATE
        '**********************************************************************************
        '* Date Variables: needed for printing date that is saved in SQL datbase -- 
        Select Case v_cCountry
            Case "United States"      'mm/dd/YYYY

                If vIsLong Then
                    v_StrToDayDate = vDate.ToString("MM/dd/yyyy hh:mm tt")
                Else
                    v_StrToDayDate = vDate.ToString("MM/dd/yyyy")
                End If

            Case "Canada"          'mm/dd/YYYY

                If vIsLong Then
                    v_StrToDayDate = vDate.ToString("MM/dd/yyyy hh:mm tt")
                Else
                    v_StrToDayDate = vDate.ToString("MM/dd/yyyy")
                End If

            Case "Australia"         'dd/mm/yyyy

                If vIsLong Then
                    v_StrToDayDate = vDate.ToString("dd/MM/yyyy hh:mm tt")
                Else
                    v_StrToDayDate = vDate.ToString("dd/MM/yyyy")
                End If

            Case "United Kingdom"     'dd/mm/yyyy

                If vIsLong Then
                    v_StrToDayDate = vDate.ToString("dd/MM/yyyy hh:mm tt")
                Else
                    v_StrToDayDate = vDate.ToString("dd/MM/yyyy")
                End If

        End Select

    End Sub

    ''' <summary>
    ''' Drops the time of vDate by round-tripping it through ToShortDateString. Both that call and
    ''' Date.Parse use the current culture, so the text parses back to the same day. It then returns
    ''' 12:01 AM of that day when vBeginDate is True and 11:59 PM otherwise, so a filter built from
    ''' the pair spans 00:01 to 23:59 of one date. vBeginDate is ByRef but never changed.
    ''' </summary>
    Function f_ReturnFilterDateTimes(ByRef vBeginDate As Boolean, ByVal vDate As Date) As Date
        '**********************************************************************************
        '*                    VB$ PROGRAM =  Return Filter Date and Time (midnight to midnight)
        '**********************************************************************************
        Dim cStrDate As String = vDate.ToShortDateString

        If vBeginDate = True Then
            'Find midnight on the selected date, "Past midnight"
            Return Date.Parse(cStrDate & " 12:01 AM")
        End If
        'midnight Before the selected date...
        Return Date.Parse(cStrDate & " 11:59 PM")
    End Function

    ''' <summary>
    ''' Uses the same short-date round trip to clear the time. It returns 00:05 of the day when
    ''' v_MidNight is True and 12:05 (just past noon) otherwise.
    ''' </summary>
    Function f_ReturnMidNightOrDay(ByRef v_MidNight As Boolean, ByVal vDate As Date) As Date
        '**********************************************************************************
        '*                    VB$ PROGRAM =  Return Filter Date and Time to Short-Long Date
        '**********************************************************************************
        Dim cStrDate As String = vDate.ToShortDateString

        If v_MidNight = True Then
            'Find midnight on the selected date, "Past midnight"
            Return Date.Parse(cStrDate & " 12:05 AM")
        End If
        'Afternoon
        Return Date.Parse(cStrDate & " 12:05 PM")
    End Function

    ''' <summary>
    ''' Converts both dates to short date text and back, so their times are discarded before
    ''' subtracting. The whole-day difference date1 minus date2 is returned as text. For example,
    ''' 08:00 on the 10th minus 23:00 on the 7th gives "3", not 2.4. The result is negative when
    ''' vDate1 is the earlier date.
    ''' </summary>
    Function f_ReturnDaysOld(ByRef vDate1 As Date, ByRef vDate2 As Date) As String
        '**********************************************************************************
        '*                    VB$ PROGRAM =  CALL RETURN DAYS OLD 
        '**********************************************************************************
        Dim cDate1 = vDate1.ToShortDateString
        Dim cDate2 = vDate2.ToShortDateString

        Return (CDate(cDate1) - CDate(cDate2)).TotalDays.ToString

    End Function

    ''' <summary>
    ''' Returns the two-digit month of vDate as text, "01" to "12", read by character position from
    ''' the country's date layout. Any other v_cCountry returns "01". Calling it also overwrites the
    ''' shared v_StrToDayDate with today's short date, which matters to any caller still holding a
    ''' value there.
    ''' </summary>
    Function f_ReturnPeriod(ByRef vDate As Date) As String
        '**********************************************************************************
        '*                    VB$ PROGRAM =  CALL RETURN PERIOD -- The Period is always the month of the start of the fiscal year?
        '**********************************************************************************   

        Dim DateResultNow, DateResultInv, DateResultPer As String

        'To check for period at start of next year. You can't increment to the next period until the first of the next year.
        f_ReturnStrDate(False, DateTime.Now)

        ' DateResultNow is today's short date just written by f_ReturnStrDate, in the country's
        ' order. In both layouts its characters 7-10 are the year, which is what the year
        ' comparison below reads.
        DateResultNow = v_StrToDayDate
        DateResultInv = vDate.ToString("MM/dd/yyyy")
        DateResultPer = "01"


        Select Case v_cCountry
            Case "United States"      'mm/dd/YYYY
                DateResultInv = vDate.ToString("MM/dd/yyyy")
                ' Mid is 1-based. The month is characters 1-2 of MM/dd/yyyy and characters 4-5 of
                ' dd/MM/yyyy, so July gives "07" in every branch.
                DateResultPer = Mid(DateResultInv, 1, 2)
            Case "Canada"          'mm/dd/YYYY
                DateResultInv = vDate.ToString("MM/dd/yyyy")
                DateResultPer = Mid(DateResultInv, 1, 2)
            Case "Australia"         'dd/mm/yyyy
                DateResultInv = vDate.ToString("dd/MM/yyyy")
                DateResultPer = Mid(DateResultInv, 4, 2)
            Case "United Kingdom"     'dd/mm/yyyy
                DateResultInv = vDate.ToString("dd/MM/yyyy")
                DateResultPer = Mid(DateResultInv, 4, 2)
            Case Else

        End Select

        'If the year is different, check to see if the period is an increment.
        'The PerMonth runs from 1-12 so, if any check to see if run from 1 to 2?? or on the same start month.

        If v_cCurtPrd = "12" And Mid(DateResultNow, 7, 4) <> Mid(DateResultInv, 7, 4) Then
        End If

        Return DateResultPer

    End Function

    ''' <summary>
    ''' Returns the same two-digit month as f_ReturnPeriod but leaves v_StrToDayDate alone, with
    ''' "01" for an unlisted country. The fixed character positions rely on a one-character
    ''' separator, because "/" in a .NET custom format becomes the current culture's date separator.
    ''' </summary>
    Function f_ReturnPeriodNSD(ByVal vDate As Date) As String
        '**********************************************************************************
        '*                    VB$ PROGRAM =  CALL RETURN PERIOD -- The Period is always the month of the start of the fiscal year?
        '**********************************************************************************   
        Dim DateReInv As String
        DateReInv = vDate.ToString("MM/dd/yyyy")
        Dim DateResultPer As String = "01"

        'To check for period at start of next year. You can't increment to the next period until the first of the next year.
        '
        Select Case v_cCountry
            Case "United States"      'mm/dd/YYYY
                DateResultPer = Mid(vDate.ToString("MM/dd/yyyy"), 1, 2)
            Case "Canada"          'mm/dd/YYYY
                DateResultPer = Mid(vDate.ToString("MM/dd/yyyy"), 1, 2)
            Case "Australia"         'dd/mm/yyyy
                DateResultPer = Mid(vDate.ToString("dd/MM/yyyy"), 4, 2)
            Case "United Kingdom"     'dd/mm/yyyy
                DateResultPer = Mid(vDate.ToString("dd/MM/yyyy"), 4, 2)
            Case Else
        End Select

        Return DateResultPer
    End Function

    ''' <summary>
    ''' Returns the two-digit day of the month as text. The day is characters 4-5 in the month-first
    ''' layout and 1-2 in the day-first layout, so the 9th gives "09". An unlisted v_cCountry gives
    ''' "01".
    ''' </summary>
    Function f_ReturnDayOfMonth(ByVal vDate As Date) As String
        '**********************************************************************************
        '*                    VB$ PROGRAM =  CALL RETURN DAY FROM DATE ---- 
        '**********************************************************************************
        Dim DateReInv As String
        DateReInv = vDate.ToString("MM/dd/yyyy")
        Dim DateResultDay As String = "01"

        Select Case v_cCountry
            Case "United States"      'mm/dd/YYYY
                DateResultDay = Mid(vDate.ToString("MM/dd/yyyy"), 4, 2)
            Case "Canada"          'mm/dd/YYYY
                DateResultDay = Mid(vDate.ToString("MM/dd/yyyy"), 4, 2)
            Case "Australia"         'dd/mm/yyyy
                DateResultDay = Mid(vDate.ToString("dd/MM/yyyy"), 1, 2)
            Case "United Kingdom"     'dd/mm/yyyy
                DateResultDay = Mid(vDate.ToString("dd/MM/yyyy"), 1, 2)
            Case Else
        End Select

        Return DateResultDay
    End Function

    ''' <summary>
    ''' Returns the four-digit year as text, which is characters 7-10 in both layouts. An unlisted
    ''' v_cCountry gives "01", a two-character value, so callers that expect four digits should not
    ''' assume a year.
    ''' </summary>
    Function f_ReturnYearOfDate(ByVal vDate As Date) As String
        '**********************************************************************************
        '*                    VB$ PROGRAM =  CALL RETURN YEAR FROM DATE ---- 
        '**********************************************************************************
        Dim DateReInv As String
        DateReInv = vDate.ToString("MM/dd/yyyy")
        Dim DateResultPer As String = "01"

        Select Case v_cCountry
            Case "United States"      'mm/dd/YYYY
                DateResultPer = Mid(vDate.ToString("MM/dd/yyyy"), 7, 4)
            Case "Canada"          'mm/dd/YYYY
                DateResultPer = Mid(vDate.ToString("MM/dd/yyyy"), 7, 4)
            Case "Australia"         'dd/mm/yyyy
                DateResultPer = Mid(vDate.ToString("dd/MM/yyyy"), 7, 4)
            Case "United Kingdom"     'dd/mm/yyyy
                DateResultPer = Mid(vDate.ToString("dd/MM/yyyy"), 7, 4)
            Case Else
        End Select

        'A column of date characters from 7 - 10 would be year.

        Return DateResultPer
    End Function

#End Region


#Region "MESSAGE AND WINDOW SERVICES"

    ''' <summary>
    ''' Shows v_Msg in a Yes/No box titled Warning and leaves the answer in the shared v_ans as
    ''' "Yes" or "No". Callers set v_Msg and v_MsgIcon first and read v_ans afterwards.
    ''' </summary>
    Sub p_GetYesNo()
        '**********************************************************************************
        '*                    VB$ PROGRAM =  MESSAGES - YES NO BOX
        '**********************************************************************************
        Dim cTitle, cIcon As String
        v_ans = "No"
        cTitle = "Warning"
        cIcon = "nothing"
        ' The style flags are summed into one value. Icons 1 and 2 and any unlisted value add
        ' vbDefaultButton2, which makes No the default button so that Enter declines. Icon 3
        ' leaves Yes as the default.
        Select Case v_MsgIcon
            Case 1 'Stop Sign
                cIcon = vbCritical + vbYesNo + vbDefaultButton2
            Case 2 'Question Icon
                cIcon = vbQuestion + vbYesNo + vbDefaultButton2
            Case 3 'Question Icon, Yes as default
                cIcon = vbQuestion + vbYesNo
            Case Else
                cIcon = vbCritical + vbYesNo + vbDefaultButton2
        End Select
        ' Only a Yes click changes v_ans. No, or closing the box, leaves the "No" set at the
        ' start.
        If MsgBox(v_Msg, cIcon, cTitle) = MsgBoxResult.Yes Then
            v_ans = "Yes"
        End If

    End Sub

    ''' <summary>
    ''' Shows v_Msg in an OK-only box titled Warning. v_MsgIcon picks the icon: 1 Critical, 2
    ''' Question, 3 Exclamation, 4 Information, and any other value Critical. v_ans is reset to "No"
    ''' before the box shows, and the routines in this module that report an error mostly use icon
    ''' 3.
    ''' </summary>
    Sub p_GetOkOnly()
        '**********************************************************************************
        '*                    VB$ PROGRAM =  MESSAGES - OK ONLY
        '**********************************************************************************
        Dim cTitle, cIcon As String
        v_ans = "No"
        cTitle = "Warning"
        cIcon = "nothing"
        Select Case v_MsgIcon
            Case 1 'Stop Sign or Critical
                cIcon = vbCritical + vbOKOnly
            Case 2 'Question Icon
                cIcon = vbQuestion + vbOKOnly
            Case 3 'Exclamation Icon...
                cIcon = vbExclamation + vbOKOnly
            Case 4 'Information Icon.
                cIcon = vbInformation + vbOKOnly
            Case Else
                cIcon = vbCritical + vbOKOnly
        End Select
        If MsgBox(v_Msg, cIcon, cTitle) = MsgBoxResult.Yes Then
            v_ans = "Yes"
        End If

    End Sub

#End Region 'Checked

#Region "Memory Check Routine"

    ''' <summary>
    ''' Measures physical memory in use as a percentage of v_TotalPhyMemory and writes totals, free
    ''' bytes, usage and limit to the MainMenu labels. v_IsMemoryOverLimit is reset to False on
    ''' entry and becomes True only if usage is still above v_MemUsagePrecentLimit after a forced
    ''' garbage collection, so callers check that flag after the call to decide whether to open a
    ''' window.
    ''' </summary>
    Sub p_SysMemoryTest()
        '**********************************************************************************
        '*                    VB$ PROGRAM =  MEMORY USAGE STATS
        '**********************************************************************************
        Dim c_SysFreeMemory, c_memGC As String
        Dim cUsageMemory As ULong
        Dim m_SysBarPreCent As Decimal
        Dim i_memGC As Int64

        v_IsMemoryOverLimit = False

        'Total Available to the OS in bytes
        cUsageMemory = My.Computer.Info.AvailablePhysicalMemory

        'Total physical memory minus the available physical memory (free/available/actual)...  
        m_SysBarPreCent = 0.00
        ' Usage equals (total - available) / total * 100, worked in Decimal. For example, a total
        ' of 16,000,000,000 bytes with 4,000,000,000 available gives 75.
        m_SysBarPreCent = CDec(v_TotalPhyMemory - cUsageMemory) / v_TotalPhyMemory * 100

        Dim gcgeneration As Short = System.GC.MaxGeneration

        ' GetTotalMemory(False) reports the bytes currently thought allocated on the managed heap
        ' without first forcing a collection. The value is shown with thousands separators.
        i_memGC = System.GC.GetTotalMemory(False)
        c_memGC = i_memGC.ToString("N0")

        MainMenu.MainTotalMemory.Text = v_TotalPhyMemory.ToString("N0")
        MainMenu.MainMemoryAvail.Text = cUsageMemory.ToString("N0")

        Dim cUsage As String
        ' The label shows at most the first two characters of the rounded percentage, or three
        ' once usage is above 99.99. That way 75.4 shows as "75" and 100 shows as "100".
        cUsage = Mid((m_SysBarPreCent.ToString("N0")), 1, 2)
        If m_SysBarPreCent > 99.99 Then
            cUsage = Mid((m_SysBarPreCent.ToString("N0")), 1, 3)
        End If

        MainMenu.MainMemoryUsage.Text = cUsage & "%"
        MainMenu.MainMemoryLimit.Text = v_MemUsagePrecentLimit.ToString("N0") & "%"
        MainMenu.MainMemoryGCusage.Text = c_memGC

        ' Over the limit, it runs one full GC.Collect and measures again. It warns only if the
        ' fresh figure is still over, so a transient peak of collectable garbage does not block
        ' the user.
        If m_SysBarPreCent > v_MemUsagePrecentLimit Then
            'bump garbage collector one last time then recheck the usage and bar...
            GC.Collect()
            i_memGC = System.GC.GetTotalMemory(False)
            c_memGC = i_memGC.ToString("N0")

            cUsageMemory = My.Computer.Info.AvailablePhysicalMemory

            'Total physical memory minus the available physical memory (free/available/actual)...  
            m_SysBarPreCent = 0.00
            m_SysBarPreCent = CDec(v_TotalPhyMemory - cUsageMemory) / v_TotalPhyMemory * 100

            c_SysFreeMemory = cUsageMemory.ToString("N0")
            MainMenu.MainMemoryAvail.Text = c_SysFreeMemory

            cUsage = Mid((m_SysBarPreCent.ToString("N0")), 1, 2)
            If m_SysBarPreCent > 99.99 Then
                cUsage = Mid((m_SysBarPreCent.ToString("N0")), 1, 3)
            End If

            MainMenu.MainMemoryUsage.Text = cUsage & "%"
            MainMenu.MainMemoryGCusage.Text = c_memGC

            ' This flag is the value callers test. The warning box is only informational, and icon
            ' 3 is the exclamation icon.
            If m_SysBarPreCent > v_MemUsagePrecentLimit Then
                v_IsMemoryOverLimit = True
                Dim cMemLimit As String = (v_MemUsagePrecentLimit.ToString("N0"))
                'set message and color booleans...          
                Dim cMsg1 As String = "Memory Management Warning - Memory usage is higher than " & cMemLimit &
                    "% This process (menu option) cannot be loaded until other running processes are closed to free up memory.."
                Dim cMsg2 As String = "Try closing one or more of the larger processes (those that take longest to load)..."

                v_Msg = cMsg1 & vbCr & cMsg2
                v_MsgIcon = 3
                p_GetOkOnly()
            End If

        End If

    End Sub

#End Region 'Done

#Region "SUBSTRING STRING ROUTINES"

    ''' <summary>
    ''' Keeps only the characters 0-9 of strIn, in order: "A1-2 3" gives "123". Empty input returns
    ''' "0", but input with no digits at all returns an empty string.
    ''' </summary>
    Function f_StripDownToNumberInt(ByVal strIn As String) As String
        '**********************************************************************************
        '*                    VB$ PROGRAM =  STRING ROUTINES FOR ALL PROGRAMS
        '**********************************************************************************
        Dim StrNum As String
        Dim I_Loop As Int16
        If Len(strIn) = 0 Then
            f_StripDownToNumberInt = "0"
        Else
            Dim int_StrCheckLen As Int16 = Len(strIn)
            StrNum = ""
            For I_Loop = 1 To int_StrCheckLen
                ' f_IsThisCharPresent serves here as a set-membership test with the digit list as
                ' the text searched. It trims the character tested, so a space becomes empty and
                ' is never kept.
                If f_IsThisCharPresent("1234567890", Mid(strIn, I_Loop, 1)) Then
                    StrNum = StrNum & Mid(strIn, I_Loop, 1)
                End If
            Next

            strIn = Trim(StrNum)
            f_StripDownToNumberInt = strIn
        End If

    End Function

    ''' <summary>
    ''' Keeps digits and dots. When strIn has no "." it first appends ".00", so "$1,250" becomes
    ''' "1250.00" while "12.5" stays "12.5". Empty input returns "0", and every dot present is kept,
    ''' so "1.2.3" passes through unchanged.
    ''' </summary>
    Function f_StripDownToNumberDec(ByVal strIn As String) As String
        '**********************************************************************************
        '*                    VB$ PROGRAM =  STRING ROUTINES FOR ALL PROGRAMS
        '**********************************************************************************
        Dim StrNum As String
        Dim I_Loop As Int16
        If Len(strIn) = 0 Then
            f_StripDownToNumberDec = "0"
        Else

            If f_IsThisCharPresent(strIn, ".") = False Then
                strIn = Trim(strIn) & ".00"
            End If

            Dim int_StrCheckLen As Int16 = Len(strIn)
            StrNum = ""
            For I_Loop = 1 To int_StrCheckLen
                If f_IsThisCharPresent("1234567890.", Mid(strIn, I_Loop, 1)) Then
                    StrNum = StrNum & Mid(strIn, I_Loop, 1)
                End If
            Next

            strIn = Trim(StrNum)
            f_StripDownToNumberDec = strIn
        End If

    End Function

    ''' <summary>
    ''' Wraps the LIKE wildcard and bracket characters in brackets so a filter matches them literally.
    ''' A leading * or % stays a wildcard, as the user typed it: "%ABC" then finds ABC anywhere.
    ''' </summary>
    Function EscapeLikeText(ByVal s As String) As String
        Dim sb As New System.Text.StringBuilder()
        For Each c As Char In s
            ' sb.Length > 0 is the test for the first character. In "*AB%" the leading * meets an
            ' empty builder and stays a wildcard, while the trailing % becomes [%], giving
            ' "*AB[%]". A leading [ already fills the builder, so a * right after it is escaped.
            If c = "["c OrElse c = "]"c OrElse ((c = "*"c OrElse c = "%"c) AndAlso sb.Length > 0) Then
                sb.Append("["c).Append(c).Append("]"c)
            Else
                sb.Append(c)
            End If
        Next
        Return sb.ToString()
    End Function

    ''' <summary>
    ''' Stores the value as text in slot p_VarNumber of v_PassVarC. Both parameters are untyped
    ''' Objects. In this module, slot 20 receives the formatted card number, slot 21 the encoded or
    ''' decoded card number, and slot 9 is read back for the lost-sales key.
    ''' </summary>
    Sub p_PassValuesC(ByVal p_VarNumber, ByVal p_VarValue)
        '**********************************************************************************
        '*                    VB$ PROGRAM =  STRING ROUTINES FOR ALL PROGRAMS
        '**********************************************************************************
        v_PassVarC(p_VarNumber) = CStr(p_VarValue)
    End Sub

    ''' <summary>
    ''' Reads text slot p_Params(0). The call needs at least two arguments, because the result is
    ''' first written into p_Params(1) and then returned. The second argument's own value is
    ''' ignored, so f_ReturnValuesC(9, 1) returns slot 9.
    ''' </summary>
    Function f_ReturnValuesC(ByVal ParamArray p_Params() As String) As String
        '**********************************************************************************
        '*                    VB$ PROGRAM =  STRING ROUTINES FOR ALL PROGRAMS
        '**********************************************************************************
        p_Params(1) = v_PassVarC(CInt(p_Params(0)))
        Return p_Params(1)
    End Function

    ''' <summary>
    ''' Stores the value in integer slot p_VarNumber. CInt rounds halves to the even number, so 2.5
    ''' stores 2 and 3.5 stores 4.
    ''' </summary>
    Sub p_PassValuesI(ByVal p_VarNumber, ByVal p_VarValue)
        '**********************************************************************************
        '*                    VB$ PROGRAM =  STRING ROUTINES FOR ALL PROGRAMS
        '**********************************************************************************
        v_PassVarI(p_VarNumber) = CInt(p_VarValue)
    End Sub

    ''' <summary>
    ''' Integer counterpart of f_ReturnValuesC. The first argument is the slot, and the second must
    ''' be present but is overwritten.
    ''' </summary>
    Function f_ReturnValuesI(ByVal ParamArray p_Params() As Integer) As Integer
        '**********************************************************************************
        '*                    VB$ PROGRAM =  STRING ROUTINES FOR ALL PROGRAMS
        '**********************************************************************************
        p_Params(1) = v_PassVarI(p_Params(0))
        Return p_Params(1)
    End Function

    ''' <summary>
    ''' Stores the value in decimal slot p_VarNumber through CDec. Text that is not a number makes
    ''' CDec throw.
    ''' </summary>
    Sub p_PassValuesN(ByVal p_VarNumber, ByVal p_VarValue)
        '**********************************************************************************
        '*                    VB$ PROGRAM =  STRING ROUTINES FOR ALL PROGRAMS
        '**********************************************************************************
        v_PassVarN(p_VarNumber) = CDec(p_VarValue)
    End Sub

    ''' <summary>
    ''' The slot's value is written rounded into p_Params(1), but that copy is not what comes back.
    ''' The return is the stored Decimal converted to Single, so 2.75 comes back as 2.75, with
    ''' Single's roughly seven significant digits.
    ''' </summary>
    Function f_ReturnValuesN(ByVal ParamArray p_Params() As Integer) As Single
        '**********************************************************************************
        '*                    VB$ PROGRAM =  STRING ROUTINES FOR ALL PROGRAMS
        '**********************************************************************************
        p_Params(1) = Convert.ToInt32(v_PassVarN(p_Params(0)))
        Return CSng(v_PassVarN(p_Params(0)))
    End Function

    ''' <summary>
    ''' Stores the value in Boolean slot p_VarNumber. CBool turns any nonzero number into True and
    ''' accepts the text "True" or "False".
    ''' </summary>
    Sub p_PassValuesL(ByVal p_VarNumber, ByVal p_VarValue)
        '**********************************************************************************
        '*                    VB$ PROGRAM =  STRING ROUTINES FOR ALL PROGRAMS
        '**********************************************************************************
        v_PassVarL(p_VarNumber) = CBool(p_VarValue)
    End Sub

    ''' <summary>
    ''' The Boolean passes through the Integer p_Params(1). True becomes -1 and converts back to
    ''' True, and False becomes 0 and converts back to False.
    ''' </summary>
    Function f_ReturnValuesL(ByVal ParamArray p_Params() As Integer) As Boolean
        '**********************************************************************************
        '*                    VB$ PROGRAM =  STRING ROUTINES FOR ALL PROGRAMS
        '**********************************************************************************
        p_Params(1) = v_PassVarL(p_Params(0))
        Return p_Params(1)
    End Function

    ''' <summary>
    ''' Returns True when the trimmed strIn2 occurs anywhere in the trimmed strIn, so it works both
    ''' as a substring search and, with a list of characters as strIn, as a membership test. ("QR",
    ''' "R") and ("X867", "6") are True. An empty or all-space strIn2 returns False, and strIn2 is
    ''' only read even though it is ByRef.
    ''' </summary>
    Function f_IsThisCharPresent(ByVal strIn As String, ByRef strIn2 As String) As Boolean
        '**********************************************************************************
        '*                    VB$ PROGRAM =  STRING ROUTINES FOR ALL PROGRAMS
        '**********************************************************************************
        Dim cStrIn, cStrIn2 As String
        Dim Len1, Len2 As Int16
        Dim Pos As Int32

        cStrIn = Trim(strIn)
        Len1 = Len(cStrIn)
        cStrIn2 = Trim(strIn2)
        Len2 = Len(cStrIn2)
        f_IsThisCharPresent = False

        If Len2 <= 0 Then
            Exit Function
        End If

        For Pos = 1 To Len1
            ' The guard stops matching once fewer than Len2 characters remain. For a 5-character
            ' text and a 2-character needle, start positions 1 to 4 are compared.
            If Pos <= Len1 - (Len2 - 1) Then
                If cStrIn2 = Mid(cStrIn, Pos, Len2) Then
                    f_IsThisCharPresent = True
                    Exit For
                End If
            End If
        Next
    End Function

    ''' <summary>
    ''' Drives the shared v_WorkProGressBar window. The first call (pFirstIn True) opens it, clears
    ''' v_CancelLoadDataSet and sets the step size from pStep, the expected number of later calls.
    ''' Each later call adds one step to the percentage and advances the bar. pTitle replaces the
    ''' caption on every call.
    ''' </summary>
    Sub p_ProGressBar(ByVal pFirstIn As Boolean, ByVal pTitle As String, ByVal pStep As Integer)
        '**********************************************************************************
        '*                    VB$ PROGRAM =  START PROGRESS BAR AND SET IT MOVING.
        '**********************************************************************************
        Dim iPoint As Double
        If pFirstIn Then   'First Time you run...
            v_CancelLoadDataSet = False

            v_ProGress_pStep = pStep

            ' The step is 100 / pStep rounded, so pStep 10 gives 10 and pStep 7 gives 14. With
            ' more than 33 expected calls the step is fixed at 2, which reaches 66 after 33 calls.
            v_ProGressStep = CInt(100 / (pStep))
            If v_ProGress_pStep > 33 Then
                v_ProGressStep = 2
            End If

            v_WorkProGressBar.Show()
            v_WorkProGressBar.m_CmdCancel.Enabled = True
            v_WorkProGressBar.m_CancelText.Text = ""
            v_WorkProGressBar.ProgressBar1.Style = ProgressBarStyle.Blocks
            v_WorkProGressBar.ProgressBar1.Increment(0)
            v_WorkProGressBar.ProgressBar1.Step = v_ProGressStep  'step onDate from Pass.

            ' The bar itself starts at 5 while the percentage text starts at 0. After this the two
            ' move by the same step.
            v_WorkProGressBar.ProgressBar1.Value = 5
            v_WorkProGressBar.mProCessPreCent.Text = 0
            v_WorkProGressBar.mProCessPreCent.Focus()

        Else
            iPoint = CDbl(v_WorkProGressBar.mProCessPreCent.Text)
            ' The percentage lives as text in mProCessPreCent and is converted on every call. That
            ' label is the counter the rescaling check below reads.
            v_WorkProGressBar.mProCessPreCent.Text = CDbl(v_WorkProGressBar.mProCessPreCent.Text) + v_ProGressStep

            'chg mod flt --- Larger Recs&Files -, slower update
            If CDbl(v_WorkProGressBar.mProCessPreCent.Text) > 100 Then
                ' Past 100 the text is clamped to 99 and the bar is not stepped, so extra calls
                ' keep the display just short of complete.
                v_WorkProGressBar.mProCessPreCent.Text = 99
            Else
                ' For a long job the step is recomputed exactly when the text reaches 66,
                ' spreading the remaining calls over the last 33 percent. With pStep 50, the first
                ' 33 calls at 2 reach 66, leaving 17 calls, and CInt(33 / 17) gives 2 again.
                If v_ProGress_pStep > 33 And CDbl(v_WorkProGressBar.mProCessPreCent.Text) = 66 Then
                    v_ProGress_pStep = v_ProGress_pStep - 33
                    v_ProGressStep = CInt(33 / v_ProGress_pStep)
                    v_WorkProGressBar.ProgressBar1.Step = v_ProGressStep
                End If
                v_WorkProGressBar.ProgressBar1.PerformStep()
            End If

        End If

        ' Refresh repaints the title, percentage, bar and window at once instead of waiting for
        ' the message loop, which keeps the window current while the caller works on the same
        ' thread.
        v_WorkProGressBar.mProCessTitle.Text = pTitle 'msg
        v_WorkProGressBar.mProCessTitle.Refresh()
        v_WorkProGressBar.mProCessPreCent.Refresh()
        v_WorkProGressBar.ProgressBar1.Refresh()
        v_WorkProGressBar.Refresh()

    End Sub

#End Region

#Region "SPLIT EMAIL ADDRESS"

    Sub p_LoadEmailArray(ByVal StrAddr As String)
        '**********************************************************************************
        '*                    VB$ PROGRAM =  SEND EMAIL ARRAY LOADER
        '**********************************************************************************
        'This routine will look for multiple email addresses and pick up and move to the next address...

        Dim strSendTo As String = ""

        Dim strAry As String
        Dim Pos2, Pos3 As Int16
        Dim i, I_Loop As Int32

        strAry = Trim(StrAddr)
        Pos2 = Len(strAry)
        Pos3 = 0
        I_Loop = 0

        While I_Loop < 50
            strSendTo = ""
            For i = 1 To Pos2
                Pos3 = i

                ' At a ";" the characters gathered so far form one address, and the text after the
                ' separator becomes the new strAry for the next pass. A ";" as the last character
                ' leaves nothing.
                If Mid(strAry, i, 1) = ";" Then
                    If i + 1 < Pos2 Then
                        strAry = Mid(strAry, i + 1, Pos2 - i)
                    Else
                        strAry = ""
                    End If
                    Pos2 = Len(strAry)
                    ' Pos3 is set to 12345 so that it cannot equal the new length, which stops the
                    ' end-of-text test below from discarding the rest of the list.
                    Pos3 = 12345
                    Exit For
                End If

                If Len(Trim(Mid(strAry, i, 1))) = 1 Then
                    strSendTo = strSendTo & Mid(strAry, i, 1)
                End If
            Next

            ' If the scan reached the last character without a ";", Pos3 equals Pos2 and this was
            ' the final address. Clearing strAry makes every later pass produce empty text.
            If Pos3 = Pos2 Then
                strAry = ""
                Pos2 = Len(strAry)
            End If
            ' Each pass writes one slot, so the list yields its addresses in order followed by
            ' empty entries.
            v_SendToAry(I_Loop) = Trim(strSendTo)
            I_Loop = I_Loop + 1

        End While

    End Sub

#End Region

#Region "PROGRAMS - OPEN CLOSE - CHECK OPEN"

    ''' <summary>
    ''' Shows an OK-only warning that the window numbered IntIndex (0-21) is already open. An index
    ''' outside that range leaves the name empty, so the message starts with " window session".
    ''' </summary>
    Sub p_FormIsOpenMsg(IntIndex As Int16)
        '**********************************************************************************
        '*                    VB$ PROGRAM =  CHECK IF PROGRAM IS ALREADY OPEN MESSAGE.
        '**********************************************************************************
        Dim cProgramName As String = ""

        Select Case IntIndex
            Case 0
                cProgramName = "Customer File Maintenance" 'frmCustomerFileMaint
            Case 1
                cProgramName = "Inventory File Maintenance" 'FrmItemMaint
            Case 2
                cProgramName = "Order Entry Type" 'frmOErvType
            Case 3
                cProgramName = "Post Payments"
            Case 4
                cProgramName = "Apply Open Credits" 'cmdAllowCredits
            Case 5
                cProgramName = "Host-WIP Work-In-Process" 'cmdWorkInPro
            Case 6
                cProgramName = "Remote-WIP Work-In-Process" 'mnuHostSelect1
            Case 7
                cProgramName = "PO-Order Entry"
            Case 8
                cProgramName = "Open Items"
            Case 9
                cProgramName = "Transfers"
            Case 10
                cProgramName = "Transfers IN"
            Case 11
                cProgramName = "Transfers OUT"
            Case 12
                cProgramName = "Internal eMail"
            Case 13
                cProgramName = "OnHand Inquiry"
            Case 14
                cProgramName = "Journal (History)"
            Case 15
                cProgramName = "General Ledger"
            Case 16
                cProgramName = "Payables"
            Case 17
                cProgramName = "System Status"
            Case 18
                cProgramName = "Print Queue"
            Case 19
                cProgramName = "Sales Call System"
            Case 20
                cProgramName = "Track Order Status"
            Case 21
                cProgramName = "Global Invoice eMail / Statements"

        End Select

        Dim cMsg1 As String = cProgramName & " window session is already open..."
        Dim cMsg2 = "If this is not the case, then Close EvmeRel 2015 and reload..."
        v_Msg = cMsg1 & vbCr & cMsg2
        v_MsgIcon = 3
        p_GetOkOnly()

    End Sub

#End Region

#Region "TEXTBOX MASKS"

    ''' <summary>
    ''' True only when strIn is exactly one digit character. Empty text and longer text both fail.
    ''' </summary>
    Function f_IsValidID1d(ByVal strIn As String) As Boolean
        '**********************************************************************************
        '*                    VB$ PROGRAM =  1 NUMERIC DIGIT ONLY 1 character long
        '**********************************************************************************
        Return System.Text.RegularExpressions.Regex.IsMatch((strIn), "^(\d{1})$")
    End Function

    ''' <summary>
    ''' Checks a card number by type code, the first three characters of pCardType: 001 MasterCard,
    ''' 002 Visa, 003 Discover, 004 American Express, 005 Diners Club. Only digits of pCardNo count,
    ''' so spaces and dashes are ignored. It checks the length and leading digits, then the Luhn
    ''' checksum. Each failure shows a message through p_GetOkOnly and returns False. On success the
    ''' digits, grouped with dashes, go to text slot 20.
    ''' </summary>
    Function f_IsCardNumberGood(ByVal pCardType As String, ByVal pCardNo As String) As Boolean
        '**************************************************************************************************
        '*                    VB$ PROGRAM =  CHECK CREDIT CARD NUMBER FOR VALID VISA MASTER DISC AM EX    *
        '***************************************************************************************************

        Dim i, j As Integer
        Dim t, d, dSum As Short
        Dim dDBL As Boolean
        Dim cAns, cAns2, cAns3 As String
        Dim iLen, iLen2 As Int16
        Dim cMsg1 As String
        Dim cMsg2 As String

        pCardNo = Trim(pCardNo)

        iLen = Len(Trim(pCardNo))
        cAns = ""  'digits only
        cAns2 = ""

        cMsg1 = Trim(pCardType) & " Card Number input is invalid..."
        iLen2 = 4

        ' cAns collects the digits in order, and cAns2 collects the same digits reversed. The Luhn
        ' sum needs the rightmost digit first, while the formatted output needs the original
        ' order.
        For i = 1 To iLen      'used to create the desired number and validate for only numbers.
            If f_IsValidID1d(Mid(pCardNo, i, 1)) Then  'Validate are only 0 - 9, all other unacceptable...
                cAns = cAns & Mid(pCardNo, i, 1)
                cAns2 = Mid(pCardNo, i, 1) & cAns2
            End If
        Next

        ' An unlisted type code skips every length and prefix rule, but the Luhn test below still
        ' runs.
        Select Case Mid(pCardType, 1, 3)
            Case "001"    'MasterCard, Nor more or less than 16 digits (Ans = Desired Number )
                iLen2 = 4
                If Len(cAns) <> 16 Then
                    cMsg2 = "You must enter 16 numeric numbers using 0-9..."
                    v_Msg = cMsg1 & vbCr & cMsg2
                    v_MsgIcon = 3
                    p_GetOkOnly()
                    Return False
                End If

                If (Mid(cAns, 1, 2) = "51" Or Mid(cAns, 1, 2) = "52" Or Mid(cAns, 1, 2) = "53" Or Mid(cAns, 1, 2) = "54" Or Mid(cAns, 1, 2) = "55") Then
                Else
                    cMsg2 = "The 1st two digits must be 51,52,53,54 or 55..."
                    v_Msg = cMsg1 & vbCr & cMsg2
                    v_MsgIcon = 3
                    p_GetOkOnly()
                    Return False
                End If

            Case "002"     'Visa
                iLen2 = 4
                ' Visa accepts 13 or 16 digits and rejects 14, 15 and anything outside 13-16.
                If Len(cAns) < 13 Or Len(cAns) > 16 Or Len(cAns) = 14 Or Len(cAns) = 15 Then
                    cMsg2 = "You must enter 13 or 16 numeric numbers using 0-9..."
                    v_Msg = cMsg1 & vbCr & cMsg2
                    v_MsgIcon = 3
                    p_GetOkOnly()
                    Return False
                Else
                    If Mid(cAns, 1, 1) = "4" Then
                    Else
                        cMsg2 = "The 1st digit must be a 4..."
                        v_Msg = cMsg1 & vbCr & cMsg2
                        v_MsgIcon = 3
                        p_GetOkOnly()
                        Return False
                    End If
                End If
            Case "003"    'Discover
                iLen2 = 4
                If Len(cAns) <> 16 Then
                    cMsg2 = "You must enter 16 numeric numbers using 0-9..."
                    v_Msg = cMsg1 & vbCr & cMsg2
                    v_MsgIcon = 3
                    p_GetOkOnly()
                    Return False
                Else

                    If Mid(cAns, 1, 4) <> "6011" Then
                        cMsg2 = "The 1st four digits must be 6011..."
                        v_Msg = cMsg1 & vbCr & cMsg2
                        v_MsgIcon = 3
                        p_GetOkOnly()
                        Return False
                    End If
                End If
            Case "004"    'American Express
                iLen2 = 4
                If Len(cAns) <> 15 Then
                    cMsg2 = "You must enter 15 numeric numbers using 0-9..."
                    v_Msg = cMsg1 & vbCr & cMsg2
                    v_MsgIcon = 3
                    p_GetOkOnly()
                    Return False
                Else
                    If (Mid(cAns, 1, 2) = "34" Or Mid(cAns, 1, 2) = "37") Then
                    Else
                        cMsg2 = "The 1st two digits must be 34 or 37..."
                        v_Msg = cMsg1 & vbCr & cMsg2
                        v_MsgIcon = 3
                        p_GetOkOnly()
                        Return False
                    End If
                End If
            Case "005"    'Diners Club
                iLen2 = 4
                If Len(cAns) <> 14 Then
                    cMsg2 = "You must enter 14 numeric numbers using 0-9..."
                    v_Msg = cMsg1 & vbCr & cMsg2
                    v_MsgIcon = 3
                    p_GetOkOnly()
                    Return False
                Else
                    ' Diners Club needs 14 digits starting with 30, 36 or 38.
                    If (Mid(cAns, 1, 2) <> "36" And Mid(cAns, 1, 2) <> "38" And Mid(cAns, 1, 2) <> "30") Then
                        cMsg2 = "The 1st two digits must be 36 or 38 or 30..."
                        v_Msg = cMsg1 & vbCr & cMsg2
                        v_MsgIcon = 3
                        p_GetOkOnly()
                        Return False
                    End If
                End If

        End Select

        cAns3 = ""
        dDBL = False        'Doubling Bit
        d = 0
        dSum = 0
        t = 0

        iLen = Len(cAns)
        ' Luhn test: walking the reversed digits, every second digit is doubled, 9 is subtracted
        ' from any result above 9, and the sum must be a multiple of 10. For 4111111111111111,
        ' eight undoubled 1s give 8, seven doubled 1s give 14 and the doubled 4 gives 8, for a
        ' total of 30, which passes.
        For j = 1 To iLen      'Luhn Algorithm Calculation
            t = t + 1
            Short.TryParse(Mid(cAns2, j, 1), d)
            If dDBL = True Then
                d = d * 2
                If d > 9 Then
                    d = d - 9
                End If
            End If

            dSum = dSum + d
            ' The same pass builds cAns3 from the forward digits, inserting a dash before the
            ' digit that would start a new group of iLen2. With groups of four, 16 digits become
            ' 4111-1111-1111-1111.
            If t = iLen2 + 1 And j < iLen Then
                cAns3 = cAns3 & "-" & Mid(cAns, j, 1)
                t = 1
                ' For types 004 and 005 the groups after the first are six long. A 15-digit number
                ' then groups 4-6-5 and a 14-digit number 4-6-4.
                If Mid(pCardType, 1, 3) = "004" Or Mid(pCardType, 1, 3) = "005" Then
                    iLen2 = 6
                End If
            Else
                cAns3 = cAns3 & Mid(cAns, j, 1)
            End If

            If dDBL Then
                dDBL = False
            Else
                dDBL = True
            End If
        Next j

        ' Only the formatted number is kept, in text slot 20, and only when the checksum passes.
        If dSum Mod 10 = 0 Then
            p_PassValuesC(20, cAns3)
            Return True
        Else
            cMsg2 = "The Luhn Algorithm failed.. " & dSum & " Please check the number and re-enter..."
            v_Msg = cMsg1 & vbCr & cMsg2
            v_MsgIcon = 3
            p_GetOkOnly()
        End If

        ' On a checksum failure the function's return value is never assigned, so this returns
        ' False.
        Return f_IsCardNumberGood

    End Function

    ''' <summary>
    ''' Encodes a card number as letters when pOnOff is True and decodes it when False, leaving the
    ''' result in text slot 21. The digits are reversed. The first iLen2 reversed characters (the
    ''' card's last four, or three for an 8-character input) stay as plain digits. Every other digit
    ''' k becomes the letter at index Key + k of cVaultLetters, and dashes are kept. Because Key
    ''' comes from digits inside the untouched tail, decoding can rebuild it from the encoded text.
    ''' </summary>
    Sub p_Encryption(ByVal pOnOff As Boolean, ByVal pCardNo As String)
        '**************************************************************************************************
        '*                    VB$ PROGRAM =  ENCRYPT OR DECRYPT A CARD NUMBER                             *
        '***************************************************************************************************

        Dim cVaultKey() As String

        Dim i, Col, Key, k, cAns As Short
        Dim cKey2, cCardNumber, cAns2 As String
        Dim iLen, iLen2 As Int16


        pCardNo = Trim(pCardNo)

        iLen = Len(Trim(pCardNo))

        ' An 8-character input keeps only its last three characters as plain text.
        iLen2 = 4   'if 8 char then 3
        If iLen = 8 Then
            iLen2 = 3
        End If

        cKey2 = ""
        cAns2 = ""
        cCardNumber = Trim(pCardNo)

        ' Slot 21 first receives the trimmed input, so an empty input, or one that neither branch
        ' converts, comes back unchanged.
        p_PassValuesC(21, cCardNumber)

        If Len(pCardNo) = 0 Then
            Exit Sub
        End If

        ' The table holds indices 0 to 26, taken from a 26-letter string, so index 26 is empty.
        ' Key stays between 0 and 16 and a digit adds at most 9, so only indices 0 to 25 are ever
        ' reached.
        ReDim cVaultKey(26)
        Dim cVaultLetters As String = "GETKBZCASHXVFLOWQRIDUMPJNY"

        For Col = 0 To 26
            cVaultKey(Col) = Mid(cVaultLetters, 1 + Col, 1)
        Next

        ' cKey2 is the input reversed. The decoding search below works on the same reversed order.
        For i = 1 To iLen
            cKey2 = Mid(pCardNo, i, 1) & cKey2
        Next

        ' Key is the sum of the input's last and third-last characters (reversed positions 1 and
        ' 3), each 0 when not a digit. An input ending in 1234 gives 4 + 2 = 6. A sum above 16
        ' drops by 6, so 9 + 8 = 17 gives 11.
        Short.TryParse(Mid(cKey2, 1, 1), Key)
        Short.TryParse(Mid(cKey2, 3, 1), k)

        Key = Key + k
        If Key > 16 Then  'Chk for Adding Key Digits First "cKey"
            Key = Key - 6
        End If

        cAns = 0
        cAns2 = ""

        If pOnOff = True Then
            ' Encoding runs only with warehouse option 10 on and when the input's first character
            ' is a digit. Text that is already letters at the front is therefore not encoded
            ' twice.
            If v_cWareHouseOpt(10) = True AndAlso f_IsValidID1d(Mid(cKey2, iLen, 1)) = True Then       'CVC Code First...
                cCardNumber = ""
                For Col = 1 To iLen
                    cAns2 = Mid(cKey2, Col, 1)
                    ' Past the plain tail, each digit is replaced by its table letter. With Key 6,
                    ' the digit 3 becomes the letter at index 9.
                    If Col > iLen2 And cAns2 <> "-" Then
                        Short.TryParse(cAns2, k)
                        cAns = Key + k
                        cAns2 = Trim(cVaultKey(cAns))
                    End If
                    ' Prepending each converted character reverses the string back, so the output
                    ' keeps the input's order.
                    cCardNumber = cAns2 & cCardNumber
                Next
            End If
        End If

        If pOnOff = False Then
            ' Decoding runs only when the input's first character is not a digit, meaning it looks
            ' already encoded.
            If f_IsValidID1d(Mid(cKey2, iLen, 1)) = False Then     'CVC Code First...
                Dim i2 As Short = 0
                cCardNumber = ""
                For Col = 1 To iLen
                    cAns2 = Mid(cKey2, Col, 1)
                    If Col > iLen2 And cAns2 <> "-" Then
                        For i = 0 To 25
                            If cAns2 = cVaultKey(i) Then
                                i2 = i
                                Exit For
                            End If
                        Next
                        ' The letter's table index minus Key restores the digit. The letter at
                        ' index 9 with Key 6 gives 3.
                        cAns2 = i2 - Key
                    End If
                    cCardNumber = cAns2 & cCardNumber
                Next
            End If
        End If

        ' The converted number, or the original text when no branch ran, is left in slot 21 for
        ' the caller.
        p_PassValuesC(21, cCardNumber)

    End Sub

    ''' <summary>
    ''' Accepts a fraction in lowest terms whose denominator is 2, 4, 8, 16 or 32, such as 3/8 or
    ''' 31/32, plus 0/0 for no fraction. Each rule below can only clear the result, so any single
    ''' failed rule makes it False. 2/8, 1/1, 5/4 and two empty strings are all rejected.
    ''' </summary>
    Function f_IsValidFraction(ByVal v_Top As String, ByVal v_Bottom As String) As Boolean
        '**********************************************************************************
        '*                VB$ PROGRAM =  CHECKS THE INPUT TO BE A PROPER FRACTION
        '**********************************************************************************
        Dim iFound, i_tops, i_Bottom As Boolean
        Dim v_Top16, v_Bottom16 As Int16

        f_IsValidFraction = True
        i_tops = False
        i_Bottom = False
        v_Top16 = 0
        v_Bottom16 = 0

        v_Top = Trim(v_Top)
        v_Bottom = Trim(v_Bottom)

        i_Bottom = Int16.TryParse(v_Bottom, v_Bottom16)    'Convert to Int16 ie. 1/16
        i_tops = Int16.TryParse(v_Top, v_Top16)

        ' Text that does not parse counts as 0 in these numeric tests. The tests that follow
        ' reject a top greater than the bottom, an equal top and bottom other than 0/0, a bottom
        ' above 32, a top above 31, and a zero on only one side.
        If v_Top16 > v_Bottom16 Then
            f_IsValidFraction = False
        End If

        If v_Top = v_Bottom And v_Top <> "0" Then
            f_IsValidFraction = False
        End If

        If v_Top = v_Bottom And v_Bottom <> "0" Then
            f_IsValidFraction = False
        End If

        If v_Bottom16 > 32 Then
            f_IsValidFraction = False
        End If

        If v_Top16 > 31 Then
            f_IsValidFraction = False
        End If

        If v_Bottom16 = 0 And v_Top16 <> 0 Then
            f_IsValidFraction = False
        End If

        If v_Bottom16 <> 0 And v_Top16 = 0 Then
            f_IsValidFraction = False
        End If

        ' The denominator must be written exactly as one of these strings, so "08" or "3.0" fails
        ' even though it parses.
        If v_Bottom <> "0" And v_Bottom <> "2" And v_Bottom <> "4" And v_Bottom <> "8" And v_Bottom <> "16" And v_Bottom <> "32" Then
            f_IsValidFraction = False
        End If


        If f_IsValidFraction = True Then
            ' Requiring an odd numerator for each denominator keeps only reduced forms. 4/8 must
            ' be entered as 1/2.
            Select Case v_Bottom
                Case "2"  '1/2
                    If v_Top = "1" Then

                    Else
                        f_IsValidFraction = False
                    End If

                Case "4"  'Contains 1,3  1/4  3/4
                    If v_Top = "1" Or v_Top = "3" Then

                    Else
                        f_IsValidFraction = False
                    End If

                Case "8"   '1/8 3/8 5/8 7/8
                    If v_Top = "1" Or v_Top = "3" Or v_Top = "5" Or v_Top = "7" Then
                    Else
                        f_IsValidFraction = False
                    End If
                Case "16"   '1/16 3/16 5/16 7/16 9/16 11/16 13/16 15/16
                    If v_Top = "1" Or v_Top = "3" Or v_Top = "5" Or v_Top = "7" Or v_Top = "9" Or v_Top = "11" Or v_Top = "13" Or v_Top = "15" Then

                    Else
                        f_IsValidFraction = False
                    End If
                Case "32"   '1/32 3/32 5/32 7/32... 31/32
                    If v_Top = "1" Or v_Top = "3" Or v_Top = "5" Or v_Top = "7" Or v_Top = "9" Or v_Top = "11" Or v_Top = "13" Or v_Top = "15" _
                            Or v_Top = "17" Or v_Top = "19" Or v_Top = "21" Or v_Top = "23" Or v_Top = "25" Or v_Top = "27" Or v_Top = "29" Or v_Top = "31" Then

                    Else
                        f_IsValidFraction = False
                    End If

            End Select
        End If

    End Function

    ''' <summary>
    ''' True when the trimmed text is 1 to 4 digit characters. Empty text, or text longer than 4,
    ''' matches no case and returns False.
    ''' </summary>
    Function f_IsValidInterger(ByVal strIn As String) As Boolean
        '*******************************************************************************************************************
        '*                C Code     -   VB$ PROGRAM =  isdigit  INCLUDED AS A FUNCTION   
        '*******************************************************************************************************************
        strIn = Trim(strIn)

        Select Case Len(strIn)
            Case 1
                f_IsValidInterger = System.Text.RegularExpressions.Regex.IsMatch((strIn), "^(\d{1})$")
            Case 2
                f_IsValidInterger = System.Text.RegularExpressions.Regex.IsMatch((strIn), "^(\d{2})$")
            Case 3
                f_IsValidInterger = System.Text.RegularExpressions.Regex.IsMatch((strIn), "^(\d{3})$")
            Case 4
                f_IsValidInterger = System.Text.RegularExpressions.Regex.IsMatch((strIn), "^(\d{4})$")
        End Select

    End Function

#End Region

#Region "CUSTOMER BALANCE AND JOURNAL ARRAYS"

    ''' <summary>
    ''' Adds one entry to the shared v_GLjournalAry, or clears a block of it. cProgCode picks a row
    ''' range and a journal type. The ranges overlap: "P" covers 0-599, "1" covers 0-199, and "A"
    ''' and "B" share 550-599. Any other code uses row 0 alone with type "MS".
    ''' </summary>
    Sub f_SetJournalEntry(ByVal cLinkType As String,
                          ByVal cProgCode As String,
                          ByVal cTranType As String,
                          ByVal cSubType As String,
                          ByVal cRefNo As String,
                          ByVal cAmount As String,
                          ByVal cPostDate As String,
                          ByVal cNotes As String,
                          ByVal cPostType As String)
        '**********************************************************************************
        '*                    VB$ PROGRAM =  SETS UP THE JOURNAL BALANCING ARRAY
        '**********************************************************************************
        Dim cJourType As String
        cJourType = "MS"
        Dim v_StrtRng, v_EndRng As Short
        v_StrtRng = 0
        v_EndRng = 0

        Select Case Trim(cProgCode)
            Case "P"       'Part Number Maintenance
                v_StrtRng = 0
                v_EndRng = 599
                cJourType = "SJ"
            Case "1"       'Customer File Maintenance
                v_StrtRng = 0
                v_EndRng = 199
                cJourType = "SJ"
            Case "2"       'Order Entry
                v_StrtRng = 200
                v_EndRng = 249
                cJourType = "CR"
            Case "3"       'Receivables
                v_StrtRng = 250
                v_EndRng = 299
                cJourType = "CR"
            Case "4"       'Payables
                v_StrtRng = 300
                v_EndRng = 344
                cJourType = "CR"
            Case "5"       'Payroll
                v_StrtRng = 350
                v_EndRng = 399
                cJourType = "AP"

            Case "6"       'Order Processing
                v_StrtRng = 400
                v_EndRng = 424
                cJourType = "SJ"
            Case "7"       'Transfers
                v_StrtRng = 425
                v_EndRng = 449
                cJourType = "SJ"
            Case "8"       'Inventory
                v_StrtRng = 450
                v_EndRng = 499
                cJourType = "SJ"
            Case "9"       'General Ledger 
                v_StrtRng = 500
                v_EndRng = 549
                cJourType = "AP"
            Case "A"       'Import Tax Duty Fees - Costs 
                v_StrtRng = 550
                v_EndRng = 599
                cJourType = "CD"
            Case "B"       'tax payments

                v_StrtRng = 550
                v_EndRng = 599
                cJourType = "CR"

        End Select

        ' Link type "E" empties columns 0 to 9 of every row in the program's range and stops. No
        ' entry is added.
        If cLinkType = "E" Then
            For v_Found As Integer = v_StrtRng To v_EndRng
                v_GLjournalAry(v_Found, 0) = ""  'Type
                v_GLjournalAry(v_Found, 1) = "" 'cType
                v_GLjournalAry(v_Found, 2) = ""  'SubType
                v_GLjournalAry(v_Found, 3) = ""  'cRefNo
                v_GLjournalAry(v_Found, 4) = ""  'cValue
                v_GLjournalAry(v_Found, 5) = ""  'Date
                v_GLjournalAry(v_Found, 6) = "" 'Pos in Item Maint...
                v_GLjournalAry(v_Found, 7) = ""  'cPost
                v_GLjournalAry(v_Found, 8) = "" ' The Program...
                v_GLjournalAry(v_Found, 9) = ""  'Para added to InvMaint Array
            Next
            Exit Sub
        End If


        cNotes = Trim(cNotes)
        ' Notes longer than 65 characters are cut to 65.
        If Len(cNotes) > 65 Then
            cNotes = Mid(cNotes, 1, 65)
        End If

        ' Entries are recorded only with warehouse option 12 (full journal) on. Otherwise the call
        ' does nothing after the notes are trimmed.
        If v_cWareHouseOpt(12) = True Then       'full journal...
            'check to see if Adjustments or COS or invoicing ( = 'X' not to post
            Dim cPostNots As String = "X"
            ' cPostNots collects program codes whose posting is switched off, taken from the
            ' first, second and fourth characters of v_cAllowJournalPost. For example, "NNYN"
            ' gives "X867", so codes 8, 6 and 7 post nothing.
            If Mid(v_cAllowJournalPost, 1, 1) = "N" Then
                cPostNots = cPostNots & "8"
            End If
            If Mid(v_cAllowJournalPost, 2, 1) = "N" Then
                cPostNots = cPostNots & "3"
            End If
            If Mid(v_cAllowJournalPost, 3, 1) = "N" Then
            End If
            If Mid(v_cAllowJournalPost, 4, 1) = "N" Then
                cPostNots = cPostNots & "67"
            End If
            ' The entry goes into the first row of the range whose column 0 f_IsStringEmpty
            ' reports empty. If the range is full, the entry is not stored and no message is
            ' shown. Column 9 is not written here.
            If f_IsThisCharPresent(cPostNots, cProgCode) = False Then
                For v_Found As Integer = v_StrtRng To v_EndRng
                    If f_IsStringEmpty(v_GLjournalAry((v_Found), 0)) Then
                        v_GLjournalAry(v_Found, 0) = cLinkType 'Type "S" for Sub, "C" for COS
                        v_GLjournalAry(v_Found, 1) = cTranType 'cType
                        v_GLjournalAry(v_Found, 2) = cSubType 'Sub-Type
                        v_GLjournalAry(v_Found, 3) = cRefNo 'cRefNo
                        v_GLjournalAry(v_Found, 4) = cAmount 'cValue
                        v_GLjournalAry(v_Found, 5) = cPostDate 'Date
                        v_GLjournalAry(v_Found, 6) = cNotes 'Pos in Item Maint...
                        v_GLjournalAry(v_Found, 7) = cPostType 'cPost Code
                        v_GLjournalAry(v_Found, 8) = cJourType 'The Program... "sj" or "cr"
                        Exit For
                    End If
                Next
            End If
        End If

    End Sub

    ''' <summary>
    ''' Keeps the list of customer numbers in v_cCalCustBalance, with a row range per program: "P"
    ''' 0-299, "1" 0-49, "2" 50-99, "3" 100-149, "4" 150-174. Any other program id uses row 0 alone.
    ''' "Empty" clears the range, and "AddCode" adds a customer once.
    ''' </summary>
    Sub f_SetUpCalBalance(ByVal v_SetID As String, ByVal v_CustNo As String, ByVal v_ProgID As String)
        '**********************************************************************************
        '*                    VB$ PROGRAM =  SETS UP THE CUSTOMER BALANCE ARRAY 
        '**********************************************************************************
        Dim v_mStrtRng, v_mEndRng As Short

        v_mStrtRng = 0
        v_mEndRng = 0

        Select Case Trim(v_ProgID)
            Case "P" 'Inventory Item Maintenance
                v_mStrtRng = 0
                v_mEndRng = 299
            Case "1" 'Customer Maintenance
                v_mStrtRng = 0
                v_mEndRng = 49
            Case "2" 'Order Entry
                v_mStrtRng = 50
                v_mEndRng = 99
            Case "3" 'Receivables'
                v_mStrtRng = 100
                v_mEndRng = 149
            Case "4" 'Payables '
                v_mStrtRng = 150
                v_mEndRng = 174
        End Select

        If Trim(v_SetID) = "Empty" Then
            For v_Found As Integer = v_mStrtRng To v_mEndRng
                v_cCalCustBalance(v_Found) = ""
            Next
            Exit Sub
        End If

        ' A customer counts as present when the first six characters of a stored entry equal the
        ' trimmed v_CustNo. Otherwise the trimmed number goes into the first empty row. With no
        ' empty row, nothing is stored.
        If v_SetID = "AddCode" Then
            Dim v_cIsAvailable As Boolean = True
            For v_Found As Integer = v_mStrtRng To v_mEndRng
                If f_IsStringEmpty(v_cCalCustBalance(v_Found)) = False Then
                    If Mid(v_cCalCustBalance(v_Found), 1, 6) = Trim(v_CustNo) Then
                        v_cIsAvailable = False
                        Exit For
                    End If
                End If
            Next
            If v_cIsAvailable = True Then
                For v_Found As Integer = v_mStrtRng To v_mEndRng
                    If f_IsStringEmpty(v_cCalCustBalance(v_Found)) = True Then
                        v_cCalCustBalance(v_Found) = Trim(v_CustNo)
                        Exit For
                    End If
                Next
            End If
        End If

    End Sub

#End Region

#Region "Return TAB Val for forcing into Controls"

    ''' <summary>
    ''' Sends cKey as keystrokes to the active window through SendKeys, in SendKeys syntax, so
    ''' "{TAB}" moves focus as if Tab were pressed.
    ''' </summary>
    Sub SendTabKey(ByRef cKey As String)
        '**********************************************************************************
        '*                    VB$ PROGRAM =  FORCE THE ENTER KEY TO WORK IN CONTROL
        '**********************************************************************************

        SendKeys.Send(cKey)


    End Sub

#End Region

#Region "RETURN UPPER CASE ON AUSTRALIA STATE ABBREVIATION "

    ''' <summary>
    ''' Proper-cases a space-separated text word by word and then upper-cases the abbreviations SE,
    ''' SW, NE, NW and PO through f_ReturnUpperCase. "123 ne main st" becomes "123 NE Main St".
    ''' Empty input returns an empty string.
    ''' </summary>
    Function f_ReturnProperCASE(ByRef vStrValue As String) As String
        '**********************************************************************************
        '*                    VB$ PROGRAM =  RETURNS PROPER CASE ABBREVIATION "
        '**********************************************************************************
        Dim cAns As String = vStrValue
        Dim cTemp, cTemp2, cTemp3, cTemp4, cTemp5, cTemp6, cTemp7, cTemp8, cTemp9 As String
        Dim iLen As Integer = 0

        cTemp = ""
        cTemp2 = ""
        cTemp3 = ""
        cTemp4 = ""
        cTemp5 = ""
        cTemp6 = ""
        cTemp7 = ""
        cTemp8 = ""
        cTemp9 = ""

        Dim I_Pos2 As Short = 0
        iLen = Len(cAns)

        I_Pos2 = 1
        If vStrValue <> "" Then
            cAns = ""
            ' A word ends at each single space and is stored in the next of cTemp2 to cTemp9. Two
            ' spaces in a row use up a slot with an empty word, which the joining below skips.
            For I_Pos As Integer = 1 To iLen
                If (Mid(vStrValue, I_Pos, 1)) <> " " Then
                    cTemp = cTemp & Mid(vStrValue, I_Pos, 1)
                Else
                    cTemp = Trim(cTemp)

                    If I_Pos2 = 1 Then
                        cTemp2 = StrConv(cTemp, VbStrConv.ProperCase)
                    End If

                    If I_Pos2 = 2 Then
                        cTemp3 = StrConv(cTemp, VbStrConv.ProperCase)
                    End If

                    If I_Pos2 = 3 Then
                        cTemp4 = StrConv(cTemp, VbStrConv.ProperCase)
                    End If
                    If I_Pos2 = 4 Then
                        cTemp5 = StrConv(cTemp, VbStrConv.ProperCase)
                    End If
                    If I_Pos2 = 5 Then
                        cTemp6 = StrConv(cTemp, VbStrConv.ProperCase)
                    End If
                    If I_Pos2 = 6 Then
                        cTemp7 = StrConv(cTemp, VbStrConv.ProperCase)
                    End If
                    If I_Pos2 = 7 Then
                        cTemp8 = StrConv(cTemp, VbStrConv.ProperCase)
                    End If
                    If I_Pos2 = 8 Then
                        cTemp9 = StrConv(cTemp, VbStrConv.ProperCase)
                    End If

                    cTemp = ""
                    I_Pos2 = I_Pos2 + 1
                    ' After the eighth space the loop stops, so any text beyond the eighth
                    ' space-ended word is left out of the result.
                    If I_Pos2 > 8 Then
                        Exit For
                    End If
                End If
            Next

            ' The first word is always the start of the result. The other slots are added with one
            ' space only when non-empty, and the final Trim removes a leading space left by an
            ' empty first word.
            cTemp2 = f_ReturnUpperCase(cTemp2)
            cAns = cTemp2

            If cTemp3 <> "" Then
                cTemp3 = f_ReturnUpperCase(cTemp3)
                cAns = cAns & " " & cTemp3
            End If
            If cTemp4 <> "" Then
                cTemp4 = f_ReturnUpperCase(cTemp4)
                cAns = cAns & " " & cTemp4
            End If
            If cTemp5 <> "" Then
                cTemp5 = f_ReturnUpperCase(cTemp5)
                cAns = cAns & " " & cTemp5
            End If
            If cTemp6 <> "" Then
                cTemp6 = f_ReturnUpperCase(cTemp6)
                cAns = cAns & " " & cTemp6
            End If
            If cTemp7 <> "" Then
                cTemp7 = f_ReturnUpperCase(cTemp7)
                cAns = cAns & " " & cTemp7
            End If
            If cTemp8 <> "" Then
                cTemp8 = f_ReturnUpperCase(cTemp8)
                cAns = cAns & " " & cTemp8
            End If
            If cTemp9 <> "" Then
                cTemp9 = f_ReturnUpperCase(cTemp9)
                cAns = cAns & " " & cTemp9
            End If
            ' The text after the last space never reaches a slot in the loop, so it is
            ' proper-cased and appended here.
            If cTemp <> "" Then
                cTemp = StrConv(cTemp, VbStrConv.ProperCase)
                cTemp = f_ReturnUpperCase(cTemp)
                cAns = cAns & " " & cTemp
            End If

            cAns = Trim(cAns)

        End If

        Return cAns

    End Function

#End Region

#Region "Proper Case Upper Case SE, SW, NE, NW, PO"

    ''' <summary>
    ''' Upper-cases exactly "Se", "Sw", "Ne", "Nw" or "Po", ignoring surrounding spaces. The match
    ''' is case-sensitive, so "se" is returned unchanged, which is why f_ReturnProperCASE
    ''' proper-cases each word first. Any other text comes back as given.
    ''' </summary>
    Function f_ReturnUpperCase(ByRef vStrValue As String) As String
        '**********************************************************************************
        '*                    VB$ PROGRAM =  RETURNS PROPER CASE ABBREVIATION "
        '**********************************************************************************
        Dim cAns As String = vStrValue

        If Trim(cAns) = "Se" Then
            cAns = "SE"
        End If
        If Trim(cAns) = "Sw" Then
            cAns = "SW"
        End If
        If Trim(cAns) = "Ne" Then
            cAns = "NE"
        End If
        If Trim(cAns) = "Nw" Then
            cAns = "NW"
        End If
        If Trim(cAns) = "Po" Then
            cAns = "PO"
        End If

        Return cAns

    End Function

#End Region

#Region "Run Pro Send Email"

    ''' <summary>
    ''' Runs ProSendEmail.exe from the ProSendEmail folder under the startup path and waits for it
    ''' to exit. All mail details are passed as one argument string.
    ''' </summary>
    Sub p_ExeProSendEmail(ByVal p_UserID As String, ByVal p_CustName As String,
                          ByVal p_SendTo As String, ByVal p_SebdCC As String,
                          ByVal p_SendBcc As String, ByVal p_Subject As String,
                          ByVal p_Attach As String, ByVal p_Auto As String,
                          ByVal p_RefNo As String)
        '**********************************************************************************
        '*                    VB$ PROGRAM =  RUN PRO SEND EMAIL
        '*******************************************************************************************************************

        Dim cProName As String = Trim(Application.StartupPath) & "\ProSendEmail\ProSendEmail.exe"

        Dim c_UserID As String = p_UserID
        Dim c_CustName As String = p_CustName
        Dim c_SendTo As String = p_SendTo
        Dim c_SebdCC As String = p_SebdCC
        Dim c_SendBcc As String = p_SendBcc
        Dim c_Switch As String = p_Subject
        Dim c_Attach As String = p_Attach
        Dim c_Auto As String = p_Auto
        Dim c_RefNo As String = p_RefNo

        ' Fields are separated by "|", with a "|" at each end: user, customer, to, cc, bcc,
        ' subject, attachment, auto flag, reference. A value containing "|" would add a field, so
        ' the fields must be free of it.
        Dim cArguments As String = "|" & '0
                                    c_UserID & "|" & '1
                                    c_CustName & "|" & '2
                                    c_SendTo & "|" & '3
                                    c_SebdCC & "|" & '4
                                    c_SendBcc & "|" & '5
                                    c_Switch & "|" & '6
                                    c_Attach & "|" & '7
                                    c_Auto & "|" & '8
                                    c_RefNo & "|"     '9

        Dim startP As ProcessStartInfo = New ProcessStartInfo(cProName)
        startP.Arguments = cArguments
        ' WaitForExit blocks the calling thread until the mailer closes, so the caller continues
        ' only after sending is finished.
        Using procSend As Process = Process.Start(startP)
            procSend.WaitForExit()
        End Using

    End Sub

    ''' <summary>
    ''' True only when ProSendEmail.exe exists under the startup path and v_UseProSendEmail is set.
    ''' The user id is not used.
    ''' </summary>
    Function p_IsProSendEmail(ByVal c_UserID As String) As Boolean
        '**********************************************************************************
        '*                    VB$ PROGRAM =  CHECK PRO SEND EMAIL IS AVAILABLE
        '*******************************************************************************************************************

        p_IsProSendEmail = False

        Dim cProName As String = Trim(Application.StartupPath) & "\ProSendEmail\ProSendEmail.exe"

        If My.Computer.FileSystem.FileExists(cProName) Then
            If v_UseProSendEmail Then
                p_IsProSendEmail = True
            End If
        End If

    End Function

#End Region

#Region "Lost Sales"
    ''' <summary>
    ''' Keeps the lost-sales queue in v_cLostSalesUpdAry, one detail line per row, read from the
    ''' current Details row. "Empty" clears it; "AddCode" adds the current line with code "1" (as it
    ''' was before an edit), "2" (after the edit or delete) or "3" (when the order is posted);
    ''' "UnDoCode" marks the rows of the invoice in cUpdCode "Skip"; "Update" turns each drop in
    ''' quantity into a LostSales row (keyed by GLUpdates "LostSalesNo") and clears the queue. The
    ''' rows are saved with the caller's UpdateAll of OrdersDataSet.
    ''' </summary>
    Public Sub p_SetLostSalesAryUpd(ByVal cDoWhat As String, ByVal cUpdCode As String, ByVal t_Details As BindingSource, ByVal t_DeleteBox As Control, ByVal t_LostSales As DataTable)
        'LostSales Array (v_cLostSalesUpdAry)
        ' 0-InvNo ; 1-KeyId ; 2-Warehouse ; 3-CustNo ; 4-ShipNo ; 5-ItemNo ; 6-Descrip ; 7-QtyOrd ; 8-QtyShip ; 9-ChopSize
        ' 10-Footage2 ; 11-Uom ; 12-Class ; 13-Type ; 14-Code ("1" previous, "2" current, "3" posted) ; 15-ActPrice (RUnitPrice)
        ' 16-FUnitPrice ; 17-TotPrice ; 18-SubTotal ; 19-TypeOrder ; 20-TypeSale ; 21-Comt1 ; 22-ShipFrom ; 23-AddOn
        ' 24-InvtKeyId ; 25-Deleted (D) ; 35-QStatus (U for Update; Skip)
        Dim vLoopCtr As Integer
        Dim vCol As Integer

        Select Case Trim(cDoWhat)
            Case "Empty"
                ' "Empty" clears all 500 rows and all 36 columns, including columns that no
                ' routine here writes.
                For vLoopCtr = 0 To 499
                    For vCol = 0 To 35
                        v_cLostSalesUpdAry(vLoopCtr, vCol) = ""
                    Next
                Next

            Case "AddCode"
                ' If no current Details row exists, nothing is queued.
                Dim v_DRV As DataRowView = TryCast(t_Details.Current, DataRowView)
                If v_DRV Is Nothing Then Exit Sub
                Dim vAvailRow As Integer = -1
                For vLoopCtr = 0 To 499
                    ' AddCode fills rows from 0 upward and only "Empty" clears them. The first row
                    ' with an empty invoice number is therefore both the free slot and the end of
                    ' the queue.
                    If f_IsStringEmpty(v_cLostSalesUpdAry(vLoopCtr, 0)) Then
                        vAvailRow = vLoopCtr
                        Exit For
                    End If
                Next
                ' A full queue takes no more lines.
                If vAvailRow < 0 Then Exit Sub
                ' The names are in the order of layout columns 0 to 13, so vCol indexes both the
                ' array and this list.
                Dim vFields() As String = {"c_invno", "c_keyid", "c_warehouse", "c_custno", "c_shipno", "c_itemno", "c_descrip",
                                           "c_qtyord", "c_qtyship", "c_chopsize", "c_footage2", "c_uom", "c_class", "c_type"}
                For vCol = 0 To 13
                    v_cLostSalesUpdAry(vAvailRow, vCol) = f_LostSalesText(v_DRV, vFields(vCol))
                Next
                v_cLostSalesUpdAry(vAvailRow, 14) = Trim(cUpdCode)
                v_cLostSalesUpdAry(vAvailRow, 15) = f_LostSalesText(v_DRV, "c_runitprice")
                v_cLostSalesUpdAry(vAvailRow, 16) = f_LostSalesText(v_DRV, "c_funitprice")
                v_cLostSalesUpdAry(vAvailRow, 17) = f_LostSalesText(v_DRV, "c_totprice")
                v_cLostSalesUpdAry(vAvailRow, 18) = f_LostSalesText(v_DRV, "c_subtotal")
                v_cLostSalesUpdAry(vAvailRow, 19) = f_LostSalesText(v_DRV, "c_typeorder")
                v_cLostSalesUpdAry(vAvailRow, 20) = f_LostSalesText(v_DRV, "c_typesale")
                v_cLostSalesUpdAry(vAvailRow, 21) = f_LostSalesText(v_DRV, "c_comt1")
                v_cLostSalesUpdAry(vAvailRow, 22) = f_LostSalesText(v_DRV, "c_shipfrom")
                v_cLostSalesUpdAry(vAvailRow, 23) = f_LostSalesText(v_DRV, "c_addon")
                v_cLostSalesUpdAry(vAvailRow, 24) = f_LostSalesText(v_DRV, "c_invtkeyid")
                ' A line being deleted is flagged "D" in its discid6 box before this call.
                v_cLostSalesUpdAry(vAvailRow, 25) = ""
                ' A line counts as deleted when the delete box or its c_statcode holds "D".
                If Trim(t_DeleteBox.Text) = "D" Or f_LostSalesText(v_DRV, "c_statcode") = "D" Then
                    v_cLostSalesUpdAry(vAvailRow, 25) = "D"
                End If
                ' "U" marks a live row. "UnDoCode" changes it to "Skip", and "Update" reads only
                ' "U" rows.
                v_cLostSalesUpdAry(vAvailRow, 35) = "U"

            Case "UnDoCode"
                ' The invoice is back to its original values, so nothing queued for it is lost.
                For vLoopCtr = 0 To 499
                    ' The queue is contiguous, so the first empty row ends the search for the
                    ' invoice.
                    If f_IsStringEmpty(v_cLostSalesUpdAry(vLoopCtr, 0)) Then Exit For
                    If Trim(v_cLostSalesUpdAry(vLoopCtr, 0)) = Trim(cUpdCode) Then
                        v_cLostSalesUpdAry(vLoopCtr, 35) = "Skip"
                    End If
                Next

            Case "Update"
                ' An empty first row means nothing was queued.
                If f_IsStringEmpty(v_cLostSalesUpdAry(0, 0)) Then Exit Sub
                ' vLastQty runs parallel to the queue. A non-empty entry holds the last known
                ' ordered quantity for that row's line, and at most one row per line keeps it at a
                ' time.
                Dim vLastQty(499) As String
                Dim vQtyLost As Decimal
                Dim vQtyPrev As Decimal
                Dim vQtyOrd As Decimal
                Dim vQtyShip As Decimal
                Dim vReason As String
                Dim vPrev As Integer
                For vLoopCtr = 0 To 499
                    If f_IsStringEmpty(v_cLostSalesUpdAry(vLoopCtr, 0)) Then Exit For
                    ' Skipped rows are ignored both as changes and as earlier quantities for later
                    ' rows.
                    If v_cLostSalesUpdAry(vLoopCtr, 35) <> "U" Then Continue For
                    ' Misc lines, quotes and returns hold no stock to lose.
                    If Trim(v_cLostSalesUpdAry(vLoopCtr, 12)) = "Misc" Then Continue For
                    ' Type-order text containing Q or R is treated as a quote or return and
                    ' skipped.
                    If f_IsThisCharPresent("QR", v_cLostSalesUpdAry(vLoopCtr, 19)) Then Continue For
                    vQtyOrd = 0 : vQtyShip = 0 : vQtyPrev = 0 : vQtyLost = 0 : vReason = ""
                    ' Quantities that do not parse stay 0, so a blank quantity counts as zero
                    ' ordered or shipped.
                    Decimal.TryParse(v_cLostSalesUpdAry(vLoopCtr, 7), vQtyOrd)
                    Decimal.TryParse(v_cLostSalesUpdAry(vLoopCtr, 8), vQtyShip)
                    Select Case v_cLostSalesUpdAry(vLoopCtr, 14)
                        Case "1"
                            ' The line as it was; a later "2" for the same line is measured against it.
                            vLastQty(vLoopCtr) = v_cLostSalesUpdAry(vLoopCtr, 7)
                        ' For example, if line K is queued as "1" with 10 ordered and later as "2"
                        ' with 6, the lost quantity is 4, "Order Qty Changed". A later "2" with 5
                        ' is measured from 6 and loses 1. A deleted line loses the full previous
                        ' quantity.
                        Case "2"
                            ' The last "1" before this row for the same line is the quantity it had.
                            vPrev = -1
                            For vCol = vLoopCtr - 1 To 0 Step -1
                                If v_cLostSalesUpdAry(vCol, 1) = v_cLostSalesUpdAry(vLoopCtr, 1) And
                                    v_cLostSalesUpdAry(vCol, 35) = "U" And Not f_IsStringEmpty(vLastQty(vCol)) Then
                                    vPrev = vCol
                                    Exit For
                                End If
                            Next
                            If vPrev >= 0 Then
                                Decimal.TryParse(vLastQty(vPrev), vQtyPrev)
                                If v_cLostSalesUpdAry(vLoopCtr, 25) = "D" Then
                                    vQtyLost = vQtyPrev
                                    vReason = "Line Deleted"
                                Else
                                    vQtyLost = vQtyPrev - vQtyOrd
                                    vReason = "Order Qty Changed"
                                End If
                                ' The next change of the same line is measured from this quantity.
                                vLastQty(vPrev) = ""
                                vLastQty(vLoopCtr) = v_cLostSalesUpdAry(vLoopCtr, 7)
                            End If
                        Case "3"
                            ' Posted: whatever was ordered and not shipped is lost.
                            If v_cLostSalesUpdAry(vLoopCtr, 25) <> "D" Then
                                ' For example, 10 ordered and 7 shipped gives 3 lost, "Short
                                ' Shipped". A posted line flagged deleted loses nothing here.
                                vQtyLost = vQtyOrd - vQtyShip
                                vReason = "Short Shipped"
                            End If
                    End Select
                    ' No row is written for "1" rows, for a "2" with no earlier quantity, for an
                    ' increase, or for a full shipment, because each gives zero or less.
                    If vQtyLost <= 0 Then Continue For

                    ' The modal GLUpdates dialog is asked for "LostSalesNo". The number is then
                    ' read from text slot 9.
                    Using Sub9 As New GLUpdates
                        Sub9.ReceiveVars("LostSalesNo")
                        Sub9.TopLevel = True
                        Sub9.ShowDialog()
                    End Using
                    ' A slot value starting "NOGOOD" stops the loop with a critical message. Rows
                    ' already added stay in t_LostSales, and the queue is still cleared by the
                    ' "Empty" call after the loop.
                    If Mid(f_ReturnValuesC(9, 1), 1, 6) = "NOGOOD" Then
                        v_Msg = "Lost Sales Counter not found... Check with administrator..."
                        v_MsgIcon = 1
                        p_GetOkOnly()
                        Exit For
                    End If

                    ' The row is only added to t_LostSales here, and its key is the counter just
                    ' read. Saving it to the database is left to the caller.
                    Dim v_DR As DataRow = t_LostSales.NewRow()
                    v_DR("c_keyid") = Trim(f_ReturnValuesC(9, 1))
                    v_DR("c_invno") = v_cLostSalesUpdAry(vLoopCtr, 0)
                    v_DR("c_warehouse") = v_cLostSalesUpdAry(vLoopCtr, 2)
                    v_DR("c_custno") = v_cLostSalesUpdAry(vLoopCtr, 3)
                    v_DR("c_shipno") = v_cLostSalesUpdAry(vLoopCtr, 4)
                    v_DR("c_itemno") = v_cLostSalesUpdAry(vLoopCtr, 5)
                    v_DR("c_descrip") = v_cLostSalesUpdAry(vLoopCtr, 6)
                    v_DR("c_qtyord") = vQtyOrd
                    v_DR("c_qtyship") = vQtyShip
                    v_DR("c_qtylost") = vQtyLost
                    v_DR("c_chopsize") = v_cLostSalesUpdAry(vLoopCtr, 9)
                    ' Footage and the price columns go through f_LostSalesDec, so unparsable text
                    ' is stored as 0 instead of failing the row.
                    v_DR("c_footage2") = f_LostSalesDec(v_cLostSalesUpdAry(vLoopCtr, 10))
                    v_DR("c_uom") = v_cLostSalesUpdAry(vLoopCtr, 11)
                    v_DR("c_class") = v_cLostSalesUpdAry(vLoopCtr, 12)
                    v_DR("c_type") = v_cLostSalesUpdAry(vLoopCtr, 13)
                    v_DR("c_typesale") = v_cLostSalesUpdAry(vLoopCtr, 20)
                    v_DR("c_typeorder") = v_cLostSalesUpdAry(vLoopCtr, 19)
                    v_DR("c_reason") = vReason
                    v_DR("c_runitprice") = f_LostSalesDec(v_cLostSalesUpdAry(vLoopCtr, 15))
                    v_DR("c_funitprice") = f_LostSalesDec(v_cLostSalesUpdAry(vLoopCtr, 16))
                    v_DR("c_totprice") = f_LostSalesDec(v_cLostSalesUpdAry(vLoopCtr, 17))
                    v_DR("c_subtotal") = f_LostSalesDec(v_cLostSalesUpdAry(vLoopCtr, 18))
                    v_DR("c_dtelost") = Date.Now
                    v_DR("c_comt1") = v_cLostSalesUpdAry(vLoopCtr, 21)
                    v_DR("c_shipfrom") = v_cLostSalesUpdAry(vLoopCtr, 22)
                    v_DR("c_addon") = v_cLostSalesUpdAry(vLoopCtr, 23)
                    v_DR("c_invtkeyid") = v_cLostSalesUpdAry(vLoopCtr, 24)
                    v_DR("c_spare1") = ""
                    v_DR("c_spare2") = False
                    v_DR("c_spare3") = 0D
                    v_DR("c_spare4") = 0D
                    t_LostSales.Rows.Add(v_DR)
                Next
                'Clears Out Lost Sales Reporting Array...
                p_SetLostSalesAryUpd("Empty", "0", t_Details, t_DeleteBox, t_LostSales)
        End Select
    End Sub

    ''' <summary>
    ''' The text of one column of the row, "" for a null or a column the row does not have.
    ''' </summary>
    Private Function f_LostSalesText(ByVal v_DRV As DataRowView, ByVal cColumn As String) As String
        If Not v_DRV.Row.Table.Columns.Contains(cColumn) Then Return ""
        If IsDBNull(v_DRV(cColumn)) Then Return ""
        Return Trim(CStr(v_DRV(cColumn)))
    End Function

    ''' <summary>
    ''' A queued amount as a number; text that does not parse gives 0.
    ''' </summary>
    Private Function f_LostSalesDec(ByVal cValue As String) As Decimal
        Dim vValue As Decimal = 0
        Decimal.TryParse(cValue, vValue)
        Return vValue
    End Function
#End Region

End Module
