Partial Public Class PoOrderEntry
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' One handler serves several comment buttons and tells them apart by the sender's control
    ''' Name, so renaming a button silently stops its text box from being filled.
    ''' </summary>
    Private Sub AnyCommentCmd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Comt1ShipToCmd.Click, Comt2ShipToCmd.Click, Comt3ShipToCmd.Click, CmdComt2Detail.Click, CmdComt3Detail.Click
        Dim v_txt As String = DirectCast(sender, Button).Name
        Dim v_custno As String = ""
        p_PassValuesC(5, v_custno)
        Dim vl_comname As String = "Comment"
        Using Look_text As New LookUpComment
            Look_text.ReceiveVars(vl_comname)
            Look_text.TopLevel = True
            ' ShowDialog blocks until the lookup closes, so the f_ReturnValuesC calls below read
            ' the value only after the user has finished with the dialog.
            Look_text.ShowDialog()
        End Using
        ' Each Name prefix is distinct, so at most one branch runs and only the matching text box
        ' receives the returned comment.
        If v_txt.StartsWith("Comt1ShipTo") Then
            C_comt1TextBox.Text = f_ReturnValuesC(5, 1)
        End If
        If v_txt.StartsWith("Comt2ShipTo") Then
            C_comt2TextBox.Text = f_ReturnValuesC(5, 1)
        End If
        If v_txt.StartsWith("Comt3ShipTo") Then
            C_comt3TextBox.Text = f_ReturnValuesC(5, 1)
        End If
        If v_txt.StartsWith("CmdComt1Detail") Then
            DetailC_comt1TextBox.Text = f_ReturnValuesC(5, 1)
        End If
        If v_txt.StartsWith("CmdComt2Detail") Then
            DetailC_comt2TextBox.Text = f_ReturnValuesC(5, 1)
        End If
        If v_txt.StartsWith("CmdComt3Detail") Then
            DetailC_comt3TextBox.Text = f_ReturnValuesC(5, 1)
        End If
    End Sub

    Private Sub All_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Both conditions must hold for the prompt; any other combination closes without asking.
        If vp_AllowSaveAll = True And vp_LoadType = "C" Then
            v_Msg = v_ExitMessage
            v_MsgIcon = 2
            p_GetYesNo()
            ' Answering No cancels the close and exits before the flags are reset, so the form
            ' stays open with its pending-change state intact.
            If v_ans = "No" Then
                e.Cancel = True
                Exit Sub
            End If
        End If
        vp_InputHasChg = False
        vp_InputHasChg2 = False

        ' Cleared only after a close that was not cancelled.
        v_OpenFormsL(7) = False
    End Sub

    Private Sub C_dterequireDateTimePicker_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C_dterequireDateTimePicker.ValueChanged
        ' Ignored while vp_InputHasChg is False. Otherwise the new date is pushed into every
        ' detail row of this order before p_SetApplyMast runs.
        If vp_InputHasChg = False Then Exit Sub
        SubUpdReqDate()
        p_SetApplyMast()
    End Sub

    Private Sub AnyDollarChange_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C_subtotalTextBox.Leave, C_shipamtTextBox.Leave
        ' Runs when either dollar box loses focus. Only the box that was left is checked for a
        ' negative value, and a rejected entry returns focus there without recomputing the total.
        If vp_InputHasChg = False Then Exit Sub
        Dim vl_name As String = DirectCast(sender, TextBox).Name
        Dim vl_num As Decimal = 0
        Dim vl_num1 As Decimal = 0
        Dim vl_tot1 As Decimal = 0
        ' One message serves both checks because only the box that was left is tested.
        v_Msg = "Invalid Input - enter a positive numeric value"
        If vl_name.StartsWith("C_subtotalTextBox") Then
            If f_IsLessThanZeroDec(C_subtotalTextBox.Text) Then
                v_MsgIcon = 3
                p_GetOkOnly()
                C_subtotalTextBox.Focus()
                Exit Sub
            End If
        End If
        If vl_name.StartsWith("C_shipamtTextBox") Then
            If f_IsLessThanZeroDec(C_shipamtTextBox.Text) Then
                v_MsgIcon = 3
                p_GetOkOnly()
                C_shipamtTextBox.Focus()
                Exit Sub
            End If
        End If
        vl_num = 0
        vl_num1 = 0
        ' TryParse leaves zero when it cannot read the text, so a blank or non-numeric box counts
        ' as 0: subtotal 100 and shipping "abc" give 100.00.
        Decimal.TryParse(C_subtotalTextBox.Text, vl_num)
        Decimal.TryParse(C_shipamtTextBox.Text, vl_num1)
        ' Example: subtotal 100 and shipping 12.5 give 112.5, shown as "112.50" with the current
        ' culture's separators.
        vl_tot1 = vl_num + vl_num1
        C_totsaleTextBox.Text = vl_tot1.ToString("N2")
        p_SetApplyMast()
    End Sub

    ''' <summary>
    ''' Sets the order type and status on every non-deleted detail row of the current invoice. When
    ''' both arguments are "P", it also spreads the shipping amount over the rows' summed usage.
    ''' </summary>
    Private Sub SubUpdOrdType(ByVal vp_ConVertTo As String, ByVal vp_StatCode As String)
        Dim vl_DetailTbl As DataTable = InventoryDataSet.Details
        Dim vl_Str4 As String = ""
        Dim vl_num4 As Decimal = 0
        Dim vl_num5 As Decimal = 0
        Dim vl_num6 As Decimal = 0
        vl_Str4 = Trim(C_invnoTextBox.Text)
        ' Rows are typed As Object, so column names such as c_invno are resolved at run time, and
        ' a misspelt name fails only when the loop reaches a row.
        For Each row As Object In vl_DetailTbl.Rows
            ' Rows already marked "D" are left untouched here and in the spread pass below.
            If row.c_invno = vl_Str4 And row.c_statcode <> "D" Then
                row.c_typeorder = vp_ConVertTo
                row.c_statcode = vp_StatCode
                ' Usage is summed only for status "P", so vl_num4 stays 0 for any other status.
                If vp_StatCode = "P" Then
                    row.c_dteship = C_dteshipDateTimePicker.Value
                    ' vl_num5 doubles as the parse target, so a usage that fails to parse adds 0
                    ' to the running total in vl_num4.
                    Decimal.TryParse(row.c_usage, vl_num5)
                    vl_num4 = vl_num4 + vl_num5
                End If
                If vp_ConVertTo = "P" And vp_StatCode = "P" Then
                    ' f_SetUpBackOrd is called once per row that has a positive back-ordered
                    ' quantity.
                    If f_IsGreaterThanZeroDec(row.c_qtyback) Then
                        f_SetUpBackOrd("AddCode")
                    End If
                End If
            End If
        Next
        If vp_ConVertTo = "P" And vp_StatCode = "P" Then
            Decimal.TryParse(C_shipamtTextBox.Text, vl_num6)
            ' Checking vl_num4 keeps the Decimal division from throwing on zero usage. A shipping
            ' amount of zero or less also gives a rate of 0.
            If vl_num6 > 0 And vl_num4 <> 0 Then
                ' Example: shipping 30 over usages 4 and 8 gives 30 / 12 = 2.5, which each row
                ' stores below as "2.5000".
                vl_num5 = vl_num6 / vl_num4
            Else
                vl_num5 = 0
            End If
            For Each row As Object In vl_DetailTbl.Rows
                If row.c_invno = vl_Str4 And row.c_statcode <> "D" Then
                    ' Every matching row receives the same per-unit rate, as text with four
                    ' decimals.
                    row.c_aprice4 = vl_num5.ToString("N4")
                End If
            Next
        End If
    End Sub

    ''' <summary>
    ''' Copies the required date into every detail row of the current invoice, including rows with
    ''' status "D", which SubUpdOrdType skips.
    ''' </summary>
    Private Sub SubUpdReqDate()
        Dim vl_DetailTbl As DataTable = InventoryDataSet.Details
        Dim vl_Str4 As String = ""
        vl_Str4 = Trim(C_invnoTextBox.Text)
        For Each row As Object In vl_DetailTbl.Rows
            If row.c_invno = vl_Str4 Then
                row.c_dterequire = C_dterequireDateTimePicker.Value
            End If
        Next
    End Sub

    ''' <summary>
    ''' For each removed order listed in vp_DeletedCodes, adds that order's total to the vendor's
    ''' purchases for the period of its ship date.
    ''' </summary>
    Private Sub SubUpdateVend()
        Dim vl_VendTbl As DataTable = InventoryDataSet.Vendor
        Dim vl_MasterTbl As DataTable = InventoryDataSet.Master
        Dim vl_Str4 As String = ""
        Dim vl_num5 As Decimal = 0
        Dim vl_num6 As Decimal = 0
        Dim vl_Str3 As String = ""
        Dim vl_Str4a As String = ""

        For vl_intx As Integer = 50 To 99
            If Not f_IsStringEmpty(vp_DeletedCodes(vl_intx)) Then
                ' The first eight characters of the slot are compared with the master invoice
                ' number.
                vl_Str4 = Mid(vp_DeletedCodes(vl_intx), 1, 8)
                For Each rowMst As DataRow In vl_MasterTbl.Rows
                    ' The fields of a Deleted DataRow cannot be read, so such rows are skipped
                    ' before any column is accessed.
                    If rowMst.RowState = DataRowState.Deleted Then GoTo NextRowMst
                    If rowMst("c_invno") = vl_Str4 Then
                        ' Only purchase orders ("P") whose status is not "O" are posted. A total
                        ' that cannot be parsed posts 0.
                        If rowMst("c_typeorder") = "P" And rowMst("c_statcode") <> "O" Then
                            Decimal.TryParse(rowMst("c_totsale"), vl_num5)
                            vl_Str3 = rowMst("c_custno")
                            ' The result is compared with "01" through "13" to pick a c_curtNN
                            ' column. Any other value matches neither Select, so the vendor row is
                            ' left unchanged.
                            vl_Str4a = f_ReturnPeriod(rowMst("c_dteship"))
                            For Each row As Object In vl_VendTbl.Rows
                                ' The master's c_custno is compared with the vendor number, and
                                ' only the first matching vendor row is updated.
                                If row.c_vendno = vl_Str3 Then
                                    Select Case vl_Str4a
                                        Case "01"
                                            Decimal.TryParse(row.c_curt01, vl_num6)
                                        Case "02"
                                            Decimal.TryParse(row.c_curt02, vl_num6)
                                        Case "03"
                                            Decimal.TryParse(row.c_curt03, vl_num6)
                                        Case "04"
                                            Decimal.TryParse(row.c_curt04, vl_num6)
                                        Case "05"
                                            Decimal.TryParse(row.c_curt05, vl_num6)
                                        Case "06"
                                            Decimal.TryParse(row.c_curt06, vl_num6)
                                        Case "07"
                                            Decimal.TryParse(row.c_curt07, vl_num6)
                                        Case "08"
                                            Decimal.TryParse(row.c_curt08, vl_num6)
                                        Case "09"
                                            Decimal.TryParse(row.c_curt09, vl_num6)
                                        Case "10"
                                            Decimal.TryParse(row.c_curt10, vl_num6)
                                        Case "11"
                                            Decimal.TryParse(row.c_curt11, vl_num6)
                                        Case "12"
                                            Decimal.TryParse(row.c_curt12, vl_num6)
                                        Case "13"
                                            Decimal.TryParse(row.c_curt13, vl_num6)
                                    End Select
                                    ' Example: a total of 250.00 with c_curt03 holding "1,000.00"
                                    ' in period "03". TryParse accepts the grouping, so 1250 is
                                    ' written back as "1,250.00".
                                    vl_num6 = vl_num6 + vl_num5
                                    Select Case vl_Str4a
                                        Case "01"
                                            row.c_curt01 = vl_num6.ToString("N2")
                                        Case "02"
                                            row.c_curt02 = vl_num6.ToString("N2")
                                        Case "03"
                                            row.c_curt03 = vl_num6.ToString("N2")
                                        Case "04"
                                            row.c_curt04 = vl_num6.ToString("N2")
                                        Case "05"
                                            row.c_curt05 = vl_num6.ToString("N2")
                                        Case "06"
                                            row.c_curt06 = vl_num6.ToString("N2")
                                        Case "07"
                                            row.c_curt07 = vl_num6.ToString("N2")
                                        Case "08"
                                            row.c_curt08 = vl_num6.ToString("N2")
                                        Case "09"
                                            row.c_curt09 = vl_num6.ToString("N2")
                                        Case "10"
                                            row.c_curt10 = vl_num6.ToString("N2")
                                        Case "11"
                                            row.c_curt11 = vl_num6.ToString("N2")
                                        Case "12"
                                            row.c_curt12 = vl_num6.ToString("N2")
                                        Case "13"
                                            row.c_curt13 = vl_num6.ToString("N2")
                                    End Select
                                    Exit For
                                End If
                            Next row
                        End If
                        ' Leaves the master scan after the first row with this invoice number,
                        ' whether or not that row was posted.
                        Exit For
                    End If
NextRowMst:
                Next rowMst
            End If
        Next vl_intx
    End Sub

End Class
