''' <summary>
''' Pick list over one kind of LookUp2 code (active level-2 rows of one c_typeid): "Salesman" (02),
''' "Territory" (03), "Route" (04) and "Location" (05). The caller puts the typed text in
''' p_PassValuesC slot 5 and reads the pick back from the same slot; the typed text starts the
''' search filter. Cancel leaves slot 5 empty, which the callers write back as a blank code.
''' </summary>
Public Class LookUp2Sel

    ''' <summary>
    ''' The kind of code asked for, set by ReceiveVars before the form loads.
    ''' </summary>
    Dim vp_LookUpType As String = ""
    Dim vp_TypeID As String = ""
    ''' <summary>
    ''' Routes and locations are 5-character codes kept in c_codeid5; the others use c_codeid.
    ''' </summary>
    Dim vp_CodeColumn As String = "c_codeid"

    Public Sub ReceiveVars(ByRef cLookUpType As String)

        vp_LookUpType = cLookUpType

    End Sub

    Private Sub Form_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        FormHeader.Text = vp_LookUpType & " LookUp..."

        If vp_LookUpType = "Salesman" Then vp_TypeID = "02"
        If vp_LookUpType = "Territory" Then vp_TypeID = "03"
        If vp_LookUpType = "Route" Then vp_TypeID = "04"
        If vp_LookUpType = "Location" Then vp_TypeID = "05"
        If vp_TypeID = "04" Or vp_TypeID = "05" Then vp_CodeColumn = "c_codeid5"
        DataGridViewTextBoxColumn1.Visible = (vp_CodeColumn = "c_codeid")
        DataGridViewTextBoxColumn2.Visible = (vp_CodeColumn = "c_codeid5")

        LookUp2TableAdapter.FillByTypeID(SystemDataSet.LookUp2, vp_TypeID, "2", True)
        LookUp2BindingSource.Sort = "c_selname"

        m_TypeIDFilter.Text = Trim(f_ReturnValuesC(5, 1))
        ' Nothing is picked until Select is clicked.
        p_PassValuesC(5, "")
        Call SetFilter()
        m_TypeIDFilter.Focus()

    End Sub

    ''' <summary>
    ''' Shows the rows whose code or name starts with the search text.
    ''' </summary>
    Private Sub SetFilter()
        Dim cSearchValue As String = Replace(Trim(m_TypeIDFilter.Text), "'", "''") & "%"
        LookUp2BindingSource.Filter = "(" & vp_CodeColumn & " LIKE '" & cSearchValue & "' OR c_selname LIKE '" & cSearchValue & "')"
    End Sub

    Private Sub SetSelection()

        If LookUp2BindingSource.Current Is Nothing Then Exit Sub
        Dim vSelection As String = Trim(LookUp2BindingSource.Current(vp_CodeColumn).ToString)
        p_PassValuesC(5, vSelection)
        Me.Close()

    End Sub

    Private Sub CmdCancelEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdCancelEdit.Click
        Me.Close()
    End Sub

    Private Sub CmdApply_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdApply.Click
        SetSelection()
    End Sub

    Private Sub LookUp2DataGridView_CellDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles LookUp2DataGridView.CellDoubleClick
        SetSelection()
    End Sub

    Private Sub m_TypeIDFilter_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles m_TypeIDFilter.TextChanged
        Call SetFilter()
    End Sub

End Class
