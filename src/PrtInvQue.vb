Option Explicit On
''' <summary>
''' Invoice print queue: the open invoices (status "P") not yet marked printed (second flag of
''' c_usered, set by OrderUpdates "UpdFaxInv" mode "P"). Print sends each queued invoice to the
''' chosen printer through the report library's PrintOrders and marks it printed.
''' </summary>
Public Class PrtInvQue
    ''' <summary>
    ''' One-element array passed as the third argument of OrderUpdates.ReceiveVars.
    ''' </summary>
    Dim NoAry(0) As Object

    Private Sub PrtInvQue_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        m_WorkingTickets.Text = ""
        For Each cPrinter As String In System.Drawing.Printing.PrinterSettings.InstalledPrinters
            m_PrinterComboBox.Items.Add(cPrinter)
        Next
        ' The printer list may be empty; only a list with entries gets a selection.
        If m_PrinterComboBox.Items.Count > 0 Then m_PrinterComboBox.SelectedIndex = 0
        m_SeeAllCheckBox.CheckState = CheckState.Unchecked
        LoadAllData()
    End Sub

    Private Sub LoadAllData()
        p_ProGressBar(True, "Retrieving Open Invoices - Print Queue Data...", 1)
        InvoiceTableAdapter.FillByStatCode(Me.OrdersDataSet.Invoice, "P")
        SetFilter()
        p_ProGressBar(False, "Finalizing Load...", 0)
        v_WorkProGressBar.Hide()
    End Sub
    ''' <summary>
    ''' Unchecked shows only the invoices not yet printed; checked shows every open invoice.
    ''' </summary>
    Private Sub SetFilter()
        If m_SeeAllCheckBox.CheckState = CheckState.Checked Then
            InvoiceBindingSource.Filter = ""
        Else
            InvoiceBindingSource.Filter = "(SUBSTRING(ISNULL(c_usered, 'NNN') + 'NNN', 2, 1) <> 'Y')"
        End If
        InvoiceBindingSource.Sort = "c_invno"
    End Sub

    Private Sub m_SeeAllCheckBox_Click(sender As Object, e As EventArgs) Handles m_SeeAllCheckBox.Click
        SetFilter()
    End Sub

    Private Sub CmdRefresh_Click(sender As Object, e As EventArgs) Handles CmdRefresh.Click
        LoadAllData()
    End Sub

    Private Sub CmdPrint_Click(sender As Object, e As EventArgs) Handles CmdPrint.Click
        m_SeeAllCheckBox.CheckState = CheckState.Unchecked
        SetFilter()
        If InvoiceBindingSource.Count = 0 Then
            v_Msg = "No Invoices found that have not already been Printed..."
            v_MsgIcon = 3
            p_GetOkOnly()
            Exit Sub
        End If
        m_WorkingTickets.Text = "Working......."
        m_WorkingTickets.Refresh()
        ' The invoice numbers are taken first, since marking an invoice printed takes it out of
        ' the filtered list.
        Dim cInvNos As New List(Of String)
        For Each drv As DataRowView In InvoiceBindingSource
            cInvNos.Add(Trim(drv.Item("c_invno")))
        Next
        Dim cPrinter As String = Trim(m_PrinterComboBox.Text)
        For Each cInvNo As String In cInvNos
            Using openOrders As New CustomReports.PrintOrders()
                openOrders.ReceiveVars(cInvNo, "I", Mid(v_CompNo, 1, 3), False, True,
                                       cPrinter, Trim(v_UserIDlicense))
                openOrders.TopLevel = True
                openOrders.ShowDialog()
            End Using
            p_PassValuesC(8, cInvNo)
            p_PassValuesC(7, "P")
            p_PassValuesC(6, "I")
            Using openOrderUpdates As New OrderUpdates
                openOrderUpdates.ReceiveVars("UpdFaxInv", Date.Now, NoAry)
                openOrderUpdates.TopLevel = True
                openOrderUpdates.ShowDialog()
            End Using
        Next
        LoadAllData()
        m_WorkingTickets.Text = ""
        v_Msg = "Process has Completed..."
        v_MsgIcon = 4
        p_GetOkOnly()
    End Sub

    Private Sub CmdCancelEdit_Click(sender As Object, e As EventArgs) Handles CmdCancelEdit.Click
        Me.Close()
    End Sub
End Class
