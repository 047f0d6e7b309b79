''' <summary>
''' Pick list of the active sales tax codes (TaxCodes). The caller puts the typed code in
''' p_PassValuesC slot 5 and reads the picked c_codeid back from it; the typed code starts the
''' search filter. Cancel leaves slot 5 empty, which the callers write back as a blank code.
''' </summary>
Public Class LookUpTaxCode

    Dim vp_LookUpType As String = ""

    Public Sub ReceiveVars(ByRef cLookUpType As String)

        vp_LookUpType = cLookUpType

    End Sub

    Private Sub Form_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        FormHeader.Text = vp_LookUpType & " LookUp..."

        TaxCodesTableAdapter.Fill(SystemDataSet.TaxCodes)
        TaxCodesBindingSource.Sort = "c_codeid"

        m_TypeIDFilter.Text = Trim(f_ReturnValuesC(5, 1))
        ' Nothing is picked until Select is clicked.
        p_PassValuesC(5, "")
        Call SetFilter()
        m_TypeIDFilter.Focus()

    End Sub

    ''' <summary>
    ''' Shows the active codes that start with the search text.
    ''' </summary>
    Private Sub SetFilter()
        Dim cSearchValue As String = Replace(Trim(m_TypeIDFilter.Text), "'", "''") & "%"
        TaxCodesBindingSource.Filter = "(c_active = True AND c_codeid LIKE '" & cSearchValue & "')"
    End Sub

    Private Sub SetSelection()

        If TaxCodesBindingSource.Current Is Nothing Then Exit Sub
        Dim vSelection As String = Trim(TaxCodesBindingSource.Current("c_codeid").ToString)
        p_PassValuesC(5, vSelection)
        Me.Close()

    End Sub

    Private Sub CmdCancelEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdCancelEdit.Click
        Me.Close()
    End Sub

    Private Sub CmdApply_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdApply.Click
        SetSelection()
    End Sub

    Private Sub TaxCodesDataGridView_CellDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles TaxCodesDataGridView.CellDoubleClick
        SetSelection()
    End Sub

    Private Sub m_TypeIDFilter_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles m_TypeIDFilter.TextChanged
        Call SetFilter()
    End Sub

End Class
