Imports Microsoft.VisualBasic
''' <summary>
''' Lists lost sales for a date range and totals the rows left after filtering. Base_Load sets the
''' header, a default one-year range and the Type filter column, then starts a background load
''' through LoadDataThreadRpt1 unless thread slot 1 is busy. The loader's events arrive on its own
''' thread and are passed with BeginInvoke to UI-thread handlers. On completion, the loaded copy is
''' merged into OrdersDataSet, the filter and totals are applied, and vp_InputHasChg is set so later
''' filter input takes effect. An error or cancel closes the form. ReceiveVars must run before the
''' form loads, because Base_Load reads what it stores.
''' </summary>
Public Class InqLostSales
    Private vp_CustNoKey As String = ""
    Private vp_ItemNoKey As String = ""
    Private vp_ReportType As String = ""
    Private vp_CallDescrip As String = ""
    ''' <summary>
    ''' Stays False until the first merge finishes, so the filter handlers do nothing while the
    ''' table is empty or still loading.
    ''' </summary>
    Private vp_InputHasChg As Boolean = False
    Dim m_DataSetClone1 As DataSet
    Dim m_DataSetClone2 As DataSet
    ''' <summary>
    ''' Read by position: character 1 "y" means merge the LostSales copy, character 13 "T" marks a
    ''' first run, and character 14 "L" lets the completion handler merge at all.
    ''' </summary>
    Dim m_DataTablesUpd As String = "123456789012TL"

    Public Sub ReceiveVars(ByRef cReportType As String, ByRef cCustNoKey As String, ByRef cItemNoKey As String, ByRef cDescrip As String)
        vp_ReportType = cReportType
        vp_CustNoKey = cCustNoKey
        vp_ItemNoKey = cItemNoKey
        vp_CallDescrip = cDescrip
        Call p_PassValuesC(10, vp_ReportType)
        Call p_PassValuesC(11, vp_CustNoKey)
        Call p_PassValuesC(12, vp_ItemNoKey)
    End Sub

    Private Sub Base_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        p_GridCopyKeys(LostSalesDataGridView)
        FormHeader.Text = "All Detail Lost Sales"
        ' "C" puts the customer key in the header and "I" the trimmed item key; any other value
        ' keeps the all-sales header.
        Select Case vp_ReportType
            Case "C"
                FormHeader.Text = "Detail Lost Sales - " & vp_CustNoKey & ", " & vp_CallDescrip
            Case "I"
                FormHeader.Text = "Detail Lost Sales - " & Trim(vp_ItemNoKey) & ", " & vp_CallDescrip
        End Select

        ' The Date values go to Value (Mono's picker parses Text only in its display format), giving a range from 365
        ' days ago up to now.
        LostSalesFromDateTimePicker.Value = System.DateTime.Now.AddDays(-365)
        LostSalesToDateTimePicker.Value = System.DateTime.Now

        m_RadioItemNo.Checked = False
        m_RadioReason.Checked = False
        m_RadioType.Checked = True
        m_RadioTypeSale.Checked = False
        m_RadioWarehouse.Checked = False

        ' Another load holding slot 1 makes the form close without loading; the complete, error
        ' and cancel handlers clear the flag.
        If v_cThreadRunning(1) = True Then
            v_Msg = v_ThreadRunMessage
            v_MsgIcon = 1
            Call p_GetOkOnly()
            Me.Close()
            Exit Sub
        Else
            ' Character 13 is "T" here, so the first completion passes True to TrdMergeTables.
            m_DataTablesUpd = "123456789012TL"

            Call TrdLoadTables()
        End If

    End Sub
    Private Sub LostSalesItemNoFilter_TextChanged(sender As System.Object, e As System.EventArgs) Handles LostSalesItemNoFilter.TextChanged
        If vp_InputHasChg = True Then
            Call LostSalesSetFilter()
        End If
    End Sub

    ''' <summary>
    ''' Builds a BindingSource filter and re-totals the visible rows. The text is trimmed, single
    ''' quotes are doubled so they cannot end the literal, and "%" is added for a prefix match: "AB"
    ''' with Type checked gives c_type LIKE 'AB%'. With no radio checked, c_itemno is matched.
    ''' </summary>
    Private Sub LostSalesSetFilter()
        Dim v_VariableDTime1 As Date
        Dim v_VariableDTime2 As Date
        Dim v_cLookAhead_Itemno As String
        Dim v_cFilterString As String
        Dim v_cFilterString2 As String
        Dim v_TotSalesAmt As Decimal
        Dim v_TotSalesQty As Decimal
        Dim v_LineSalesAmt As Decimal
        Dim v_LineSalesQty As Decimal
        v_VariableDTime1 = f_ReturnFilterDateTimes(True, LostSalesFromDateTimePicker.Value)
        v_VariableDTime2 = f_ReturnFilterDateTimes(False, LostSalesToDateTimePicker.Value)
        v_cLookAhead_Itemno = Replace(EscapeLikeText(Trim(LostSalesItemNoFilter.Text)), "'", "''") & "%"
        ' Both date bounds come from f_ReturnFilterDateTimes and are joined into the string
        ' through the default Date-to-text conversion.
        v_cFilterString = "(c_itemno LIKE '" & v_cLookAhead_Itemno & "' AND c_dtelost >= '" & v_VariableDTime1 & "' AND c_dtelost <= '" & v_VariableDTime2 & "')"
        v_cFilterString2 = "(c_dtelost >= '" & v_VariableDTime1 & "' AND c_dtelost <= '" & v_VariableDTime2 & "')"
        If m_RadioReason.Checked = True Then
            v_cFilterString = "(c_reason LIKE '" & v_cLookAhead_Itemno & "' AND c_dtelost >= '" & v_VariableDTime1 & "' AND c_dtelost <= '" & v_VariableDTime2 & "')"
        End If
        If m_RadioType.Checked = True Then
            v_cFilterString = "(c_type LIKE '" & v_cLookAhead_Itemno & "' AND c_dtelost >= '" & v_VariableDTime1 & "' AND c_dtelost <= '" & v_VariableDTime2 & "')"
        End If
        If m_RadioTypeSale.Checked = True Then
            v_cFilterString = "(c_typesale LIKE '" & v_cLookAhead_Itemno & "' AND c_dtelost >= '" & v_VariableDTime1 & "' AND c_dtelost <= '" & v_VariableDTime2 & "')"
        End If
        If m_RadioWarehouse.Checked = True Then
            v_cFilterString = "(c_warehouse LIKE '" & v_cLookAhead_Itemno & "' AND c_dtelost >= '" & v_VariableDTime1 & "' AND c_dtelost <= '" & v_VariableDTime2 & "')"
        End If

        ' Empty or blank text filters on the dates only, whichever column is chosen.
        If Trim(LostSalesItemNoFilter.Text) = "" Then
            LostSalesBindingSource.Filter = v_cFilterString2
        Else
            LostSalesBindingSource.Filter = v_cFilterString
        End If

        v_TotSalesAmt = 0
        v_TotSalesQty = 0
        v_LineSalesAmt = 0
        v_LineSalesQty = 0
        ' Cells 8 and 11 are found by position and are the LostQty and Amount columns, so
        ' reordering the grid columns changes what is summed. A failed parse sets the line value
        ' to 0, so empty cells add nothing; rows of 2 and 3.5 show 5.50.
        For x = 0 To LostSalesDataGridView.RowCount - 1
            Decimal.TryParse(LostSalesDataGridView.Rows(x).Cells(8).Value, v_LineSalesQty)
            Decimal.TryParse(LostSalesDataGridView.Rows(x).Cells(11).Value, v_LineSalesAmt)
            v_TotSalesQty = v_TotSalesQty + v_LineSalesQty
            v_TotSalesAmt = v_TotSalesAmt + v_LineSalesAmt
        Next

        m_TotSalesAmtLost.Text = v_TotSalesAmt.ToString("N2")
        m_TotSalesQtyLost.Text = v_TotSalesQty.ToString("N2")
    End Sub

    Private Sub LostSalesCmdSetFilter_Click(sender As System.Object, e As System.EventArgs) Handles LostSalesCmdSetFilter.Click
        If vp_InputHasChg = True Then
            Call LostSalesSetFilter()
        End If
    End Sub
    ''' <summary>
    ''' Turns "123456789012TL" into "y23456789012TL", keeping characters 13 and 14, so the merge
    ''' step takes the LostSales copy.
    ''' </summary>
    Private Sub TrdLoadTables()
        OrdersDataSet.LostSales.Clear()
        m_DataTablesUpd = "y23456789012" & Mid(m_DataTablesUpd, 13, 1) & "L"
        Call p_ProGressBar(True, "Loading Lost Sales Data...", 2)
        LoadDataThreadRpt1.WhatThread("LostSales", "LostSales", "na", "na", "na", "na", "na", "na", "na", "na", "na", "na", "Load")
    End Sub
    ''' <summary>
    ''' Runs on the UI thread. Only the first data set is used, and slot 1 is released after the
    ''' merge.
    ''' </summary>
    Private Sub m_CompleteHandle(ByRef t_CloneName1 As DataSet, ByRef t_CloneName2 As DataSet, ByRef t_CloneName3 As DataSet, ByRef t_CloneName4 As DataSet)
        If Mid(m_DataTablesUpd, 14, 1) = "L" Then
            m_DataSetClone1 = t_CloneName1
            If Mid(m_DataTablesUpd, 13, 1) = "T" Then
                Dim cFirstRun As Boolean = True
                Call TrdMergeTables(cFirstRun)
            Else
                Dim cFirstRun As Boolean = False
                Call TrdMergeTables(cFirstRun)
            End If
        End If

        v_cThreadRunning(1) = False
    End Sub
    ''' <summary>
    ''' Releases slot 1 and hides the progress bar before the message, so the form can close.
    ''' </summary>
    Private Sub m_ErrorHandle(ByRef t_TableName As String)
        v_cThreadRunning(1) = False
        v_WorkProGressBar.Hide()
        v_Msg = "Error trying to load table - " & Trim(t_TableName) & vbNewLine & "This program will be closed..."
        v_MsgIcon = 1
        Call p_GetOkOnly()
        Me.Close()
    End Sub
    Private Sub m_ProgressBarHandle(ByVal t_Title As String)
        Call p_ProGressBar(False, t_Title, 0)
    End Sub
    ''' <summary>
    ''' Same steps as the error path, with a cancel message.
    ''' </summary>
    Private Sub m_CancelHandle()
        v_cThreadRunning(1) = False
        v_WorkProGressBar.Hide()
        v_Msg = "This operation has been cancelled..." & vbNewLine & "This program will be closed..."
        v_MsgIcon = 1
        Call p_GetOkOnly()
        Me.Close()
    End Sub
    ''' <summary>
    ''' The loader raises this on its worker thread; BeginInvoke queues the handler on the UI thread
    ''' without blocking the worker, because the bound data set and the controls belong to the UI
    ''' thread.
    ''' </summary>
    Private Sub LoadDataThread1_LoadDataSetComplete(ByRef t_CloneName1 As DataSet, ByRef t_CloneName2 As DataSet, ByRef t_CloneName3 As DataSet, ByRef t_CloneName4 As DataSet) Handles LoadDataThreadRpt1.LoadDataSetComplete
        Me.BeginInvoke(New m_CompleteHandler(AddressOf m_CompleteHandle), t_CloneName1, t_CloneName2, t_CloneName3, t_CloneName4)
    End Sub
    Private Sub LoadDataThread1_LoadDataSetError(ByRef t_TableName As String) Handles LoadDataThreadRpt1.LoadDataSetError
        Me.BeginInvoke(New m_ErrorHandler(AddressOf m_ErrorHandle), t_TableName)
    End Sub
    Private Sub LoadDataThread1_UpdProgressBar(ByVal t_Title As String) Handles LoadDataThreadRpt1.UpdProgressBar
        Me.BeginInvoke(New m_ProgressBarHandler(AddressOf m_ProgressBarHandle), t_Title)
    End Sub
    Private Sub LoadDataThread1_LoadDataSetCancel() Handles LoadDataThreadRpt1.LoadDataSetCancel
        Me.BeginInvoke(New m_CancelHandler(AddressOf m_CancelHandle))
    End Sub
    ''' <summary>
    ''' Clears the copied table after the merge so its rows are not held twice, then reapplies the
    ''' filter so the grid and totals show the new data.
    ''' </summary>
    Private Sub TrdMergeTables(ByRef cFirstRun As Boolean)
        Call p_ProGressBar(False, "Finalizing Data Load...", 0)

        If Mid(m_DataTablesUpd, 1, 1) = "y" Then
            OrdersDataSet.LostSales.Merge(m_DataSetClone1.Tables("LostSales"))
            m_DataSetClone1.Tables("LostSales").Clear()
        End If
        LostSalesSetFilter()
        Call p_ProGressBar(False, "Completed Process......", 0)
        v_WorkProGressBar.Hide()
        vp_InputHasChg = True
    End Sub

    ''' <summary>
    ''' These signatures match the handlers passed through BeginInvoke.
    ''' </summary>
    Private Delegate Sub m_CancelHandler()
    Private Delegate Sub m_CompleteHandler(ByRef t_CloneName1 As DataSet, ByRef t_CloneName2 As DataSet, ByRef t_CloneName3 As DataSet, ByRef t_CloneName4 As DataSet)
    Private Delegate Sub m_ErrorHandler(ByRef t_TableName As String)
    Private Delegate Sub m_ProgressBarHandler(ByVal t_Title As String)
End Class
