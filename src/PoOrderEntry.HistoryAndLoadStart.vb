Imports System.Threading
Partial Public Class PoOrderEntry
    Inherits System.Windows.Forms.Form

    '=========================================================================================================
    '*) 20/10/2021 - Change to Check for Pandemic special stock
    '*) 29/11/2021 - Add subHistory - ProDbFixer
    '=========================================================================================================
    Private Sub SetHistory()

        ' Averages the item's sales quantity over the last N months, where N comes from
        ' m_CkLastXmonthsTextBox, and shows that average. It then stores the average times the
        ' stock-level multiplier in vp_LastReOrderPoint. The current month decides which quantity
        ' text boxes form the window. f_GetStrDate is called first because the month and year
        ' below are cut out of v_StrToDayDate.
        Call Main.f_GetStrDate(False)
        ' By default the month is in characters 1–2, for example "03/25/2024" gives "03".
        Dim cMonth As String = Mid$(v_StrToDayDate, 1, 2)

        ' For these two countries the day comes first, so the month is in characters 4–5 and
        ' "25/03/2024" also gives "03". A string in another layout gives a cMonth that matches no
        ' Case, and the total stays at zero.
        If v_cCountry = "Australia" Or v_cCountry = "United Kingdom" Then cMonth = Mid$(v_StrToDayDate, 4, 2)
        Dim cYear As String = Mid$(v_StrToDayDate, 7, 4)

        ' Stays zero when the month count is zero, so the average and the reorder point fall to
        ' zero instead of dividing by zero.
        Dim vDivideNum As Decimal = 0.0
        Dim vFieldAmt As Decimal = 0.0
        Dim vHistoryCnt As Short = 0

        Dim vHistoryQty As Decimal = 0.0

        ' A blank, non-numeric or out-of-range entry leaves vHistoryCnt at 0, because TryParse
        ' sets its out value to 0 on failure.
        Short.TryParse(m_CkLastXmonthsTextBox.Text, vHistoryCnt)
        ' Each case sums backwards from the month before the current one. In month M the walk runs
        ' from curtq(M-1) down to curtq01, then continues from lastq12 downward. The first three
        ' boxes are always added. Each further box is added only while vHistoryCnt exceeds 3, 4
        ' and so on up to 11, so at most twelve boxes are summed. Example: in May with a count of
        ' 6 the sum is curtq04+curtq03+curtq02+curtq01+lastq12+lastq11.
        Select Case cMonth
            Case "01"
                ' On a failed parse Decimal.TryParse sets vFieldAmt to 0. An empty or non-numeric
                ' box therefore adds nothing, rather than repeating the previous box's value.
                Decimal.TryParse(ItemC_lastq12TextBox.Text, vFieldAmt) : vHistoryQty += vFieldAmt
                Decimal.TryParse(ItemC_lastq11TextBox.Text, vFieldAmt) : vHistoryQty += vFieldAmt
                Decimal.TryParse(ItemC_lastq10TextBox.Text, vFieldAmt) : vHistoryQty += vFieldAmt
                ' In single-line If syntax every colon-separated statement belongs to the Then
                ' part. Both the parse and the addition are skipped when the count is too small,
                ' and splitting this onto two lines would make the addition unconditional.
                If vHistoryCnt > 3 Then Decimal.TryParse(ItemC_lastq09TextBox.Text, vFieldAmt) : vHistoryQty += vFieldAmt
                If vHistoryCnt > 4 Then Decimal.TryParse(ItemC_lastq08TextBox.Text, vFieldAmt) : vHistoryQty += vFieldAmt
                If vHistoryCnt > 5 Then Decimal.TryParse(ItemC_lastq07TextBox.Text, vFieldAmt) : vHistoryQty += vFieldAmt
                If vHistoryCnt > 6 Then Decimal.TryParse(ItemC_lastq06TextBox.Text, vFieldAmt) : vHistoryQty += vFieldAmt
                If vHistoryCnt > 7 Then Decimal.TryParse(ItemC_lastq05TextBox.Text, vFieldAmt) : vHistoryQty += vFieldAmt
                If vHistoryCnt > 8 Then Decimal.TryParse(ItemC_lastq04TextBox.Text, vFieldAmt) : vHistoryQty += vFieldAmt
                If vHistoryCnt > 9 Then Decimal.TryParse(ItemC_lastq03TextBox.Text, vFieldAmt) : vHistoryQty += vFieldAmt
                If vHistoryCnt > 10 Then Decimal.TryParse(ItemC_lastq02TextBox.Text, vFieldAmt) : vHistoryQty += vFieldAmt
                If vHistoryCnt > 11 Then Decimal.TryParse(ItemC_lastq01TextBox.Text, vFieldAmt) : vHistoryQty += vFieldAmt
            ' February reaches only curtq01 in the current-year boxes before crossing into the
            ' lastq boxes.
            Case "02"
                Decimal.TryParse(ItemC_curtq01TextBox.Text, vFieldAmt) : vHistoryQty += vFieldAmt
                Decimal.TryParse(ItemC_lastq12TextBox.Text, vFieldAmt) : vHistoryQty += vFieldAmt
                Decimal.TryParse(ItemC_lastq11TextBox.Text, vFieldAmt) : vHistoryQty += vFieldAmt
                If vHistoryCnt > 3 Then Decimal.TryParse(ItemC_lastq10TextBox.Text, vFieldAmt) : vHistoryQty += vFieldAmt
                If vHistoryCnt > 4 Then Decimal.TryParse(ItemC_lastq09TextBox.Text, vFieldAmt) : vHistoryQty += vFieldAmt
                If vHistoryCnt > 5 Then Decimal.TryParse(ItemC_lastq08TextBox.Text, vFieldAmt) : vHistoryQty += vFieldAmt
                If vHistoryCnt > 6 Then Decimal.TryParse(ItemC_lastq07TextBox.Text, vFieldAmt) : vHistoryQty += vFieldAmt
                If vHistoryCnt > 7 Then Decimal.TryParse(ItemC_lastq06TextBox.Text, vFieldAmt) : vHistoryQty += vFieldAmt
                If vHistoryCnt > 8 Then Decimal.TryParse(ItemC_lastq05TextBox.Text, vFieldAmt) : vHistoryQty += vFieldAmt
                If vHistoryCnt > 9 Then Decimal.TryParse(ItemC_lastq04TextBox.Text, vFieldAmt) : vHistoryQty += vFieldAmt
                If vHistoryCnt > 10 Then Decimal.TryParse(ItemC_lastq03TextBox.Text, vFieldAmt) : vHistoryQty += vFieldAmt
                If vHistoryCnt > 11 Then Decimal.TryParse(ItemC_lastq02TextBox.Text, vFieldAmt) : vHistoryQty += vFieldAmt
            Case "03"
                Decimal.TryParse(ItemC_curtq02TextBox.Text, vFieldAmt) : vHistoryQty += vFieldAmt
                Decimal.TryParse(ItemC_curtq01TextBox.Text, vFieldAmt) : vHistoryQty += vFieldAmt
                Decimal.TryParse(ItemC_lastq12TextBox.Text, vFieldAmt) : vHistoryQty += vFieldAmt
                If vHistoryCnt > 3 Then Decimal.TryParse(ItemC_lastq11TextBox.Text, vFieldAmt) : vHistoryQty += vFieldAmt
                If vHistoryCnt > 4 Then Decimal.TryParse(ItemC_lastq10TextBox.Text, vFieldAmt) : vHistoryQty += vFieldAmt
                If vHistoryCnt > 5 Then Decimal.TryParse(ItemC_lastq09TextBox.Text, vFieldAmt) : vHistoryQty += vFieldAmt
                If vHistoryCnt > 6 Then Decimal.TryParse(ItemC_lastq08TextBox.Text, vFieldAmt) : vHistoryQty += vFieldAmt
                If vHistoryCnt > 7 Then Decimal.TryParse(ItemC_lastq07TextBox.Text, vFieldAmt) : vHistoryQty += vFieldAmt
                If vHistoryCnt > 8 Then Decimal.TryParse(ItemC_lastq06TextBox.Text, vFieldAmt) : vHistoryQty += vFieldAmt
                If vHistoryCnt > 9 Then Decimal.TryParse(ItemC_lastq05TextBox.Text, vFieldAmt) : vHistoryQty += vFieldAmt
                If vHistoryCnt > 10 Then Decimal.TryParse(ItemC_lastq04TextBox.Text, vFieldAmt) : vHistoryQty += vFieldAmt
                If vHistoryCnt > 11 Then Decimal.TryParse(ItemC_lastq03TextBox.Text, vFieldAmt) : vHistoryQty += vFieldAmt
            Case "04"
                Decimal.TryParse(ItemC_curtq03TextBox.Text, vFieldAmt) : vHistoryQty += vFieldAmt
                Decimal.TryParse(ItemC_curtq02TextBox.Text, vFieldAmt) : vHistoryQty += vFieldAmt
                Decimal.TryParse(ItemC_curtq01TextBox.Text, vFieldAmt) : vHistoryQty += vFieldAmt
                If vHistoryCnt > 3 Then Decimal.TryParse(ItemC_lastq12TextBox.Text, vFieldAmt) : vHistoryQty += vFieldAmt
                If vHistoryCnt > 4 Then Decimal.TryParse(ItemC_lastq11TextBox.Text, vFieldAmt) : vHistoryQty += vFieldAmt
                If vHistoryCnt > 5 Then Decimal.TryParse(ItemC_lastq10TextBox.Text, vFieldAmt) : vHistoryQty += vFieldAmt
                If vHistoryCnt > 6 Then Decimal.TryParse(ItemC_lastq09TextBox.Text, vFieldAmt) : vHistoryQty += vFieldAmt
                If vHistoryCnt > 7 Then Decimal.TryParse(ItemC_lastq08TextBox.Text, vFieldAmt) : vHistoryQty += vFieldAmt
                If vHistoryCnt > 8 Then Decimal.TryParse(ItemC_lastq07TextBox.Text, vFieldAmt) : vHistoryQty += vFieldAmt
                If vHistoryCnt > 9 Then Decimal.TryParse(ItemC_lastq06TextBox.Text, vFieldAmt) : vHistoryQty += vFieldAmt
                If vHistoryCnt > 10 Then Decimal.TryParse(ItemC_lastq05TextBox.Text, vFieldAmt) : vHistoryQty += vFieldAmt
                If vHistoryCnt > 11 Then Decimal.TryParse(ItemC_lastq04TextBox.Text, vFieldAmt) : vHistoryQty += vFieldAmt
            Case "05"
                Decimal.TryParse(ItemC_curtq04TextBox.Text, vFieldAmt) : vHistoryQty += vFieldAmt
                Decimal.TryParse(ItemC_curtq03TextBox.Text, vFieldAmt) : vHistoryQty += vFieldAmt
                Decimal.TryParse(ItemC_curtq02TextBox.Text, vFieldAmt) : vHistoryQty += vFieldAmt
                If vHistoryCnt > 3 Then Decimal.TryParse(ItemC_curtq01TextBox.Text, vFieldAmt) : vHistoryQty += vFieldAmt
                If vHistoryCnt > 4 Then Decimal.TryParse(ItemC_lastq12TextBox.Text, vFieldAmt) : vHistoryQty += vFieldAmt
                If vHistoryCnt > 5 Then Decimal.TryParse(ItemC_lastq11TextBox.Text, vFieldAmt) : vHistoryQty += vFieldAmt
                If vHistoryCnt > 6 Then Decimal.TryParse(ItemC_lastq10TextBox.Text, vFieldAmt) : vHistoryQty += vFieldAmt
                If vHistoryCnt > 7 Then Decimal.TryParse(ItemC_lastq09TextBox.Text, vFieldAmt) : vHistoryQty += vFieldAmt
                If vHistoryCnt > 8 Then Decimal.TryParse(ItemC_lastq08TextBox.Text, vFieldAmt) : vHistoryQty += vFieldAmt
                If vHistoryCnt > 9 Then Decimal.TryParse(ItemC_lastq07TextBox.Text, vFieldAmt) : vHistoryQty += vFieldAmt
                If vHistoryCnt > 10 Then Decimal.TryParse(ItemC_lastq06TextBox.Text, vFieldAmt) : vHistoryQty += vFieldAmt
                If vHistoryCnt > 11 Then Decimal.TryParse(ItemC_lastq05TextBox.Text, vFieldAmt) : vHistoryQty += vFieldAmt
            Case "06"
                Decimal.TryParse(ItemC_curtq05TextBox.Text, vFieldAmt) : vHistoryQty += vFieldAmt
                Decimal.TryParse(ItemC_curtq04TextBox.Text, vFieldAmt) : vHistoryQty += vFieldAmt
                Decimal.TryParse(ItemC_curtq03TextBox.Text, vFieldAmt) : vHistoryQty += vFieldAmt
                If vHistoryCnt > 3 Then Decimal.TryParse(ItemC_curtq02TextBox.Text, vFieldAmt) : vHistoryQty += vFieldAmt
                If vHistoryCnt > 4 Then Decimal.TryParse(ItemC_curtq01TextBox.Text, vFieldAmt) : vHistoryQty += vFieldAmt
                If vHistoryCnt > 5 Then Decimal.TryParse(ItemC_lastq12TextBox.Text, vFieldAmt) : vHistoryQty += vFieldAmt
                If vHistoryCnt > 6 Then Decimal.TryParse(ItemC_lastq11TextBox.Text, vFieldAmt) : vHistoryQty += vFieldAmt
                If vHistoryCnt > 7 Then Decimal.TryParse(ItemC_lastq10TextBox.Text, vFieldAmt) : vHistoryQty += vFieldAmt
                If vHistoryCnt > 8 Then Decimal.TryParse(ItemC_lastq09TextBox.Text, vFieldAmt) : vHistoryQty += vFieldAmt
                If vHistoryCnt > 9 Then Decimal.TryParse(ItemC_lastq08TextBox.Text, vFieldAmt) : vHistoryQty += vFieldAmt
                If vHistoryCnt > 10 Then Decimal.TryParse(ItemC_lastq07TextBox.Text, vFieldAmt) : vHistoryQty += vFieldAmt
                If vHistoryCnt > 11 Then Decimal.TryParse(ItemC_lastq06TextBox.Text, vFieldAmt) : vHistoryQty += vFieldAmt
            Case "07"
                Decimal.TryParse(ItemC_curtq06TextBox.Text, vFieldAmt) : vHistoryQty += vFieldAmt
                Decimal.TryParse(ItemC_curtq05TextBox.Text, vFieldAmt) : vHistoryQty += vFieldAmt
                Decimal.TryParse(ItemC_curtq04TextBox.Text, vFieldAmt) : vHistoryQty += vFieldAmt
                If vHistoryCnt > 3 Then Decimal.TryParse(ItemC_curtq03TextBox.Text, vFieldAmt) : vHistoryQty += vFieldAmt
                If vHistoryCnt > 4 Then Decimal.TryParse(ItemC_curtq02TextBox.Text, vFieldAmt) : vHistoryQty += vFieldAmt
                If vHistoryCnt > 5 Then Decimal.TryParse(ItemC_curtq01TextBox.Text, vFieldAmt) : vHistoryQty += vFieldAmt
                If vHistoryCnt > 6 Then Decimal.TryParse(ItemC_lastq12TextBox.Text, vFieldAmt) : vHistoryQty += vFieldAmt
                If vHistoryCnt > 7 Then Decimal.TryParse(ItemC_lastq11TextBox.Text, vFieldAmt) : vHistoryQty += vFieldAmt
                If vHistoryCnt > 8 Then Decimal.TryParse(ItemC_lastq10TextBox.Text, vFieldAmt) : vHistoryQty += vFieldAmt
                If vHistoryCnt > 9 Then Decimal.TryParse(ItemC_lastq09TextBox.Text, vFieldAmt) : vHistoryQty += vFieldAmt
                If vHistoryCnt > 10 Then Decimal.TryParse(ItemC_lastq08TextBox.Text, vFieldAmt) : vHistoryQty += vFieldAmt
                If vHistoryCnt > 11 Then Decimal.TryParse(ItemC_lastq07TextBox.Text, vFieldAmt) : vHistoryQty += vFieldAmt
            Case "08"
                Decimal.TryParse(ItemC_curtq07TextBox.Text, vFieldAmt) : vHistoryQty += vFieldAmt
                Decimal.TryParse(ItemC_curtq06TextBox.Text, vFieldAmt) : vHistoryQty += vFieldAmt
                Decimal.TryParse(ItemC_curtq05TextBox.Text, vFieldAmt) : vHistoryQty += vFieldAmt
                If vHistoryCnt > 3 Then Decimal.TryParse(ItemC_curtq04TextBox.Text, vFieldAmt) : vHistoryQty += vFieldAmt
                If vHistoryCnt > 4 Then Decimal.TryParse(ItemC_curtq03TextBox.Text, vFieldAmt) : vHistoryQty += vFieldAmt
                If vHistoryCnt > 5 Then Decimal.TryParse(ItemC_curtq02TextBox.Text, vFieldAmt) : vHistoryQty += vFieldAmt
                If vHistoryCnt > 6 Then Decimal.TryParse(ItemC_curtq01TextBox.Text, vFieldAmt) : vHistoryQty += vFieldAmt
                If vHistoryCnt > 7 Then Decimal.TryParse(ItemC_lastq12TextBox.Text, vFieldAmt) : vHistoryQty += vFieldAmt
                If vHistoryCnt > 8 Then Decimal.TryParse(ItemC_lastq11TextBox.Text, vFieldAmt) : vHistoryQty += vFieldAmt
                If vHistoryCnt > 9 Then Decimal.TryParse(ItemC_lastq10TextBox.Text, vFieldAmt) : vHistoryQty += vFieldAmt
                If vHistoryCnt > 10 Then Decimal.TryParse(ItemC_lastq09TextBox.Text, vFieldAmt) : vHistoryQty += vFieldAmt
                If vHistoryCnt > 11 Then Decimal.TryParse(ItemC_lastq08TextBox.Text, vFieldAmt) : vHistoryQty += vFieldAmt
            Case "09"
                Decimal.TryParse(ItemC_curtq08TextBox.Text, vFieldAmt) : vHistoryQty += vFieldAmt
                Decimal.TryParse(ItemC_curtq07TextBox.Text, vFieldAmt) : vHistoryQty += vFieldAmt
                Decimal.TryParse(ItemC_curtq06TextBox.Text, vFieldAmt) : vHistoryQty += vFieldAmt
                If vHistoryCnt > 3 Then Decimal.TryParse(ItemC_curtq05TextBox.Text, vFieldAmt) : vHistoryQty += vFieldAmt
                If vHistoryCnt > 4 Then Decimal.TryParse(ItemC_curtq04TextBox.Text, vFieldAmt) : vHistoryQty += vFieldAmt
                If vHistoryCnt > 5 Then Decimal.TryParse(ItemC_curtq03TextBox.Text, vFieldAmt) : vHistoryQty += vFieldAmt
                If vHistoryCnt > 6 Then Decimal.TryParse(ItemC_curtq02TextBox.Text, vFieldAmt) : vHistoryQty += vFieldAmt
                If vHistoryCnt > 7 Then Decimal.TryParse(ItemC_curtq01TextBox.Text, vFieldAmt) : vHistoryQty += vFieldAmt
                If vHistoryCnt > 8 Then Decimal.TryParse(ItemC_lastq12TextBox.Text, vFieldAmt) : vHistoryQty += vFieldAmt
                If vHistoryCnt > 9 Then Decimal.TryParse(ItemC_lastq11TextBox.Text, vFieldAmt) : vHistoryQty += vFieldAmt
                If vHistoryCnt > 10 Then Decimal.TryParse(ItemC_lastq10TextBox.Text, vFieldAmt) : vHistoryQty += vFieldAmt
                If vHistoryCnt > 11 Then Decimal.TryParse(ItemC_lastq09TextBox.Text, vFieldAmt) : vHistoryQty += vFieldAmt
            Case "10"
                Decimal.TryParse(ItemC_curtq09TextBox.Text, vFieldAmt) : vHistoryQty += vFieldAmt
                Decimal.TryParse(ItemC_curtq08TextBox.Text, vFieldAmt) : vHistoryQty += vFieldAmt
                Decimal.TryParse(ItemC_curtq07TextBox.Text, vFieldAmt) : vHistoryQty += vFieldAmt
                If vHistoryCnt > 3 Then Decimal.TryParse(ItemC_curtq06TextBox.Text, vFieldAmt) : vHistoryQty += vFieldAmt
                If vHistoryCnt > 4 Then Decimal.TryParse(ItemC_curtq05TextBox.Text, vFieldAmt) : vHistoryQty += vFieldAmt
                If vHistoryCnt > 5 Then Decimal.TryParse(ItemC_curtq04TextBox.Text, vFieldAmt) : vHistoryQty += vFieldAmt
                If vHistoryCnt > 6 Then Decimal.TryParse(ItemC_curtq03TextBox.Text, vFieldAmt) : vHistoryQty += vFieldAmt
                If vHistoryCnt > 7 Then Decimal.TryParse(ItemC_curtq02TextBox.Text, vFieldAmt) : vHistoryQty += vFieldAmt
                If vHistoryCnt > 8 Then Decimal.TryParse(ItemC_curtq01TextBox.Text, vFieldAmt) : vHistoryQty += vFieldAmt
                If vHistoryCnt > 9 Then Decimal.TryParse(ItemC_lastq12TextBox.Text, vFieldAmt) : vHistoryQty += vFieldAmt
                If vHistoryCnt > 10 Then Decimal.TryParse(ItemC_lastq11TextBox.Text, vFieldAmt) : vHistoryQty += vFieldAmt
                If vHistoryCnt > 11 Then Decimal.TryParse(ItemC_lastq10TextBox.Text, vFieldAmt) : vHistoryQty += vFieldAmt
            Case "11"
                Decimal.TryParse(ItemC_curtq10TextBox.Text, vFieldAmt) : vHistoryQty += vFieldAmt
                Decimal.TryParse(ItemC_curtq09TextBox.Text, vFieldAmt) : vHistoryQty += vFieldAmt
                Decimal.TryParse(ItemC_curtq08TextBox.Text, vFieldAmt) : vHistoryQty += vFieldAmt
                If vHistoryCnt > 3 Then Decimal.TryParse(ItemC_curtq07TextBox.Text, vFieldAmt) : vHistoryQty += vFieldAmt
                If vHistoryCnt > 4 Then Decimal.TryParse(ItemC_curtq06TextBox.Text, vFieldAmt) : vHistoryQty += vFieldAmt
                If vHistoryCnt > 5 Then Decimal.TryParse(ItemC_curtq05TextBox.Text, vFieldAmt) : vHistoryQty += vFieldAmt
                If vHistoryCnt > 6 Then Decimal.TryParse(ItemC_curtq04TextBox.Text, vFieldAmt) : vHistoryQty += vFieldAmt
                If vHistoryCnt > 7 Then Decimal.TryParse(ItemC_curtq03TextBox.Text, vFieldAmt) : vHistoryQty += vFieldAmt
                If vHistoryCnt > 8 Then Decimal.TryParse(ItemC_curtq02TextBox.Text, vFieldAmt) : vHistoryQty += vFieldAmt
                If vHistoryCnt > 9 Then Decimal.TryParse(ItemC_curtq01TextBox.Text, vFieldAmt) : vHistoryQty += vFieldAmt
                If vHistoryCnt > 10 Then Decimal.TryParse(ItemC_lastq12TextBox.Text, vFieldAmt) : vHistoryQty += vFieldAmt
                If vHistoryCnt > 11 Then Decimal.TryParse(ItemC_lastq11TextBox.Text, vFieldAmt) : vHistoryQty += vFieldAmt
            ' December can reach all eleven curtq boxes, and lastq12 is added only for a count of
            ' 12 or more.
            Case "12"
                Decimal.TryParse(ItemC_curtq11TextBox.Text, vFieldAmt) : vHistoryQty += vFieldAmt
                Decimal.TryParse(ItemC_curtq10TextBox.Text, vFieldAmt) : vHistoryQty += vFieldAmt
                Decimal.TryParse(ItemC_curtq09TextBox.Text, vFieldAmt) : vHistoryQty += vFieldAmt
                If vHistoryCnt > 3 Then Decimal.TryParse(ItemC_curtq08TextBox.Text, vFieldAmt) : vHistoryQty += vFieldAmt
                If vHistoryCnt > 4 Then Decimal.TryParse(ItemC_curtq07TextBox.Text, vFieldAmt) : vHistoryQty += vFieldAmt
                If vHistoryCnt > 5 Then Decimal.TryParse(ItemC_curtq06TextBox.Text, vFieldAmt) : vHistoryQty += vFieldAmt
                If vHistoryCnt > 6 Then Decimal.TryParse(ItemC_curtq05TextBox.Text, vFieldAmt) : vHistoryQty += vFieldAmt
                If vHistoryCnt > 7 Then Decimal.TryParse(ItemC_curtq04TextBox.Text, vFieldAmt) : vHistoryQty += vFieldAmt
                If vHistoryCnt > 8 Then Decimal.TryParse(ItemC_curtq03TextBox.Text, vFieldAmt) : vHistoryQty += vFieldAmt
                If vHistoryCnt > 9 Then Decimal.TryParse(ItemC_curtq02TextBox.Text, vFieldAmt) : vHistoryQty += vFieldAmt
                If vHistoryCnt > 10 Then Decimal.TryParse(ItemC_curtq01TextBox.Text, vFieldAmt) : vHistoryQty += vFieldAmt
                If vHistoryCnt > 11 Then Decimal.TryParse(ItemC_lastq12TextBox.Text, vFieldAmt) : vHistoryQty += vFieldAmt
        End Select

        ' Decimal.Divide keeps fractions, so a total of 130 over a count of 4 gives 32.5. The
        ' divisor is the entered count itself, not the number of boxes summed above.
        If vHistoryCnt <> 0 Then vDivideNum = Decimal.Divide(vHistoryQty, vHistoryCnt)
        ' A negative total would give a negative average, so the average is floored at zero before
        ' it is shown or used.
        If vDivideNum < 0.0 Then vDivideNum = 0
        ' N2 follows the current culture, so 1234.5 shows as "1,234.50" under an English culture
        ' and with other separators elsewhere.
        m_CurtQtyAvg.Text = vDivideNum.ToString("N2")
        ' The average is also copied into DetailC_aprice3TextBox, but only while vp_InsideLoadSub
        ' is set.
        If vp_InsideLoadSub Then DetailC_aprice3TextBox.Text = vDivideNum.ToString("N2")

        Dim vCkStockLevelVal As Short = 0
        ' The multiplier is parsed the same way, so blank or invalid text gives 0 and therefore a
        ' zero reorder point.
        Short.TryParse(m_CkStockLevelTextBox.Text, vCkStockLevelVal)
        ' Example: an average of 32.5 with a stock level of 3 gives a reorder point of 97.5.
        vp_LastReOrderPoint = Decimal.Multiply(vDivideNum, vCkStockLevelVal)

        '14/10/2021 - Change to Check for Pandemic special stock
        Dim vEOQ As Short = 0
        Dim vPOQty As Short = 0
        Dim vReOrderQty As Decimal = 0
        Short.TryParse(ItemC_eoqTextBox.Text, vEOQ)
        Short.TryParse(ItemC_poaltqtyTextBox.Text, vPOQty)
        ' CDec on the first operand makes this a Decimal multiplication. A product beyond the
        ' Short range, such as 300 × 200 = 60000, therefore does not overflow.
        vReOrderQty = (CDec(vEOQ) * vPOQty)

        ' The average is already non-negative, but a negative stock-level entry would make the
        ' product negative, so the result is floored at zero here.
        If vp_LastReOrderPoint < 0.0 Then vp_LastReOrderPoint = 0

    End Sub

    ''' <summary>
    ''' Runs after the click has already toggled the box. When character 52 of v_UsersOptions
    ''' (counted from 1) is "N", the option is denied: the user sees a message and the box is forced
    ''' back to checked. A restricted user therefore cannot leave it cleared.
    ''' </summary>
    Private Sub m_CkOnlyHome_Click(sender As System.Object, e As System.EventArgs) Handles m_CkOnlyHome.Click

        If GetChar(v_UsersOptions, 52) = "N" Then
            v_Msg = "Security Restriction – This user account does not have permissions to perform this action.. Please contact Administrator..."
            v_MsgIcon = 3 : p_GetOkOnly()
            m_CkOnlyHome.CheckState = CheckState.Checked
        End If

    End Sub

    ''' <summary>
    ''' Starts a full background load of the order-entry tables. The data sets are emptied first so
    ''' the load fills empty tables. m_DataTablesUpd is set so that m_CompleteHandle knows, when the
    ''' load ends, that this was a full "L" load. Only run types S and G start a load; for any other
    ''' value the tables are cleared and nothing is loaded.
    ''' </summary>
    Private Sub TrdLoadTables()

        Call CmdsOnOff(False, False, False, False)

        InventoryDataSet.Inventory.Clear() : InventoryDataSet.Master.Clear() : InventoryDataSet.Details.Clear() : InventoryDataSet.Vendor.Clear()
        GeneralDataSet.apDetails.Clear() : GeneralDataSet.apMaster.Clear()

        ' vp_LoadType is passed on under code 12 here, so it has to hold the wanted value before
        ' this method runs.
        Call p_PassValuesC(12, vp_LoadType)

        ' all tables d,s,m,c,r,f,f2,sd,e,sn,p
        If vp_RunType = "S" Then
            ' m_DataTablesUpd is a 14-character flag string. Positions 1–12 are per-table markers,
            ' and position 13 is carried over from its previous value. Position 14 records the
            ' kind of load, and m_CompleteHandle reads it back. Changing the length, or moving
            ' positions 13 and 14, breaks that routing.
            m_DataTablesUpd = "1y34yyy89012" & Mid$(m_DataTablesUpd, 13, 1) & "L" ' 1=Sum
            Call p_ProGressBar(True, "Loading Purchase Order Entry Data...", 7)
            ' WhatThread takes table names in fixed slots, with "na" for empty ones. For run type
            ' S, Vendor sits in slot three and Inventory, Master and Details in slots six to
            ' eight. For run type G the tables sit in slots two to five.
            LoadDataThread1.WhatThread("PoOrderEntry", "na", "Vendor", "na", "na", "Inventory", "Master", "Details", _
                                       "na", "na", "na", "na", "Load")
        End If

        If vp_RunType = "G" Then
            ' Same string layout; only the per-table markers differ from run type S, and the
            ' closing "L" again marks a full load.
            m_DataTablesUpd = "yyyy56789012" & Mid$(m_DataTablesUpd, 13, 1) & "L" '5,6,9=Sum
            Call p_ProGressBar(True, "Loading Purchase Order Entry Data...", 7)
            LoadDataThread1.WhatThread("PoOrderEntry", "Inventory", "Vendor", "Master", "Details", "na", "na", "na", _
                                       "na", "na", "na", "na", "Load")
        End If

    End Sub

    ''' <summary>
    ''' Reloads one group of tables for the key cKeyID. cFileID "S" refreshes Inventory and Vendor,
    ''' and "C" refreshes Master and Details together with the two ap tables. The last character of
    ''' m_DataTablesUpd is set to the same letter, so m_CompleteHandle sends the result to
    ''' TrdMergeSubTables instead of the full merge. Any other cFileID, or a run type other than S
    ''' or G, starts nothing.
    ''' </summary>
    Private Sub TrdLoadSubTables(ByVal cKeyID As String, ByVal cFileID As String)

        Call CmdsOnOff(False, False, False, False)
        ' The key goes in under code 11 and the load type under code 12, before any table is
        ' cleared or any thread is started.
        Call p_PassValuesC(11, cKeyID)
        Call p_PassValuesC(12, vp_LoadType)

        ' Trim$ lets a value padded with spaces still match.
        If Trim$(cFileID) = "S" Then
            InventoryDataSet.Inventory.Clear() : InventoryDataSet.Vendor.Clear()

            If vp_RunType = "S" Then
                m_DataTablesUpd = "1y34y6789012" & Mid$(m_DataTablesUpd, 13, 1) & "S" ' 1=Sum
                Call p_ProGressBar(True, "Reloading Purchase Order Entry Data...", 5)
                ' The slot positions match TrdLoadTables for the same run type, with the tables
                ' that are not reloaded left as "na".
                LoadDataThread1.WhatThread("PoOrderEntry", "na", "Vendor", "na", "na", "Inventory", "na", "na", "na", _
                                           "na", "na", "na", "Load")
            End If

            If vp_RunType = "G" Then
                m_DataTablesUpd = "yy3456789012" & Mid$(m_DataTablesUpd, 13, 1) & "S" '5,6=Sum
                Call p_ProGressBar(True, "Reloading Purchase Order Entry Data...", 5)
                LoadDataThread1.WhatThread("PoOrderEntry", "Inventory", "Vendor", "na", "na", "na", "na", "na", _
                                           "na", "na", "na", "na", "Load")
            End If
        End If

        ' Only the order tables are cleared here, so Inventory and Vendor keep their rows.
        If Trim$(cFileID) = "C" Then
            InventoryDataSet.Master.Clear() : InventoryDataSet.Details.Clear()
            GeneralDataSet.apDetails.Clear() : GeneralDataSet.apMaster.Clear()

            If vp_RunType = "S" Then
                m_DataTablesUpd = "12345yy89012" & Mid$(m_DataTablesUpd, 13, 1) & "C"
                Call p_ProGressBar(True, "Reloading Order Entry Data...", 5)
                LoadDataThread1.WhatThread("PoOrderEntry", "na", "na", "na", "na", "na", "Master", "Details", _
                                           "na", "na", "na", "na", "Load")
            End If

            If vp_RunType = "G" Then
                m_DataTablesUpd = "12yy56789012" & Mid$(m_DataTablesUpd, 13, 1) & "C"
                Call p_ProGressBar(True, "Reloading Order Entry Data...", 5)
                LoadDataThread1.WhatThread("PoOrderEntry", "na", "na", "Master", "Details", "na", "na", "na", _
                                           "na", "na", "na", "na", "Load")
            End If
        End If

    End Sub

    ' LOADING Completed *********************************************************
    Private Sub m_CompleteHandle(ByRef t_CloneName1 As DataSet, ByRef t_CloneName2 As DataSet, _
                                 ByRef t_CloneName3 As DataSet, ByRef t_CloneName4 As DataSet)

        ' Runs on the UI thread once the background load ends, via
        ' LoadDataThread1_LoadDataSetComplete. Only the first returned data set is kept, in
        ' m_DataSetClone1, for the merge routines. Position 14 of m_DataTablesUpd, written when
        ' the load was started, picks the merge. "L" goes to TrdMergeTables, whose flag is True
        ' only when position 13 is "T". "S" or "C" go to TrdMergeSubTables.
        m_DataSetClone1 = t_CloneName1

        If Mid$(m_DataTablesUpd, 14, 1) = "L" Then
            If Mid$(m_DataTablesUpd, 13, 1) = "T" Then Call TrdMergeTables(True) Else Call TrdMergeTables(False)
        End If
        If f_IsThisCharPresent("SC", Mid$(m_DataTablesUpd, 14, 1)) Then Call TrdMergeSubTables()

        ' The running flag is cleared only after the merge. Code that tests v_cThreadRunning(1)
        ' therefore never sees the load as finished while tables are still being merged.
        v_cThreadRunning(1) = False

    End Sub

    ''' <summary>
    ''' Called when a table fails to load. It switches off Timer1 and vp_TimerOnOff, clears the
    ''' running flag and hides the progress bar, all before the modal message. It then closes the
    ''' form, so no partly loaded screen stays open.
    ''' </summary>
    Private Sub m_ErrorHandle(ByRef t_TableName As String)
        vp_TimerOnOff = False : Timer1.Enabled = False ' make sure timer is turned off
        v_cThreadRunning(1) = False : v_WorkProGressBar.Hide()
        v_Msg = "Error trying to load table - " & Trim$(t_TableName) & vbNewLine & "This program will be closed..."
        ' p_GetOkOnly takes no arguments, so the message text and icon code are placed in v_Msg
        ' and v_MsgIcon just before the call.
        v_MsgIcon = 1 : p_GetOkOnly()
        Me.Close()
    End Sub

    ''' <summary>
    ''' Passes False and a count of 0 with the new title to p_ProGressBar, where the calls that
    ''' start a load pass True and a count of 7 or 5.
    ''' </summary>
    Private Sub m_ProgressBarHandle(ByVal t_Title As String)
        Call p_ProGressBar(False, t_Title, 0)
    End Sub

    ''' <summary>
    ''' Follows the same order as m_ErrorHandle: timer and running flag off, progress bar hidden,
    ''' then the message, then the form closes. A cancelled load therefore never leaves the screen
    ''' half filled.
    ''' </summary>
    Private Sub m_CancelHandle()
        vp_TimerOnOff = False : Timer1.Enabled = False ' make sure timer is turned off
        v_cThreadRunning(1) = False : v_WorkProGressBar.Hide()
        v_Msg = "This operation has been cancelled..." & vbNewLine & "This program will be closed..."
        v_MsgIcon = 1 : p_GetOkOnly()
        Me.Close()
    End Sub
    '**********************************************************************************
    Private Sub LoadDataThread1_LoadDataSetComplete(ByRef t_CloneName1 As System.Data.DataSet, ByRef t_CloneName2 As System.Data.DataSet, ByRef t_CloneName3 As System.Data.DataSet, ByRef t_CloneName4 As System.Data.DataSet) Handles LoadDataThread1.LoadDataSetComplete
        ' The event is raised on the loading thread. BeginInvoke queues m_CompleteHandle onto the
        ' form's own thread without blocking the loader, because Windows Forms controls may only
        ' be touched from the thread that created them. The four data sets travel in an object
        ' array, in the order m_CompleteHandle declares them.
        Me.BeginInvoke(New m_CompleteHandler(AddressOf m_CompleteHandle), New Object() {t_CloneName1, t_CloneName2, t_CloneName3, t_CloneName4})
    End Sub

End Class
