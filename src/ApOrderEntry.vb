''' <summary>
''' Payables: enters a vendor invoice as an open payable (apMaster type "M" with its apDetails line) to be approved and paid.
''' ApOrderCredit is this screen for vendor credits.
''' </summary>
Public Class ApOrderEntry
    ''' <summary>
    ''' "M" for a vendor invoice; "C" for a vendor credit, saved with a negative amount and balance
    ''' and its journal sides reversed, so it reduces what is owed when the payables are paid.
    ''' </summary>
    Protected vp_TypeOrder As String = "M"
    ''' <summary>What the document number is called in the messages.</summary>
    Protected vp_DocName As String = "Invoice Number"
    ''' <summary>Marks the document number in the journal note.</summary>
    Protected vp_NoteCode As String = "INV:"

    Private Sub ApOrderEntry_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The company name is filled from the vendor file when the vendor number box is left, so
        ' it cannot be typed.
        m_Company.ReadOnly = True
        LoadOpen()
    End Sub

    ''' <summary>
    ''' The grid lists the open payables and credits.
    ''' </summary>
    Private Sub LoadOpen()
        ' Only payables with status "O" are listed, invoices and credits alike.
        Me.ApMasterTableAdapter.FillByStatCode(Me.GeneralDataSet.apMaster, "O")
    End Sub

    Private Sub m_VendNo_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles m_VendNo.Leave
        ' Cleared first so an empty or unknown vendor number shows no company left over from the
        ' previous vendor.
        m_Company.Text = ""
        If f_IsStringEmpty(m_VendNo.Text) Then Exit Sub
        Me.VendorTableAdapter.FillByVendNo(Me.InventoryDataSet.Vendor, Trim(m_VendNo.Text))
        ' Only the first matching vendor row is used; the loop leaves after one pass.
        For Each vl_Row As DataRow In Me.InventoryDataSet.Vendor.Rows
            m_Company.Text = Trim(vl_Row("c_company").ToString)
            Exit For
        Next
    End Sub

    ''' <summary>
    ''' Checks the entry, then saves one apMaster row and its apDetails line under a new payable
    ''' number (GLUpdates "KeyAPno") and posts its journal entries, as PoOrderEntry's Post To AP does.
    ''' </summary>
    Private Sub CmdSaveAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdSaveAll.Click
        Dim vl_VendNo As String = Trim(m_VendNo.Text)
        Dim vl_InvNo As String = Trim(m_InvNo.Text)
        Dim vl_GLAcctNo As String = Trim(m_GLAcctNo.Text)
        Dim vl_Amount As Decimal = 0
        ' A blank or non-numeric amount leaves vl_Amount at 0, which the check below rejects; the
        ' entry is always positive, and a credit's sign is applied later.
        Decimal.TryParse(m_Amount.Text, vl_Amount)

        v_MsgIcon = 3
        ' Each check shows its message, puts the cursor in the field at fault and stops; the first
        ' failing field wins.
        If f_IsStringEmpty(vl_VendNo) Then
            v_Msg = "Invalid Input - Vendor Number cannot be blank"
            p_GetOkOnly() : m_VendNo.Focus() : Exit Sub
        End If
        ' Besides proving the vendor exists, this fill leaves the vendor's row in Vendor, read as
        ' Rows(0) when the payable row is built.
        Me.VendorTableAdapter.FillByVendNo(Me.InventoryDataSet.Vendor, vl_VendNo)
        If Me.InventoryDataSet.Vendor.Rows.Count = 0 Then
            v_Msg = "Invalid Input - Vendor Number " & vl_VendNo & " not found in the Vendor File"
            p_GetOkOnly() : m_VendNo.Focus() : Exit Sub
        End If
        If f_IsStringEmpty(vl_InvNo) Then
            v_Msg = "Invalid Input - " & vp_DocName & " cannot be blank"
            p_GetOkOnly() : m_InvNo.Focus() : Exit Sub
        End If
        If vl_Amount <= 0 Then
            v_Msg = "Invalid Input - Amount must be greater than zero"
            p_GetOkOnly() : m_Amount.Focus() : Exit Sub
        End If
        If f_IsStringEmpty(vl_GLAcctNo) Then
            v_Msg = "Invalid Input - GL Account cannot be blank"
            p_GetOkOnly() : m_GLAcctNo.Focus() : Exit Sub
        End If

        ' The document and vendor numbers go in slots 9 and 10 for the TestApInvNo dialog; its
        ' answer comes back in slot 9, "NOGOOD" when this number already exists for the vendor.
        p_PassValuesC(9, vl_InvNo)
        p_PassValuesC(10, vl_VendNo)
        Using viSyPass = New GLUpdates : viSyPass.ReceiveVars("TestApInvNo") : viSyPass.TopLevel = True : viSyPass.ShowDialog() : End Using
        If Trim(f_ReturnValuesC(9, 1)) = "NOGOOD" Then
            v_Msg = "System indicates - that this " & vp_DocName & " Already Exist for this Vendor, please verify before continuing..."
            v_MsgIcon = 1
            p_GetOkOnly()
            Exit Sub
        End If

        v_Msg = v_SaveMessage
        v_MsgIcon = 3
        p_GetYesNo()
        If v_ans <> "Yes" Then Exit Sub

        Using FrmKeyGen As New GLUpdates
            FrmKeyGen.ReceiveVars("KeyAPno")
            FrmKeyGen.TopLevel = True
            FrmKeyGen.ShowDialog()
        End Using
        ' The KeyAPno dialog hands back the new payable number in slot 9, the same slot the
        ' duplicate check used, or text starting with NOGOOD when no number could be issued.
        Dim vl_NewKeyapno As String = Trim(f_ReturnValuesC(9, 1))
        If Mid(vl_NewKeyapno, 1, 6) = "NOGOOD" Then
            v_Msg = "Payables Counter Error... Check with administrator..."
            v_MsgIcon = 1
            p_GetOkOnly()
            Exit Sub
        End If

        Dim vl_Vendor As DataRow = Me.InventoryDataSet.Vendor.Rows(0)
        ' A credit is stored negative with the journal sides swapped: an amount of 150.00 becomes
        ' -150.00 in c_amount, c_balance, c_distamt1 and the detail line, the account is posted on
        ' the C side and the payables line on D.
        Dim vl_Value As Decimal = vl_Amount
        Dim vl_Side As String = "D"
        Dim vl_Other As String = "C"
        If vp_TypeOrder = "C" Then
            vl_Value = -vl_Amount
            vl_Side = "C"
            vl_Other = "D"
        End If
        Dim vl_Row As DataRow = Me.GeneralDataSet.apMaster.NewRow()
        vl_Row("c_apnum") = vl_NewKeyapno
        vl_Row("c_vendno") = vl_VendNo
        vl_Row("c_company") = vl_Vendor("c_company")
        vl_Row("c_address") = vl_Vendor("c_addr1")
        ' The warehouse is the first three characters of the company number.
        vl_Row("c_warehouse") = Mid(v_CompNo, 1, 3)
        vl_Row("c_terms") = vl_Vendor("c_terms")
        vl_Row("c_amount") = vl_Value
        ' Nothing is paid or discounted yet, so the balance starts equal to the amount.
        vl_Row("c_paidamt") = "0.00"
        vl_Row("c_discamt") = "0.00"
        vl_Row("c_balance") = vl_Value
        vl_Row("c_dteadded") = Date.Now
        vl_Row("c_dteclosed") = Date.Now
        vl_Row("c_dteinvoice") = m_InvDate.Value.Date
        ' The due and discount dates both start at the invoice date.
        vl_Row("c_dtedue") = m_InvDate.Value.Date
        vl_Row("c_dtedisc") = m_InvDate.Value.Date
        vl_Row("c_ponum") = Trim(m_PoNum.Text)
        vl_Row("c_invno") = vl_InvNo
        vl_Row("c_cashdisc") = False
        vl_Row("c_approved") = False
        vl_Row("c_typeorder") = vp_TypeOrder
        vl_Row("c_statcode") = "O"
        vl_Row("c_refno") = "n/a"
        vl_Row("c_arcode") = "Y"
        vl_Row("c_comt1") = Trim(m_Comment.Text)
        vl_Row("c_comt2") = ""
        vl_Row("c_comt3") = ""
        vl_Row("c_discdays") = 0
        vl_Row("c_closed") = "N"
        ' The user code is the first three characters of the selected user name.
        vl_Row("c_userct") = Mid(v_UserSelName, 1, 3)
        vl_Row("c_usersp") = "NNY"
        vl_Row("c_glacctno1") = vl_GLAcctNo
        vl_Row("c_distamt1") = vl_Value
        Me.GeneralDataSet.apMaster.Rows.Add(vl_Row)

        Dim vl_Detail As DataRow = Me.GeneralDataSet.apDetails.NewRow()
        ' The single detail line's key is the payable number followed by "0001"; payable 12345
        ' gives 123450001.
        vl_Detail("c_keyid") = vl_NewKeyapno & "0001"
        vl_Detail("c_apnum") = vl_NewKeyapno
        vl_Detail("c_glacctno") = vl_GLAcctNo
        vl_Detail("c_glamount") = vl_Value
        vl_Detail("c_statcode") = "O"
        vl_Detail("c_closed") = "N"
        Me.GeneralDataSet.apDetails.Rows.Add(vl_Detail)

        Try
            ' UpdateAll writes the new apMaster and apDetails rows in one call; the journal is
            ' posted only after it succeeds.
            Me.TableAdapterManager.UpdateAll(Me.GeneralDataSet)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.OkOnly + MsgBoxStyle.Critical)
            v_Msg = "All Session changes may have been lost - You should make sure no other user is working in this process..."
            v_MsgIcon = 3
            p_GetOkOnly()
            ' On failure the grid is reloaded and no journal entry is posted.
            LoadOpen()
            Exit Sub
        End Try

        ' Journal: the expense account and the payables control, as PoOrderEntry posts them (reversed for a credit).
        f_ReturnStrDate(True, m_InvDate.Value)
        ' The journal date is taken from v_StrToDayDate after f_ReturnStrDate has been called with
        ' the invoice date.
        Dim vl_Date As String = v_StrToDayDate
        Dim vl_Note As String = vl_VendNo & ", " & vp_NoteCode & vl_InvNo & " - " & Trim(m_Company.Text)
        ' The "E" call runs both before the two entry lines and after PostJournal5 has posted
        ' them.
        f_SetJournalEntry("E", "5", "", "", "", "", "", "", "")
        ' The account is cut to its first eight characters; both lines carry the positive amount,
        ' and vl_Side and vl_Other carry the direction, so a credit differs only in its sides.
        f_SetJournalEntry("M", "5", "D", Mid(vl_GLAcctNo, 1, 8), vl_InvNo, vl_Amount.ToString("0.00"), vl_Date, vl_Note, vl_Side)
        f_SetJournalEntry("S", "5", "T", "1", vl_InvNo, vl_Amount.ToString("0.00"), vl_Date, vl_Note, vl_Other)
        Using FrmKeyGen As New GLUpdates
            FrmKeyGen.ReceiveVars("PostJournal5")
            FrmKeyGen.TopLevel = True
            FrmKeyGen.ShowDialog()
        End Using
        f_SetJournalEntry("E", "5", "", "", "", "", "", "", "")

        ' The vendor, its company and the GL account stay filled so the next document for the same
        ' vendor can be entered at once.
        m_InvNo.Text = ""
        m_Amount.Text = ""
        m_PoNum.Text = ""
        m_Comment.Text = ""
        LoadOpen()
    End Sub

    Private Sub CmdCancelEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdCancelEdit.Click
        Me.Close()
    End Sub

    Private Sub ApOrderEntry_FormClosed(ByVal sender As Object, ByVal e As FormClosedEventArgs) Handles Me.FormClosed
        ' Sets slot 16 of v_OpenFormsL to False when this form closes.
        v_OpenFormsL(16) = False
    End Sub

End Class
