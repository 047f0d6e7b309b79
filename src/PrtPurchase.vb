''' <summary>
''' Lists queued purchase orders and lets staff print one or e-mail it to its vendor. Picking a list
''' entry splits its text into order number, order type and add-on flag, then LoadData fetches the
''' order and its vendor from the server. LoadData fills the vp_ fields that the Print and e-Mail
''' handlers later read, and both buttons stay disabled until it succeeds. Print hands the order to
''' a report dialog. e-Mail loads recipients into shared value slots 5 to 10, then either sends
''' through the server routine or opens the SendEmail dialog.
''' </summary>
Public Class PrtPurchase
    Private vp_SendTo As String = ""
    Private vp_Sendcc As String = ""
    Private vp_SendBcc As String = ""
    Private vp_OrdType As String = ""
    Private vp_OrdHeader As String = ""
    Private vp_OrderNo As String = ""
    Private vp_AddOn As String = ""
    Private vp_CustNo As String = ""
    Private vp_ShipNo As String = ""
    Private vp_Company As String = ""
    Private vp_AllowCmds As Boolean = False
    Private vp_Subject As String = ""
    Private vp_Attachment As String = ""

    ''' <summary>
    ''' The header reads batch unless the first queued code is empty. Both commands start disabled
    ''' until a selection loads an order.
    ''' </summary>
    Private Sub PrtOrders_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        v_cPrtPONumCodes(50) = "" ' the callers clear slots 0-49 only; Mono's list box takes no Nothing item
        CmdPrint.Enabled = False
        CmdEmail.Enabled = False
        OrdNumListBox.DataSource = v_cPrtPONumCodes
        m_Working.Text = ""
        m_PrtCost.CheckState = CheckState.Unchecked
        FormHeader.Text = "Print Batch Orders"
        If f_IsStringEmpty(v_cPrtPONumCodes(0)) Then
            FormHeader.Text = "Print Single Orders"
        End If
        OrdNumListBox.Focus()
    End Sub

    Private Sub LoadData()

        ' Refresh repaints the label before the blocking server queries run.
        m_Working.Text = "Working......."
        m_Working.Refresh()

        Dim vl_MailTo As String = ""
        Dim vl_MailCc As String = ""
        ' Clearing the fields and disabling the buttons first means an empty or failed lookup
        ' leaves no stale vendor data and no usable commands.
        vp_SendTo = ""
        vp_Sendcc = ""
        vp_SendBcc = ""
        vp_Company = ""
        m_BillEmail.Text = vp_SendTo
        m_ShipEmail.Text = vp_Sendcc
        m_Company.Text = vp_Company
        CmdPrint.Enabled = False
        CmdEmail.Enabled = False
        If f_IsStringEmpty(vp_OrderNo) Then
            Exit Sub
        End If

        Dim vl_Err1 As Boolean = True
        Dim vl_Err2 As Boolean = True
        ' The lookup runs only when f_IsThisCharPresent accepts vp_OrdType against "OBPA".
        ' Otherwise vl_Err1 stays True and the not-found message appears.
        If f_IsThisCharPresent("OBPA", vp_OrdType) Then

            MasterTableAdapter.FillByInvNo(Me.InventoryDataSet.Master, vp_OrderNo)
            Dim vl_Table13 As DataTable = Me.InventoryDataSet.Master

            ' Rows are matched again on c_invno. If several rows match, the last one wins, and no
            ' match leaves vl_Err1 True.
            For Each vl_Row13 As Object In vl_Table13.Rows
                If vl_Row13.c_invno = vp_OrderNo Then
                    vp_CustNo = vl_Row13.c_custno
                    vp_ShipNo = vl_Row13.c_shipno
                    vp_Company = vl_Row13.c_company
                    vl_Err1 = False
                End If
            Next
            vp_Subject = "Purchase Order"
            ' For example, type "B" gives "PO-Back Order" and type "A" gives the AddOn subject,
            ' while other types keep "Purchase Order".
            Select Case vp_OrdType
                Case "B"
                    vp_Subject = "PO-Back Order"
                Case "A"
                    vp_Subject = "Purchase Order - AddOn"
            End Select
        End If

        If vl_Err1 = False Then

            VendorTableAdapter.FillByVendNo(Me.InventoryDataSet.Vendor, vp_CustNo)
            Dim vl_Table15 As DataTable = Me.InventoryDataSet.Vendor

            ' The vendor's company name replaces the one from the order. A null e-mail still
            ' counts as found, but it leaves the address empty.
            For Each vl_Row15 As Object In vl_Table15.Rows
                If vl_Row15.c_vendno = vp_CustNo Then
                    vp_Company = vl_Row15.c_company
                    If f_IsEnull(vl_Row15.c_email) = False Then
                        vl_MailCc = Trim(vl_Row15.c_email)
                    End If
                    vl_Err2 = False
                End If
            Next
        End If

        m_Working.Text = ""
        m_Working.Refresh()

        ' The order error is tested first, so a missing order reports only that message.
        If vl_Err1 Then
            v_Msg = "The Purchase Order Number " & vp_OrderNo & " CANNOT be found..."
            v_MsgIcon = 3
            p_GetOkOnly()
            Exit Sub
        ElseIf vl_Err2 Then
            v_Msg = "The Vendor Account " & vp_CustNo & " CANNOT be found..."
            v_MsgIcon = 3
            p_GetOkOnly()
            Exit Sub
        End If

        ' vl_MailTo is never assigned above, so it is always empty here. The Else branch therefore
        ' makes the vendor e-mail the To address.
        m_BillEmail.Text = vl_MailCc
        m_ShipEmail.Text = vl_MailTo
        m_Company.Text = vp_Company

        If f_IsStringEmpty(vl_MailTo) = False Then
            vp_SendTo = vl_MailTo
            vp_Sendcc = vl_MailCc
        Else
            vp_SendTo = vl_MailCc
        End If

        ' Print needs only a found order. e-Mail also needs an address.
        CmdPrint.Enabled = True
        If f_IsStringEmpty(vp_SendTo) = False Then
            CmdEmail.Enabled = True
        End If
    End Sub

    Private Sub OrdNumListBox_SelectedValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles OrdNumListBox.SelectedValueChanged
        ' Positions are fixed. For example, "00001234   PX" gives order "00001234" and type "P".
        ' The "X" at position 13 then turns the type into "A".
        vp_OrderNo = Mid(OrdNumListBox.Text, 1, 8)
        vp_OrdType = Mid(OrdNumListBox.Text, 12, 1)
        vp_AddOn = Mid(OrdNumListBox.Text, 13, 1)
        If f_IsStringEmpty(vp_AddOn) = False Then
            vp_OrdType = "A"
        End If
        LoadData()
    End Sub

    Private Sub CmdPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdPrint.Click
        m_Working.Text = "Working......."
        m_Working.Refresh()
        ' The report receives the cost choice as "Y" or "N".
        Dim vl_Cost As String = "N"
        If m_PrtCost.CheckState = CheckState.Checked Then
            vl_Cost = "Y"
        End If
        Using PrtReport As New CustomReports.PrintPOs
            PrtReport.ReceiveVars(vp_OrderNo, vp_OrdType, vl_Cost)
            PrtReport.TopLevel = True
            PrtReport.ShowDialog()
        End Using
        m_Working.Text = ""
    End Sub

    Private Sub CmdEmail_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdEmail.Click
        m_Working.Text = "Working......."
        m_Working.Refresh()
        ' These slots are read back by f_ReturnValuesC on the server path below.
        p_PassValuesC(5, vp_SendTo)
        p_PassValuesC(6, vp_Subject)
        p_PassValuesC(7, "")
        p_PassValuesC(8, "")
        p_PassValuesC(9, vp_Sendcc)
        p_PassValuesC(10, vp_SendBcc)

        Dim vl_Subject As String = "Purchase Order - " & vp_OrderNo
        ' On the server path the handler exits early, so it skips both the dialog and the
        ' f_ReturnValuesL call. Empty cc, bcc and message values become "ZNULL", and an empty
        ' subject becomes "Enter Subject".
        If p_IsProSendEmail(Mid$(v_UserSelName, 1, 3)) Then

            Dim vl_ServerName As String = Mid$(v_UserSelName, 1, 3)
            Dim vl_CompanyName As String = m_Company.Text
            Dim vl_From As String = Trim(f_ReturnValuesC(New String() {CStr(5), CStr(1)}))
            Dim vl_Sendcc As String = Trim(f_ReturnValuesC(New String() {CStr(9), CStr(1)}))
            Dim vl_SendBcc As String = Trim(f_ReturnValuesC(New String() {CStr(10), CStr(1)}))
            Dim vl_Subject1 As String = Trim(f_ReturnValuesC(New String() {CStr(6), CStr(1)}))
            Dim vl_MsgText2 As String = Trim(f_ReturnValuesC(New String() {CStr(8), CStr(1)}))
            Dim vl_Save As String = "No"
            Dim vl_RecNoString As String = (vp_OrderNo)
            If f_IsStringEmpty(vl_Sendcc) Then
                vl_Sendcc = "ZNULL"
            End If
            If f_IsStringEmpty(vl_SendBcc) Then
                vl_SendBcc = "ZNULL"
            End If
            If f_IsStringEmpty(vl_MsgText2) Then
                vl_MsgText2 = "ZNULL"
            End If
            If f_IsStringEmpty(vl_Subject1) Then
                vl_Subject1 = "Enter Subject"
            End If

            p_ExeProSendEmail(vl_ServerName, vl_CompanyName, vl_From, vl_Sendcc, vl_SendBcc, vl_Subject1, vl_MsgText2, vl_Save, vl_RecNoString)
            m_Working.Text = ""
            Exit Sub
        End If

        ' vl_Subject, built from the order number, is used only by this dialog.
        Using SendForm As New SendEmail
            SendForm.ReceiveVars(vl_Subject, "000", False, False)
            SendForm.TopLevel = True
            SendForm.ShowDialog()
        End Using
        m_Working.Text = ""
        f_ReturnValuesL(New Integer() {5, 1})
    End Sub

    ''' <summary>
    ''' m_ShipEmail stays hidden even though LoadData still writes to it.
    ''' </summary>
    Private Sub PrtPurchase_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Shown
        m_ShipEmail.Visible = False
    End Sub

End Class
