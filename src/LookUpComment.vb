''' <summary>
''' Pick list of stock comments, kept as active level-2 rows of the Misc LookUp table (LookUp1):
''' c_typeid "20" for "Comment" and "21" for "Width/Height/Rabbet" (the sizes the inventory
''' screen's measurement buttons take). The callers empty p_PassValuesC slot 5 and read the picked
''' text (c_selname) back from it; Cancel leaves it empty.
''' </summary>
Public Class LookUpComment

    ''' <summary>
    ''' The kind of comment asked for, set by ReceiveVars before the form loads.
    ''' </summary>
    Dim vp_LookUpType As String = ""
    Dim vp_TypeID As String = "20"

    Public Sub ReceiveVars(ByRef cLookUpType As String)

        vp_LookUpType = cLookUpType

    End Sub

    Private Sub Form_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        FormHeader.Text = vp_LookUpType & " LookUp..."
        If vp_LookUpType = "Width/Height/Rabbet" Then vp_TypeID = "21"

        LookUp1TableAdapter.Fill(SystemDataSet.LookUp1)
        LookUp1BindingSource.Sort = "c_selname"

        m_TypeIDFilter.Text = Trim(f_ReturnValuesC(5, 1))
        ' Nothing is picked until Select is clicked.
        p_PassValuesC(5, "")
        Call SetFilter()
        m_TypeIDFilter.Focus()

    End Sub

    ''' <summary>
    ''' Shows the comments of this kind that start with the search text.
    ''' </summary>
    Private Sub SetFilter()
        Dim cSearchValue As String = Replace(Trim(m_TypeIDFilter.Text), "'", "''") & "%"
        LookUp1BindingSource.Filter = "(c_active = True AND c_typeid = '" & vp_TypeID & "' AND c_level = '2' AND c_selname LIKE '" & cSearchValue & "')"
    End Sub

    Private Sub SetSelection()

        If LookUp1BindingSource.Current Is Nothing Then Exit Sub
        Dim vSelection As String = Trim(LookUp1BindingSource.Current("c_selname").ToString)
        p_PassValuesC(5, vSelection)
        Me.Close()

    End Sub

    Private Sub CmdCancelEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdCancelEdit.Click
        Me.Close()
    End Sub

    Private Sub CmdApply_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdApply.Click
        SetSelection()
    End Sub

    Private Sub LookUp1DataGridView_CellDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles LookUp1DataGridView.CellDoubleClick
        SetSelection()
    End Sub

    Private Sub m_TypeIDFilter_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles m_TypeIDFilter.TextChanged
        Call SetFilter()
    End Sub

End Class
