Partial Public Class AdInventory
    Inherits Form

    ''' <summary>
    ''' Runs as one synchronous pass over the loaded Inventory table after a yes/no prompt. The
    ''' period code and the comparison year are both taken once from the To date picker. The
    ''' tri-state m_CheckBoxLastYear picks the column family: Unchecked means c_curt/c_curtq,
    ''' Checked means c_last/c_lastq and Indeterminate means c_prev/c_prevq. For each qualifying
    ''' item the chosen bucket is zeroed first. The Details and DetailKit tables are then refilled
    ''' for that item's c_keyid and summed, and the bucket is read back, added to and rewritten as
    ''' "N2" strings. The shared counter vp_Waitcnt triggers the SysTimeOut pause where the run can
    ''' be stopped, and only the in-memory Inventory rows change, since nothing in this method saves
    ''' them.
    ''' </summary>
    Private Sub m_CmdUpPeriods_Click(sender As Object, e As EventArgs) Handles m_CmdUpPeriods.Click
        ' p_GetYesNo reports the choice through the shared v_ans string, and only the exact answer
        ' "No" cancels, before any table is touched.
        v_Msg = "This will Update Only Selected Period Buckets Based on Year Option Above, Are you sure?" : v_MsgIcon = 3 : p_GetYesNo()
        If v_ans = "No" Then Exit Sub
        ' dd and dk alias the typed tables that the adapters refill for each item below, so they
        ' are bound once here and read again after every fill.
        Dim btable As DataTable = Me.InventoryDataSet.Inventory
        Dim dd As DataTable = Me.OrdersDataSet.Details
        Dim dk As DataTable = Me.OrdersDataSet.DetailKit
        ' prd is the period code of the To date, and it selects both the bucket column to write
        ' and which ship dates count. The Select Case blocks match "01" through "13", so any other
        ' code writes nothing even though the sums are still computed.
        Dim prd As String = f_ReturnPeriodNSD(CDate(m_To_DateTimePicker.Value))
        Dim xyr As String = f_ReturnYearOfDate(CDate(Me.m_To_DateTimePicker.Value))
        ' cyr is the fixed comparison year in every mode, including the last and previous year
        ' buckets. xyr starts with the same value but is overwritten by each line's ship year
        ' before it is compared.
        Dim cyr As String = f_ReturnYearOfDate(CDate(Me.m_To_DateTimePicker.Value))
        Dim date1 As String = ""
        ' subt and aloc are the per-item sums of subtotal and allocation, and regalo holds the
        ' most recently parsed c_aloc value.
        Dim nn As Integer = 0 : Dim xamt As Decimal = 0 : Dim aloc As Decimal = 0
        Dim regalo As Decimal = 0 : Dim subt As Decimal = 0

        ' asd and asdq carry a bucket's sales and allocation values between its read-back and its
        ' write.
        Dim asd As Decimal = 0 : Dim asdq As Decimal = 0
        'inventory loop ======================================================================================================
        For Each brow In btable.Rows
            ' Because of Trim, a class stored with padding such as "Misc  " is still skipped.
            If (Trim(brow.c_class) <> "Misc") And (brow.c_active = True) And (brow.c_discontinued = False) Then
                ' vp_Waitcnt is not reset at the start of this method, so a count left by earlier
                ' work brings the first pause sooner. Each time it reaches v_WaitMaxCnt *
                ' vp_WaitcntTimes, the SysTimeOut dialog is shown modally and the count restarts
                ' at zero, and if f_ReturnValuesL({9, 1}) then returns True the item loop ends
                ' early.
                vp_Waitcnt = vp_Waitcnt + 1
                If vp_Waitcnt >= (v_WaitMaxCnt * vp_WaitcntTimes) Then
                    Using SysTimeOut As New SysTimeOut : SysTimeOut.TopLevel = True : SysTimeOut.ShowDialog()
                    End Using : vp_Waitcnt = 0 : If f_ReturnValuesL({9, 1}) = True Then Exit For
                End If
                ' Refresh forces an immediate repaint, because this loop runs on the UI thread and
                ' the box would otherwise not redraw until the run ends.
                nn = nn + 1 : m_TotUpdTextBox.Text = nn.ToString("N0") : m_TotUpdTextBox.Refresh()
                ' The chosen bucket is zeroed before the lines are summed, so a rerun replaces the
                ' old total instead of adding to it. Only the current-year family has a period 13
                ' case, so with Checked or Indeterminate and prd "13" no bucket is zeroed or later
                ' written.
                asd = 0 : asdq = 0
                If m_CheckBoxLastYear.CheckState = CheckState.Unchecked Then
                    Select Case prd
                        ' N2 formatting stores 0 as "0.00" and 1234.5 as "1,234.50" in a culture
                        ' with comma grouping, and Decimal.TryParse reads such group separators
                        ' back under the same culture.
                        Case "01" : brow.c_curt01 = asd.ToString("N2") : brow.c_curtq01 = asd.ToString("N2")
                        Case "02" : brow.c_curt02 = asd.ToString("N2") : brow.c_curtq02 = asd.ToString("N2")
                        Case "03" : brow.c_curt03 = asd.ToString("N2") : brow.c_curtq03 = asd.ToString("N2")
                        Case "04" : brow.c_curt04 = asd.ToString("N2") : brow.c_curtq04 = asd.ToString("N2")
                        Case "05" : brow.c_curt05 = asd.ToString("N2") : brow.c_curtq05 = asd.ToString("N2")
                        Case "06" : brow.c_curt06 = asd.ToString("N2") : brow.c_curtq06 = asd.ToString("N2")
                        Case "07" : brow.c_curt07 = asd.ToString("N2") : brow.c_curtq07 = asd.ToString("N2")
                        Case "08" : brow.c_curt08 = asd.ToString("N2") : brow.c_curtq08 = asd.ToString("N2")
                        Case "09" : brow.c_curt09 = asd.ToString("N2") : brow.c_curtq09 = asd.ToString("N2")
                        Case "10" : brow.c_curt10 = asd.ToString("N2") : brow.c_curtq10 = asd.ToString("N2")
                        Case "11" : brow.c_curt11 = asd.ToString("N2") : brow.c_curtq11 = asd.ToString("N2")
                        Case "12" : brow.c_curt12 = asd.ToString("N2") : brow.c_curtq12 = asd.ToString("N2")
                        Case "13" : brow.c_curt13 = asd.ToString("N2") : brow.c_curtq13 = asd.ToString("N2")
                    End Select
                End If
                If m_CheckBoxLastYear.CheckState = CheckState.Checked Then
                    Select Case prd
                        Case "01" : brow.c_last01 = asd.ToString("N2") : brow.c_lastq01 = asd.ToString("N2")
                        Case "02" : brow.c_last02 = asd.ToString("N2") : brow.c_lastq02 = asd.ToString("N2")
                        Case "03" : brow.c_last03 = asd.ToString("N2") : brow.c_lastq03 = asd.ToString("N2")
                        Case "04" : brow.c_last04 = asd.ToString("N2") : brow.c_lastq04 = asd.ToString("N2")
                        Case "05" : brow.c_last05 = asd.ToString("N2") : brow.c_lastq05 = asd.ToString("N2")
                        Case "06" : brow.c_last06 = asd.ToString("N2") : brow.c_lastq06 = asd.ToString("N2")
                        Case "07" : brow.c_last07 = asd.ToString("N2") : brow.c_lastq07 = asd.ToString("N2")
                        Case "08" : brow.c_last08 = asd.ToString("N2") : brow.c_lastq08 = asd.ToString("N2")
                        Case "09" : brow.c_last09 = asd.ToString("N2") : brow.c_lastq09 = asd.ToString("N2")
                        Case "10" : brow.c_last10 = asd.ToString("N2") : brow.c_lastq10 = asd.ToString("N2")
                        Case "11" : brow.c_last11 = asd.ToString("N2") : brow.c_lastq11 = asd.ToString("N2")
                        Case "12" : brow.c_last12 = asd.ToString("N2") : brow.c_lastq12 = asd.ToString("N2")
                    End Select
                End If
                If m_CheckBoxLastYear.CheckState = CheckState.Indeterminate Then
                    Select Case prd
                        Case "01" : brow.c_prev01 = asd.ToString("N2") : brow.c_prevq01 = asd.ToString("N2")
                        Case "02" : brow.c_prev02 = asd.ToString("N2") : brow.c_prevq02 = asd.ToString("N2")
                        Case "03" : brow.c_prev03 = asd.ToString("N2") : brow.c_prevq03 = asd.ToString("N2")
                        Case "04" : brow.c_prev04 = asd.ToString("N2") : brow.c_prevq04 = asd.ToString("N2")
                        Case "05" : brow.c_prev05 = asd.ToString("N2") : brow.c_prevq05 = asd.ToString("N2")
                        Case "06" : brow.c_prev06 = asd.ToString("N2") : brow.c_prevq06 = asd.ToString("N2")
                        Case "07" : brow.c_prev07 = asd.ToString("N2") : brow.c_prevq07 = asd.ToString("N2")
                        Case "08" : brow.c_prev08 = asd.ToString("N2") : brow.c_prevq08 = asd.ToString("N2")
                        Case "09" : brow.c_prev09 = asd.ToString("N2") : brow.c_prevq09 = asd.ToString("N2")
                        Case "10" : brow.c_prev10 = asd.ToString("N2") : brow.c_prevq10 = asd.ToString("N2")
                        Case "11" : brow.c_prev11 = asd.ToString("N2") : brow.c_prevq11 = asd.ToString("N2")
                        Case "12" : brow.c_prev12 = asd.ToString("N2") : brow.c_prevq12 = asd.ToString("N2")
                    End Select
                End If
                ' Refills the Details table with this item's lines, selected by c_keyid and the
                ' "P" argument, and the loop that follows reads whatever this fill left in the
                ' table.
                Me.DetailsTableAdapter.FillByRebuildPrd(Me.OrdersDataSet.Details, brow.c_keyid, "P")
                ' The per-item sums restart at zero here, so each item's bucket gets only its own
                ' lines.
                aloc = 0 : subt = 0
                For Each dr As DataRow In dd.Rows
                    ' Lines without a ship date are skipped, so unshipped lines never count.
                    If IsDBNull(dr.Item("c_dteship")) = False Then
                        date1 = f_ReturnPeriodNSD(CDate(dr.Item("c_dteship")))
                        xyr = f_ReturnYearOfDate(CDate(dr.Item("c_dteship")))
                        ' A line counts only when its ship period equals prd, its ship year equals
                        ' cyr, and f_IsThisCharPresent accepts c_typeorder against "RS". VB And
                        ' does not short-circuit, so all three tests are evaluated. For example,
                        ' with prd "03", a line shipped in period "03" of the year before cyr is
                        ' rejected because xyr differs.
                        If prd = date1 And f_IsThisCharPresent("RS", dr("c_typeorder")) And xyr = cyr Then
                            ' If c_subtotal cannot be parsed, TryParse sets xamt to 0, so that
                            ' line adds nothing to subt.
                            Decimal.TryParse(dr.Item("c_subtotal"), xamt) : subt = subt + xamt
                            ' A null c_aloc raises a modal message naming the item and invoice
                            ' numbers, and the whole run waits until it is dismissed. The line's
                            ' subtotal has already been added by then.
                            If IsDBNull(dr.Item("c_aloc")) = True Then MsgBox("NULL Aloc Item: " & dr.Item("c_itemno") & dr.Item("c_invno")) : regalo = 0 Else Decimal.TryParse(dr.Item("c_aloc"), regalo)
                            aloc = aloc + regalo
                        End If
                    End If
                Next
                ' The same fill and summing are applied to kit lines. subt and aloc are not reset
                ' first, so kit amounts add onto the detail sums.
                Me.DetailKitTableAdapter.FillByRebuildPrd(Me.OrdersDataSet.DetailKit, brow.c_keyid, "P")
                For Each rkt As DataRow In dk.Rows
                    If IsDBNull(rkt.Item("c_dteship")) = False Then
                        date1 = f_ReturnPeriodNSD(CDate(rkt.Item("c_dteship")))
                        xyr = f_ReturnYearOfDate(CDate(rkt.Item("c_dteship")))
                        ' This is the same period, year and order-type test as for detail lines.
                        If prd = date1 And f_IsThisCharPresent("RS", rkt("c_typeorder")) And xyr = cyr Then
                            Decimal.TryParse(rkt.Item("c_subtotal"), xamt) : subt = subt + xamt
                            If IsDBNull(rkt.Item("c_aloc")) = True Then MsgBox("NULL Aloc Item: " & rkt.Item("c_itemno") & rkt.Item("c_invno")) : regalo = 0 Else Decimal.TryParse(rkt.Item("c_aloc"), regalo)
                            aloc = aloc + regalo
                        End If
                    End If
                Next
                ' The bucket was zeroed above, so each read-back yields 0 and the written value
                ' ends up as this item's subt and aloc. For example, detail subtotals 100.00 and
                ' 50.25 plus a kit subtotal 20.00 give subt 170.25, and the bucket becomes
                ' "170.25".
                asd = 0 : asdq = 0
                If m_CheckBoxLastYear.CheckState = CheckState.Unchecked Then
                    Select Case prd
                        Case "01" : Decimal.TryParse(brow.c_curt01, asd) : Decimal.TryParse(brow.c_curtq01, asdq)
                        Case "02" : Decimal.TryParse(brow.c_curt02, asd) : Decimal.TryParse(brow.c_curtq02, asdq)
                        Case "03" : Decimal.TryParse(brow.c_curt03, asd) : Decimal.TryParse(brow.c_curtq03, asdq)
                        Case "04" : Decimal.TryParse(brow.c_curt04, asd) : Decimal.TryParse(brow.c_curtq04, asdq)
                        Case "05" : Decimal.TryParse(brow.c_curt05, asd) : Decimal.TryParse(brow.c_curtq05, asdq)
                        Case "06" : Decimal.TryParse(brow.c_curt06, asd) : Decimal.TryParse(brow.c_curtq06, asdq)
                        Case "07" : Decimal.TryParse(brow.c_curt07, asd) : Decimal.TryParse(brow.c_curtq07, asdq)
                        Case "08" : Decimal.TryParse(brow.c_curt08, asd) : Decimal.TryParse(brow.c_curtq08, asdq)
                        Case "09" : Decimal.TryParse(brow.c_curt09, asd) : Decimal.TryParse(brow.c_curtq09, asdq)
                        Case "10" : Decimal.TryParse(brow.c_curt10, asd) : Decimal.TryParse(brow.c_curtq10, asdq)
                        Case "11" : Decimal.TryParse(brow.c_curt11, asd) : Decimal.TryParse(brow.c_curtq11, asdq)
                        Case "12" : Decimal.TryParse(brow.c_curt12, asd) : Decimal.TryParse(brow.c_curtq12, asdq)
                        Case "13" : Decimal.TryParse(brow.c_curt13, asd) : Decimal.TryParse(brow.c_curtq13, asdq)
                    End Select
                End If
                ' All three additions run in every mode, but TryParse always overwrites asd and
                ' asdq, so each mode's own read-back discards the earlier additions and only one
                ' subt and aloc reach the written bucket. Traced with Indeterminate and subt 10,
                ' asd becomes 10, then 20, then the c_prev read resets it to 0, and the last
                ' addition gives 10.
                asd = asd + subt : asdq = asdq + aloc
                If m_CheckBoxLastYear.CheckState = CheckState.Unchecked Then
                    Select Case prd
                        Case "01" : brow.c_curt01 = asd.ToString("N2") : brow.c_curtq01 = asdq.ToString("N2")
                        Case "02" : brow.c_curt02 = asd.ToString("N2") : brow.c_curtq02 = asdq.ToString("N2")
                        Case "03" : brow.c_curt03 = asd.ToString("N2") : brow.c_curtq03 = asdq.ToString("N2")
                        Case "04" : brow.c_curt04 = asd.ToString("N2") : brow.c_curtq04 = asdq.ToString("N2")
                        Case "05" : brow.c_curt05 = asd.ToString("N2") : brow.c_curtq05 = asdq.ToString("N2")
                        Case "06" : brow.c_curt06 = asd.ToString("N2") : brow.c_curtq06 = asdq.ToString("N2")
                        Case "07" : brow.c_curt07 = asd.ToString("N2") : brow.c_curtq07 = asdq.ToString("N2")
                        Case "08" : brow.c_curt08 = asd.ToString("N2") : brow.c_curtq08 = asdq.ToString("N2")
                        Case "09" : brow.c_curt09 = asd.ToString("N2") : brow.c_curtq09 = asdq.ToString("N2")
                        Case "10" : brow.c_curt10 = asd.ToString("N2") : brow.c_curtq10 = asdq.ToString("N2")
                        Case "11" : brow.c_curt11 = asd.ToString("N2") : brow.c_curtq11 = asdq.ToString("N2")
                        Case "12" : brow.c_curt12 = asd.ToString("N2") : brow.c_curtq12 = asdq.ToString("N2")
                        Case "13" : brow.c_curt13 = asd.ToString("N2") : brow.c_curtq13 = asdq.ToString("N2")
                    End Select
                End If
                If m_CheckBoxLastYear.CheckState = CheckState.Checked Then
                    Select Case prd
                        Case "01" : Decimal.TryParse(brow.c_last01, asd) : Decimal.TryParse(brow.c_lastq01, asdq)
                        Case "02" : Decimal.TryParse(brow.c_last02, asd) : Decimal.TryParse(brow.c_lastq02, asdq)
                        Case "03" : Decimal.TryParse(brow.c_last03, asd) : Decimal.TryParse(brow.c_lastq03, asdq)
                        Case "04" : Decimal.TryParse(brow.c_last04, asd) : Decimal.TryParse(brow.c_lastq04, asdq)
                        Case "05" : Decimal.TryParse(brow.c_last05, asd) : Decimal.TryParse(brow.c_lastq05, asdq)
                        Case "06" : Decimal.TryParse(brow.c_last06, asd) : Decimal.TryParse(brow.c_lastq06, asdq)
                        Case "07" : Decimal.TryParse(brow.c_last07, asd) : Decimal.TryParse(brow.c_lastq07, asdq)
                        Case "08" : Decimal.TryParse(brow.c_last08, asd) : Decimal.TryParse(brow.c_lastq08, asdq)
                        Case "09" : Decimal.TryParse(brow.c_last09, asd) : Decimal.TryParse(brow.c_lastq09, asdq)
                        Case "10" : Decimal.TryParse(brow.c_last10, asd) : Decimal.TryParse(brow.c_lastq10, asdq)
                        Case "11" : Decimal.TryParse(brow.c_last11, asd) : Decimal.TryParse(brow.c_lastq11, asdq)
                        Case "12" : Decimal.TryParse(brow.c_last12, asd) : Decimal.TryParse(brow.c_lastq12, asdq)
                    End Select
                End If
                ' In Checked mode this is the addition that is written, because the c_last
                ' read-back just replaced the sums left by the earlier addition.
                asd = asd + subt : asdq = asdq + aloc
                If m_CheckBoxLastYear.CheckState = CheckState.Checked Then
                    Select Case prd
                        Case "01" : brow.c_last01 = asd.ToString("N2") : brow.c_lastq01 = asdq.ToString("N2")
                        Case "02" : brow.c_last02 = asd.ToString("N2") : brow.c_lastq02 = asdq.ToString("N2")
                        Case "03" : brow.c_last03 = asd.ToString("N2") : brow.c_lastq03 = asdq.ToString("N2")
                        Case "04" : brow.c_last04 = asd.ToString("N2") : brow.c_lastq04 = asdq.ToString("N2")
                        Case "05" : brow.c_last05 = asd.ToString("N2") : brow.c_lastq05 = asdq.ToString("N2")
                        Case "06" : brow.c_last06 = asd.ToString("N2") : brow.c_lastq06 = asdq.ToString("N2")
                        Case "07" : brow.c_last07 = asd.ToString("N2") : brow.c_lastq07 = asdq.ToString("N2")
                        Case "08" : brow.c_last08 = asd.ToString("N2") : brow.c_lastq08 = asdq.ToString("N2")
                        Case "09" : brow.c_last09 = asd.ToString("N2") : brow.c_lastq09 = asdq.ToString("N2")
                        Case "10" : brow.c_last10 = asd.ToString("N2") : brow.c_lastq10 = asdq.ToString("N2")
                        Case "11" : brow.c_last11 = asd.ToString("N2") : brow.c_lastq11 = asdq.ToString("N2")
                        Case "12" : brow.c_last12 = asd.ToString("N2") : brow.c_lastq12 = asdq.ToString("N2")
                    End Select
                End If
                If m_CheckBoxLastYear.CheckState = CheckState.Indeterminate Then
                    Select Case prd
                        Case "01" : Decimal.TryParse(brow.c_prev01, asd) : Decimal.TryParse(brow.c_prevq01, asdq)
                        Case "02" : Decimal.TryParse(brow.c_prev02, asd) : Decimal.TryParse(brow.c_prevq02, asdq)
                        Case "03" : Decimal.TryParse(brow.c_prev03, asd) : Decimal.TryParse(brow.c_prevq03, asdq)
                        Case "04" : Decimal.TryParse(brow.c_prev04, asd) : Decimal.TryParse(brow.c_prevq04, asdq)
                        Case "05" : Decimal.TryParse(brow.c_prev05, asd) : Decimal.TryParse(brow.c_prevq05, asdq)
                        Case "06" : Decimal.TryParse(brow.c_prev06, asd) : Decimal.TryParse(brow.c_prevq06, asdq)
                        Case "07" : Decimal.TryParse(brow.c_prev07, asd) : Decimal.TryParse(brow.c_prevq07, asdq)
                        Case "08" : Decimal.TryParse(brow.c_prev08, asd) : Decimal.TryParse(brow.c_prevq08, asdq)
                        Case "09" : Decimal.TryParse(brow.c_prev09, asd) : Decimal.TryParse(brow.c_prevq09, asdq)
                        Case "10" : Decimal.TryParse(brow.c_prev10, asd) : Decimal.TryParse(brow.c_prevq10, asdq)
                        Case "11" : Decimal.TryParse(brow.c_prev11, asd) : Decimal.TryParse(brow.c_prevq11, asdq)
                        Case "12" : Decimal.TryParse(brow.c_prev12, asd) : Decimal.TryParse(brow.c_prevq12, asdq)
                    End Select
                End If
                ' This is the last addition, and in Indeterminate mode it follows the c_prev
                ' read-back and is the value written below.
                asd = asd + subt : asdq = asdq + aloc
                If m_CheckBoxLastYear.CheckState = CheckState.Indeterminate Then
                    Select Case prd
                        Case "01" : brow.c_prev01 = asd.ToString("N2") : brow.c_prevq01 = asdq.ToString("N2")
                        Case "02" : brow.c_prev02 = asd.ToString("N2") : brow.c_prevq02 = asdq.ToString("N2")
                        Case "03" : brow.c_prev03 = asd.ToString("N2") : brow.c_prevq03 = asdq.ToString("N2")
                        Case "04" : brow.c_prev04 = asd.ToString("N2") : brow.c_prevq04 = asdq.ToString("N2")
                        Case "05" : brow.c_prev05 = asd.ToString("N2") : brow.c_prevq05 = asdq.ToString("N2")
                        Case "06" : brow.c_prev06 = asd.ToString("N2") : brow.c_prevq06 = asdq.ToString("N2")
                        Case "07" : brow.c_prev07 = asd.ToString("N2") : brow.c_prevq07 = asdq.ToString("N2")
                        Case "08" : brow.c_prev08 = asd.ToString("N2") : brow.c_prevq08 = asdq.ToString("N2")
                        Case "09" : brow.c_prev09 = asd.ToString("N2") : brow.c_prevq09 = asdq.ToString("N2")
                        Case "10" : brow.c_prev10 = asd.ToString("N2") : brow.c_prevq10 = asdq.ToString("N2")
                        Case "11" : brow.c_prev11 = asd.ToString("N2") : brow.c_prevq11 = asdq.ToString("N2")
                        Case "12" : brow.c_prev12 = asd.ToString("N2") : brow.c_prevq12 = asdq.ToString("N2")
                    End Select
                End If
            End If
        Next
        ' This message also appears when the loop was ended early at the SysTimeOut pause, so it
        ' does not show that every item was rebuilt.
        MsgBox("Period Rebuild Completed")
    End Sub

End Class
