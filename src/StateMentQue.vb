Option Explicit On
''' <summary>
''' Statement e-mail queue: the customers whose billing row asks for statements by e-mail
''' (c_emailstm) and who have open invoices. eMail renders each one's statement to a PDF through
''' PrintAging's automatic mode (Documents\Statement_&lt;CustNo&gt;.pdf) and sends it the way the
''' invoice e-mail queue does, from the default sender of GLsystem row "002". Shares slot 21 with
''' eMailInvQue.
''' </summary>
Public Class StateMentQue
    ''' <summary>
    ''' Sender user ID, read from c_password9 of GLsystem row "002" as eMailInvQue reads it.
    ''' </summary>
    Dim vp_DefUserID As String = "000"
    Dim vp_SenderName As String = ""
    Dim vp_SenderEmail As String = ""
    ''' <summary>
    ''' Customers with open invoices, gathered by LoadAllData for the queue filter.
    ''' </summary>
    Dim vp_OpenCustNos As String = ""

    Private Sub StateMentQue_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        m_WorkingTickets.Text = ""
        m_SeeAllCheckBox.CheckState = CheckState.Unchecked
        m_UseOutlookCheckBox.CheckState = CheckState.Unchecked
        Outlook_Check()
        LoadAllData()
    End Sub
    ''' <summary>
    ''' Same test as eMailInvQue: the Outlook box is offered only when character 21 of
    ''' v_UserDefaults is "Y" and Outlook can be started.
    ''' </summary>
    Private Sub Outlook_Check()
        m_UseOutlookCheckBox.Enabled = False
        If Mid(v_UserDefaults, 21, 1) = "Y" Then
            Try
                Dim app As New Microsoft.Office.Interop.Outlook.Application()
                app = Nothing
                m_UseOutlookCheckBox.Enabled = True
            Catch ex As Exception
                m_UseOutlookCheckBox.Enabled = False
            End Try
        End If
    End Sub

    Private Sub LoadAllData()
        p_ProGressBar(True, "Retrieving Open Invoices - Statement eMail Queue Data...", 3)
        InvoiceTableAdapter.FillByStatCode(Me.OrdersDataSet.Invoice, "P")
        vp_OpenCustNos = ""
        For Each cRow As Object In Me.OrdersDataSet.Invoice.Rows
            If InStr(vp_OpenCustNos, "'" & Trim(cRow.c_custno) & "'") = 0 Then
                vp_OpenCustNos = vp_OpenCustNos & ",'" & Trim(cRow.c_custno) & "'"
            End If
        Next
        p_ProGressBar(False, "Retrieving Customer Billing Data...", 2)
        BillingTableAdapter.FillByActive(Me.CustomerDataSet.Billing, True)
        SetFilter()

        p_ProGressBar(False, "Retrieving Setup Defaults Data...", 1)
        GLsystemTableAdapter.Fill(Me.GeneralDataSet.GLsystem)
        For Each cRow As Object In Me.GeneralDataSet.GLsystem.Rows
            If cRow.c_keyid = "002" Then
                vp_DefUserID = Trim(cRow.c_password9)
            End If
        Next
        UsersTableAdapter.Fill(Me.SystemDataSet.Users)
        For Each cRow As Object In Me.SystemDataSet.Users.Rows
            If cRow.c_userid = Trim(vp_DefUserID) Then
                vp_SenderEmail = Trim(cRow.c_emailadr)
                Exit For
            End If
        Next
        WarehouseTableAdapter.Fill(Me.SystemDataSet.Warehouse)
        For Each cRow As Object In Me.SystemDataSet.Warehouse.Rows
            If cRow.c_sysid = "001" Then
                vp_SenderName = Trim(cRow.c_addr1)
                Exit For
            End If
        Next
        p_ProGressBar(False, "Finalizing Load...", 0)
        v_WorkProGressBar.Hide()
    End Sub
    ''' <summary>
    ''' Unchecked shows the queue (statements by e-mail and open invoices); checked shows every
    ''' active customer.
    ''' </summary>
    Private Sub SetFilter()
        If m_SeeAllCheckBox.CheckState = CheckState.Checked Then
            BillingBindingSource.Filter = ""
        Else
            BillingBindingSource.Filter = "(c_emailstm = True AND c_custno IN (''" & vp_OpenCustNos & "))"
        End If
        BillingBindingSource.Sort = "c_custno"
    End Sub

    Private Sub m_SeeAllCheckBox_Click(sender As Object, e As EventArgs) Handles m_SeeAllCheckBox.Click
        SetFilter()
    End Sub

    Private Sub CmdRefresh_Click(sender As Object, e As EventArgs) Handles CmdRefresh.Click
        LoadAllData()
    End Sub

    Private Sub All_FormClosing(sender As Object, e As FormClosingEventArgs) Handles MyBase.FormClosing
        v_OpenFormsL(21) = False
    End Sub

    Private Sub CmdCancelEdit_Click(sender As Object, e As EventArgs) Handles CmdCancelEdit.Click
        Me.Close()
    End Sub
    ''' <summary>
    ''' Renders and sends one statement per queued customer. A customer without an e-mail address
    ''' is passed over and counted in the closing message.
    ''' </summary>
    Private Sub CmdEmail_Click(sender As Object, e As EventArgs) Handles CmdeMail.Click
        If f_IsStringEmpty(vp_SenderEmail) Then
            v_Msg = "No Default UserID eMail Sender Account... Use Setup Link to Set that up..."
            v_MsgIcon = 3
            p_GetOkOnly()
            Exit Sub
        End If
        m_SeeAllCheckBox.CheckState = CheckState.Unchecked
        SetFilter()
        If BillingBindingSource.Count = 0 Then
            v_Msg = "No Customers found to eMail Statements to..."
            v_MsgIcon = 3
            p_GetOkOnly()
            Exit Sub
        End If
        m_WorkingTickets.Text = "Working......."
        m_WorkingTickets.Refresh()

        Dim cCustNos As New List(Of String)
        For Each drv As DataRowView In BillingBindingSource
            cCustNos.Add(Trim(drv.Item("c_custno")))
        Next
        Dim nSent As Integer = 0
        Dim nSkipped As Integer = 0
        For Each cCustNo As String In cCustNos
            Dim cEmailAddr As String = ""
            Dim cCompany As String = ""
            For Each cRow As Object In Me.CustomerDataSet.Billing.Rows
                If Trim(cRow.c_custno) = cCustNo Then
                    If Not IsDBNull(cRow.Item("c_email")) Then cEmailAddr = Trim(cRow.c_email)
                    If Not IsDBNull(cRow.Item("c_company")) Then cCompany = Trim(cRow.c_company)
                    Exit For
                End If
            Next
            If f_IsStringEmpty(cEmailAddr) Or cEmailAddr = "ZNULL" Then
                nSkipped += 1
                Continue For
            End If
            ' The path PrintAging's automatic mode writes to.
            Dim cFullPath As String = Trim(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments)) & "\Statement_" & cCustNo & ".pdf"
            If My.Computer.FileSystem.FileExists(cFullPath) Then My.Computer.FileSystem.DeleteFile(cFullPath)
            Using Report = New PrintAging
                Report.ReceiveVars("S", "CustNo", "NNNYN0YNNNNN", "000", Date.Now, Date.Now, cCustNo, "000", Date.Now, True)
                Report.TopLevel = True
                Report.ShowDialog()
            End Using
            If My.Computer.FileSystem.FileExists(cFullPath) = False Then
                nSkipped += 1
                Continue For
            End If
            If f_SendEmail(cCustNo, cCompany, cEmailAddr, cFullPath) = True Then
                nSent += 1
            Else
                nSkipped += 1
            End If
            If My.Computer.FileSystem.FileExists(cFullPath) Then My.Computer.FileSystem.DeleteFile(cFullPath)
        Next
        m_WorkingTickets.Text = "Statements eMailed: " & nSent & "   Not Sent: " & nSkipped
        v_Msg = "Process has Completed... Statements eMailed: " & nSent & "   Not Sent: " & nSkipped
        v_MsgIcon = 4
        p_GetOkOnly()
    End Sub
    ''' <summary>
    ''' Sends one statement the way eMailInvQue.f_SendEmail sends an invoice: through the external
    ''' mailer when p_IsProSendEmail allows it and Outlook is not ticked, else through the SendEmail
    ''' form in automatic mode (SMTP, or Outlook when ticked).
    ''' </summary>
    Private Function f_SendEmail(cCustNo As String, cCompany As String, cEmailAddr As String, cFileName As String) As Boolean
        Dim cTitle As String = vp_SenderName & " - Statement"
        p_PassValuesC(5, cEmailAddr)
        p_PassValuesC(6, cTitle)
        p_PassValuesC(7, "")
        p_PassValuesC(8, cFileName)
        p_PassValuesC(9, "")
        p_PassValuesC(10, "")
        Dim vUseOutlook As Boolean = False
        If m_UseOutlookCheckBox.CheckState = CheckState.Checked Then vUseOutlook = True
        If p_IsProSendEmail(vp_DefUserID) = True And vUseOutlook = False Then
            p_ExeProSendEmail(vp_DefUserID, cCompany, cEmailAddr, "ZNULL", "ZNULL", "Statement - " & cCustNo, cFileName,
                              "Yes-Stm", cCustNo)
            Return True
        End If
        Using opensendemail As New SendEmail
            opensendemail.ReceiveVars("Statement - " & cCustNo, vp_DefUserID, True, vUseOutlook)
            opensendemail.TopLevel = True
            opensendemail.ShowDialog()
        End Using
        Return f_ReturnValuesL(5, 1)
    End Function
End Class
