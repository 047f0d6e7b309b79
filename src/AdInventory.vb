Imports System.Data.Sql
Imports System.Data.SqlClient
Imports System.Drawing.Printing

Partial Public Class AdInventory
    Inherits System.Windows.Forms.Form

    Friend WithEvents DataGridViewTextBoxColumn171 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn172 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn173 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn174 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn175 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn176 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn177 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn178 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn179 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn180 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents c_pouom As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents c_poaltqty As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents c_spare1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents c_spare2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents c_spare3 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents c_spare4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents m_BldMetalImage As System.Windows.Forms.LinkLabel
    Friend WithEvents m_RadioUndoMetal As System.Windows.Forms.RadioButton
    Friend WithEvents m_RadioVendColor As System.Windows.Forms.RadioButton
    Friend WithEvents m_RadioResetLoc As System.Windows.Forms.RadioButton
    Friend WithEvents m_RadioReplaceLoc As System.Windows.Forms.RadioButton
    Friend WithEvents m_RemoveReturnKey As System.Windows.Forms.LinkLabel
    Friend WithEvents C_descripTextBox As System.Windows.Forms.TextBox
    Friend WithEvents m_TotUpdTextBox As System.Windows.Forms.TextBox
    Friend WithEvents m_RemoveReturnKeyVend As System.Windows.Forms.LinkLabel
    Friend WithEvents C_vendnoTextBox As System.Windows.Forms.TextBox
    Friend WithEvents m_RadioVndToCat As System.Windows.Forms.RadioButton
    ''' <summary>
    ''' Three-state selector read by m_TypeIDFilterCustNo_TextChanged: Checked searches c_itemno,
    ''' Indeterminate searches c_vendno and Unchecked searches c_catalog.
    ''' </summary>
    Friend WithEvents m_FilterWhat As System.Windows.Forms.CheckBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents m_To_DateTimePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents m_CheckBoxLastYear As System.Windows.Forms.CheckBox
    Friend WithEvents m_CmdUpPeriods As System.Windows.Forms.Button
    ''' <summary>
    ''' The orders dataset and its adapters sit beside the inventory ones, but CmdSaveAll_Click
    ''' passes only InventoryDataSet to TableAdapterManager.UpdateAll.
    ''' </summary>
    Friend WithEvents OrdersDataSet As EvmeRel.OrdersDataSet
    Friend WithEvents DetailsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DetailsTableAdapter As EvmeRel.OrdersDataSetTableAdapters.DetailsTableAdapter
    Friend WithEvents TableAdapterManagerOrd As EvmeRel.OrdersDataSetTableAdapters.TableAdapterManager
    Friend WithEvents DetailKitTableAdapter As EvmeRel.OrdersDataSetTableAdapters.DetailKitTableAdapter
    Friend WithEvents DetailKitBindingSource As System.Windows.Forms.BindingSource

    Dim m_DataSetClone1 As DataSet               ' Used to set up Clone dataset will be used to initialize binding source filter
    Dim m_DataSetClone2 As DataSet               ' Used to set up Clone dataset will be used to initialize binding source filter
    Dim m_DataTablesUpd As String                ' Defined to hold data tables to be updated
    Dim vp_Waitcnt As Int16 = 0                  ' Rows counted since the last SysTimeOut pause
    Dim vp_WaitcntTimes As Int16 = 1             ' The pause comes every v_WaitMaxCnt * vp_WaitcntTimes rows

    ''' <summary>
    ''' When checked, both inventory filters also require c_warehouse to match the first three
    ''' characters of v_CompNo.
    ''' </summary>
    Friend WithEvents m_WarehouseCheckBox As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' BomKitBindingSource and AdjustBindingSource are narrowed to the current item's rows by
    ''' C_keyidTextBox_TextChanged when m_FilterKit or m_FilterAdjust is checked.
    ''' </summary>
    Friend WithEvents BomKitBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents m_FilterKit As System.Windows.Forms.CheckBox
    Friend WithEvents C_itemnoTextBox As System.Windows.Forms.TextBox
    Friend WithEvents AdjustBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents m_FilterAdjust As System.Windows.Forms.CheckBox
    Friend WithEvents C_warehouseTextBox As System.Windows.Forms.TextBox
    ''' <summary>
    ''' The loader's cloned datasets, worker thread and form reference are set to Nothing in
    ''' All_FormClosing.
    ''' </summary>
    Friend WithEvents LoadDataThreadAD1 As EvmeRel.LoadDataThreadAD
    Friend WithEvents m_RadioZeroOutChkCost As System.Windows.Forms.CheckBox

    ''' <summary>
    ''' Resets the three filter checkboxes to their starting states and then loads every table with
    ''' the "Full" option. Because m_FilterWhat starts Checked, the item-number search box begins by
    ''' searching c_itemno, and warehouse limiting starts off.
    ''' </summary>
    Private Sub AdInventory_Load(ByVal sender As Object, ByVal e As System.EventArgs)
        '========================================================================================================================================================
        ' This form does not accept parameters at load time
        '========================================================================================================================================================
        m_WarehouseCheckBox.CheckState = CheckState.Unchecked
        m_RadioZeroOutChkCost.CheckState = CheckState.Unchecked
        m_FilterWhat.CheckState = CheckState.Checked
        m_DataTablesUpd = "1234567890ABTL"                          ' This is a string of data tables that need to be updated
        Call TrdLoadTables("Full")                                      ' Call SUB to load all of the different tables/views
    End Sub

    ''' <summary>
    ''' Saving is gated in order: the GLUpdates dialog runs modally and is disposed, then the typed
    ''' password is compared with f_ReturnValuesC({25, 1}), and only then is the save confirmation
    ''' shown.
    ''' </summary>
    Private Sub CmdSaveAll_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CmdSaveAll.Click
        '=========================================================================================================================================
        ' This procedure updates the database with all of the changes to the different datasets
        '=========================================================================================================================================
        Using newUpdInvoice As New GLUpdates                                        ' Using destroys class when finished... Without it you have memory leak
            newUpdInvoice.ReceiveVars("GetPassword")
            newUpdInvoice.TopLevel = True
            newUpdInvoice.ShowDialog()
        End Using
        ' Read only after the dialog above has closed.
        Dim v_Pass As String = f_ReturnValuesC(25, 1)
        Dim v_Title As String = "Editer Security"
        Dim v_DefaultResponse As String = ""
        Dim v_Message As String = "Please enter the Admin Editer Password:"
        ' Any mismatch with the stored value shows the error and skips the save entirely, leaving
        ' all in-memory changes pending.
        If (InputBox(v_Message, v_Title, v_DefaultResponse)) <> v_Pass Then
            v_Msg = "Invalid Password... This process requires a unique password for security reasons... Please contact Administrator for that password..." : v_MsgIcon = 3   ' Set error icon
            Call p_GetOkOnly()                                                                                                                                    'Calls SUB that displays system message and shows OKOnly
        Else
            v_Msg = v_SaveMessage : v_MsgIcon = 3  ' Set error icon
            Call p_GetYesNo()                                      ' Calls SUB that displays system message and shows YesNo
            ' Only an exact "Yes" from p_GetYesNo goes on to write to the database.
            If v_ans = "Yes" Then                                  ' If you hit yes then save
                Try
                    ' Validate pushes any value still being typed into a bound control, and
                    ' EndEdit commits the current row's pending edit into InventoryDataSet;
                    ' without both, the last edit would be missing from what UpdateAll sends.
                    Validate()
                    InventoryBindingSource.EndEdit()
                    Call p_ProGressBar(True, "Updating Inventory Data...", 2)
                    ' UpdateAll writes every added, modified and deleted row in InventoryDataSet,
                    ' including rows from CmdAddNewRec_Click and removals from CmdDeleteRec_Click.
                    ' If it throws, the progress calls below are skipped and the catch hides the
                    ' progress bar and shows the message.
                    Me.TableAdapterManager.UpdateAll(Me.InventoryDataSet)
                    Call p_ProGressBar(False, "Retrieving Inventory Data........", 2)
                    Call p_ProGressBar(False, "Retrieving Inventory Data..............", 2)
                    v_WorkProGressBar.Hide()
                Catch ex As Exception
                    v_WorkProGressBar.Hide()
                    MsgBox(ex.Message, MsgBoxStyle.OkOnly Or MsgBoxStyle.Critical)
                End Try
            End If
        End If
    End Sub

    Private Sub CmdAddNewRec_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdAddNewRec.Click
        ' Appends a blank row to the bound list and makes it current; it reaches the database only
        ' through CmdSaveAll_Click.
        InventoryBindingSource.AddNew()
    End Sub

    Private Sub CmdDeleteRec_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdDeleteRec.Click
        'Deletes the record in memory...
        Dim v_del As Boolean = True
        v_Msg = "Are you sure? Delete this record" : v_MsgIcon = 2
        Call p_GetYesNo()                                     'Calls yes no dialogue SUB in main form
        ' Any answer other than exactly "No" goes ahead with the delete.
        If v_ans <> "No" Then                                 'If you answered No then do nothing
            If v_del Then                                     ' Delete record immediate (no UnHook.. All saved at a later date/time in CmdSaveAll click event
                Try                                           ' Handling Exceptions for accessing the database via the DataSet offers a rudimentary level of protection for your Access database.
                    ' If the list has no current row, RemoveCurrent throws and the catch shows the
                    ' message instead.
                    InventoryBindingSource.RemoveCurrent()
                Catch ex As Exception
                    MsgBox(ex.Message, MsgBoxStyle.OkOnly Or MsgBoxStyle.Critical)
                End Try
            End If
        End If
    End Sub

    ''' <summary>
    ''' Filters inventory rows by description prefix, optionally limited to this company's
    ''' warehouse. An empty box applies a show-all filter instead of a LIKE search.
    ''' </summary>
    Private Sub m_TypeIDFilter_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles m_TypeIDFilter.TextChanged
        Try                                                                                         ' Handling Exceptions for accessing the database via the DataSet offers a rudimentary level of protection for your Access database.
            ' The filter is built from the trimmed value, while the box keeps the text as typed.
            Dim v_TrimText As String = Trim(m_TypeIDFilter.Text)
            ' Doubling single quotes keeps the filter expression well formed, and the trailing %
            ' makes a prefix match. For example, typing O'Ne gives c_descrip LIKE 'O''Ne%', which
            ' matches descriptions starting with O'Ne.
            Dim v_FilterText As String = v_TrimText.Replace("'", "''") + "%"
            Dim v_SearchText As String = ""
            Dim v_SearchText2 As String = ""
            ' Mid from position 1 for length 3 takes the first three characters, or the whole
            ' value if it is shorter. No wildcard is added, so the c_warehouse LIKE test needs an
            ' exact match: v_CompNo "ABC12" keeps only warehouse "ABC".
            Dim v_Where2BeginM As String = Mid(v_CompNo, 1, 3)
            If m_WarehouseCheckBox.Checked = True Then
                v_SearchText = "(c_descrip LIKE '" + v_FilterText + "' AND c_warehouse LIKE '" + v_Where2BeginM + "')"
                ' Compares with a fixed literal that has no wildcard, so every row whose c_descrip
                ' differs from it passes; this acts as "show all", narrowed only by the warehouse
                ' clause.
                v_SearchText2 = "(c_descrip NOT LIKE 'XXZXZXZX' AND c_warehouse LIKE '" + v_Where2BeginM + "')"
            Else
                ' With warehouse limiting off, the c_warehouse clause is the same kind of
                ' pass-through comparison, so only the description prefix restricts rows.
                v_SearchText = "(c_descrip LIKE '" + v_FilterText + "' AND c_warehouse NOT LIKE 'XYZ')"
                v_SearchText2 = "(c_descrip NOT LIKE 'XXZXZXZX' AND c_warehouse NOT LIKE 'XYZ')"
            End If

            If v_TrimText = "" Then
                Me.InventoryBindingSource.Filter = v_SearchText2
            Else
                Me.InventoryBindingSource.Filter = v_SearchText
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Same prefix filter as the description box, but the column is chosen by m_FilterWhat's three
    ''' states. The warehouse clause is added the same way, and an empty box falls back to the
    ''' show-all filter.
    ''' </summary>
    Private Sub m_TypeIDFilterCustNo_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles m_TypeIDFilterCustNo.TextChanged
        Try                                                                                             ' Handling Exceptions for accessing the database via the DataSet offers a rudimentary level of protection for your Access database.
            Dim v_TrimText As String = Trim(m_TypeIDFilterCustNo.Text)
            Dim v_FilterText As String = v_TrimText.Replace("'", "''") + "%"
            Dim v_SearchText As String = ""
            Dim v_SearchText2 As String = ""
            Dim v_Where2BeginM As String = Mid(v_CompNo, 1, 3)

            If m_WarehouseCheckBox.Checked = True Then
                v_SearchText2 = "(c_itemno NOT LIKE 'XXZXZXZX' AND c_warehouse LIKE '" + v_Where2BeginM + "')"
            Else
                v_SearchText2 = "(c_itemno NOT LIKE 'XXZXZXZX' AND c_warehouse NOT LIKE 'XYZ')"
            End If

            ' Exactly one of these three state checks matches, so v_SearchText is always set
            ' before it is used below.
            If m_FilterWhat.CheckState = CheckState.Checked Then
                If m_WarehouseCheckBox.Checked = True Then
                    v_SearchText = "(c_itemno LIKE '" + v_FilterText + "' AND c_warehouse LIKE '" + v_Where2BeginM + "')"
                Else
                    v_SearchText = "(c_itemno LIKE '" + v_FilterText + "' AND c_warehouse NOT LIKE 'XYZ')"
                End If
            End If
            If m_FilterWhat.CheckState = CheckState.Indeterminate Then
                If m_WarehouseCheckBox.Checked = True Then
                    v_SearchText = "(c_vendno LIKE '" + v_FilterText + "' AND c_warehouse LIKE '" + v_Where2BeginM + "')"
                Else
                    v_SearchText = "(c_vendno LIKE '" + v_FilterText + "' AND c_warehouse NOT LIKE 'XYZ')"
                End If
            End If
            If m_FilterWhat.CheckState = CheckState.Unchecked Then
                If m_WarehouseCheckBox.Checked = True Then
                    v_SearchText = "(c_catalog LIKE '" + v_FilterText + "' AND c_warehouse LIKE '" + v_Where2BeginM + "')"
                Else
                    v_SearchText = "(c_catalog LIKE '" + v_FilterText + "' AND c_warehouse NOT LIKE 'XYZ')"
                End If
            End If

            ' The test runs on the trimmed text, so a box holding only spaces also shows all rows.
            If v_TrimText = "" Then
                Me.InventoryBindingSource.Filter = v_SearchText2
            Else
                Me.InventoryBindingSource.Filter = v_SearchText
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Runs when C_keyidTextBox changes, but the key is read from C_itemnoTextBox. No % is
    ''' appended, so kit rows need a c_itemkey equal to that item number rather than starting with
    ''' it.
    ''' </summary>
    Private Sub C_keyidTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles C_keyidTextBox.TextChanged
        Dim v_Searchkey As String = C_itemnoTextBox.Text.Replace("'", "''")
        Try                                                                                     ' Handling Exceptions for accessing the database via the DataSet offers a rudimentary level of protection for your Access database.
            Dim v_SearchText As String = ""
            Dim v_SearchText2 As String = ""
            v_SearchText = "(c_itemkey LIKE '" + v_Searchkey + "' AND c_keyid NOT LIKE 'XYZ')"
            v_SearchText2 = "(c_itemkey NOT LIKE 'XXZXZXZX')"
            ' With m_FilterKit unchecked, the pass-through filter leaves every kit row visible
            ' instead of tying the list to the current item.
            If m_FilterKit.Checked = True Then
                Me.BomKitBindingSource.Filter = v_SearchText
            Else
                Me.BomKitBindingSource.Filter = v_SearchText2
            End If

            ' Adjustment rows must match both the item number and the warehouse of the current
            ' inventory row, each exactly, since neither value gets a wildcard.
            Dim v_Searchkey2 As String = C_warehouseTextBox.Text.Replace("'", "''")
            v_SearchText = "(c_itemno LIKE '" + v_Searchkey + "' AND c_warehouse LIKE '" + v_Searchkey2 + "')"
            v_SearchText2 = "(c_itemno NOT LIKE 'XXZXZXZX')"
            ' m_FilterAdjust works independently of m_FilterKit, so one list can follow the
            ' current item while the other shows everything.
            If m_FilterAdjust.Checked = True Then
                Me.AdjustBindingSource.Filter = v_SearchText
            Else
                Me.AdjustBindingSource.Filter = v_SearchText2
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Clearing InventoryDataSet discards every row, including additions, edits and deletions never
    ''' sent by CmdSaveAll_Click. The form's and the loader's dataset clones, worker thread and form
    ''' reference are then set to Nothing.
    ''' </summary>
    Private Sub All_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs)
        '========================================================================================================================================================
        Me.InventoryDataSet.Clear()
        ' !!! This routine checks if dataset has data in it if yes clear it this will normally only happen if Inventory has uncommitted changes. If you don't agree with
        ' discarding those changes then you need to code accordingly...
        If m_DataSetClone1 IsNot Nothing Then m_DataSetClone1 = Nothing
        If m_DataSetClone2 IsNot Nothing Then m_DataSetClone2 = Nothing

        ' Each clone is tested before being set to Nothing, so closing works whether or not the
        ' loader ever filled it.
        If LoadDataThreadAD1.t_DataSetClone1 IsNot Nothing Then LoadDataThreadAD1.t_DataSetClone1 = Nothing
        If LoadDataThreadAD1.t_DataSetClone2 IsNot Nothing Then LoadDataThreadAD1.t_DataSetClone2 = Nothing
        If LoadDataThreadAD1.t_DataSetClone3 IsNot Nothing Then LoadDataThreadAD1.t_DataSetClone3 = Nothing
        If LoadDataThreadAD1.t_DataSetClone4 IsNot Nothing Then LoadDataThreadAD1.t_DataSetClone4 = Nothing

        ' Set to Nothing without a check; any thread object it referred to is no longer reachable
        ' through the loader.
        LoadDataThreadAD1.t_WorkerThread = Nothing
        LoadDataThreadAD1.t_ThisForm = Nothing
        ' Just set pointer = nothing this will deallocate/destroy the context object
    End Sub
End Class
