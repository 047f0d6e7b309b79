''' <summary>
''' Lists open orders for one action and returns the chosen order number through p_PassValuesC slot
''' 10. Call ReceiveVars before the form loads, because Form_Load reads vp_DoWhat to set the title
''' and to decide which rows to hide.
''' </summary>
Public Class OpenOrdList

    ''' <summary>
    ''' Action code set by ReceiveVars: "E", "C", "P" or "A". Any other value leaves the "(Confirm)"
    ''' title and marks no rows in the loop.
    ''' </summary>
    Dim vp_DoWhat As String = ""

    Public Sub ReceiveVars(ByRef cDoWhat As String)

        vp_DoWhat = cDoWhat

    End Sub
    Private Sub Form_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        FormHeader.Text = "Open Orders - (Confirm)"
        ' The warehouse box starts checked, so the first SetFilter limits rows to the user's
        ' warehouse.
        m_SeeOnlyMyWarehouse.CheckState = CheckState.Checked
        If GetChar(v_UsersOptions, 98) = "N" Then m_SeeOnlyMyWarehouse.Enabled = False

        If vp_DoWhat = "P" Then FormHeader.Text = "Open Orders - (Post Shipment)"
        If vp_DoWhat = "E" Then FormHeader.Text = "Open Orders - (Edit)"
        If vp_DoWhat = "A" Then FormHeader.Text = "Open Orders - (Add-On's)"

        p_ProGressBar(True, "Retrieving Open Orders Data...", 3)
        MasterTableAdapter.FillByOpenList(Me.OrdersDataSet.Master, "O")
        p_ProGressBar(False, "Retrieving Open Orders Data...", 2)

        ' Rows are never removed. A row that does not fit the action gets c_statcode "D" in the
        ' DataSet only, and SetFilter's NOT LIKE 'D' clause hides it.
        For Each GRow In Me.OrdersDataSet.Master.Rows
            If vp_DoWhat = "E" Then If Not f_IsThisCharPresent("WBQRC", GRow.c_typeorder) Then GRow.c_statcode = "D"

            If vp_DoWhat = "C" Then If Not f_IsThisCharPresent("WBC", GRow.c_typeorder) Then GRow.c_statcode = "D"

            If vp_DoWhat = "P" Then If Not f_IsThisCharPresent("WBCR", GRow.c_typeorder) Then GRow.c_statcode = "D"

            If vp_DoWhat = "A" Then
                If Not f_IsThisCharPresent("W", GRow.c_typeorder) Then
                    GRow.c_statcode = "D"
                Else
                    ' An add-on needs more than a type match: both c_shipno and c_warehouse must
                    ' equal values from f_ReturnValuesC, or the row is marked "D".
                    If Not GRow.c_shipno = f_ReturnValuesC(16, 1) Or _
                    Not GRow.c_warehouse = f_ReturnValuesC(17, 1) Then GRow.c_statcode = "D"
                End If
            End If
        Next

        p_ProGressBar(False, "Retrieving Open Orders Data...", 1)

        m_TypeIDFilterCustNo.Text = ""
        m_TypeIDFilterName.Text = ""
        m_TypeIDFilterOrderNo.Text = ""
        SetFilter()
        p_ProGressBar(False, "Retrieving Open Orders Data...", 0)
        ' Slot 10 is preset to "NOGOOD", so closing by Cancel leaves that value for the caller.
        ' SetSelection overwrites it.
        p_PassValuesC(10, "NOGOOD")
        v_WorkProGressBar.Hide()
        m_TypeIDFilterOrderNo.Focus()

    End Sub

    ''' <summary>
    ''' Rebuilds the BindingSource filter from scratch. Only one search box is used, taken in order:
    ''' order number, then account number, then name.
    ''' </summary>
    Private Sub SetFilter()
        Dim cWarehouse As String = Mid(v_CompNo, 1, 3)
        ' Unchecked swaps the first three characters of v_CompNo for the pattern "0%".
        If m_SeeOnlyMyWarehouse.CheckState = CheckState.Unchecked Then cWarehouse = "0%"
        Dim cNonAllowedStatus As String = "D"
        Dim vSearchItem As Int16 = 1
        Dim cSearchValue As String = ""
        cSearchValue = Trim(m_TypeIDFilterOrderNo.Text)
        If Len(cSearchValue) = 0 Then
            cSearchValue = Trim(m_TypeIDFilterCustNo.Text)
            vSearchItem = 2
        End If
        If Len(cSearchValue) = 0 Then
            cSearchValue = Trim(m_TypeIDFilterName.Text)
            vSearchItem = 3
        End If
        If Len(cSearchValue) = 0 Then
            vSearchItem = 4
        End If
        ' Single quotes are doubled so they stay inside the filter's string literal, and "%" makes
        ' the search a prefix match. Typing "AB" in the account box gives c_custno LIKE 'AB%'.
        cSearchValue = Replace(EscapeLikeText(cSearchValue), "'", "''") & "%"

        ' This clause applies when all three boxes are blank (vSearchItem 4).
        Dim cSearchString As String = "(c_statcode NOT LIKE '" & cNonAllowedStatus & "' AND " & _
                                       "c_warehouse LIKE '" & cWarehouse & "')"

        If vSearchItem = 1 Then cSearchString = "(c_invno LIKE '" & cSearchValue & "' AND c_statcode NOT LIKE '" & cNonAllowedStatus & "' AND " & _
                                       "c_warehouse LIKE '" & cWarehouse & "')"
        If vSearchItem = 2 Then cSearchString = "(c_custno LIKE '" & cSearchValue & "' AND c_statcode NOT LIKE '" & cNonAllowedStatus & "' AND " & _
                                        "c_warehouse LIKE '" & cWarehouse & "')"
        If vSearchItem = 3 Then cSearchString = "(c_company LIKE '" & cSearchValue & "' AND c_statcode NOT LIKE '" & cNonAllowedStatus & "' AND " & _
                                        "c_warehouse LIKE '" & cWarehouse & "')"
        MasterBindingSource.Filter = cSearchString
        MasterDataGridView.Refresh()
    End Sub

    Private Sub SetSelection()

        ' Cells(1) is the c_invno column, second in the grid's column list, so reordering the
        ' columns changes what is returned.
        If MasterDataGridView.CurrentRow Is Nothing Then Exit Sub
        Dim vSelection As String = MasterDataGridView.CurrentRow.Cells(1).Value
        p_PassValuesC(10, vSelection)
        Me.Close()

    End Sub

    Private Sub CmdCancelEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdCancelEdit.Click
        Me.Close()
    End Sub
    Private Sub MasterDataGridView_RowHeaderMouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellMouseEventArgs) Handles MasterDataGridView.RowHeaderMouseDoubleClick
        SetSelection()
    End Sub

    Private Sub CmdApply_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdApply.Click
        SetSelection()
    End Sub

    Private Sub m_SeeOnlyMyWarehouse_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles m_SeeOnlyMyWarehouse.Click
        Call SetFilter()
    End Sub

    Private Sub AnySearch_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles m_TypeIDFilterOrderNo.TextChanged, m_TypeIDFilterCustNo.TextChanged, m_TypeIDFilterName.TextChanged
        Call SetFilter()
    End Sub

End Class
