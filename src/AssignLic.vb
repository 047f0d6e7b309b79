Imports System.Windows.Forms
Public Class AssignLic
    ''' <summary>
    ''' vp_KeyID holds the licence key to hand back; vp_cSelName holds the caption passed in before
    ''' the form loads.
    ''' </summary>
    Dim vp_KeyID As String = "", vp_cSelName As String = ""

    ''' <summary>
    ''' Call this before the form is shown, so that the Load handler can copy the caption into
    ''' SetHeader.
    ''' </summary>
    Public Sub ReceiveVars(ByRef cSelName As String)
        vp_cSelName = cSelName
    End Sub

    Private Sub AssignLic_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.UserLicenseTableAdapter.Fill(Me.SystemDataSet.UserLicense)
        SetHeader.Text = vp_cSelName
        vp_KeyID = f_ReturnValuesC(0, 1) 'sends current setting to the value var
        Dim strFilterExpression As String = "(c_keyid NOT LIKE '000')"
        strFilterExpression = "(c_keyid NOT LIKE '000' AND c_pmak NOT LIKE 'ElmeTra')"
        ' The filter only narrows the grid's view. Rows whose c_keyid is 000 or whose c_pmak is
        ' ElmeTra stay in SystemDataSet but cannot be selected.
        UserLicenseBindingSource.Filter = strFilterExpression

    End Sub

    Private Sub CmdCancelEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdCancelEdit.Click
        Me.Close()
    End Sub

    Private Sub CmdApply_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdApply.Click
        ' Cells(0) is the c_keyid column, the first column added to the grid.
        vp_KeyID = UserLicenseDataGridView.CurrentRow.Cells(0).Value
        p_PassValuesC(0, vp_KeyID) 'send the row key for the new setting to the license form
        Me.Close()
    End Sub

    Private Sub UserLicenseDataGridView_RowEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles UserLicenseDataGridView.RowEnter
        ' Apply starts disabled, so it can only be clicked once a row has become current and
        ' CurrentRow is set.
        If Not CmdApply.Enabled Then CmdApply.Enabled = True
    End Sub

    Private Sub UserLicenseDataGridView_RowHeaderMouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellMouseEventArgs) Handles UserLicenseDataGridView.RowHeaderMouseDoubleClick
        ' This does the same hand-off as Apply, triggered by double-clicking a row header.
        vp_KeyID = UserLicenseDataGridView.CurrentRow.Cells(0).Value
        p_PassValuesC(0, vp_KeyID) 'send the row key for the new setting to the license form
        Me.Close()

    End Sub
End Class
