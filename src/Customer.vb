''' <summary>
''' Customer file: billing accounts and, below them, the ship-to accounts of the billing account
''' selected, edited in their grids and saved through the TableAdapterManager.
''' </summary>
Public Class Customer

    ''' <summary>
    ''' Holds the load mode set by ReceiveVars; any value other than "ZZ" makes LoadTables use the
    ''' active-only fills.
    ''' </summary>
    Private vp_DoWhat As String = "ZZ"

    ''' <summary>
    ''' "ZZ" (File > Customer File (Global)) loads every account; "CL" (Single) the active ones.
    ''' </summary>
    Public Sub ReceiveVars(ByRef cDoWhat As String)
        vp_DoWhat = cDoWhat
    End Sub

    Private Sub Customer_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Call LoadTables()
    End Sub

    ''' <summary>
    ''' Refills both tables and reapplies both filters. It runs on open and again after every save,
    ''' so after a save the grids show what the database now holds.
    ''' </summary>
    Private Sub LoadTables()
        p_ProGressBar(True, "Retrieving Customer Data........", 2)
        ' Only the exact value "ZZ" loads every account; any other mode, including "CL", loads the
        ' active ones.
        If vp_DoWhat = "ZZ" Then
            Me.BillingTableAdapter.Fill(Me.CustomerDataSet.Billing)
            Me.ShipToTableAdapter.Fill(Me.CustomerDataSet.ShipTo)
        Else
            Me.BillingTableAdapter.FillByActive(Me.CustomerDataSet.Billing, True)
            Me.ShipToTableAdapter.FillByActive(Me.CustomerDataSet.ShipTo, True)
        End If
        p_ProGressBar(False, "Retrieving Customer Data........", 1)
        v_WorkProGressBar.Hide()
        ' The billing filter goes first so that the ship-to filter reads the current billing row
        ' of the filtered list.
        Call SetFilter()
        Call SetShipToFilter()
    End Sub

    ''' <summary>
    ''' Starts-with match on the company box, else on the customer-number box.
    ''' </summary>
    Private Sub SetFilter()
        ' With both boxes empty, the filter only hides a company of exactly XX, since a LIKE
        ' pattern with no wildcard must match the whole value. When both boxes hold text, the
        ' company box wins.
        Dim ValString As String = "(c_company NOT LIKE 'XX')"
        If Not f_IsStringEmpty(m_TypeIDFilter.Text) Then
            ' Doubling quotes keeps a name such as O'Neil from breaking the filter expression. The
            ' trailing % makes it a starts-with match, so "Smi" becomes c_company LIKE 'Smi%'.
            ValString = "(c_company LIKE '" & Trim(m_TypeIDFilter.Text).Replace("'", "''") & "%')"
        ElseIf Not f_IsStringEmpty(m_TypeIDFilterCustNo.Text) Then
            ValString = "(c_custno LIKE '" & Trim(m_TypeIDFilterCustNo.Text).Replace("'", "''") & "%')"
        End If
        Try
            BillingBindingSource.Filter = ValString
        Catch ex As System.Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub m_TypeIDFilter_TextChanged(sender As Object, e As EventArgs) Handles m_TypeIDFilter.TextChanged, m_TypeIDFilterCustNo.TextChanged
        Call SetFilter()
    End Sub

    Private Sub BillingBindingSource_PositionChanged(sender As Object, e As EventArgs) Handles BillingBindingSource.PositionChanged
        Call SetShipToFilter()
    End Sub

    ''' <summary>
    ''' Shows the ship-to accounts of the current billing account only.
    ''' </summary>
    Private Sub SetShipToFilter()
        ' With no current billing account or a null number, the ship-to filter compares against
        ' this fixed literal instead.
        Dim cCustNo As String = "XXZXZX"
        ' When the filter leaves no rows, Position can be -1 and Current cannot be read, so the
        ' bounds are checked first.
        If (BillingBindingSource.Count > 0 AndAlso BillingBindingSource.Position >= 0 AndAlso BillingBindingSource.Position < BillingBindingSource.Count) Then
            If Not IsDBNull(BillingBindingSource.Current("c_custno")) Then cCustNo = BillingBindingSource.Current("c_custno")
        End If
        ShipToBindingSource.Filter = "(c_custno = '" & Trim(cCustNo).Replace("'", "''") & "')"
    End Sub

    ''' <summary>
    ''' Takes the next number from the customer counter and adds an active billing account.
    ''' </summary>
    Private Sub CmdAddNewRec_Click(sender As Object, e As EventArgs) Handles CmdAddNewRec.Click
        Dim NewCustNo As String
        ' The MiscUpdates dialog must close before its result is read from slot 9. A value
        ' beginning with NOGOOD means the counter was missing, and no row is added.
        Using t_MiscUpdates As New MiscUpdates
            t_MiscUpdates.ReceiveVars("CustNo")
            t_MiscUpdates.TopLevel = True
            t_MiscUpdates.ShowDialog()
        End Using
        NewCustNo = f_ReturnValuesC(9, 1)
        If Mid(NewCustNo, 1, 6) = "NOGOOD" Then
            v_Msg = "Counter not found... Check with administrator..."
            v_MsgIcon = 1
            p_GetOkOnly()
            Exit Sub
        End If
        ' Clearing both boxes fires TextChanged, which resets the filter to show every company but
        ' XX. The new row, whose company is empty, then stays in the list where Find can reach it.
        m_TypeIDFilter.Text = ""
        m_TypeIDFilterCustNo.Text = ""
        Dim v_DR As CustomerDataSet.BillingRow = CustomerDataSet.Billing.NewBillingRow()
        ' Text fields start empty, not null: order entry and printing read them as strings.
        p_TextColumnsEmpty(v_DR)
        v_DR.c_custno = NewCustNo
        v_DR.c_company = ""
        v_DR.c_active = True
        v_DR.c_salestax = True
        v_DR.c_taxitem = False
        v_DR.c_prtstate = True
        v_DR.c_crdalert = False
        v_DR.c_autoalert = False
        v_DR.c_lockalert = False
        v_DR.c_crdlimit = 0
        v_DR.c_holddays = 0
        v_DR.c_balance = 0
        v_DR.c_pbalance = 0
        v_DR.c_cbalance = 0
        v_DR.c_dteadded = Date.Now
        v_DR.c_dteupdated = Date.Now
        CustomerDataSet.Billing.Rows.Add(v_DR)
        ' Find returns the row's index in the filtered, sorted list. The grid moves there, and
        ' PositionChanged refilters the ship-to grid to the new number.
        BillingBindingSource.Position = BillingBindingSource.Find("c_custno", NewCustNo)
        BillingDataGridView.Focus()
    End Sub

    ''' <summary>
    ''' Takes the next number from the ship-to counter and adds an active ship-to account for the
    ''' current billing account, starting from its name, address and phone and the logged-on
    ''' warehouse.
    ''' </summary>
    Private Sub CmdAddShipTo_Click(sender As Object, e As EventArgs) Handles CmdAddShipTo.Click
        ' A ship-to account needs a current billing row to copy from, so nothing happens without
        ' one.
        If (BillingBindingSource.Count = 0 OrElse BillingBindingSource.Position < 0 OrElse BillingBindingSource.Position >= BillingBindingSource.Count) Then Exit Sub
        ' Validate and EndEdit commit any edit still open in the billing grid, so the copied
        ' values match what is on screen.
        Me.Validate()
        BillingBindingSource.EndEdit()
        Dim c_Bill As DataRowView = BillingBindingSource.Current
        Dim NewShipNo As String
        Using t_MiscUpdates As New MiscUpdates
            t_MiscUpdates.ReceiveVars("ShipNo")
            t_MiscUpdates.TopLevel = True
            t_MiscUpdates.ShowDialog()
        End Using
        NewShipNo = f_ReturnValuesC(9, 1)
        If Mid(NewShipNo, 1, 6) = "NOGOOD" Then
            v_Msg = "Counter not found... Check with administrator..."
            v_MsgIcon = 1
            p_GetOkOnly()
            Exit Sub
        End If
        Dim v_DR As DataRow = CustomerDataSet.ShipTo.NewRow()
        p_TextColumnsEmpty(v_DR)
        v_DR("c_shipno") = NewShipNo
        v_DR("c_custno") = c_Bill("c_custno")
        For Each cCol As String In New String() {"c_company", "c_addr1", "c_addr2", "c_addr3", "c_addr4", "c_city", "c_state", "c_zip", "c_contact", "c_locphone", "c_tolphone", "c_locfaxphone", "c_mobilephone", "c_email"}
            v_DR(cCol) = c_Bill(cCol)
        Next
        v_DR("c_misc5") = v_CompNo
        v_DR("c_active") = True
        v_DR("c_crdalert") = False
        v_DR("c_dteadded") = Date.Now
        v_DR("c_dteupdated") = Date.Now
        CustomerDataSet.ShipTo.Rows.Add(v_DR)
        ' The new row already carries the current customer number, so the ship-to filter keeps it
        ' visible for Find.
        ShipToBindingSource.Position = ShipToBindingSource.Find("c_shipno", NewShipNo)
        ShipToDataGridView.Focus()
    End Sub

    ''' <summary>
    ''' Every new or changed account needs a company name of at least 3 characters; the sort name
    ''' (number, company) and the update date are set before UpdateAll.
    ''' </summary>
    Private Sub CmdSaveAll_Click(sender As Object, e As EventArgs) Handles CmdSaveAll.Click
        ' Pending grid edits are committed first so that HasChanges and each RowState reflect
        ' them.
        Me.Validate()
        BillingBindingSource.EndEdit()
        ShipToBindingSource.EndEdit()
        If Not CustomerDataSet.HasChanges Then Exit Sub

        ' Deleted rows are skipped, since their field values cannot be read. The first failing
        ' billing row stops the save before any row is stamped, and the grid moves to it.
        For Each c_Row As DataRow In CustomerDataSet.Billing.Rows
            If c_Row.RowState = DataRowState.Added Or c_Row.RowState = DataRowState.Modified Then
                If Not f_IsInputEmpty(c_Row("c_company")) Then
                    v_Msg = "Invalid Input - Must be at least 3 characters long"
                    v_MsgIcon = 3
                    p_GetOkOnly()
                    BillingBindingSource.Position = BillingBindingSource.Find("c_custno", c_Row("c_custno"))
                    Exit Sub
                End If
            End If
        Next
        ' A failing ship-to row also stops the save, but the grid is not moved to it.
        For Each c_Row As DataRow In CustomerDataSet.ShipTo.Rows
            If c_Row.RowState = DataRowState.Added Or c_Row.RowState = DataRowState.Modified Then
                If Not f_IsInputEmpty(c_Row("c_company")) Then
                    v_Msg = "Invalid Input - Must be at least 3 characters long"
                    v_MsgIcon = 3
                    p_GetOkOnly()
                    Exit Sub
                End If
            End If
        Next

        v_Msg = v_SaveMessage
        v_MsgIcon = 3
        ' When the 10th character of the user defaults is "Y", a Yes/No question is asked;
        ' otherwise the save goes ahead as if Yes was answered.
        If Mid(v_UserDefaults, 10, 1) = "Y" Then
            p_GetYesNo()
        Else
            v_ans = "Yes"
        End If
        If v_ans <> "Yes" Then Exit Sub

        For Each c_Row As DataRow In CustomerDataSet.Billing.Rows
            If c_Row.RowState = DataRowState.Added Or c_Row.RowState = DataRowState.Modified Then
                ' For example, number " 1001 " and company "Acme" give "1001,Acme". Mid cuts the
                ' result to 50 characters.
                c_Row("c_selname") = Mid(Trim(c_Row("c_custno")) & "," & Trim(c_Row("c_company")), 1, 50)
                c_Row("c_dteupdated") = Date.Now
            End If
        Next
        For Each c_Row As DataRow In CustomerDataSet.ShipTo.Rows
            If c_Row.RowState = DataRowState.Added Or c_Row.RowState = DataRowState.Modified Then
                c_Row("c_selname") = Mid(Trim(c_Row("c_shipno")) & "," & Trim(c_Row("c_company")), 1, 50)
                c_Row("c_dteupdated") = Date.Now
            End If
        Next

        ' The current customer number is kept because LoadTables refills the grids and the
        ' position would otherwise be lost.
        Dim vl_KeyIDpointer As String = ""
        If (BillingBindingSource.Count > 0 AndAlso BillingBindingSource.Position >= 0 AndAlso BillingBindingSource.Position < BillingBindingSource.Count) Then vl_KeyIDpointer = BillingBindingSource.Current("c_custno")
        Try
            Me.TableAdapterManager.UpdateAll(Me.CustomerDataSet)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
            v_Msg = "All Session changes may have been lost - You should make sure no other user is working in this process..."
            v_MsgIcon = 3
            p_GetOkOnly()
        End Try
        ' LoadTables runs whether or not UpdateAll succeeded, so the grids are refilled from the
        ' database either way.
        Call LoadTables()
        If Not f_IsStringEmpty(vl_KeyIDpointer) Then
            BillingBindingSource.Position = BillingBindingSource.Find("c_custno", vl_KeyIDpointer)
        End If
    End Sub

    Private Sub CmdCancelEdit_Click(sender As Object, e As EventArgs) Handles CmdCancelEdit.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Asks before unsaved changes are dropped, then frees slot 0 for the next customer window.
    ''' </summary>
    Private Sub Customer_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' Edits still open in the grids are committed first so that HasChanges counts them. Only a
        ' "No" answer keeps the form open.
        BillingBindingSource.EndEdit()
        ShipToBindingSource.EndEdit()
        If CustomerDataSet.HasChanges Then
            v_Msg = v_ExitMessage
            v_MsgIcon = 2
            p_GetYesNo()
            If v_ans = "No" Then
                e.Cancel = True
                Exit Sub
            End If
        End If
        v_OpenFormsL(0) = False
        ' Clearing the dataset releases the rows loaded into this form.
        CustomerDataSet.Clear()
    End Sub
End Class
