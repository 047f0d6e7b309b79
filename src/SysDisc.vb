''' <summary>
''' System discounts: "1" discount classes (keys CLSD + 2-character class code, named in a
''' customer's discount class), "2" global discounts (key GLOBAL), "3" on-sale prices (key
''' ONSALE). The key rows are kept in SysDisc and their rules in Discount, where the order pricing
''' (OrderUpdates "Discounts") reads them.
''' </summary>
Public Class SysDisc

    ''' <summary>
    ''' Set by ReceiveVars, which has to run before the form loads because Load reads it; "1" is
    ''' discount classes, "2" global discounts, "3" on-sale prices, and "1" is the default.
    ''' </summary>
    Private vp_DoWhat As String = "1"
    ''' <summary>
    ''' The one SysDisc key shown in modes "2" and "3". It stays empty in mode "1", where the CLSD
    ''' filter picks the keys instead.
    ''' </summary>
    Private vp_DiscKey As String = ""

    Public Sub ReceiveVars(ByRef cDoWhat As String)
        vp_DoWhat = cDoWhat
    End Sub

    Private Sub SysDisc_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Select Case vp_DoWhat
            Case "1"
                FormHeader.Text = "Discount Classes"
                vp_DiscKey = ""
            Case "2"
                FormHeader.Text = "Global Discounts"
                vp_DiscKey = "GLOBAL"
            Case "3"
                FormHeader.Text = "On-Sale Discounts"
                vp_DiscKey = "ONSALE"
        End Select
        Me.Text = FormHeader.Text
        ' Only mode "1" can add keys. The other modes work on their one fixed key.
        m_ClassCode.Enabled = (vp_DoWhat = "1")
        CmdAddClass.Enabled = (vp_DoWhat = "1")
        Call LoadTables()
    End Sub

    Private Sub LoadTables()
        Me.SysDiscTableAdapter.Fill(Me.CustomerDataSet.SysDisc)
        Me.DiscountTableAdapter.Fill(Me.CustomerDataSet.Discount)
        If vp_DoWhat = "1" Then
            ' Matches every class key, for example CLSD01 or CLSDAB, and nothing from GLOBAL or
            ' ONSALE.
            SysDiscBindingSource.Filter = "(c_custno LIKE 'CLSD%')"
        Else
            ' The global and on-sale keys are one row each, added on first use.
            If CustomerDataSet.SysDisc.FindByc_custno(vp_DiscKey) Is Nothing Then
                ' The new key row exists only in the dataset until Save; UpdateAll is what writes
                ' it.
                Dim v_DR As DataRow = CustomerDataSet.SysDisc.NewRow()
                v_DR("c_custno") = vp_DiscKey
                CustomerDataSet.SysDisc.Rows.Add(v_DR)
            End If
            ' Narrows the key grid to that single row, so the rules shown are those of GLOBAL or
            ' ONSALE.
            SysDiscBindingSource.Filter = "(c_custno = '" & vp_DiscKey & "')"
        End If
        Call SetRuleFilter()
    End Sub

    Private Sub SysDiscBindingSource_PositionChanged(sender As Object, e As EventArgs) Handles SysDiscBindingSource.PositionChanged
        Call SetRuleFilter()
    End Sub

    ''' <summary>
    ''' Shows the rules of the selected key only.
    ''' </summary>
    Private Sub SetRuleFilter()
        ' Used when no key row is current, so the rule grid is filtered on this value instead of
        ' being left unfiltered.
        Dim cKey As String = "XXZXZX"
        If (SysDiscBindingSource.Count > 0 AndAlso SysDiscBindingSource.Position >= 0 AndAlso SysDiscBindingSource.Position < SysDiscBindingSource.Count) Then cKey = SysDiscBindingSource.Current("c_custno")
        ' Doubling apostrophes keeps a key that contains a quote from breaking the filter
        ' expression.
        DiscountBindingSource.Filter = "(c_custno = '" & Trim(cKey).Replace("'", "''") & "')"
    End Sub

    ''' <summary>
    ''' Adds the class CLSD + the 2-character code typed (0-9, A-Z).
    ''' </summary>
    Private Sub CmdAddClass_Click(sender As Object, e As EventArgs) Handles CmdAddClass.Click
        If Not f_IsValidID2ad(m_ClassCode.Text) Then
            v_Msg = "Invalid Input - Must be at least 2 characters long"
            v_MsgIcon = 3
            p_GetOkOnly()
            m_ClassCode.Focus()
            Exit Sub
        End If
        ' The code is uppercased, so "ab" and "AB" both give CLSDAB. If that key already exists,
        ' it is only selected, with no duplicate added.
        Dim cKey As String = "CLSD" & UCase(m_ClassCode.Text)
        If CustomerDataSet.SysDisc.FindByc_custno(cKey) Is Nothing Then
            Dim v_DR As DataRow = CustomerDataSet.SysDisc.NewRow()
            v_DR("c_custno") = cKey
            CustomerDataSet.SysDisc.Rows.Add(v_DR)
        End If
        ' Moving the position raises PositionChanged, which switches the rule grid to this key.
        SysDiscBindingSource.Position = SysDiscBindingSource.Find("c_custno", cKey)
        m_ClassCode.Text = ""
    End Sub

    ''' <summary>
    ''' Adds a rule to the selected key: code id = key + next 4-digit sequence; every item type,
    ''' vendor, catalog and item ("ZNU"/"ZNULL" mean any) until narrowed, active for a year from
    ''' today, no breaks.
    ''' </summary>
    Private Sub CmdAddNewRec_Click(sender As Object, e As EventArgs) Handles CmdAddNewRec.Click
        If (SysDiscBindingSource.Count = 0 OrElse SysDiscBindingSource.Position < 0 OrElse SysDiscBindingSource.Position >= SysDiscBindingSource.Count) Then Exit Sub
        Dim cKey As String = Trim(SysDiscBindingSource.Current("c_custno"))
        Dim v_Seq As Int16 = 0
        Dim v_No As Int16 = 0
        ' Scans every rule row, not just the filtered ones, and skips deleted rows. Because each
        ' key is six characters, characters 7 to 10 hold the sequence. For example, GLOBAL0001 and
        ' GLOBAL0003 make v_Seq 3, so the next rule is GLOBAL0004.
        For Each c_Row As DataRow In CustomerDataSet.Discount.Rows
            If c_Row.RowState <> DataRowState.Deleted Then
                If Mid(c_Row("c_codeid"), 1, 6) = cKey Then
                    ' On a failed parse TryParse sets v_No to 0, so a suffix that isn't a number
                    ' never raises the maximum.
                    Int16.TryParse(Mid(c_Row("c_codeid"), 7, 4), v_No)
                    If v_No > v_Seq Then v_Seq = v_No
                End If
            End If
        Next
        v_Seq = v_Seq + 1
        Dim v_M20 As String = "0000" & Trim(v_Seq.ToString)

        Dim v_DR As DataRow = CustomerDataSet.Discount.NewRow()
        ' Keeps the last four digits of the padded number. Sequence 4 gives "00004", and Mid from
        ' position 2 yields "0004". Sequence 12 gives "000012", and Mid from position 3 yields
        ' "0012".
        v_DR("c_codeid") = cKey & Mid(v_M20, Len(v_M20) - 3, 4)
        v_DR("c_custno") = cKey
        v_DR("c_descrip") = ""
        v_DR("c_disctype") = "001"
        v_DR("c_itemtype") = ""
        v_DR("c_vendno") = ""
        v_DR("c_allvendors") = True
        v_DR("c_catalog1") = "ZNU"
        v_DR("c_catalog2") = "ZNU"
        v_DR("c_itemno") = "ZNULL"
        v_DR("c_strdate") = Date.Today
        v_DR("c_enddate") = Date.Today.AddYears(1)
        ' All five break tiers start at zero. Because Save requires tier 1 to be positive, a new
        ' rule can't be saved until c_qty1 and c_disc1 are filled in.
        For i As Integer = 1 To 5
            v_DR("c_qty" & i) = 0
            v_DR("c_disc" & i) = 0
        Next
        v_DR("c_accumulate") = False
        v_DR("c_active") = True
        v_DR("c_seq") = v_Seq
        v_DR("c_dteadded") = Date.Now
        v_DR("c_dteupdated") = Date.Now
        CustomerDataSet.Discount.Rows.Add(v_DR)
        DiscountBindingSource.Position = DiscountBindingSource.Find("c_codeid", v_DR("c_codeid"))
        DiscountDataGridView.Focus()
    End Sub

    Private Sub CmdDeleteRec_Click(sender As Object, e As EventArgs) Handles CmdDeleteRec.Click
        ' Without a current rule there is nothing to remove.
        If (DiscountBindingSource.Count = 0 OrElse DiscountBindingSource.Position < 0 OrElse DiscountBindingSource.Position >= DiscountBindingSource.Count) Then Exit Sub
        v_Msg = "Are you sure? Delete this record"
        v_MsgIcon = 2
        p_GetYesNo()
        ' RemoveCurrent only marks the row deleted in the dataset. The database changes at Save.
        If v_ans = "Yes" Then DiscountBindingSource.RemoveCurrent()
    End Sub

    ''' <summary>
    ''' A rule needs a positive rate with a positive break quantity in its first tier.
    ''' </summary>
    Private Sub CmdSaveAll_Click(sender As Object, e As EventArgs) Handles CmdSaveAll.Click
        Me.Validate()
        SysDiscBindingSource.EndEdit()
        DiscountBindingSource.EndEdit()
        If Not CustomerDataSet.HasChanges Then Exit Sub
        For Each c_Row As DataRow In CustomerDataSet.Discount.Rows
            ' Checks only added or modified rules. The first one that fails is selected and the
            ' save stops before anything is written.
            If c_Row.RowState = DataRowState.Added Or c_Row.RowState = DataRowState.Modified Then
                If Not f_IsGreaterThanZeroDec(c_Row("c_disc1")) Or Not f_IsGreaterThanZeroInt(c_Row("c_qty1")) Then
                    v_Msg = "Invalid Input.. Value must be greater than Zero and not Blank.."
                    v_MsgIcon = 3
                    p_GetOkOnly()
                    DiscountBindingSource.Position = DiscountBindingSource.Find("c_codeid", c_Row("c_codeid"))
                    Exit Sub
                End If
                ' The stamp is set before the confirmation, so if the user answers No the stamped
                ' rows stay pending.
                c_Row("c_dteupdated") = Date.Now
            End If
        Next
        v_Msg = v_SaveMessage
        v_MsgIcon = 3
        p_GetYesNo()
        If v_ans <> "Yes" Then Exit Sub
        Try
            Me.TableAdapterManager.UpdateAll(Me.CustomerDataSet)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
            v_Msg = "All Session changes may have been lost - You should make sure no other user is working in this process..."
            v_MsgIcon = 3
            p_GetOkOnly()
        End Try
        ' Reloads both tables and reapplies both filters after success or failure, so the grids
        ' show what was read back.
        Call LoadTables()
    End Sub

    Private Sub CmdCancelEdit_Click(sender As Object, e As EventArgs) Handles CmdCancelEdit.Click
        Me.Close()
    End Sub

    Private Sub SysDisc_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        DiscountBindingSource.EndEdit()
        ' Only pending rule changes trigger the prompt. A new class key that has no rules closes
        ' without one.
        If CustomerDataSet.Discount.GetChanges() IsNot Nothing Then
            v_Msg = v_ExitMessage
            v_MsgIcon = 2
            p_GetYesNo()
            ' Answering No keeps the form open with its edits; answering Yes lets it close without
            ' saving.
            If v_ans = "No" Then
                e.Cancel = True
                Exit Sub
            End If
        End If
    End Sub
End Class
