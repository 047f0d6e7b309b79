''' <summary>
''' Vendor file: the vendors in a grid, saved through the TableAdapterManager.
''' </summary>
Public Class Vendor

    ''' <summary>
    ''' Fills the whole Vendor table before the filter is applied, so the grid opens already
    ''' narrowed whenever the filter box holds text.
    ''' </summary>
    Private Sub Vendor_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.VendorTableAdapter.Fill(Me.InventoryDataSet.Vendor)
        Call SetFilter()
    End Sub

    Private Sub SetFilter()
        ' With the box blank the pattern has no wildcard, so LIKE compares the whole name and
        ' hides only a company named exactly XX.
        Dim ValString As String = "(c_company NOT LIKE 'XX')"
        If Not f_IsStringEmpty(m_TypeIDFilter.Text) Then
            ' Typed text becomes a starts-with match, and each single quote is doubled so it stays
            ' inside the literal: O'Brien gives (c_company LIKE 'O''Brien%').
            ValString = "(c_company LIKE '" & Trim(m_TypeIDFilter.Text).Replace("'", "''") & "%')"
        End If
        ' If the binding source cannot parse the expression, it throws here and only the message
        ' is shown.
        Try
            VendorBindingSource.Filter = ValString
        Catch ex As System.Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub m_TypeIDFilter_TextChanged(sender As Object, e As EventArgs) Handles m_TypeIDFilter.TextChanged
        Call SetFilter()
    End Sub

    ''' <summary>
    ''' Takes the next number from the vendor counter and adds an active vendor.
    ''' </summary>
    Private Sub CmdAddNewRec_Click(sender As Object, e As EventArgs) Handles CmdAddNewRec.Click
        Dim NewVendNo As String
        Using t_MiscUpdates As New MiscUpdates
            t_MiscUpdates.ReceiveVars("VendNo")
            t_MiscUpdates.TopLevel = True
            t_MiscUpdates.ShowDialog()
        End Using
        ' The new number is read back from the shared values after the dialog has closed. A value
        ' starting with NOGOOD means no counter was found, and no row is added.
        NewVendNo = f_ReturnValuesC(9, 1)
        If Mid(NewVendNo, 1, 6) = "NOGOOD" Then
            v_Msg = "Counter not found... Check with administrator..."
            v_MsgIcon = 1
            p_GetOkOnly()
            Exit Sub
        End If
        ' Clearing the box fires TextChanged, which resets the filter. The new row, whose company
        ' is still empty, is then in view for Find below.
        m_TypeIDFilter.Text = ""
        Dim v_DR As DataRow = InventoryDataSet.Vendor.NewRow()
        ' Text fields start empty, not null: PO printing reads them as strings.
        p_TextColumnsEmpty(v_DR)
        v_DR("c_vendno") = NewVendNo
        v_DR("c_company") = ""
        v_DR("c_active") = True
        v_DR("c_dteadded") = Date.Now
        v_DR("c_dteupdated") = Date.Now
        InventoryDataSet.Vendor.Rows.Add(v_DR)
        ' Find returns the row's index within the filtered view, and setting Position to it moves
        ' the grid to the new vendor.
        VendorBindingSource.Position = VendorBindingSource.Find("c_vendno", NewVendNo)
        VendorDataGridView.Focus()
    End Sub

    Private Sub CmdSaveAll_Click(sender As Object, e As EventArgs) Handles CmdSaveAll.Click
        ' Validate and EndEdit first push any pending grid edit into its row, so HasChanges and
        ' each RowState include it.
        Me.Validate()
        VendorBindingSource.EndEdit()
        If Not InventoryDataSet.HasChanges Then Exit Sub
        ' Deleted rows are passed over before any field is read. The first added or modified
        ' vendor whose trimmed company is blank, shorter than 3 characters or holds a control
        ' character stops the save and is selected.
        For Each c_Row As DataRow In InventoryDataSet.Vendor.Rows
            If c_Row.RowState = DataRowState.Added Or c_Row.RowState = DataRowState.Modified Then
                If Not f_IsInputEmpty(c_Row("c_company")) Then
                    v_Msg = "Invalid Input - Must be at least 3 characters long"
                    v_MsgIcon = 3
                    p_GetOkOnly()
                    VendorBindingSource.Position = VendorBindingSource.Find("c_vendno", c_Row("c_vendno"))
                    Exit Sub
                End If
            End If
        Next
        v_Msg = v_SaveMessage
        v_MsgIcon = 3
        p_GetYesNo()
        If v_ans <> "Yes" Then Exit Sub
        For Each c_Row As DataRow In InventoryDataSet.Vendor.Rows
            If c_Row.RowState = DataRowState.Added Or c_Row.RowState = DataRowState.Modified Then
                ' Joins the trimmed number and company with a comma, cut to 50 characters: V001
                ' and Acme Supply give V001,Acme Supply.
                c_Row("c_selname") = Mid(Trim(c_Row("c_vendno")) & "," & Trim(c_Row("c_company")), 1, 50)
                c_Row("c_dteupdated") = Date.Now
            End If
        Next
        Try
            Me.TableAdapterManager.UpdateAll(Me.InventoryDataSet)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
            v_Msg = "All Session changes may have been lost - You should make sure no other user is working in this process..."
            v_MsgIcon = 3
            p_GetOkOnly()
        End Try
        ' Refills the table after every confirmed save, whether UpdateAll succeeded or raised.
        Me.VendorTableAdapter.Fill(Me.InventoryDataSet.Vendor)
    End Sub

    Private Sub CmdCancelEdit_Click(sender As Object, e As EventArgs) Handles CmdCancelEdit.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' The Cancel button and the window's close box both end up here. Answering No keeps the form
    ''' open; any other answer lets it close without saving.
    ''' </summary>
    Private Sub Vendor_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        VendorBindingSource.EndEdit()
        If InventoryDataSet.HasChanges Then
            v_Msg = v_ExitMessage
            v_MsgIcon = 2
            p_GetYesNo()
            If v_ans = "No" Then
                e.Cancel = True
                Exit Sub
            End If
        End If
    End Sub
End Class
