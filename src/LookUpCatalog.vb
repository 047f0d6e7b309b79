''' <summary>
''' Pick list of the catalogs (Catalog). A c_keyid of three characters is a main catalog; six
''' characters are a sub catalog under the main one its first three name. The caller puts the typed
''' text in p_PassValuesC slot 11. In "SubCatalog" mode the pick comes back as the code (11), the
''' main catalog's name (12) and the sub catalog's name (13, empty for a main catalog); in "SelName"
''' mode slot 11 gets the picked catalog's name. Cancel leaves slot 11 empty, which the callers take
''' as no catalog.
''' </summary>
Public Class LookUpCatalog

    Dim vp_LookUpType As String = ""

    Public Sub ReceiveVars(ByRef cLookUpType As String)

        vp_LookUpType = cLookUpType

    End Sub

    Private Sub Form_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        FormHeader.Text = "Catalog LookUp..."

        CatalogTableAdapter.Fill(SystemDataSet.Catalog)
        CatalogBindingSource.Sort = "c_keyid"

        m_TypeIDFilter.Text = Trim(f_ReturnValuesC(11, 1))
        ' Nothing is picked until Select is clicked.
        p_PassValuesC(11, "")
        p_PassValuesC(12, "")
        p_PassValuesC(13, "")
        Call SetFilter()
        m_TypeIDFilter.Focus()

    End Sub

    ''' <summary>
    ''' Shows the catalogs whose code or name starts with the search text.
    ''' </summary>
    Private Sub SetFilter()
        Dim cSearchValue As String = Replace(Trim(m_TypeIDFilter.Text), "'", "''") & "%"
        CatalogBindingSource.Filter = "(c_keyid LIKE '" & cSearchValue & "' OR c_descrip LIKE '" & cSearchValue & "')"
    End Sub

    Private Sub SetSelection()

        If CatalogBindingSource.Current Is Nothing Then Exit Sub
        Dim cKeyID As String = Trim(CatalogBindingSource.Current("c_keyid").ToString)
        Dim cDescrip As String = Trim(CatalogBindingSource.Current("c_descrip").ToString)
        If vp_LookUpType = "SelName" Then
            p_PassValuesC(11, cDescrip)
            Me.Close()
            Exit Sub
        End If
        p_PassValuesC(11, cKeyID)
        p_PassValuesC(12, cDescrip)
        If Len(cKeyID) > 3 Then
            ' A sub catalog: its own name goes to slot 13 and the main catalog's name to slot 12.
            p_PassValuesC(13, cDescrip)
            p_PassValuesC(12, "")
            For Each ThisCatRow As DataRow In SystemDataSet.Catalog.Rows
                If Trim(ThisCatRow.Item("c_keyid")) = Mid(cKeyID, 1, 3) Then
                    p_PassValuesC(12, Trim(ThisCatRow.Item("c_descrip").ToString))
                    Exit For
                End If
            Next
        End If
        Me.Close()

    End Sub

    Private Sub CmdCancelEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdCancelEdit.Click
        Me.Close()
    End Sub

    Private Sub CmdApply_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdApply.Click
        SetSelection()
    End Sub

    Private Sub CatalogDataGridView_CellDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles CatalogDataGridView.CellDoubleClick
        SetSelection()
    End Sub

    Private Sub m_TypeIDFilter_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles m_TypeIDFilter.TextChanged
        Call SetFilter()
    End Sub

End Class
