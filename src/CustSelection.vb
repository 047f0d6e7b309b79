''' <summary>
''' Pick list of the active customer accounts (Billing) for the single-customer loops of the main
''' menu and the label batch: "C" customer file, "P" post payments, "V" undo payment application,
''' "L" mailing labels (the mode only sets the title). The chosen account number goes back in
''' p_PassValuesC slot 10; Cancel leaves "Nothing" there, which ends the callers' loops.
''' </summary>
Public Class CustSelection

    Dim vp_DoWhat As String = ""

    Public Sub ReceiveVars(ByRef cDoWhat As String)

        vp_DoWhat = cDoWhat

    End Sub

    Private Sub Form_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        FormHeader.Text = "Customer (Billing) File..."
        If vp_DoWhat = "P" Then FormHeader.Text = "Customer - (Post Payments)"
        If vp_DoWhat = "V" Then FormHeader.Text = "Customer - (UnDo Payment Application)"
        If vp_DoWhat = "L" Then FormHeader.Text = "Customer - (Labels)"

        p_ProGressBar(True, "Retrieving Customer List Data...", 2)
        BillingTableAdapter.FillByActive(CustomerDataSet.Billing, True)
        BillingBindingSource.Sort = "c_company"
        p_ProGressBar(False, "Retrieving Customer List Data...", 0)
        v_WorkProGressBar.Hide()

        m_TypeIDFilter.Text = ""
        ' Closing without Select hands back "Nothing".
        p_PassValuesC(10, "Nothing")
        Call SetFilter()
        m_TypeIDFilter.Focus()

    End Sub

    ''' <summary>
    ''' Shows the accounts whose number, name or phone starts with the search text.
    ''' </summary>
    Private Sub SetFilter()
        Dim cSearchValue As String = Replace(Trim(m_TypeIDFilter.Text), "'", "''") & "%"
        BillingBindingSource.Filter = "(c_active = True AND (c_custno LIKE '" & cSearchValue & "' OR c_company LIKE '" & cSearchValue & "' OR c_locphone LIKE '" & cSearchValue & "'))"
    End Sub

    Private Sub SetSelection()

        If BillingBindingSource.Current Is Nothing Then Exit Sub
        Dim vSelection As String = BillingBindingSource.Current("c_custno").ToString
        p_PassValuesC(10, vSelection)
        Me.Close()

    End Sub

    Private Sub CmdCancelEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdCancelEdit.Click
        Me.Close()
    End Sub

    Private Sub CmdApply_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdApply.Click
        SetSelection()
    End Sub

    Private Sub BillingDataGridView_CellDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles BillingDataGridView.CellDoubleClick
        SetSelection()
    End Sub

    Private Sub m_TypeIDFilter_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles m_TypeIDFilter.TextChanged
        Call SetFilter()
    End Sub

End Class
