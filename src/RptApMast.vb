''' <summary>
''' Criteria for the payables reports: C "Cash Requirements", A "Approved To Pay", H "Accounts
''' Payable" history; Build opens PrintPayables with them.
''' </summary>
Public Class RptApMast
    ''' <summary>
    ''' Stays "H" unless ReceiveVars runs before Load, because Load reads it to pick the header and
    ''' preset boxes.
    ''' </summary>
    Private vp_ReportType As String = "H"

    Public Sub ReceiveVars(ByRef cReportType As String)
        vp_ReportType = cReportType
    End Sub

    Private Sub RptApMast_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' A code other than C, A or H matches no case, so the header stays as designed and no
        ' boxes are preset.
        Select Case vp_ReportType
            Case "C"
                FormHeader.Text = "Cash Requirements"
                m_OpenCheckBox.Checked = True
                m_UnApprovedCheckBox.Checked = True
            Case "A"
                FormHeader.Text = "Approved To Pay"
                m_OpenCheckBox.Checked = True
            Case "H"
                FormHeader.Text = "Accounts Payable History"
                m_OpenCheckBox.Checked = True
                m_ClosedCheckBox.Checked = True
                m_UnApprovedCheckBox.Checked = True
        End Select
        Me.Text = "Reports / Accounts Payables - " & FormHeader.Text
        m_FromDate.Value = Date.Now.AddMonths(-1)
        m_Warehouse.Text = "000"
    End Sub

    Private Sub CmdBuild_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdBuild.Click
        ' The dates are compared only when date selection is on, and by day alone, so times picked
        ' on the same day never fail.
        If m_DateCheckBox.Checked And m_ToDate.Value.Date < m_FromDate.Value.Date Then
            v_Msg = "Invalid Input - To Date cannot be before From Date"
            v_MsgIcon = 3
            p_GetOkOnly()
            Exit Sub
        End If
        Dim vl_VendNo As String = Trim(m_VendNo.Text)
        ' A blank vendor or warehouse is sent as zeros, the same value Load puts in the warehouse
        ' box.
        If f_IsStringEmpty(vl_VendNo) Then vl_VendNo = "000000"
        Dim vl_Warehouse As String = Trim(m_Warehouse.Text)
        If f_IsStringEmpty(vl_Warehouse) Then vl_Warehouse = "000"
        ' Selection by position: by date, open, closed, not approved.
        Dim vl_Selection As String = ""
        ' The array order fixes each flag's position: date off, open on, closed off, not-approved
        ' on gives "NYNY".
        For Each vl_Box As CheckBox In New CheckBox() {m_DateCheckBox, m_OpenCheckBox, m_ClosedCheckBox, m_UnApprovedCheckBox}
            If vl_Box.Checked Then vl_Selection &= "Y" Else vl_Selection &= "N"
        Next
        ' ShowDialog blocks until the report closes, then Using disposes it.
        Using frm As New PrintPayables
            frm.ReceiveVars(vp_ReportType, "VendNo", vl_Selection, "", m_FromDate.Value, m_ToDate.Value, vl_VendNo, vl_Warehouse, "N")
            frm.TopLevel = True
            frm.ShowDialog()
        End Using
    End Sub

    Private Sub CmdCancelEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdCancelEdit.Click
        Me.Close()
    End Sub

End Class
