''' <summary>
''' Form that loads inventory rows on a worker, filters them by the chosen search column, and shows
''' per-warehouse quantities for the current item. TrdLoadTables starts the load. The worker's
''' events are marshalled to the UI thread, where m_CompleteHandle calls TrdMergeTables. That merge
''' copies rows into InventoryDataSet and then calls SetFilter and SetFilter2.
''' </summary>
Public Class InqOnHand

    ''' <summary>
    ''' Running totals rebuilt from zero by every SetFilter2 call and shown, formatted N2, in the
    ''' four total boxes under the warehouse grid.
    ''' </summary>
    Private vp_TotAvailQty As Decimal
    Private vp_TotOnOrder As Decimal
    Private vp_TotAloc As Decimal
    Private vp_TotOnHand As Decimal
    ''' <summary>
    ''' c_keyid of the row that was current when Refresh was clicked; when not empty, TrdMergeTables
    ''' moves back to that row after reloading.
    ''' </summary>
    Private vp_CurtItem As String = ""
    ''' <summary>
    ''' Keeps SetFilter2 inert until TrdMergeTables has merged the first load; the keyid TextChanged
    ''' event can fire before then.
    ''' </summary>
    Private vp_DontFilter As Boolean = True
    ''' <summary>
    ''' Run mode: "G", "H" or "S". It picks which WhatThread argument slot carries "Inventory", and
    ''' "S" also switches searching from live typing to load-on-leave.
    ''' </summary>
    Private vp_RunType As String = "G"
    ''' <summary>
    ''' Holds the dataset handed back by the worker until TrdMergeTables merges its Inventory table.
    ''' </summary>
    Private m_DataSetClone1 As DataSet
    ''' <summary>
    ''' Flag string read by position. Characters 1-3 get a "y" for the slot that was loaded,
    ''' character 13 is "T" on the first load and "F" on a reload, and character 14 "L" marks a
    ''' load. For example, the G first load turns it into "y23456789012TL".
    ''' </summary>
    Private m_DataTablesUpd As String = "123456789012TL"

    ''' <summary>
    ''' Must be called before the form loads, because InqOnHand_Load reads vp_RunType. The argument
    ''' is only read even though it is passed ByRef.
    ''' </summary>
    Public Sub ReceiveVars(ByRef cRunType As String)
        vp_RunType = cRunType

    End Sub
    Private Sub InqOnHand_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'This program gets called for 3 different resons and will
        'act accordingly.  G= General, H = Home, S = Single

        If v_cThreadRunning(1) = True Then
            ' Thread slot 1 is already busy, so the user is told and this form closes instead of
            ' starting a second load.
            v_Msg = v_ThreadRunMessage
            v_MsgIcon = 1
            p_GetOkOnly()
            Me.Close()
            Exit Sub
        End If

        m_ItemNoRadio.Checked = True
        ' Single mode searches by item number only, so every other search radio is disabled.
        If vp_RunType = "S" Then
            m_DescripRadio.Enabled = False
            m_VPNRadio.Enabled = False
            m_AuxRadio.Enabled = False
            m_LocationRadio.Enabled = False
            m_CatalogRadio.Enabled = False
        End If

        ' Resetting character 13 to "T" makes the first completion take the first-run path in
        ' TrdMergeTables (sort, warehouse code, radio defaults).
        m_DataTablesUpd = "123456789012TL"
        TrdLoadTables()
    End Sub

    ''' <summary>
    ''' Enter in the search box is turned into a Tab, so focus leaves and the Validated handler
    ''' runs; in "S" mode that is what starts the load.
    ''' </summary>
    Private Sub AnyText_EnterKey(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles m_TypeIDFilter.KeyPress
        If e.KeyChar = Chr(13) Then
            e.Handled = True
            Dim cXKey As String = "{TAB}"
            SendTabKey(cXKey)
        End If
    End Sub

    ''' <summary>
    ''' The helper boxes are hidden but stay bound. C_keyidTextBox drives SetFilter2 through its
    ''' TextChanged, and the two WH boxes feed the WIP button.
    ''' </summary>
    Private Sub Form_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Shown
        m_WarehouseCheckBox.Visible = False
        C_keyidTextBox.Visible = False
        C_itemnoTextBox.Visible = False
        C_descripTextBox.Visible = False
        C_itemnoTextBoxWH.Visible = False
        C_keyidTextBoxWH.Visible = False
    End Sub
    ''' <summary>
    ''' Clears the open-form slot 13 and thread slot 1 so other screens can load again. It also
    ''' empties the dataset and drops the form's and the worker's references to the cloned datasets,
    ''' the worker thread and this form.
    ''' </summary>
    Private Sub All_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        'This sub only runs when the form is actually closed by the user or program

        v_OpenFormsL(13) = False
        v_cThreadRunning(1) = False
        Me.InventoryDataSet.Clear()

        If Not m_DataSetClone1 Is Nothing Then
            m_DataSetClone1 = Nothing
        End If

        If Not LoadDataThread1.t_DataSetClone1 Is Nothing Then
            LoadDataThread1.t_DataSetClone1 = Nothing
        End If
        If Not LoadDataThread1.t_DataSetClone2 Is Nothing Then
            LoadDataThread1.t_DataSetClone2 = Nothing
        End If
        If Not LoadDataThread1.t_DataSetClone3 Is Nothing Then
            LoadDataThread1.t_DataSetClone3 = Nothing
        End If
        If Not LoadDataThread1.t_DataSetClone4 Is Nothing Then
            LoadDataThread1.t_DataSetClone4 = Nothing
        End If

        'I rather don't want anything running after the form is closed or is closing
        LoadDataThread1.t_WorkerThread = Nothing
        LoadDataThread1.t_ThisForm = Nothing

    End Sub

    ''' <summary>
    ''' The current key is saved first so it can be re-found after reload. "F" in position 13 makes
    ''' TrdMergeTables skip the first-run resets of sort and radio buttons.
    ''' </summary>
    Private Sub CmdRefresh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdRefresh.Click
        vp_CurtItem = C_keyidTextBox.Text
        If v_cThreadRunning(1) = True Then
            v_Msg = v_ThreadRunMessage
            v_MsgIcon = 1
            p_GetOkOnly()
        Else
            m_DataTablesUpd = "123456789012FL"
            TrdLoadTables()
        End If
    End Sub

    ''' <summary>
    ''' Runs only while the inventory grid is enabled. The branch for the clicked radio unchecks the
    ''' other radios, and SetFilter then rebuilds the filter against the newly chosen column.
    ''' </summary>
    Private Sub AnyRadio_Click(sender As Object, e As EventArgs) Handles m_ItemNoRadio.Click, m_CatalogRadio.Click, m_VPNRadio.Click, m_DescripRadio.Click, m_AuxRadio.Click, m_LocationRadio.Click
        Dim cFieldName As String

        If InventoryDataGridView.Enabled = True Then
            cFieldName = CType(sender, RadioButton).Name
            If cFieldName.StartsWith("m_ItemNoRadio") = True Then 'This allows me to handle it when one radio button (only) is clicked o is turned on.
                m_DescripRadio.Checked = False
                m_VPNRadio.Checked = False
                m_AuxRadio.Checked = False
                m_CatalogRadio.Checked = False
            End If

            If cFieldName.StartsWith("m_DescripRadio") = True Then
                m_ItemNoRadio.Checked = False
                m_VPNRadio.Checked = False
                m_AuxRadio.Checked = False
                m_CatalogRadio.Checked = False
            End If

            If cFieldName.StartsWith("m_VPNRadio") = True Then
                m_ItemNoRadio.Checked = False
                m_DescripRadio.Checked = False
                m_AuxRadio.Checked = False
                m_CatalogRadio.Checked = False
            End If

            If cFieldName.StartsWith("m_AuxRadio") = True Then
                m_ItemNoRadio.Checked = False
                m_DescripRadio.Checked = False
                m_VPNRadio.Checked = False
                m_CatalogRadio.Checked = False
            End If

            If cFieldName.StartsWith("m_CatalogRadio") = True Then
                m_ItemNoRadio.Checked = False
                m_DescripRadio.Checked = False
                m_VPNRadio.Checked = False
                m_AuxRadio.Checked = False
            End If
            SetFilter()
        End If

    End Sub

    ''' <summary>
    ''' In Description mode a trailing space skips filtering. SetFilter trims and writes back the
    ''' text, which would otherwise delete the space just typed and make multi-word searches
    ''' impossible. In "S" mode nothing is filtered while typing.
    ''' </summary>
    Private Sub m_TypeIDFilter_TextChanged(sender As Object, e As EventArgs) Handles m_TypeIDFilter.TextChanged
        'This looks right the first time you look at it but the code must be alitle different.
        'because it is a textbox and all textboxes are finished when you leave (loose) focus
        Dim nLen As Int16 = 0

        If m_DescripRadio.Checked = True Then

            nLen = Len(m_TypeIDFilter.Text)

            If nLen > 0 Then
                If Mid(m_TypeIDFilter.Text, nLen, 1) = " " Then
                    Exit Sub
                End If
            End If
        End If

        If vp_RunType <> "S" Then
            SetFilter()
        End If

    End Sub

    ''' <summary>
    ''' Single mode loads only when focus leaves the box with non-empty text; TrdLoadTables passes
    ''' that text to the loader.
    ''' </summary>
    Private Sub m_TypeIDFilter_Validated(sender As Object, e As EventArgs) Handles m_TypeIDFilter.Validated
        If vp_RunType = "S" Then
            If f_IsStringEmpty(m_TypeIDFilter.Text) = False Then


                m_DataTablesUpd = "123456789012FL"
                TrdLoadTables()
            End If
        End If
    End Sub
    ''' <summary>
    ''' The key box is bound to the inventory row, so this fires whenever the current row changes
    ''' and the warehouse breakdown is recomputed. When f_IsEnull reports a bound box's text, the
    ''' box is set to DBNull.Value.ToString, an empty string.
    ''' </summary>
    Private Sub C_keyidTextBox_TextChanged(sender As Object, e As EventArgs) Handles C_keyidTextBox.TextChanged
        SetFilter2()

        If f_IsEnull(C_altitemsTextBox.Text) Then
            C_altitemsTextBox.Text = DBNull.Value.ToString
        End If

        If f_IsEnull(C_mcwidthTextBox.Text) Then
            C_mcwidthTextBox.Text = DBNull.Value.ToString
        End If

        If f_IsEnull(C_mcheightTextBox.Text) Then
            C_mcheightTextBox.Text = DBNull.Value.ToString
        End If

        If f_IsEnull(C_mcrabbetTextBox.Text) Then
            C_mcrabbetTextBox.Text = DBNull.Value.ToString
        End If

    End Sub

    ''' <summary>
    ''' Builds a DataView filter for the column of the checked radio and applies it to
    ''' InventoryBindingSource. The search is a prefix match: quotes are doubled and "%" is
    ''' appended. For example, O'NEIL gives c_itemno LIKE 'O''NEIL%'. If several radios were somehow
    ''' checked, the last matching block wins.
    ''' </summary>
    Private Sub SetFilter()
        Dim cFieldList As String = ""
        Dim cOtherFieldList As String = ""
        Dim cSearchString As String
        Dim cWarehouse As String
        'Me.InventoryDataGridView.Enabled = True in normal but in single it is true or false

        Try

            ' Writing the trimmed text back raises TextChanged again when trimming changed it,
            ' which re-enters this method once with the already trimmed text.
            m_TypeIDFilter.Text = Trim(m_TypeIDFilter.Text)

            cSearchString = Replace(m_TypeIDFilter.Text, "'", "''") + "%"

            ' First three characters of v_CompNo are the home warehouse code, the same value
            ' TrdMergeTables shows in m_WareHouse.
            cWarehouse = Mid(v_CompNo, 1, 3)

            If m_ItemNoRadio.Checked = True Then

                ' TrdMergeTables checks this hidden box on the first load, so after that the
                ' home-warehouse branch is the one used.
                If m_WarehouseCheckBox.Checked = True Then  'I left this logic incase someone wanted it on
                    cFieldList = "(c_itemno LIKE '" & cSearchString & "' AND c_warehouse LIKE '" & cWarehouse & "')"
                    cOtherFieldList = "(c_itemno NOT LIKE 'XXZXZXZX' AND c_warehouse LIKE '" & cWarehouse & "')"
                Else
                    cFieldList = "(c_itemno LIKE '" & cSearchString & "' AND c_warehouse NOT LIKE 'XYZ')"
                    cOtherFieldList = "(c_itemno NOT LIKE 'XXZXZXZX' AND c_warehouse NOT LIKE 'XYZ')"
                End If
            End If

            If m_VPNRadio.Checked = True Then
                If m_WarehouseCheckBox.Checked = True Then  'I left this logic incase someone wanted it on
                    cFieldList = "(c_vpartno LIKE '" & cSearchString & "' AND c_warehouse LIKE '" & cWarehouse & "')"
                    cOtherFieldList = "(c_vpartno NOT LIKE 'XXZXZXZX' AND c_warehouse LIKE '" & cWarehouse & "')"
                Else
                    cFieldList = "(c_vpartno LIKE '" & cSearchString & "' AND c_warehouse NOT LIKE 'XYZ')"
                    cOtherFieldList = "(c_vpartno NOT LIKE 'XXZXZXZX' AND c_warehouse NOT LIKE 'XYZ')"
                End If
            End If

            If m_AuxRadio.Checked = True Then
                If m_WarehouseCheckBox.Checked = True Then  'I left this logic incase someone wanted it on
                    cFieldList = "(c_auxitemno LIKE '" & cSearchString & "' AND c_warehouse LIKE '" & cWarehouse & "')"
                    cOtherFieldList = "(c_auxitemno NOT LIKE 'XXZXZXZX' AND c_warehouse LIKE '" & cWarehouse & "')"
                Else
                    cFieldList = "(c_auxitemno LIKE '" & cSearchString & "' AND c_warehouse NOT LIKE 'XYZ')"
                    cOtherFieldList = "(c_auxitemno NOT LIKE 'XXZXZXZX' AND c_warehouse NOT LIKE 'XYZ')"
                End If
            End If

            If m_DescripRadio.Checked = True Then
                If m_WarehouseCheckBox.Checked = True Then  'I left this logic incase someone wanted it on
                    cFieldList = "(c_descrip LIKE '" & cSearchString & "' AND c_warehouse LIKE '" & cWarehouse & "')"
                    cOtherFieldList = "(c_descrip NOT LIKE 'XXZXZXZX' AND c_warehouse LIKE '" & cWarehouse & "')"
                Else
                    cFieldList = "(c_descrip LIKE '" & cSearchString & "' AND c_warehouse NOT LIKE 'XYZ')"
                    cOtherFieldList = "(c_descrip NOT LIKE 'XXZXZXZX' AND c_warehouse NOT LIKE 'XYZ')"
                End If
            End If

            If m_CatalogRadio.Checked = True Then
                If m_WarehouseCheckBox.Checked = True Then  'I left this logic incase someone wanted it on
                    cFieldList = "(c_catalog LIKE '" & cSearchString & "' AND c_warehouse LIKE '" & cWarehouse & "')"
                    cOtherFieldList = "(c_catalog NOT LIKE 'XXZXZXZX' AND c_warehouse LIKE '" & cWarehouse & "')"
                Else
                    cFieldList = "(c_catalog LIKE '" & cSearchString & "' AND c_warehouse NOT LIKE 'XYZ')"
                    cOtherFieldList = "(c_catalog NOT LIKE 'XXZXZXZX' AND c_warehouse NOT LIKE 'XYZ')"
                End If
            End If

            If m_LocationRadio.Checked = True Then
                If m_WarehouseCheckBox.Checked = True Then  'I left this logic incase someone wanted it on
                    cFieldList = "(c_location LIKE '" & cSearchString & "' AND c_warehouse LIKE '" & cWarehouse & "')"
                    cOtherFieldList = "(c_location NOT LIKE 'XXZXZXZX' AND c_warehouse LIKE '" & cWarehouse & "')"
                Else
                    cFieldList = "(c_location LIKE '" & cSearchString & "' AND c_warehouse NOT LIKE 'XYZ')"
                    cOtherFieldList = "(c_location NOT LIKE 'XXZXZXZX' AND c_warehouse NOT LIKE 'XYZ')"
                End If
            End If

            ' With no search text, the clause that compares against the fixed text is used, so the
            ' rows are limited by column and warehouse only.
            If m_TypeIDFilter.Text = "" Then
                InventoryBindingSource.Filter = cOtherFieldList
            Else
                InventoryBindingSource.Filter = cFieldList
            End If

        Catch MyException As Exception
            MessageBox.Show(MyException.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Restricts the warehouse grid to rows whose c_itemno equals the current item exactly (no
    ''' "%"), across all warehouses, then totals the visible rows. RowCount is read after the filter
    ''' is set, so only matching rows are summed.
    ''' </summary>
    Private Sub SetFilter2()
        Dim cFieldList As String
        Dim cItemNo As String

        If vp_DontFilter = False Then
            Try

                cItemNo = Trim(C_itemnoTextBox.Text)

                cFieldList = ("(c_itemno LIKE '" & Replace(cItemNo, "'", "''") & "' AND c_warehouse NOT LIKE 'XYZ')")
                WarehouseBindingSource.Filter = cFieldList

                ' The header shows the current item as "number - description".
                FormHeader.Text = cItemNo & " - " & Trim(C_descripTextBox.Text)

                Dim n As Integer
                Dim z As Integer

                Dim dOnHand As Decimal
                Dim dAloc As Decimal
                Dim dOnOrder As Decimal

                n = WarehouseDataGridView.RowCount

                dOnHand = 0.0
                dAloc = 0.0
                dOnOrder = 0.0
                vp_TotAvailQty = 0.0
                vp_TotOnOrder = 0.0
                vp_TotOnHand = 0.0
                vp_TotAloc = 0.0

                For z = 0 To n - 1
                    ' Cells 2, 3 and 5 are OnHand, Allocated and OnOrder in the designer column
                    ' order. A failed TryParse, including a null cell, leaves the value 0, so such
                    ' rows add nothing.
                    Decimal.TryParse(WarehouseDataGridView.Rows(z).Cells(2).Value, dOnHand) 'OnHand
                    Decimal.TryParse(WarehouseDataGridView.Rows(z).Cells(3).Value, dAloc) 'Allocated
                    Decimal.TryParse(WarehouseDataGridView.Rows(z).Cells(5).Value, dOnOrder) 'OnOrder

                    ' On-hand is added to its total before dOnHand is reused to hold available
                    ' (on-hand minus allocated); swapping these lines would total available twice.
                    ' For example, rows 10/4/5 and 3/0/0 give Available cells 6 and 3 and totals
                    ' OnHand 13, Aloc 4, Avail 9, OnOrder 5.
                    vp_TotOnHand = vp_TotOnHand + dOnHand
                    dOnHand = dOnHand - dAloc
                    vp_TotAloc = vp_TotAloc + dAloc

                    ' Cell 4 is the Available column, which is bound to c_reorder, so the computed
                    ' value is written into that grid cell of the bound row.
                    WarehouseDataGridView.Rows(z).Cells(4).Value = dOnHand
                    vp_TotAvailQty = vp_TotAvailQty + dOnHand

                    vp_TotOnOrder = vp_TotOnOrder + dOnOrder
                Next z

                m_TotAvaillQty.Text = vp_TotAvailQty.ToString("N2")
                m_TotOnOrder.Text = vp_TotOnOrder.ToString("N2")
                m_TotAloc.Text = vp_TotAloc.ToString("N2")
                m_TotOnHand.Text = vp_TotOnHand.ToString("N2")
            Catch MyException As System.Exception
                MessageBox.Show(MyException.Message)
            End Try
        End If

    End Sub

    ''' <summary>
    ''' Passes the item and key of the current warehouse-grid row, not the inventory row, to
    ''' InqHostWIP in run type "I". The modal form is disposed when the Using block ends.
    ''' </summary>
    Private Sub CmdWIPButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdWIPButton.Click
        Dim cRunType As String

        Using SharedBOMForm As New InqHostWIP()

            cRunType = "I"
            SharedBOMForm.ReceiveVars(cRunType, C_itemnoTextBoxWH.Text, C_keyidTextBoxWH.Text)
            SharedBOMForm.TopLevel = True

            SharedBOMForm.ShowDialog()   ' Use ShowDialog.
        End Using

    End Sub

    ''' <summary>
    ''' Checking the box replaces the whole filter with discontinued items only and ignores the
    ''' search text. Unchecking it, or any later SetFilter call from typing or a radio click,
    ''' rebuilds the normal filter.
    ''' </summary>
    Private Sub m_DiscCheckBox_Click(sender As Object, e As EventArgs) Handles m_DiscCheckBox.Click
        Dim xvar As String

        If m_DiscCheckBox.CheckState = CheckState.Checked Then
            'use only discontinued
            xvar = "(c_discontinued = True)"
            InventoryBindingSource.Filter = xvar

        Else
            SetFilter()

        End If
    End Sub

    ''' <summary>
    ''' Any call while thread slot 1 is busy closes the form, so callers that must not close
    ''' (Refresh) check the flag first. The bound table is cleared before the worker starts.
    ''' </summary>
    Private Sub TrdLoadTables()

        If v_cThreadRunning(1) = True Then
            v_Msg = v_ThreadRunMessage
            v_MsgIcon = 1
            p_GetOkOnly()
            Me.Close()
            Exit Sub
        End If

        Me.InventoryDataSet.Inventory.Clear()
        If vp_RunType = "G" Then
            ' Sets position 1, 2 or 3 to "y" for the run mode, keeps the first/refresh flag in
            ' position 13 and forces "L" at 14. For example, an H refresh turns "123456789012FL"
            ' into "1y3456789012FL".
            m_DataTablesUpd = "y23456789012" & Mid(m_DataTablesUpd, 13, 1) & "L"
            p_ProGressBar(True, "Loading Inventory Data...", 2)
            LoadDataThread1.WhatThread("InqOnHand", "Inventory", "na", "na", "na", "na", "na",
             "na", "na", "na", "na", "na", "Load")

        End If

        If vp_RunType = "H" Then
            m_DataTablesUpd = "1y3456789012" & Mid(m_DataTablesUpd, 13, 1) & "L"
            p_ProGressBar(True, "Loading Inventory Data...", 2)
            LoadDataThread1.WhatThread("InqOnHand", "na", "Inventory", "na", "na", "na", "na",
             "na", "na", "na", "na", "na", "Load")

        End If

        If vp_RunType = "S" Then
            If f_IsStringEmpty(m_TypeIDFilter.Text) = True Then
            End If
            ' Hands the search text to shared slot 11 so the single-mode load can be limited by
            ' it.
            p_PassValuesC(11, Me.m_TypeIDFilter.Text)
            m_DataTablesUpd = "12y456789012" & Mid(m_DataTablesUpd, 13, 1) & "L"
            p_ProGressBar(True, "Loading Inventory Data...", 2)
            LoadDataThread1.WhatThread("InqOnHand", "na", "na", "Inventory", "na", "na", "na",
             "na", "na", "na", "na", "na", "Load")

        End If

    End Sub
    ''' <summary>
    ''' Delegate with the same signature as the worker's completion event, so BeginInvoke can run
    ''' the handler on the UI thread.
    ''' </summary>
    Private Delegate Sub m_CompleteHandler(ByRef t_CloneName1 As DataSet, ByRef t_CloneName2 As DataSet, ByRef t_CloneName3 As DataSet, ByRef t_CloneName4 As DataSet)
    ''' <summary>
    ''' Runs on the UI thread. Only the first returned dataset is kept; the other three are ignored
    ''' by this form. Thread slot 1 is freed only after the merge has finished.
    ''' </summary>
    Public Sub m_CompleteHandle(ByRef t_CloneName1 As DataSet, ByRef t_CloneName2 As DataSet, ByRef t_CloneName3 As DataSet, ByRef t_CloneName4 As DataSet)
        Dim cFirstRun As Boolean

        If Mid(m_DataTablesUpd, 14, 1) = "L" Then
            m_DataSetClone1 = t_CloneName1

            If Mid(m_DataTablesUpd, 13, 1) = "T" Then
                cFirstRun = True
                TrdMergeTables(cFirstRun)
            Else
                cFirstRun = False
                TrdMergeTables(cFirstRun)
            End If
        End If
        v_cThreadRunning(1) = False

    End Sub
    Private Delegate Sub m_ErrorHandler(ByRef t_TableName As String)
    ''' <summary>
    ''' Frees the thread slot and hides the progress bar before the message, because this form
    ''' closes afterwards.
    ''' </summary>
    Public Sub m_ErrorHandle(ByRef t_TableName As String)

        v_cThreadRunning(1) = False
        v_WorkProGressBar.Hide()

        v_Msg = "Error trying to load table - " & Trim(t_TableName) & vbNewLine &
        "This program will be closed..."
        v_MsgIcon = 1
        p_GetOkOnly()
        Me.Close()
    End Sub

    Private Delegate Sub m_ProgressBarHandler(ByVal t_Title As String)
    ''' <summary>
    ''' Updates the shared progress bar text only.
    ''' </summary>
    Public Sub m_ProgressBarHandle(ByVal t_Title As String)
        p_ProGressBar(False, t_Title, 0)
    End Sub

    Private Delegate Sub m_CancelHandler()
    ''' <summary>
    ''' Frees the thread slot, hides the progress bar, tells the user the load was cancelled and
    ''' then closes the form.
    ''' </summary>
    Public Sub m_CancelHandle()

        v_cThreadRunning(1) = False
        v_WorkProGressBar.Hide()

        v_Msg = "This operation has been cancelled..." & vbNewLine &
        "This program will be closed..."
        v_MsgIcon = 1
        p_GetOkOnly()
        Me.Close()
    End Sub

    ''' <summary>
    ''' The worker raises these events on its own thread. BeginInvoke queues each handler to the UI
    ''' thread without blocking the worker, so controls and the bound dataset are touched only from
    ''' the UI thread.
    ''' </summary>
    Private Sub LoadDataThread1_LoadDataSetComplete(ByRef t_CloneName1 As DataSet, ByRef t_CloneName2 As DataSet, ByRef t_CloneName3 As DataSet, ByRef t_CloneName4 As DataSet) Handles LoadDataThread1.LoadDataSetComplete
        'This is called from the above thread
        Me.BeginInvoke(New m_CompleteHandler(AddressOf m_CompleteHandle), t_CloneName1, t_CloneName2, t_CloneName3, t_CloneName4)
    End Sub

    Private Sub LoadDataThread1_LoadDataSetError(ByRef t_TableName As String) Handles LoadDataThread1.LoadDataSetError
        'This is called from the above thread
        Me.BeginInvoke(New m_ErrorHandler(AddressOf m_ErrorHandle), t_TableName)
    End Sub

    Private Sub LoadDataThread1_UpdProgressBar(t_Title As String) Handles LoadDataThread1.UpdProgressBar
        'This is called from the above thread
        Me.BeginInvoke(New m_ProgressBarHandler(AddressOf m_ProgressBarHandle), t_Title)
    End Sub
    Private Sub LoadDataThread1_LoadDataSetCancel() Handles LoadDataThread1.LoadDataSetCancel
        'This is called from the above thread
        Me.BeginInvoke(New m_CancelHandler(AddressOf m_CancelHandle))
    End Sub
    ''' <summary>
    ''' Merges the worker's rows into the bound table whenever one of positions 1-3 is "y", which
    ''' TrdLoadTables always sets. It then restores the saved position, clears single-mode text and
    ''' rebuilds both filters.
    ''' </summary>
    Private Sub TrdMergeTables(ByRef cFirstRun As Boolean)

        p_ProGressBar(False, "Finalizing Inventory Load...", 0)

        If Mid(m_DataTablesUpd, 1, 1) = "y" Or Mid(m_DataTablesUpd, 2, 1) = "y" Or Mid(m_DataTablesUpd, 3, 1) = "y" Then

            Me.InventoryDataSet.Inventory.Merge(m_DataSetClone1.Tables("Inventory"))
            ' The clone's rows are cleared once merged so the copy does not keep a second set of
            ' rows in memory.
            m_DataSetClone1.Tables("Inventory").Clear()
            InventoryDataGridView.Refresh()

        End If

        p_ProGressBar(False, "Completed Process......", 0)
        If cFirstRun = True Then
            InventoryBindingSource.Sort = "c_itemno ASC"
            WarehouseBindingSource.Sort = "c_warehouse ASC"
            m_WareHouse.Text = Mid(v_CompNo, 1, 3)

            m_ItemNoRadio.Checked = True
            m_DescripRadio.Checked = False
            m_VPNRadio.Checked = False
            m_AuxRadio.Checked = False
            m_CatalogRadio.Checked = False
            ' Checking the hidden box makes SetFilter limit searches to the home warehouse from
            ' here on.
            m_WarehouseCheckBox.CheckState = CheckState.Checked

        End If
        If Not f_IsStringEmpty(vp_CurtItem) Then
            ' Find returns the index of the row with the saved key in the current sorted list, so
            ' the user lands back on the same item after Refresh.
            InventoryBindingSource.Position = InventoryBindingSource.Find("c_keyid", vp_CurtItem)
        End If

        If vp_RunType = "S" Then
            ' Clearing the text raises TextChanged, but "S" mode does not filter there. SetFilter
            ' then sees empty text and shows every row this load returned.
            m_TypeIDFilter.Text = ""
        End If
        SetFilter()
        ' The flag is cleared after SetFilter has settled the current inventory row, so this first
        ' SetFilter2 call totals the right item.
        vp_DontFilter = False
        SetFilter2()
        m_TypeIDFilter.Focus()

        v_WorkProGressBar.Hide()

    End Sub
End Class
