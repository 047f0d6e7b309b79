Partial Public Class AdReBldPrd
    Inherits Form

    ''' <summary>
    ''' Rebuilds one period's sales figures in two passes over the form's in-memory tables. The
    ''' first pass stores a zero total in the chosen period column of every department, territory
    ''' and route row of LookUp2, and also of every Billing row when customers are included. The
    ''' second pass walks the order master rows. It keeps those shipped in the selected period and
    ''' year whose type passes the "RS" test, and adds each subtotal onto the matching lookup rows
    ''' and the first matching billing row. Accumulation reads and adds to the stored value, so the
    ''' zeroing pass must come first; otherwise a second click would double every figure.
    ''' </summary>
    Private Sub m_CmdUpdate_Click(sender As Object, e As EventArgs) Handles m_CmdUpdate.Click

        ' lv_Period is the period key compared against "01" through "13" in every Select Case of
        ' the method. If the helper returns anything outside that set, no Case matches, and the
        ' click neither zeroes nor adds anything.
        Dim lv_Period As String
        ' The picker's date alone decides which period and year of orders count. The last-year
        ' checkbox decides only which column family receives the sums, never which orders are
        ' selected.
        lv_Period = Main.f_ReturnPeriodNSD(m_To_DateTimePicker.Value)
        ' lmDtl is declared as DataRow, so its Item lookups by column name are early-bound. The
        ' lookup and billing loop variables further down have no declared type, so their members
        ' are reached through late binding.
        Dim lmDtl As DataRow

        ' LookUp2 holds the three kinds of rows this method touches. Level-id "1" with type "02"
        ' rows are matched on c_codeid against the department code. Level-id "1" with type "03"
        ' rows are matched on c_codeid against the territory code. Level-id "2" with type "04"
        ' rows are matched on c_codeid5 against the route code. All three also need c_level "2";
        ' every other lookup row is neither zeroed nor updated.
        Dim ltLkp2 As DataTable = Me.SystemDataSet.LookUp2

        ' Each master row is one order. The method reads c_dteship, c_typeorder, c_subtotal and
        ' c_custno directly. c_deptcode, c_terrcode and c_route are read only after a DBNull test
        ' and fall back to defaults when null.
        Dim ltMst As DataTable = Me.OrdersDataSet.Master

        ' Billing rows carry one customer each through c_custno. They are read or written only
        ' while the include-customer checkbox is checked.
        Dim ltBlg As DataTable = Me.CustomerDataSet.Billing

        ' lv_SubTotal receives the current order's subtotal through Decimal.TryParse. When the
        ' text cannot be parsed, TryParse sets it to 0, so such an order adds nothing instead of
        ' stopping the rebuild.
        Dim lv_SubTotal As Decimal = 0
        ' lv_Total is scratch space shared by both passes. In the zeroing pass it is never changed
        ' from 0, so every write there stores a formatted zero. In the accumulation pass it is
        ' loaded from a stored column, increased by the subtotal and written back, once for each
        ' matching row.
        Dim lv_Total As Decimal = 0
        ' lv_DtlPeriod is overwritten for each order with the period of that order's ship date. It
        ' is only ever compared with lv_Period.
        Dim lv_DtlPeriod As String = ""
        ' lv_CurrentYear is the year taken from the picker. An order counts only when its ship
        ' year equals this value, and that holds even when the sums go into the last-year or
        ' previous-year columns.
        Dim lv_CurrentYear As String = Main.f_ReturnYearOfDate(m_To_DateTimePicker.Value)

        ' lv_ItmYear is recomputed for every order from its ship date before the year comparison
        ' reads it.
        Dim lv_ItmYear As String = Main.f_ReturnYearOfDate(m_To_DateTimePicker.Value)
        ' These code variables are given their fallback values afresh for every qualifying order
        ' before use. As a result an order with a null code never inherits the code of the order
        ' before it.
        Dim lv_RouteCode As String = ""
        Dim lv_TerrCode As String = ""
        Dim lv_DeptCode As String = ""
        ' lv_CustNo is compared with Billing.c_custno by plain string equality. The two must
        ' therefore be textually identical for a customer row to receive the order.
        Dim lv_CustNo As String = ""


        ' The first pass is a reset because lv_Total is zero here. Every assignment in the loop
        ' that follows stores this zero formatted with N2 under the current culture, for example
        ' "0.00".
        lv_Total = 0

        ' lmLk2 has no declared type, so it is inferred as Object from the row collection. Members
        ' such as c_levelid and c_curt01 are resolved at run time against the row's actual class,
        ' and a misspelt column name fails only when its line runs.
        For Each lmLk2 In ltLkp2.Rows
            ' Level-id "1" rows hold both the department and the territory figures. The code tells
            ' them apart only by c_typeid: "02" for departments, "03" for territories.
            If lmLk2.c_levelid = "1" Then
                ' Type "02" rows are zeroed whatever their code. A department that no order
                ' touches this period therefore ends the rebuild at zero rather than keeping an
                ' earlier figure.
                If lmLk2.c_typeid = "02" And lmLk2.c_level = "2" Then
                    ' The three CheckState tests exclude each other, so exactly one column family
                    ' is zeroed. Unchecked selects c_curtNN, Checked selects c_lastNN and
                    ' Indeterminate selects c_prevNN. The other two families, and the other
                    ' periods of the chosen family, are left as they were.
                    If m_CheckBoxLastYear.CheckState = CheckState.Unchecked Then
                        ' The period key picks a single column. A period of "07" with the box
                        ' unchecked writes only c_curt07; the twelve other current-year columns
                        ' keep their values.
                        Select Case lv_Period
                            Case "01"
                                lmLk2.c_curt01 = lv_Total.ToString("N2")
                            Case "02"
                                lmLk2.c_curt02 = lv_Total.ToString("N2")
                            Case "03"
                                lmLk2.c_curt03 = lv_Total.ToString("N2")
                            Case "04"
                                lmLk2.c_curt04 = lv_Total.ToString("N2")
                            Case "05"
                                lmLk2.c_curt05 = lv_Total.ToString("N2")
                            Case "06"
                                lmLk2.c_curt06 = lv_Total.ToString("N2")
                            Case "07"
                                lmLk2.c_curt07 = lv_Total.ToString("N2")
                            Case "08"
                                lmLk2.c_curt08 = lv_Total.ToString("N2")
                            Case "09"
                                lmLk2.c_curt09 = lv_Total.ToString("N2")
                            Case "10"
                                lmLk2.c_curt10 = lv_Total.ToString("N2")
                            Case "11"
                                lmLk2.c_curt11 = lv_Total.ToString("N2")
                            Case "12"
                                lmLk2.c_curt12 = lv_Total.ToString("N2")
                            Case "13"
                                ' Only the current-year family has a thirteenth period. The c_last
                                ' and c_prev selections stop at "12", so in those two states a
                                ' period of "13" matches no Case and the row is left unchanged.
                                lmLk2.c_curt13 = lv_Total.ToString("N2")
                        End Select
                    End If
                    ' With the box Checked, the last-year column for the period is zeroed instead.
                    ' The current-year and previous-year columns are not touched.
                    If m_CheckBoxLastYear.CheckState = CheckState.Checked Then
                        Select Case lv_Period
                            Case "01"
                                lmLk2.c_last01 = lv_Total.ToString("N2")
                            Case "02"
                                lmLk2.c_last02 = lv_Total.ToString("N2")
                            Case "03"
                                lmLk2.c_last03 = lv_Total.ToString("N2")
                            Case "04"
                                lmLk2.c_last04 = lv_Total.ToString("N2")
                            Case "05"
                                lmLk2.c_last05 = lv_Total.ToString("N2")
                            Case "06"
                                lmLk2.c_last06 = lv_Total.ToString("N2")
                            Case "07"
                                lmLk2.c_last07 = lv_Total.ToString("N2")
                            Case "08"
                                lmLk2.c_last08 = lv_Total.ToString("N2")
                            Case "09"
                                lmLk2.c_last09 = lv_Total.ToString("N2")
                            Case "10"
                                lmLk2.c_last10 = lv_Total.ToString("N2")
                            Case "11"
                                lmLk2.c_last11 = lv_Total.ToString("N2")
                            Case "12"
                                lmLk2.c_last12 = lv_Total.ToString("N2")
                        End Select
                    End If
                    ' With the box Indeterminate, the previous-year column for the period is
                    ' zeroed. Both other families keep their stored text.
                    If m_CheckBoxLastYear.CheckState = CheckState.Indeterminate Then
                        Select Case lv_Period
                            Case "01"
                                lmLk2.c_prev01 = lv_Total.ToString("N2")
                            Case "02"
                                lmLk2.c_prev02 = lv_Total.ToString("N2")
                            Case "03"
                                lmLk2.c_prev03 = lv_Total.ToString("N2")
                            Case "04"
                                lmLk2.c_prev04 = lv_Total.ToString("N2")
                            Case "05"
                                lmLk2.c_prev05 = lv_Total.ToString("N2")
                            Case "06"
                                lmLk2.c_prev06 = lv_Total.ToString("N2")
                            Case "07"
                                lmLk2.c_prev07 = lv_Total.ToString("N2")
                            Case "08"
                                lmLk2.c_prev08 = lv_Total.ToString("N2")
                            Case "09"
                                lmLk2.c_prev09 = lv_Total.ToString("N2")
                            Case "10"
                                lmLk2.c_prev10 = lv_Total.ToString("N2")
                            Case "11"
                                lmLk2.c_prev11 = lv_Total.ToString("N2")
                            Case "12"
                                lmLk2.c_prev12 = lv_Total.ToString("N2")
                        End Select
                    End If
                End If

                ' Territory rows (type "03") are zeroed exactly as department rows are, again for
                ' every code and under the same level-id "1" and c_level "2" conditions.
                If lmLk2.c_typeid = "03" And lmLk2.c_level = "2" Then
                    If m_CheckBoxLastYear.CheckState = CheckState.Unchecked Then
                        Select Case lv_Period
                            Case "01"
                                lmLk2.c_curt01 = lv_Total.ToString("N2")
                            Case "02"
                                lmLk2.c_curt02 = lv_Total.ToString("N2")
                            Case "03"
                                lmLk2.c_curt03 = lv_Total.ToString("N2")
                            Case "04"
                                lmLk2.c_curt04 = lv_Total.ToString("N2")
                            Case "05"
                                lmLk2.c_curt05 = lv_Total.ToString("N2")
                            Case "06"
                                lmLk2.c_curt06 = lv_Total.ToString("N2")
                            Case "07"
                                lmLk2.c_curt07 = lv_Total.ToString("N2")
                            Case "08"
                                lmLk2.c_curt08 = lv_Total.ToString("N2")
                            Case "09"
                                lmLk2.c_curt09 = lv_Total.ToString("N2")
                            Case "10"
                                lmLk2.c_curt10 = lv_Total.ToString("N2")
                            Case "11"
                                lmLk2.c_curt11 = lv_Total.ToString("N2")
                            Case "12"
                                lmLk2.c_curt12 = lv_Total.ToString("N2")
                            Case "13"
                                lmLk2.c_curt13 = lv_Total.ToString("N2")
                        End Select
                    End If

                    ' As for departments, only the period's last-year column is zeroed here, and a
                    ' period of "13" finds no column.
                    If m_CheckBoxLastYear.CheckState = CheckState.Checked Then
                        Select Case lv_Period
                            Case "01"
                                lmLk2.c_last01 = lv_Total.ToString("N2")
                            Case "02"
                                lmLk2.c_last02 = lv_Total.ToString("N2")
                            Case "03"
                                lmLk2.c_last03 = lv_Total.ToString("N2")
                            Case "04"
                                lmLk2.c_last04 = lv_Total.ToString("N2")
                            Case "05"
                                lmLk2.c_last05 = lv_Total.ToString("N2")
                            Case "06"
                                lmLk2.c_last06 = lv_Total.ToString("N2")
                            Case "07"
                                lmLk2.c_last07 = lv_Total.ToString("N2")
                            Case "08"
                                lmLk2.c_last08 = lv_Total.ToString("N2")
                            Case "09"
                                lmLk2.c_last09 = lv_Total.ToString("N2")
                            Case "10"
                                lmLk2.c_last10 = lv_Total.ToString("N2")
                            Case "11"
                                lmLk2.c_last11 = lv_Total.ToString("N2")
                            Case "12"
                                lmLk2.c_last12 = lv_Total.ToString("N2")
                        End Select
                    End If
                    ' Previous-year zeroing for territory rows. It follows the same twelve-column
                    ' limit as the last-year family.
                    If m_CheckBoxLastYear.CheckState = CheckState.Indeterminate Then
                        Select Case lv_Period
                            Case "01"
                                lmLk2.c_prev01 = lv_Total.ToString("N2")
                            Case "02"
                                lmLk2.c_prev02 = lv_Total.ToString("N2")
                            Case "03"
                                lmLk2.c_prev03 = lv_Total.ToString("N2")
                            Case "04"
                                lmLk2.c_prev04 = lv_Total.ToString("N2")
                            Case "05"
                                lmLk2.c_prev05 = lv_Total.ToString("N2")
                            Case "06"
                                lmLk2.c_prev06 = lv_Total.ToString("N2")
                            Case "07"
                                lmLk2.c_prev07 = lv_Total.ToString("N2")
                            Case "08"
                                lmLk2.c_prev08 = lv_Total.ToString("N2")
                            Case "09"
                                lmLk2.c_prev09 = lv_Total.ToString("N2")
                            Case "10"
                                lmLk2.c_prev10 = lv_Total.ToString("N2")
                            Case "11"
                                lmLk2.c_prev11 = lv_Total.ToString("N2")
                            Case "12"
                                lmLk2.c_prev12 = lv_Total.ToString("N2")
                        End Select
                    End If
                End If
            End If

            ' Level-id "2" rows are tested separately from level-id "1" rows. A row is zeroed here
            ' only if it is also typed "04" with c_level "2".
            If lmLk2.c_levelid = "2" Then

                ' Route rows use the same column families and period cases as department and
                ' territory rows. Only the selection differs: level-id "2" and type "04".
                If lmLk2.c_typeid = "04" And lmLk2.c_level = "2" Then

                    ' The current-year column of the route row is zeroed, including period "13".
                    If m_CheckBoxLastYear.CheckState = CheckState.Unchecked Then
                        Select Case lv_Period
                            Case "01"
                                lmLk2.c_curt01 = lv_Total.ToString("N2")
                            Case "02"
                                lmLk2.c_curt02 = lv_Total.ToString("N2")
                            Case "03"
                                lmLk2.c_curt03 = lv_Total.ToString("N2")
                            Case "04"
                                lmLk2.c_curt04 = lv_Total.ToString("N2")
                            Case "05"
                                lmLk2.c_curt05 = lv_Total.ToString("N2")
                            Case "06"
                                lmLk2.c_curt06 = lv_Total.ToString("N2")
                            Case "07"
                                lmLk2.c_curt07 = lv_Total.ToString("N2")
                            Case "08"
                                lmLk2.c_curt08 = lv_Total.ToString("N2")
                            Case "09"
                                lmLk2.c_curt09 = lv_Total.ToString("N2")
                            Case "10"
                                lmLk2.c_curt10 = lv_Total.ToString("N2")
                            Case "11"
                                lmLk2.c_curt11 = lv_Total.ToString("N2")
                            Case "12"
                                lmLk2.c_curt12 = lv_Total.ToString("N2")
                            Case "13"
                                lmLk2.c_curt13 = lv_Total.ToString("N2")
                        End Select
                    End If

                    ' The last-year route column is zeroed for periods "01" to "12" only.
                    If m_CheckBoxLastYear.CheckState = CheckState.Checked Then
                        Select Case lv_Period
                            Case "01"
                                lmLk2.c_last01 = lv_Total.ToString("N2")
                            Case "02"
                                lmLk2.c_last02 = lv_Total.ToString("N2")
                            Case "03"
                                lmLk2.c_last03 = lv_Total.ToString("N2")
                            Case "04"
                                lmLk2.c_last04 = lv_Total.ToString("N2")
                            Case "05"
                                lmLk2.c_last05 = lv_Total.ToString("N2")
                            Case "06"
                                lmLk2.c_last06 = lv_Total.ToString("N2")
                            Case "07"
                                lmLk2.c_last07 = lv_Total.ToString("N2")
                            Case "08"
                                lmLk2.c_last08 = lv_Total.ToString("N2")
                            Case "09"
                                lmLk2.c_last09 = lv_Total.ToString("N2")
                            Case "10"
                                lmLk2.c_last10 = lv_Total.ToString("N2")
                            Case "11"
                                lmLk2.c_last11 = lv_Total.ToString("N2")
                            Case "12"
                                lmLk2.c_last12 = lv_Total.ToString("N2")
                        End Select
                    End If
                    ' The previous-year route column is zeroed for periods "01" to "12" only.
                    If m_CheckBoxLastYear.CheckState = CheckState.Indeterminate Then
                        Select Case lv_Period
                            Case "01"
                                lmLk2.c_prev01 = lv_Total.ToString("N2")
                            Case "02"
                                lmLk2.c_prev02 = lv_Total.ToString("N2")
                            Case "03"
                                lmLk2.c_prev03 = lv_Total.ToString("N2")
                            Case "04"
                                lmLk2.c_prev04 = lv_Total.ToString("N2")
                            Case "05"
                                lmLk2.c_prev05 = lv_Total.ToString("N2")
                            Case "06"
                                lmLk2.c_prev06 = lv_Total.ToString("N2")
                            Case "07"
                                lmLk2.c_prev07 = lv_Total.ToString("N2")
                            Case "08"
                                lmLk2.c_prev08 = lv_Total.ToString("N2")
                            Case "09"
                                lmLk2.c_prev09 = lv_Total.ToString("N2")
                            Case "10"
                                lmLk2.c_prev10 = lv_Total.ToString("N2")
                            Case "11"
                                lmLk2.c_prev11 = lv_Total.ToString("N2")
                            Case "12"
                                lmLk2.c_prev12 = lv_Total.ToString("N2")
                        End Select
                    End If

                End If
            End If
        Next


        ' Billing rows are zeroed only under the same checkbox condition that later adds to them.
        ' With customers excluded, their figures are neither cleared nor rebuilt and keep whatever
        ' they held before the click.
        If m_CheckBoxIncludeCust.CheckState = CheckState.Checked Then
            ' Every billing row is zeroed, not just customers with orders in the period. A
            ' customer with no qualifying order therefore ends at zero in the chosen column.
            For Each lmBil In ltBlg.Rows
                ' The column choice follows the same rule as for lookup rows: Unchecked selects
                ' c_curtNN, Checked c_lastNN, Indeterminate c_prevNN, with period "13" present
                ' only in the first.
                If m_CheckBoxLastYear.CheckState = CheckState.Unchecked Then
                    Select Case lv_Period
                        Case "01"
                            lmBil.c_curt01 = lv_Total.ToString("N2")
                        Case "02"
                            lmBil.c_curt02 = lv_Total.ToString("N2")
                        Case "03"
                            lmBil.c_curt03 = lv_Total.ToString("N2")
                        Case "04"
                            lmBil.c_curt04 = lv_Total.ToString("N2")
                        Case "05"
                            lmBil.c_curt05 = lv_Total.ToString("N2")
                        Case "06"
                            lmBil.c_curt06 = lv_Total.ToString("N2")
                        Case "07"
                            lmBil.c_curt07 = lv_Total.ToString("N2")
                        Case "08"
                            lmBil.c_curt08 = lv_Total.ToString("N2")
                        Case "09"
                            lmBil.c_curt09 = lv_Total.ToString("N2")
                        Case "10"
                            lmBil.c_curt10 = lv_Total.ToString("N2")
                        Case "11"
                            lmBil.c_curt11 = lv_Total.ToString("N2")
                        Case "12"
                            lmBil.c_curt12 = lv_Total.ToString("N2")
                        Case "13"
                            lmBil.c_curt13 = lv_Total.ToString("N2")
                    End Select
                End If
                ' The last-year billing column is zeroed for periods up to "12".
                If m_CheckBoxLastYear.CheckState = CheckState.Checked Then
                    Select Case lv_Period
                        Case "01"
                            lmBil.c_last01 = lv_Total.ToString("N2")
                        Case "02"
                            lmBil.c_last02 = lv_Total.ToString("N2")
                        Case "03"
                            lmBil.c_last03 = lv_Total.ToString("N2")
                        Case "04"
                            lmBil.c_last04 = lv_Total.ToString("N2")
                        Case "05"
                            lmBil.c_last05 = lv_Total.ToString("N2")
                        Case "06"
                            lmBil.c_last06 = lv_Total.ToString("N2")
                        Case "07"
                            lmBil.c_last07 = lv_Total.ToString("N2")
                        Case "08"
                            lmBil.c_last08 = lv_Total.ToString("N2")
                        Case "09"
                            lmBil.c_last09 = lv_Total.ToString("N2")
                        Case "10"
                            lmBil.c_last10 = lv_Total.ToString("N2")
                        Case "11"
                            lmBil.c_last11 = lv_Total.ToString("N2")
                        Case "12"
                            lmBil.c_last12 = lv_Total.ToString("N2")
                    End Select
                End If
                ' The previous-year billing column is zeroed for periods up to "12".
                If m_CheckBoxLastYear.CheckState = CheckState.Indeterminate Then
                    Select Case lv_Period
                        Case "01"
                            lmBil.c_prev01 = lv_Total.ToString("N2")
                        Case "02"
                            lmBil.c_prev02 = lv_Total.ToString("N2")
                        Case "03"
                            lmBil.c_prev03 = lv_Total.ToString("N2")
                        Case "04"
                            lmBil.c_prev04 = lv_Total.ToString("N2")
                        Case "05"
                            lmBil.c_prev05 = lv_Total.ToString("N2")
                        Case "06"
                            lmBil.c_prev06 = lv_Total.ToString("N2")
                        Case "07"
                            lmBil.c_prev07 = lv_Total.ToString("N2")
                        Case "08"
                            lmBil.c_prev08 = lv_Total.ToString("N2")
                        Case "09"
                            lmBil.c_prev09 = lv_Total.ToString("N2")
                        Case "10"
                            lmBil.c_prev10 = lv_Total.ToString("N2")
                        Case "11"
                            lmBil.c_prev11 = lv_Total.ToString("N2")
                        Case "12"
                            lmBil.c_prev12 = lv_Total.ToString("N2")
                    End Select
                End If
            Next
        End If


        ' In the second pass each order is tested once. A qualifying order's subtotal goes to
        ' every matching lookup row and to the first matching billing row. Both inner tables are
        ' scanned from the top for each qualifying order, so the work grows with orders times
        ' lookup rows, plus orders times billing rows up to the first match.
        For Each lmDtl In ltMst.Rows
            ' CDate converts the stored ship date. The same period and year helpers used for the
            ' picker then turn it into text of the same form, so the tests below are plain string
            ' comparisons.
            lv_DtlPeriod = Main.f_ReturnPeriodNSD(CDate(lmDtl.Item("c_dteship")))
            ' The ship year is taken from the same date as the period. An order is placed by when
            ' it shipped, not by any other date on the row.
            lv_ItmYear = Main.f_ReturnYearOfDate(CDate(lmDtl.Item("c_dteship")))
            ' All three tests must hold: the period keys are equal, f_IsThisCharPresent returns
            ' true for "RS" and the order's c_typeorder, and the ship year equals the picker's
            ' year. For example, with the picker in period "03", an order shipped in period "03"
            ' of the year before is skipped even if it passes the type test. VB's And evaluates
            ' every operand, so the helper is called even when the period already differs.
            If lv_Period = lv_DtlPeriod And
                Main.f_IsThisCharPresent("RS", lmDtl.Item("c_typeorder")) And
                lv_CurrentYear = lv_ItmYear Then
                ' The column value reaches TryParse through implicit conversion to String. A
                ' subtotal that cannot be parsed leaves lv_SubTotal at 0.
                Decimal.TryParse(lmDtl.Item("c_subtotal"), lv_SubTotal)
                ' These are fallback codes. An order whose c_route is DBNull is counted under a
                ' route row whose c_codeid5 is "NONE". Null department or territory codes are
                ' counted under rows coded "UKN". If no such lookup row exists, the order adds to
                ' nothing in that dimension.
                lv_RouteCode = "NONE"
                lv_TerrCode = "UKN"
                lv_DeptCode = "UKN"
                ' The customer number is captured before the lookup scan so that the billing scan
                ' after it can find this order's customer.
                lv_CustNo = lmDtl.Item("c_custno")
                Decimal.TryParse(lmDtl.Item("c_subtotal"), lv_SubTotal)

                ' A non-null department code replaces the "UKN" fallback and is then compared with
                ' c_codeid of type "02" rows.
                If Not IsDBNull(lmDtl.Item("c_deptcode")) Then
                    lv_DeptCode = lmDtl.Item("c_deptcode")
                End If

                ' A non-null territory code replaces "UKN" and is compared with c_codeid of type
                ' "03" rows.
                If Not IsDBNull(lmDtl.Item("c_terrcode")) Then
                    lv_TerrCode = lmDtl.Item("c_terrcode")
                End If

                ' A non-null route replaces "NONE" and is compared with c_codeid5 of type "04"
                ' rows, not with c_codeid.
                If Not IsDBNull(lmDtl.Item("c_route")) Then
                    lv_RouteCode = lmDtl.Item("c_route")
                End If

                ' Every lookup row is examined for every qualifying order, with no early exit. If
                ' two rows share the same code, type and level, both receive the subtotal. An
                ' order normally adds to three rows: its department, its territory and its route.
                For Each lmLk2 In ltLkp2.Rows
                    ' Department and territory matches both sit under level-id "1". A single row
                    ' cannot satisfy both, because its c_typeid is either "02" or "03".
                    If lmLk2.c_levelid = "1" Then

                        ' A department row matches when its c_codeid equals the order's department
                        ' code (or "UKN"), it is typed "02" and its c_level is "2".
                        If lmLk2.c_codeid = lv_DeptCode And lmLk2.c_typeid = "02" And lmLk2.c_level = "2" Then
                            '02 category
                            lv_Total = 0
                            ' For the current-year family the steps are read, add, write: parse
                            ' the stored text of the period column, add the subtotal, and store
                            ' the result back with N2.
                            If m_CheckBoxLastYear.CheckState = CheckState.Unchecked Then
                                ' Worked example under a culture with comma grouping: c_curt04
                                ' holds "1,200.00" and the order's subtotal is 150.5. The sum is
                                ' 1350.50, written as "1,350.50". Decimal.TryParse's default style
                                ' accepts the group separator N2 writes, so the text round-trips
                                ' on the same culture. Text that fails to parse restarts the
                                ' column at 0 plus the subtotal.
                                Select Case lv_Period
                                    Case "01"
                                        Decimal.TryParse(lmLk2.c_curt01, lv_Total)
                                    Case "02"
                                        Decimal.TryParse(lmLk2.c_curt02, lv_Total)
                                    Case "03"
                                        Decimal.TryParse(lmLk2.c_curt03, lv_Total)
                                    Case "04"
                                        Decimal.TryParse(lmLk2.c_curt04, lv_Total)
                                    Case "05"
                                        Decimal.TryParse(lmLk2.c_curt05, lv_Total)
                                    Case "06"
                                        Decimal.TryParse(lmLk2.c_curt06, lv_Total)
                                    Case "07"
                                        Decimal.TryParse(lmLk2.c_curt07, lv_Total)
                                    Case "08"
                                        Decimal.TryParse(lmLk2.c_curt08, lv_Total)
                                    Case "09"
                                        Decimal.TryParse(lmLk2.c_curt09, lv_Total)
                                    Case "10"
                                        Decimal.TryParse(lmLk2.c_curt10, lv_Total)
                                    Case "11"
                                        Decimal.TryParse(lmLk2.c_curt11, lv_Total)
                                    Case "12"
                                        Decimal.TryParse(lmLk2.c_curt12, lv_Total)
                                    Case "13"
                                        Decimal.TryParse(lmLk2.c_curt13, lv_Total)
                                End Select

                                ' N2 rounds on every write, so rounding happens per order rather
                                ' than once at the end. Two subtotals of 10.004 give "10.00" after
                                ' the first and 10.00 + 10.004 = 20.004, shown as "20.00", after
                                ' the second. Summing first would have given 20.008, shown as
                                ' "20.01".
                                lv_Total = lv_Total + lv_SubTotal
                                ' The write uses the same period key as the read, so the new total
                                ' lands back in the column it was taken from.
                                Select Case lv_Period
                                    Case "01"
                                        lmLk2.c_curt01 = lv_Total.ToString("N2")
                                    Case "02"
                                        lmLk2.c_curt02 = lv_Total.ToString("N2")
                                    Case "03"
                                        lmLk2.c_curt03 = lv_Total.ToString("N2")
                                    Case "04"
                                        lmLk2.c_curt04 = lv_Total.ToString("N2")
                                    Case "05"
                                        lmLk2.c_curt05 = lv_Total.ToString("N2")
                                    Case "06"
                                        lmLk2.c_curt06 = lv_Total.ToString("N2")
                                    Case "07"
                                        lmLk2.c_curt07 = lv_Total.ToString("N2")
                                    Case "08"
                                        lmLk2.c_curt08 = lv_Total.ToString("N2")
                                    Case "09"
                                        lmLk2.c_curt09 = lv_Total.ToString("N2")
                                    Case "10"
                                        lmLk2.c_curt10 = lv_Total.ToString("N2")
                                    Case "11"
                                        lmLk2.c_curt11 = lv_Total.ToString("N2")
                                    Case "12"
                                        lmLk2.c_curt12 = lv_Total.ToString("N2")
                                    Case "13"
                                        lmLk2.c_curt13 = lv_Total.ToString("N2")
                                End Select
                            End If

                            ' The last-year family repeats the read, add and write on c_lastNN.
                            ' With no c_last13 column, a period of "13" adds nothing in this
                            ' state.
                            If m_CheckBoxLastYear.CheckState = CheckState.Checked Then
                                Select Case lv_Period
                                    Case "01"
                                        Decimal.TryParse(lmLk2.c_last01, lv_Total)
                                    Case "02"
                                        Decimal.TryParse(lmLk2.c_last02, lv_Total)
                                    Case "03"
                                        Decimal.TryParse(lmLk2.c_last03, lv_Total)
                                    Case "04"
                                        Decimal.TryParse(lmLk2.c_last04, lv_Total)
                                    Case "05"
                                        Decimal.TryParse(lmLk2.c_last05, lv_Total)
                                    Case "06"
                                        Decimal.TryParse(lmLk2.c_last06, lv_Total)
                                    Case "07"
                                        Decimal.TryParse(lmLk2.c_last07, lv_Total)
                                    Case "08"
                                        Decimal.TryParse(lmLk2.c_last08, lv_Total)
                                    Case "09"
                                        Decimal.TryParse(lmLk2.c_last09, lv_Total)
                                    Case "10"
                                        Decimal.TryParse(lmLk2.c_last10, lv_Total)
                                    Case "11"
                                        Decimal.TryParse(lmLk2.c_last11, lv_Total)
                                    Case "12"
                                        Decimal.TryParse(lmLk2.c_last12, lv_Total)
                                End Select

                                ' A negative subtotal lowers the stored figure. For example,
                                ' "500.00" plus -20.00 is written back as "480.00".
                                lv_Total = lv_Total + lv_SubTotal
                                Select Case lv_Period
                                    Case "01"
                                        lmLk2.c_last01 = lv_Total.ToString("N2")
                                    Case "02"
                                        lmLk2.c_last02 = lv_Total.ToString("N2")
                                    Case "03"
                                        lmLk2.c_last03 = lv_Total.ToString("N2")
                                    Case "04"
                                        lmLk2.c_last04 = lv_Total.ToString("N2")
                                    Case "05"
                                        lmLk2.c_last05 = lv_Total.ToString("N2")
                                    Case "06"
                                        lmLk2.c_last06 = lv_Total.ToString("N2")
                                    Case "07"
                                        lmLk2.c_last07 = lv_Total.ToString("N2")
                                    Case "08"
                                        lmLk2.c_last08 = lv_Total.ToString("N2")
                                    Case "09"
                                        lmLk2.c_last09 = lv_Total.ToString("N2")
                                    Case "10"
                                        lmLk2.c_last10 = lv_Total.ToString("N2")
                                    Case "11"
                                        lmLk2.c_last11 = lv_Total.ToString("N2")
                                    Case "12"
                                        lmLk2.c_last12 = lv_Total.ToString("N2")
                                End Select
                            End If

                            ' The previous-year family follows the same steps on c_prevNN, again
                            ' limited to periods "01" to "12".
                            If m_CheckBoxLastYear.CheckState = CheckState.Indeterminate Then
                                Select Case lv_Period
                                    Case "01"
                                        Decimal.TryParse(lmLk2.c_prev01, lv_Total)
                                    Case "02"
                                        Decimal.TryParse(lmLk2.c_prev02, lv_Total)
                                    Case "03"
                                        Decimal.TryParse(lmLk2.c_prev03, lv_Total)
                                    Case "04"
                                        Decimal.TryParse(lmLk2.c_prev04, lv_Total)
                                    Case "05"
                                        Decimal.TryParse(lmLk2.c_prev05, lv_Total)
                                    Case "06"
                                        Decimal.TryParse(lmLk2.c_prev06, lv_Total)
                                    Case "07"
                                        Decimal.TryParse(lmLk2.c_prev07, lv_Total)
                                    Case "08"
                                        Decimal.TryParse(lmLk2.c_prev08, lv_Total)
                                    Case "09"
                                        Decimal.TryParse(lmLk2.c_prev09, lv_Total)
                                    Case "10"
                                        Decimal.TryParse(lmLk2.c_prev10, lv_Total)
                                    Case "11"
                                        Decimal.TryParse(lmLk2.c_prev11, lv_Total)
                                    Case "12"
                                        Decimal.TryParse(lmLk2.c_prev12, lv_Total)
                                End Select

                                ' The sum is stored back into the c_prevNN column that was just
                                ' parsed.
                                lv_Total = lv_Total + lv_SubTotal
                                Select Case lv_Period
                                    Case "01"
                                        lmLk2.c_prev01 = lv_Total.ToString("N2")
                                    Case "02"
                                        lmLk2.c_prev02 = lv_Total.ToString("N2")
                                    Case "03"
                                        lmLk2.c_prev03 = lv_Total.ToString("N2")
                                    Case "04"
                                        lmLk2.c_prev04 = lv_Total.ToString("N2")
                                    Case "05"
                                        lmLk2.c_prev05 = lv_Total.ToString("N2")
                                    Case "06"
                                        lmLk2.c_prev06 = lv_Total.ToString("N2")
                                    Case "07"
                                        lmLk2.c_prev07 = lv_Total.ToString("N2")
                                    Case "08"
                                        lmLk2.c_prev08 = lv_Total.ToString("N2")
                                    Case "09"
                                        lmLk2.c_prev09 = lv_Total.ToString("N2")
                                    Case "10"
                                        lmLk2.c_prev10 = lv_Total.ToString("N2")
                                    Case "11"
                                        lmLk2.c_prev11 = lv_Total.ToString("N2")
                                    Case "12"
                                        lmLk2.c_prev12 = lv_Total.ToString("N2")
                                End Select
                            End If
                        End If


                        ' A territory row matches when its c_codeid equals the order's territory
                        ' code (or "UKN") and it is typed "03" with c_level "2". The read, add and
                        ' write steps are those of the department block, with lv_Total reset
                        ' beforehand.
                        If lmLk2.c_codeid = lv_TerrCode And lmLk2.c_typeid = "03" And lmLk2.c_level = "2" Then
                            ' 03 category
                            lv_Total = 0

                            ' The current-year territory column includes period "13", as the
                            ' department column does.
                            If m_CheckBoxLastYear.CheckState = CheckState.Unchecked Then
                                Select Case lv_Period
                                    Case "01"
                                        Decimal.TryParse(lmLk2.c_curt01, lv_Total)
                                    Case "02"
                                        Decimal.TryParse(lmLk2.c_curt02, lv_Total)
                                    Case "03"
                                        Decimal.TryParse(lmLk2.c_curt03, lv_Total)
                                    Case "04"
                                        Decimal.TryParse(lmLk2.c_curt04, lv_Total)
                                    Case "05"
                                        Decimal.TryParse(lmLk2.c_curt05, lv_Total)
                                    Case "06"
                                        Decimal.TryParse(lmLk2.c_curt06, lv_Total)
                                    Case "07"
                                        Decimal.TryParse(lmLk2.c_curt07, lv_Total)
                                    Case "08"
                                        Decimal.TryParse(lmLk2.c_curt08, lv_Total)
                                    Case "09"
                                        Decimal.TryParse(lmLk2.c_curt09, lv_Total)
                                    Case "10"
                                        Decimal.TryParse(lmLk2.c_curt10, lv_Total)
                                    Case "11"
                                        Decimal.TryParse(lmLk2.c_curt11, lv_Total)
                                    Case "12"
                                        Decimal.TryParse(lmLk2.c_curt12, lv_Total)
                                    Case "13"
                                        Decimal.TryParse(lmLk2.c_curt13, lv_Total)
                                End Select

                                ' Example: with c_curt02 "300.00" after two earlier orders in the
                                ' same territory, a third order of 75.00 makes it "375.00".
                                lv_Total = lv_Total + lv_SubTotal
                                Select Case lv_Period
                                    Case "01"
                                        lmLk2.c_curt01 = lv_Total.ToString("N2")
                                    Case "02"
                                        lmLk2.c_curt02 = lv_Total.ToString("N2")
                                    Case "03"
                                        lmLk2.c_curt03 = lv_Total.ToString("N2")
                                    Case "04"
                                        lmLk2.c_curt04 = lv_Total.ToString("N2")
                                    Case "05"
                                        lmLk2.c_curt05 = lv_Total.ToString("N2")
                                    Case "06"
                                        lmLk2.c_curt06 = lv_Total.ToString("N2")
                                    Case "07"
                                        lmLk2.c_curt07 = lv_Total.ToString("N2")
                                    Case "08"
                                        lmLk2.c_curt08 = lv_Total.ToString("N2")
                                    Case "09"
                                        lmLk2.c_curt09 = lv_Total.ToString("N2")
                                    Case "10"
                                        lmLk2.c_curt10 = lv_Total.ToString("N2")
                                    Case "11"
                                        lmLk2.c_curt11 = lv_Total.ToString("N2")
                                    Case "12"
                                        lmLk2.c_curt12 = lv_Total.ToString("N2")
                                    Case "13"
                                        lmLk2.c_curt13 = lv_Total.ToString("N2")
                                End Select
                            End If

                            ' The last-year territory column is read and rewritten for periods
                            ' "01" to "12".
                            If m_CheckBoxLastYear.CheckState = CheckState.Checked Then
                                Select Case lv_Period
                                    Case "01"
                                        Decimal.TryParse(lmLk2.c_last01, lv_Total)
                                    Case "02"
                                        Decimal.TryParse(lmLk2.c_last02, lv_Total)
                                    Case "03"
                                        Decimal.TryParse(lmLk2.c_last03, lv_Total)
                                    Case "04"
                                        Decimal.TryParse(lmLk2.c_last04, lv_Total)
                                    Case "05"
                                        Decimal.TryParse(lmLk2.c_last05, lv_Total)
                                    Case "06"
                                        Decimal.TryParse(lmLk2.c_last06, lv_Total)
                                    Case "07"
                                        Decimal.TryParse(lmLk2.c_last07, lv_Total)
                                    Case "08"
                                        Decimal.TryParse(lmLk2.c_last08, lv_Total)
                                    Case "09"
                                        Decimal.TryParse(lmLk2.c_last09, lv_Total)
                                    Case "10"
                                        Decimal.TryParse(lmLk2.c_last10, lv_Total)
                                    Case "11"
                                        Decimal.TryParse(lmLk2.c_last11, lv_Total)
                                    Case "12"
                                        Decimal.TryParse(lmLk2.c_last12, lv_Total)
                                End Select

                                ' The subtotal is added to the parsed last-year figure of the
                                ' territory.
                                lv_Total = lv_Total + lv_SubTotal
                                Select Case lv_Period
                                    Case "01"
                                        lmLk2.c_last01 = lv_Total.ToString("N2")
                                    Case "02"
                                        lmLk2.c_last02 = lv_Total.ToString("N2")
                                    Case "03"
                                        lmLk2.c_last03 = lv_Total.ToString("N2")
                                    Case "04"
                                        lmLk2.c_last04 = lv_Total.ToString("N2")
                                    Case "05"
                                        lmLk2.c_last05 = lv_Total.ToString("N2")
                                    Case "06"
                                        lmLk2.c_last06 = lv_Total.ToString("N2")
                                    Case "07"
                                        lmLk2.c_last07 = lv_Total.ToString("N2")
                                    Case "08"
                                        lmLk2.c_last08 = lv_Total.ToString("N2")
                                    Case "09"
                                        lmLk2.c_last09 = lv_Total.ToString("N2")
                                    Case "10"
                                        lmLk2.c_last10 = lv_Total.ToString("N2")
                                    Case "11"
                                        lmLk2.c_last11 = lv_Total.ToString("N2")
                                    Case "12"
                                        lmLk2.c_last12 = lv_Total.ToString("N2")
                                End Select
                            End If

                            ' The previous-year territory column is read and rewritten for periods
                            ' "01" to "12".
                            If m_CheckBoxLastYear.CheckState = CheckState.Indeterminate Then
                                Select Case lv_Period
                                    Case "01"
                                        Decimal.TryParse(lmLk2.c_prev01, lv_Total)
                                    Case "02"
                                        Decimal.TryParse(lmLk2.c_prev02, lv_Total)
                                    Case "03"
                                        Decimal.TryParse(lmLk2.c_prev03, lv_Total)
                                    Case "04"
                                        Decimal.TryParse(lmLk2.c_prev04, lv_Total)
                                    Case "05"
                                        Decimal.TryParse(lmLk2.c_prev05, lv_Total)
                                    Case "06"
                                        Decimal.TryParse(lmLk2.c_prev06, lv_Total)
                                    Case "07"
                                        Decimal.TryParse(lmLk2.c_prev07, lv_Total)
                                    Case "08"
                                        Decimal.TryParse(lmLk2.c_prev08, lv_Total)
                                    Case "09"
                                        Decimal.TryParse(lmLk2.c_prev09, lv_Total)
                                    Case "10"
                                        Decimal.TryParse(lmLk2.c_prev10, lv_Total)
                                    Case "11"
                                        Decimal.TryParse(lmLk2.c_prev11, lv_Total)
                                    Case "12"
                                        Decimal.TryParse(lmLk2.c_prev12, lv_Total)
                                End Select

                                ' The subtotal is added to the parsed previous-year figure and
                                ' stored back.
                                lv_Total = lv_Total + lv_SubTotal
                                Select Case lv_Period
                                    Case "01"
                                        lmLk2.c_prev01 = lv_Total.ToString("N2")
                                    Case "02"
                                        lmLk2.c_prev02 = lv_Total.ToString("N2")
                                    Case "03"
                                        lmLk2.c_prev03 = lv_Total.ToString("N2")
                                    Case "04"
                                        lmLk2.c_prev04 = lv_Total.ToString("N2")
                                    Case "05"
                                        lmLk2.c_prev05 = lv_Total.ToString("N2")
                                    Case "06"
                                        lmLk2.c_prev06 = lv_Total.ToString("N2")
                                    Case "07"
                                        lmLk2.c_prev07 = lv_Total.ToString("N2")
                                    Case "08"
                                        lmLk2.c_prev08 = lv_Total.ToString("N2")
                                    Case "09"
                                        lmLk2.c_prev09 = lv_Total.ToString("N2")
                                    Case "10"
                                        lmLk2.c_prev10 = lv_Total.ToString("N2")
                                    Case "11"
                                        lmLk2.c_prev11 = lv_Total.ToString("N2")
                                    Case "12"
                                        lmLk2.c_prev12 = lv_Total.ToString("N2")
                                End Select
                            End If
                        End If
                    End If

                    ' Route rows are checked for every lookup row, independently of the level-id
                    ' "1" tests above. A level-id "2" row never matches a department or territory
                    ' test.
                    If lmLk2.c_levelid = "2" Then
                        ' Route matching compares c_codeid5 with the order's route or the "NONE"
                        ' fallback. A route row's c_codeid plays no part in this match.
                        If lmLk2.c_codeid5 = lv_RouteCode And lmLk2.c_typeid = "04" And lmLk2.c_level = "2" Then
                            '04 category

                            lv_Total = 0
                            ' The current-year route column is read, increased and rewritten,
                            ' period "13" included.
                            If m_CheckBoxLastYear.CheckState = CheckState.Unchecked Then
                                Select Case lv_Period
                                    Case "01"
                                        Decimal.TryParse(lmLk2.c_curt01, lv_Total)
                                    Case "02"
                                        Decimal.TryParse(lmLk2.c_curt02, lv_Total)
                                    Case "03"
                                        Decimal.TryParse(lmLk2.c_curt03, lv_Total)
                                    Case "04"
                                        Decimal.TryParse(lmLk2.c_curt04, lv_Total)
                                    Case "05"
                                        Decimal.TryParse(lmLk2.c_curt05, lv_Total)
                                    Case "06"
                                        Decimal.TryParse(lmLk2.c_curt06, lv_Total)
                                    Case "07"
                                        Decimal.TryParse(lmLk2.c_curt07, lv_Total)
                                    Case "08"
                                        Decimal.TryParse(lmLk2.c_curt08, lv_Total)
                                    Case "09"
                                        Decimal.TryParse(lmLk2.c_curt09, lv_Total)
                                    Case "10"
                                        Decimal.TryParse(lmLk2.c_curt10, lv_Total)
                                    Case "11"
                                        Decimal.TryParse(lmLk2.c_curt11, lv_Total)
                                    Case "12"
                                        Decimal.TryParse(lmLk2.c_curt12, lv_Total)
                                    Case "13"
                                        Decimal.TryParse(lmLk2.c_curt13, lv_Total)
                                End Select

                                ' Example: a route row zeroed in the first pass receives orders of
                                ' 40.00, 60.00 and 12.50 in period "06". c_curt06 then goes
                                ' "40.00", "100.00", "112.50".
                                lv_Total = lv_Total + lv_SubTotal
                                Select Case lv_Period
                                    Case "01"
                                        lmLk2.c_curt01 = lv_Total.ToString("N2")
                                    Case "02"
                                        lmLk2.c_curt02 = lv_Total.ToString("N2")
                                    Case "03"
                                        lmLk2.c_curt03 = lv_Total.ToString("N2")
                                    Case "04"
                                        lmLk2.c_curt04 = lv_Total.ToString("N2")
                                    Case "05"
                                        lmLk2.c_curt05 = lv_Total.ToString("N2")
                                    Case "06"
                                        lmLk2.c_curt06 = lv_Total.ToString("N2")
                                    Case "07"
                                        lmLk2.c_curt07 = lv_Total.ToString("N2")
                                    Case "08"
                                        lmLk2.c_curt08 = lv_Total.ToString("N2")
                                    Case "09"
                                        lmLk2.c_curt09 = lv_Total.ToString("N2")
                                    Case "10"
                                        lmLk2.c_curt10 = lv_Total.ToString("N2")
                                    Case "11"
                                        lmLk2.c_curt11 = lv_Total.ToString("N2")
                                    Case "12"
                                        lmLk2.c_curt12 = lv_Total.ToString("N2")
                                    Case "13"
                                        lmLk2.c_curt13 = lv_Total.ToString("N2")
                                End Select
                            End If

                            ' The last-year route column is read, increased and rewritten for
                            ' periods "01" to "12".
                            If m_CheckBoxLastYear.CheckState = CheckState.Checked Then
                                Select Case lv_Period
                                    Case "01"
                                        Decimal.TryParse(lmLk2.c_last01, lv_Total)
                                    Case "02"
                                        Decimal.TryParse(lmLk2.c_last02, lv_Total)
                                    Case "03"
                                        Decimal.TryParse(lmLk2.c_last03, lv_Total)
                                    Case "04"
                                        Decimal.TryParse(lmLk2.c_last04, lv_Total)
                                    Case "05"
                                        Decimal.TryParse(lmLk2.c_last05, lv_Total)
                                    Case "06"
                                        Decimal.TryParse(lmLk2.c_last06, lv_Total)
                                    Case "07"
                                        Decimal.TryParse(lmLk2.c_last07, lv_Total)
                                    Case "08"
                                        Decimal.TryParse(lmLk2.c_last08, lv_Total)
                                    Case "09"
                                        Decimal.TryParse(lmLk2.c_last09, lv_Total)
                                    Case "10"
                                        Decimal.TryParse(lmLk2.c_last10, lv_Total)
                                    Case "11"
                                        Decimal.TryParse(lmLk2.c_last11, lv_Total)
                                    Case "12"
                                        Decimal.TryParse(lmLk2.c_last12, lv_Total)
                                End Select

                                ' The subtotal is added to the last-year route figure.
                                lv_Total = lv_Total + lv_SubTotal
                                Select Case lv_Period
                                    Case "01"
                                        lmLk2.c_last01 = lv_Total.ToString("N2")
                                    Case "02"
                                        lmLk2.c_last02 = lv_Total.ToString("N2")
                                    Case "03"
                                        lmLk2.c_last03 = lv_Total.ToString("N2")
                                    Case "04"
                                        lmLk2.c_last04 = lv_Total.ToString("N2")
                                    Case "05"
                                        lmLk2.c_last05 = lv_Total.ToString("N2")
                                    Case "06"
                                        lmLk2.c_last06 = lv_Total.ToString("N2")
                                    Case "07"
                                        lmLk2.c_last07 = lv_Total.ToString("N2")
                                    Case "08"
                                        lmLk2.c_last08 = lv_Total.ToString("N2")
                                    Case "09"
                                        lmLk2.c_last09 = lv_Total.ToString("N2")
                                    Case "10"
                                        lmLk2.c_last10 = lv_Total.ToString("N2")
                                    Case "11"
                                        lmLk2.c_last11 = lv_Total.ToString("N2")
                                    Case "12"
                                        lmLk2.c_last12 = lv_Total.ToString("N2")
                                End Select
                            End If

                            ' The previous-year route column is read, increased and rewritten for
                            ' periods "01" to "12".
                            If m_CheckBoxLastYear.CheckState = CheckState.Indeterminate Then
                                Select Case lv_Period
                                    Case "01"
                                        Decimal.TryParse(lmLk2.c_prev01, lv_Total)
                                    Case "02"
                                        Decimal.TryParse(lmLk2.c_prev02, lv_Total)
                                    Case "03"
                                        Decimal.TryParse(lmLk2.c_prev03, lv_Total)
                                    Case "04"
                                        Decimal.TryParse(lmLk2.c_prev04, lv_Total)
                                    Case "05"
                                        Decimal.TryParse(lmLk2.c_prev05, lv_Total)
                                    Case "06"
                                        Decimal.TryParse(lmLk2.c_prev06, lv_Total)
                                    Case "07"
                                        Decimal.TryParse(lmLk2.c_prev07, lv_Total)
                                    Case "08"
                                        Decimal.TryParse(lmLk2.c_prev08, lv_Total)
                                    Case "09"
                                        Decimal.TryParse(lmLk2.c_prev09, lv_Total)
                                    Case "10"
                                        Decimal.TryParse(lmLk2.c_prev10, lv_Total)
                                    Case "11"
                                        Decimal.TryParse(lmLk2.c_prev11, lv_Total)
                                    Case "12"
                                        Decimal.TryParse(lmLk2.c_prev12, lv_Total)
                                End Select

                                ' The subtotal is added to the previous-year route figure and
                                ' stored back.
                                lv_Total = lv_Total + lv_SubTotal
                                Select Case lv_Period
                                    Case "01"
                                        lmLk2.c_prev01 = lv_Total.ToString("N2")
                                    Case "02"
                                        lmLk2.c_prev02 = lv_Total.ToString("N2")
                                    Case "03"
                                        lmLk2.c_prev03 = lv_Total.ToString("N2")
                                    Case "04"
                                        lmLk2.c_prev04 = lv_Total.ToString("N2")
                                    Case "05"
                                        lmLk2.c_prev05 = lv_Total.ToString("N2")
                                    Case "06"
                                        lmLk2.c_prev06 = lv_Total.ToString("N2")
                                    Case "07"
                                        lmLk2.c_prev07 = lv_Total.ToString("N2")
                                    Case "08"
                                        lmLk2.c_prev08 = lv_Total.ToString("N2")
                                    Case "09"
                                        lmLk2.c_prev09 = lv_Total.ToString("N2")
                                    Case "10"
                                        lmLk2.c_prev10 = lv_Total.ToString("N2")
                                    Case "11"
                                        lmLk2.c_prev11 = lv_Total.ToString("N2")
                                    Case "12"
                                        lmLk2.c_prev12 = lv_Total.ToString("N2")
                                End Select
                            End If

                        End If
                    End If
                Next


                ' Customer figures are added only when the customer checkbox is checked at click
                ' time. When it is unchecked, the billing table is never read in either pass.
                If m_CheckBoxIncludeCust.CheckState = CheckState.Checked Then

                    ' The billing table is scanned from the top for each qualifying order until
                    ' the first row with the order's customer number.
                    For Each lmBil In ltBlg.Rows
                        ' The order's customer number and the billing row's c_custno must be equal
                        ' strings for the row to receive the subtotal.
                        If lmBil.c_custno = lv_CustNo Then
                            ' lv_Total still holds the last lookup sum, so it is reset before the
                            ' billing figure is read.
                            lv_Total = 0
                            ' Billing rows use the same read, add and write steps and the same
                            ' column families as lookup rows.
                            If m_CheckBoxLastYear.CheckState = CheckState.Unchecked Then
                                Select Case lv_Period
                                    Case "01"
                                        Decimal.TryParse(lmBil.c_curt01, lv_Total)
                                    Case "02"
                                        Decimal.TryParse(lmBil.c_curt02, lv_Total)
                                    Case "03"
                                        Decimal.TryParse(lmBil.c_curt03, lv_Total)
                                    Case "04"
                                        Decimal.TryParse(lmBil.c_curt04, lv_Total)
                                    Case "05"
                                        Decimal.TryParse(lmBil.c_curt05, lv_Total)
                                    Case "06"
                                        Decimal.TryParse(lmBil.c_curt06, lv_Total)
                                    Case "07"
                                        Decimal.TryParse(lmBil.c_curt07, lv_Total)
                                    Case "08"
                                        Decimal.TryParse(lmBil.c_curt08, lv_Total)
                                    Case "09"
                                        Decimal.TryParse(lmBil.c_curt09, lv_Total)
                                    Case "10"
                                        Decimal.TryParse(lmBil.c_curt10, lv_Total)
                                    Case "11"
                                        Decimal.TryParse(lmBil.c_curt11, lv_Total)
                                    Case "12"
                                        Decimal.TryParse(lmBil.c_curt12, lv_Total)
                                    Case "13"
                                        Decimal.TryParse(lmBil.c_curt13, lv_Total)
                                End Select

                                ' Example: after the first pass a customer's c_curt05 is "0.00",
                                ' and two qualifying orders of 80.00 and 45.25 in period "05"
                                ' bring it to "125.25".
                                lv_Total = lv_Total + lv_SubTotal
                                Select Case lv_Period
                                    Case "01"
                                        lmBil.c_curt01 = lv_Total.ToString("N2")
                                    Case "02"
                                        lmBil.c_curt02 = lv_Total.ToString("N2")
                                    Case "03"
                                        lmBil.c_curt03 = lv_Total.ToString("N2")
                                    Case "04"
                                        lmBil.c_curt04 = lv_Total.ToString("N2")
                                    Case "05"
                                        lmBil.c_curt05 = lv_Total.ToString("N2")
                                    Case "06"
                                        lmBil.c_curt06 = lv_Total.ToString("N2")
                                    Case "07"
                                        lmBil.c_curt07 = lv_Total.ToString("N2")
                                    Case "08"
                                        lmBil.c_curt08 = lv_Total.ToString("N2")
                                    Case "09"
                                        lmBil.c_curt09 = lv_Total.ToString("N2")
                                    Case "10"
                                        lmBil.c_curt10 = lv_Total.ToString("N2")
                                    Case "11"
                                        lmBil.c_curt11 = lv_Total.ToString("N2")
                                    Case "12"
                                        lmBil.c_curt12 = lv_Total.ToString("N2")
                                    Case "13"
                                        lmBil.c_curt13 = lv_Total.ToString("N2")
                                End Select
                            End If

                            ' The last-year customer column is updated for periods "01" to "12"
                            ' only.
                            If m_CheckBoxLastYear.CheckState = CheckState.Checked Then
                                Select Case lv_Period
                                    Case "01"
                                        Decimal.TryParse(lmBil.c_last01, lv_Total)
                                    Case "02"
                                        Decimal.TryParse(lmBil.c_last02, lv_Total)
                                    Case "03"
                                        Decimal.TryParse(lmBil.c_last03, lv_Total)
                                    Case "04"
                                        Decimal.TryParse(lmBil.c_last04, lv_Total)
                                    Case "05"
                                        Decimal.TryParse(lmBil.c_last05, lv_Total)
                                    Case "06"
                                        Decimal.TryParse(lmBil.c_last06, lv_Total)
                                    Case "07"
                                        Decimal.TryParse(lmBil.c_last07, lv_Total)
                                    Case "08"
                                        Decimal.TryParse(lmBil.c_last08, lv_Total)
                                    Case "09"
                                        Decimal.TryParse(lmBil.c_last09, lv_Total)
                                    Case "10"
                                        Decimal.TryParse(lmBil.c_last10, lv_Total)
                                    Case "11"
                                        Decimal.TryParse(lmBil.c_last11, lv_Total)
                                    Case "12"
                                        Decimal.TryParse(lmBil.c_last12, lv_Total)
                                End Select

                                ' The subtotal is added to the customer's last-year figure.
                                lv_Total = lv_Total + lv_SubTotal
                                Select Case lv_Period
                                    Case "01"
                                        lmBil.c_last01 = lv_Total.ToString("N2")
                                    Case "02"
                                        lmBil.c_last02 = lv_Total.ToString("N2")
                                    Case "03"
                                        lmBil.c_last03 = lv_Total.ToString("N2")
                                    Case "04"
                                        lmBil.c_last04 = lv_Total.ToString("N2")
                                    Case "05"
                                        lmBil.c_last05 = lv_Total.ToString("N2")
                                    Case "06"
                                        lmBil.c_last06 = lv_Total.ToString("N2")
                                    Case "07"
                                        lmBil.c_last07 = lv_Total.ToString("N2")
                                    Case "08"
                                        lmBil.c_last08 = lv_Total.ToString("N2")
                                    Case "09"
                                        lmBil.c_last09 = lv_Total.ToString("N2")
                                    Case "10"
                                        lmBil.c_last10 = lv_Total.ToString("N2")
                                    Case "11"
                                        lmBil.c_last11 = lv_Total.ToString("N2")
                                    Case "12"
                                        lmBil.c_last12 = lv_Total.ToString("N2")
                                End Select
                            End If

                            ' The previous-year customer column is updated for periods "01" to
                            ' "12" only.
                            If m_CheckBoxLastYear.CheckState = CheckState.Indeterminate Then
                                Select Case lv_Period
                                    Case "01"
                                        Decimal.TryParse(lmBil.c_prev01, lv_Total)
                                    Case "02"
                                        Decimal.TryParse(lmBil.c_prev02, lv_Total)
                                    Case "03"
                                        Decimal.TryParse(lmBil.c_prev03, lv_Total)
                                    Case "04"
                                        Decimal.TryParse(lmBil.c_prev04, lv_Total)
                                    Case "05"
                                        Decimal.TryParse(lmBil.c_prev05, lv_Total)
                                    Case "06"
                                        Decimal.TryParse(lmBil.c_prev06, lv_Total)
                                    Case "07"
                                        Decimal.TryParse(lmBil.c_prev07, lv_Total)
                                    Case "08"
                                        Decimal.TryParse(lmBil.c_prev08, lv_Total)
                                    Case "09"
                                        Decimal.TryParse(lmBil.c_prev09, lv_Total)
                                    Case "10"
                                        Decimal.TryParse(lmBil.c_prev10, lv_Total)
                                    Case "11"
                                        Decimal.TryParse(lmBil.c_prev11, lv_Total)
                                    Case "12"
                                        Decimal.TryParse(lmBil.c_prev12, lv_Total)
                                End Select

                                ' The subtotal is added to the customer's previous-year figure and
                                ' stored back.
                                lv_Total = lv_Total + lv_SubTotal
                                Select Case lv_Period
                                    Case "01"
                                        lmBil.c_prev01 = lv_Total.ToString("N2")
                                    Case "02"
                                        lmBil.c_prev02 = lv_Total.ToString("N2")
                                    Case "03"
                                        lmBil.c_prev03 = lv_Total.ToString("N2")
                                    Case "04"
                                        lmBil.c_prev04 = lv_Total.ToString("N2")
                                    Case "05"
                                        lmBil.c_prev05 = lv_Total.ToString("N2")
                                    Case "06"
                                        lmBil.c_prev06 = lv_Total.ToString("N2")
                                    Case "07"
                                        lmBil.c_prev07 = lv_Total.ToString("N2")
                                    Case "08"
                                        lmBil.c_prev08 = lv_Total.ToString("N2")
                                    Case "09"
                                        lmBil.c_prev09 = lv_Total.ToString("N2")
                                    Case "10"
                                        lmBil.c_prev10 = lv_Total.ToString("N2")
                                    Case "11"
                                        lmBil.c_prev11 = lv_Total.ToString("N2")
                                    Case "12"
                                        lmBil.c_prev12 = lv_Total.ToString("N2")
                                End Select
                            End If
                            ' Exit For ends the billing scan at the first match. If a customer
                            ' number appears on several billing rows, only the first is updated;
                            ' the rest keep the zero written in the first pass.
                            Exit For
                        End If


                    Next
                End If
            End If

        Next




    End Sub

End Class
