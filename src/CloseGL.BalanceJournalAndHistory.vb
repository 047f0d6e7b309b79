Imports CustomReports
Partial Public Class CloseGL
    Inherits System.Windows.Forms.Form

    Private Sub SubUpdCustBal()
        ' The list ends at its first empty entry. The call after the loop sends any partial batch,
        ' and it returns at once if slot 0 is empty.
        For a As Integer = 0 To 9999

            If f_IsStringEmpty(vp_arCustBalAry(a)) Then
                Exit For
            Else
                Call f_SetUpCalBalance("AddCode", vp_arCustBalAry(a), vp_GLprogCode)
            End If

            If f_IsStringEmpty(v_cCalCustBalance(295)) Then
            Else
                SubUpdCustBal2()
                Call f_SetUpCalBalance("Empty", "CustNo", vp_GLprogCode)

            End If
        Next

        SubUpdCustBal2()
    End Sub
    Private Sub SubUpdCustBal2()
        If f_IsStringEmpty(v_cCalCustBalance(0)) Then Exit Sub
        p_PassValuesC(9, vp_GLprogCode)
        Using v_OrderUpdates As New OrderUpdates
            v_OrderUpdates.ReceiveVars("CalCustBal", Date.Now, NoAry)
            v_OrderUpdates.TopLevel = True
            p_PassValuesC(8, "N")
            v_OrderUpdates.ShowDialog()

        End Using
        ' A fixed two retries in mode E are made, each checked against the same result at (8, 1).
        If Trim(f_ReturnValuesC(8, 1)) = "NOGOOD" Then
            Using v_OrderUpdates As New OrderUpdates
                v_OrderUpdates.ReceiveVars("CalCustBal", Date.Now, NoAry)
                v_OrderUpdates.TopLevel = True
                p_PassValuesC(8, "E")
                v_OrderUpdates.ShowDialog()
            End Using
        End If
        If Trim(f_ReturnValuesC(8, 1)) = "NOGOOD" Then
            Using v_OrderUpdates As New OrderUpdates
                v_OrderUpdates.ReceiveVars("CalCustBal", Date.Now, NoAry)
                v_OrderUpdates.TopLevel = True
                p_PassValuesC(8, "E")
                v_OrderUpdates.ShowDialog()
            End Using
        End If
        If Trim(f_ReturnValuesC(8, 1)) = "NOGOOD" Then
            For a As Int16 = 0 To 299
                If f_IsStringEmpty(v_cCalCustBalance(a)) Then Continue For
                ' Only entries of seven trimmed characters are reported, with the last character
                ' cut off to give the account number shown.
                If Len(Trim(v_cCalCustBalance(a))) = 7 Then
                    v_cCalCustBalance(a) = Mid(v_cCalCustBalance(a), 1, 6)
                    v_Msg = "Unable to update Account Balance - " & "(" & Trim(v_cCalCustBalance(a)) & ") This can be fixed by accessing this account and selecting ReSet (Aging) or by running Global ReSet Balance (Utility)..."
                    v_MsgIcon = 4
                    p_GetOkOnly()
                End If
            Next
        End If

    End Sub
    Private Sub SubUpdJournal()
        Using v_GLUpdates As New GLUpdates
            v_GLUpdates.ReceiveVars("PostJournal" & vp_GLprogCode)
            v_GLUpdates.TopLevel = True
            v_GLUpdates.ShowDialog()
        End Using
    End Sub
    Private Sub PostHistoryID(ByRef v_CustNo As String)
        Dim v_TrimCustNo As String
        Dim a As Integer

        v_TrimCustNo = Trim(v_CustNo)
        Me.HistoryTableAdapter.FillByCustNo(Me.CustomerDataSet.History, v_TrimCustNo)
        HistoryBindingSource.Sort = "c_keyid"
        HistoryBindingSource.MoveLast()
        Dim x As Integer = 0
        ' Characters 7 to 12 hold the sequence. If they don't parse, x becomes 0, so numbering
        ' starts at 1.
        Integer.TryParse(Mid(HistoryC_keyidTextBox.Text, 7, 6), x)
        x = x + 1
        Dim v_histId As String = ""
        Dim v_lenid As Int16 = 0
        For a = 0 To 9999

            ' Each matching row gets the next number in array order, so duplicates of a customer
            ' get consecutive sequences.
            If vp_arHistoryAry(a, 0) = v_TrimCustNo Then
                v_histId = x
                v_histId = "000000" & Trim(v_histId)
                v_lenid = Len(Trim(v_histId))
                ' For example, x = 42 gives "00000042" with length 8, so Mid from position 3 takes
                ' "000042".
                vp_arHistoryAry(a, 0) = v_TrimCustNo & Mid(v_histId, v_lenid - 5, 6)
                vp_arHistoryAry(a, 12) = "Done"
                x = x + 1
            End If


        Next

    End Sub

    ''' <summary>
    ''' Writes the history lines staged in vp_arHistoryAry as new History rows. Lines not yet keyed
    ''' get their key from PostHistoryID first (customer number plus the next 6-digit sequence,
    ''' column 12 "Done"); PostHistoryID refills History for each customer, so the rows are added
    ''' only once every line is keyed, and only the lines keyed here, so none is added twice. The
    ''' rows are saved with the caller's UpdateAll of CustomerDataSet.
    ''' </summary>
    Private Sub SubUpdateHistory()
        'In vp_arHistoryAry: 0-KeyId (CustNo until keyed) , 1-InvNo , 2-RefNo , 3-Description , 4-TranDate , 5-Debit , 6-Credit
        ' 7-DiscAmt , 8-CustNo , 9-TypeCode , 10-CashId , 11-Balance , 12-Done
        Dim vLastRow As Integer = UBound(vp_arHistoryAry, 1)
        Dim vNewKey(vLastRow) As Boolean
        Dim vLoopCtr As Integer
        For vLoopCtr = 0 To vLastRow
            If f_IsStringEmpty(vp_arHistoryAry(vLoopCtr, 0)) Then Exit For
            vNewKey(vLoopCtr) = (vp_arHistoryAry(vLoopCtr, 12) <> "Done")
        Next
        For vLoopCtr = 0 To vLastRow
            If f_IsStringEmpty(vp_arHistoryAry(vLoopCtr, 0)) Then Exit For
            If vp_arHistoryAry(vLoopCtr, 12) <> "Done" Then
                ' Keys every line of this customer at once.
                Dim cCustNo As String = vp_arHistoryAry(vLoopCtr, 0)
                PostHistoryID(cCustNo)
            End If
        Next
        For vLoopCtr = 0 To vLastRow
            If f_IsStringEmpty(vp_arHistoryAry(vLoopCtr, 0)) Then Exit For
            If vNewKey(vLoopCtr) And vp_arHistoryAry(vLoopCtr, 12) = "Done" Then
                Dim v_DR As DataRow = CustomerDataSet.History.NewRow()
                v_DR("c_keyid") = vp_arHistoryAry(vLoopCtr, 0)
                v_DR("c_invno") = vp_arHistoryAry(vLoopCtr, 1)
                v_DR("c_refno") = vp_arHistoryAry(vLoopCtr, 2)
                v_DR("c_descrip") = vp_arHistoryAry(vLoopCtr, 3)
                v_DR("c_trandte") = CDate(vp_arHistoryAry(vLoopCtr, 4))
                v_DR("c_debit") = vp_arHistoryAry(vLoopCtr, 5)
                v_DR("c_credit") = vp_arHistoryAry(vLoopCtr, 6)
                v_DR("c_discamt") = vp_arHistoryAry(vLoopCtr, 7)
                v_DR("c_custno") = vp_arHistoryAry(vLoopCtr, 8)
                v_DR("c_typecode") = vp_arHistoryAry(vLoopCtr, 9)
                v_DR("c_cashid") = vp_arHistoryAry(vLoopCtr, 10)
                v_DR("c_balance") = vp_arHistoryAry(vLoopCtr, 11)
                CustomerDataSet.History.Rows.Add(v_DR)
            End If
        Next
    End Sub


End Class
