''' <summary>
''' Criteria for the AP payments ledger (A): checks written in a date range, for one vendor or all,
''' optionally with the invoices each check paid; Build opens PrintApPayments with them.
''' </summary>
Public Class RptApPayment
    Private vp_ReportType As String = "A"

    Public Sub ReceiveVars(ByRef cReportType As String)
        vp_ReportType = cReportType
    End Sub

    Private Sub RptApPayment_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        m_FromDate.Value = Date.Now.AddMonths(-1)
        m_DateCheckBox.Checked = True
        m_Warehouse.Text = "000"
    End Sub

    Private Sub CmdBuild_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdBuild.Click
        If m_DateCheckBox.Checked And m_ToDate.Value.Date < m_FromDate.Value.Date Then
            v_Msg = "Invalid Input - To Date cannot be before From Date"
            v_MsgIcon = 3
            p_GetOkOnly()
            Exit Sub
        End If
        Dim vl_VendNo As String = Trim(m_VendNo.Text)
        If f_IsStringEmpty(vl_VendNo) Then vl_VendNo = "000000"
        Dim vl_Warehouse As String = Trim(m_Warehouse.Text)
        If f_IsStringEmpty(vl_Warehouse) Then vl_Warehouse = "000"
        ' Position 1: select by date; position 2: add the invoices paid by each check.
        Dim vl_Selection As String = If(m_DateCheckBox.Checked, "Y", "N") & If(m_DetailCheckBox.Checked, "Y", "N")
        Using frm As New PrintApPayments
            frm.ReceiveVars(vp_ReportType, "N", vl_Selection, m_FromDate.Value, m_ToDate.Value, vl_VendNo, vl_Warehouse)
            frm.TopLevel = True
            frm.ShowDialog()
        End Using
    End Sub

    Private Sub CmdCancelEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdCancelEdit.Click
        Me.Close()
    End Sub

End Class
