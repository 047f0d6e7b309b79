''' <summary>
''' Pick list of the active zip codes (Zipcode). The caller puts the typed zip in p_PassValuesC
''' slot 11; the pick comes back as zip (11), city (12), state (13), territory (14), tax code (15)
''' and the fourth address line (16, the row's c_subcity). Cancel leaves slot 11 empty, which the
''' callers take as no zip.
''' </summary>
Public Class LookUpZipCode

    Dim vp_LookUpType As String = ""

    Public Sub ReceiveVars(ByRef cLookUpType As String)

        vp_LookUpType = cLookUpType

    End Sub

    Private Sub Form_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        FormHeader.Text = vp_LookUpType & " LookUp..."

        ZipcodeTableAdapter.Fill(SystemDataSet.Zipcode)
        ZipcodeBindingSource.Sort = "c_zipcode"

        m_TypeIDFilter.Text = Trim(f_ReturnValuesC(11, 1))
        ' Nothing is picked until Select is clicked.
        p_PassValuesC(11, "")
        Call SetFilter()
        m_TypeIDFilter.Focus()

    End Sub

    ''' <summary>
    ''' Shows the active zips, or cities, that start with the search text.
    ''' </summary>
    Private Sub SetFilter()
        Dim cSearchValue As String = Replace(Trim(m_TypeIDFilter.Text), "'", "''") & "%"
        ZipcodeBindingSource.Filter = "(c_active = True AND (c_zipcode LIKE '" & cSearchValue & "' OR c_city LIKE '" & cSearchValue & "'))"
    End Sub

    Private Sub SetSelection()

        If ZipcodeBindingSource.Current Is Nothing Then Exit Sub
        Dim ThisZipRow As DataRow = ZipcodeBindingSource.Current.Row
        p_PassValuesC(11, Trim(ThisZipRow.Item("c_zipcode").ToString))
        p_PassValuesC(12, Trim(ThisZipRow.Item("c_city").ToString))
        p_PassValuesC(13, Trim(ThisZipRow.Item("c_state").ToString))
        p_PassValuesC(14, Trim(ThisZipRow.Item("c_terrcode").ToString))
        p_PassValuesC(15, Trim(ThisZipRow.Item("c_taxcode").ToString))
        p_PassValuesC(16, Trim(ThisZipRow.Item("c_subcity").ToString))
        Me.Close()

    End Sub

    Private Sub CmdCancelEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdCancelEdit.Click
        Me.Close()
    End Sub

    Private Sub CmdApply_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdApply.Click
        SetSelection()
    End Sub

    Private Sub ZipcodeDataGridView_CellDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles ZipcodeDataGridView.CellDoubleClick
        SetSelection()
    End Sub

    Private Sub m_TypeIDFilter_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles m_TypeIDFilter.TextChanged
        Call SetFilter()
    End Sub

End Class
