''' <summary>
''' Pick list of the active vendors (Vendor). The caller puts the typed vendor number in
''' p_PassValuesC slot 11; the pick comes back as vendor number (11) and name (12). The typed text
''' starts the search filter. Cancel leaves slot 11 empty, which the callers take as no vendor.
''' </summary>
Public Class LookUpVendor

    Dim vp_LookUpType As String = ""

    Public Sub ReceiveVars(ByRef cLookUpType As String)

        vp_LookUpType = cLookUpType

    End Sub

    Private Sub Form_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        FormHeader.Text = vp_LookUpType & " LookUp..."

        VendorTableAdapter.FillByActive(InventoryDataSet.Vendor, True)
        VendorBindingSource.Sort = "c_company"

        m_TypeIDFilter.Text = Trim(f_ReturnValuesC(11, 1))
        ' Nothing is picked until Select is clicked.
        p_PassValuesC(11, "")
        p_PassValuesC(12, "")
        Call SetFilter()
        m_TypeIDFilter.Focus()

    End Sub

    ''' <summary>
    ''' Shows the vendors whose number or name starts with the search text.
    ''' </summary>
    Private Sub SetFilter()
        Dim cSearchValue As String = Replace(Trim(m_TypeIDFilter.Text), "'", "''") & "%"
        VendorBindingSource.Filter = "(c_vendno LIKE '" & cSearchValue & "' OR c_company LIKE '" & cSearchValue & "')"
    End Sub

    Private Sub SetSelection()

        If VendorBindingSource.Current Is Nothing Then Exit Sub
        p_PassValuesC(11, Trim(VendorBindingSource.Current("c_vendno").ToString))
        p_PassValuesC(12, Trim(VendorBindingSource.Current("c_company").ToString))
        Me.Close()

    End Sub

    Private Sub CmdCancelEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdCancelEdit.Click
        Me.Close()
    End Sub

    Private Sub CmdApply_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdApply.Click
        SetSelection()
    End Sub

    Private Sub VendorDataGridView_CellDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles VendorDataGridView.CellDoubleClick
        SetSelection()
    End Sub

    Private Sub m_TypeIDFilter_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles m_TypeIDFilter.TextChanged
        Call SetFilter()
    End Sub

End Class
