Imports VB = Microsoft.VisualBasic
Imports System.Threading
Imports System.ComponentModel
Imports System.Data.SqlClient

Public Class ExportCust
    ''' <summary>
    ''' Set to False by TrdMergeTables once a load finishes; while it is True, All_FormClosing asks
    ''' the user to confirm before the form closes.
    ''' </summary>
    Dim vp_AllowSaveAll As Boolean = False
    Dim vp_TotCnt As Integer = 0
    Dim vp_TotPro As Integer = 0
    Dim vp_TotUpd As Integer = 0
    ''' <summary>
    ''' Receives the first DataSet passed back by the loader's completion event; TrdMergeTables
    ''' merges its Billing table into CustomerDataSet and then clears it.
    ''' </summary>
    Dim m_DataSetClone1 As DataSet
    Dim m_DataSetClone2 As DataSet
    ''' <summary>
    ''' Fourteen-character control string read by position: character 1 set to "y" means the Billing
    ''' table should be merged, character 13 equal to "T" marks a first run, and character 14 equal
    ''' to "L" lets m_CompleteHandle process the result.
    ''' </summary>
    Dim m_DataTablesUpd As String = "123456789012TL"

    Private Sub InventoryAloc_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        p_GridCopyKeys(BillingDataGridView)
        ' Background slot 1 is shared with other screens, so the form refuses to open while a load
        ' is still running there.
        If v_cThreadRunning(1) = True Then
            v_Msg = v_ThreadRunMessage : v_MsgIcon = 1
            Call p_GetOkOnly()
            Me.Close()
            Exit Sub
        End If
        ' The e-mail and sales boxes start Indeterminate (no restriction) and the active box
        ' starts Checked, so the first filter shows active accounts whatever their sales or e-mail
        ' settings.
        m_FilterCheckBoxEmail.CheckState = CheckState.Indeterminate
        m_FilterCheckBoxActive.CheckState = CheckState.Checked
        m_FilterCheckBoxSales.CheckState = CheckState.Indeterminate
        FormHeader.Text = "Export Billing Accounts"
        ' TrdLoadTables turns this into "y23456789012TL": the merge flag is set, "T" is carried
        ' over from position 13 and "L" is kept, so the completed load merges the data and clears
        ' the Working label.
        m_DataTablesUpd = "123456789012TL"
        Call TrdLoadTables()
    End Sub

    ''' <summary>
    ''' Only OnOff is read; it switches the navigator buttons, Refresh and the grid together so they
    ''' cannot be used while a load is in progress.
    ''' </summary>
    Private Sub CmdsOnOff(OnOff As Boolean, OnOffEdit As Boolean, OnOffReset As Boolean, OnOffCancel As Boolean)
        CmdMoveFirstRec.Enabled = OnOff
        CmdMovePrvRec.Enabled = OnOff
        CmdMoveLastRec.Enabled = OnOff
        CmdMoveNextRec.Enabled = OnOff
        CmdRefresh.Enabled = OnOff
        BindingNavigatorPositionItem.Enabled = OnOff
        BillingDataGridView.Enabled = OnOff
    End Sub

    Private Sub CmdRefresh_Click(sender As System.Object, e As System.EventArgs) Handles CmdRefresh.Click
        If v_cThreadRunning(1) = True Then
            v_Msg = v_ThreadRunMessage : v_MsgIcon = 1
            Call p_GetOkOnly()
            Exit Sub
        End If
        ' Resetting the control string gives a refresh the same merge-and-total path as the first
        ' load.
        m_DataTablesUpd = "123456789012TL"
        Call TrdLoadTables()
    End Sub

    Private Sub All_FormClosing(sender As Object, e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        If vp_AllowSaveAll = True Then
            v_Msg = v_ExitMessage : v_MsgIcon = 2 : Call p_GetYesNo()
            If v_ans = "No" Then e.Cancel = True
        End If
    End Sub

    ''' <summary>
    ''' The active and sales boxes are wired through Click, so the CheckState values set in code
    ''' during Load do not rebuild the filter; the e-mail box uses CheckStateChanged and does.
    ''' </summary>
    Private Sub Any_Filter_TextChanged(sender As System.Object, e As System.EventArgs) Handles m_FilterZipcode.TextChanged,
        m_FilterTerms.TextChanged, m_FilterState.TextChanged, m_FilterEmail.TextChanged, m_FilterClass.TextChanged,
        m_FilterCheckBoxActive.Click, m_FilterCheckBoxEmail.CheckStateChanged, m_FilterCheckBoxSales.Click
        Call SetFilter()
    End Sub

    Private Sub SetFilter()
        Dim cEnabledRows As Boolean = BillingDataGridView.Enabled
        Try
            ' Single quotes are doubled so a typed quote stays inside the filter literal, and "%"
            ' is appended so each box acts as a starts-with match; an empty box yields just "%",
            ' which is length 1.
            Dim cClass As String : cClass = Trim(m_FilterClass.Text).Replace("'", "''") & "%"
            Dim cZipCode As String : cZipCode = Trim(m_FilterZipcode.Text).Replace("'", "''") & "%"
            Dim cTerms As String : cTerms = Trim(m_FilterTerms.Text).Replace("'", "''") & "%"
            ' Compared as text with c_curt13, which TrdMergeTables writes with the "N2" format, so
            ' a zero current-year total matches only when it is formatted the same way.
            Dim cSales As String : cSales = Decimal.Zero.ToString("N2")
            Dim cState As String : cState = Trim(m_FilterState.Text).Replace("'", "''") & "%"
            Dim cEMail As String : cEMail = Trim(m_FilterEmail.Text).Replace("'", "''") & "%"
            Dim cRowFilter As Boolean = False
            ' A length above 1 means the box holds at least one character in addition to the
            ' appended "%".
            If Len(cClass) > 1 Or Len(cZipCode) > 1 Or Len(cTerms) > 1 Or
               Len(cState) > 1 Or Len(cEMail) > 1 Then
                cRowFilter = True
            End If
            Dim cNOeMail As String : cNOeMail = "ZNULL"
            Dim cFilter As String : cFilter = ""
            If cRowFilter = True Then
                If Len(cClass) > 1 Then
                    cFilter += " AND c_class LIKE '" & cClass & "'"
                End If
                If Len(cZipCode) > 1 Then
                    cFilter += " AND c_zip LIKE '" & cZipCode & "'"
                End If
                If Len(cTerms) > 1 Then
                    cFilter += " AND c_terms LIKE '" & cTerms & "'"
                End If
                If Len(cState) > 1 Then
                    cFilter += " AND c_state LIKE '" & cState & "'"
                End If
                If Len(cEMail) > 1 Then
                    cFilter += " AND c_email LIKE '" & cEMail & "'"
                End If
                ' Leading spaces are trimmed and ")" is appended, so this fragment can close a
                ' clause that is opened by the active and sales branches. For example, class "A"
                ' alone gives "AND c_class LIKE 'A%')".
                cFilter = Trim(cFilter) & ")"
            Else
                ' With no text entered, only the closing parenthesis is left, so a branch produces
                ' a clause like "(c_active = True )".
                cFilter = ")"
            End If
            cRowFilter = True
            Dim cFilterData As String : cFilterData = ""
            Dim cFilterAll As String : cFilterAll = ""

            ' Default clause that matches on all four text fields. Each active and sales
            ' combination below replaces it.
            cFilterData = "(c_class LIKE '" & cClass & "' AND c_zip LIKE '" & cZipCode & "' AND c_terms LIKE '" & cTerms &
                         "' AND c_state LIKE '" & cState & "')"

            cFilterAll = "(c_custno NOT LIKE 'ZXZXZX')"

            If m_FilterCheckBoxActive.CheckState = CheckState.Checked And
               m_FilterCheckBoxSales.CheckState = CheckState.Checked Then
                ' Active accounts with current-year sales. With class "A", the result is
                ' "(c_active = True AND c_curt13 <> '0.00' AND c_class LIKE 'A%')".
                cFilterData = "(c_active = True AND c_curt13 <> '" & cSales & "' " & cFilter
            End If

            If m_FilterCheckBoxActive.CheckState = CheckState.Checked And
               m_FilterCheckBoxSales.CheckState = CheckState.Unchecked Then
                cFilterData = "(c_active = True AND c_curt13 = '" & cSales & "' " & cFilter
            End If

            If m_FilterCheckBoxActive.CheckState = CheckState.Checked And
               m_FilterCheckBoxSales.CheckState = CheckState.Indeterminate Then
                ' Indeterminate sales means the total is not tested, so the clause only fixes the
                ' active flag and adds the text filters.
                cFilterData = "(c_active = True " & cFilter
            End If

            If m_FilterCheckBoxActive.CheckState = CheckState.Unchecked And
               m_FilterCheckBoxSales.CheckState = CheckState.Checked Then
                cFilterData = "(c_active = False AND c_curt13 <> '" & cSales & "' " & cFilter
            End If

            If m_FilterCheckBoxActive.CheckState = CheckState.Unchecked And
               m_FilterCheckBoxSales.CheckState = CheckState.Unchecked Then
                cFilterData = "(c_active = False AND c_curt13 = '" & cSales & "' " & cFilter
            End If

            If m_FilterCheckBoxActive.CheckState = CheckState.Unchecked And
               m_FilterCheckBoxSales.CheckState = CheckState.Indeterminate Then
                cFilterData = "(c_active = False " & cFilter
            End If

            ' The leading "(" is removed so the e-mail branches can put their own "(" in front of
            ' the same clause. "(c_active = True )" becomes "c_active = True )".
            cFilter = Trim(cFilterData)
            Dim cFilterLen As Int16 = Len(cFilter)
            cFilter = Mid(cFilter, 2, cFilterLen - 1)

            If m_FilterCheckBoxEmail.CheckState = CheckState.Checked Then
                ' With e-mail checked, the clause becomes "(c_email NOT LIKE 'ZNULL' AND
                ' c_emaillist = True AND c_active = True )". Rows whose c_email matches that
                ' literal, or whose e-mail-list flag is off, are excluded.
                cFilterData = "(c_email NOT LIKE '" & cNOeMail & "' AND c_emaillist = True AND " & cFilter
            End If
            If m_FilterCheckBoxEmail.CheckState = CheckState.Unchecked Then
                ' When e-mail is Indeterminate, neither branch runs and cFilterData keeps the
                ' clause built by the active and sales branches, opening "(" included.
                cFilterData = "(c_emaillist = False AND " & cFilter
            End If

            If cRowFilter = True Then
                ' Setting Filter re-applies the expression to the bound Billing view, so the grid,
                ' the navigator count and Ctrl+C copies cover only the matching rows.
                BillingBindingSource.Filter = cFilterData
            Else
                BillingBindingSource.Filter = cFilterAll
            End If
        Catch ex As Exception
            ' Errors such as an expression the view cannot parse are shown to the user, and the
            ' previous filter stays in place.
            MessageBox.Show(ex.Message)
        End Try
    End Sub

#Region "Thread Form Logic"
    '************************************************************************************************************
    '************************************************************************************************************
    '****** Start of GUI Thread Form Logic. *********************************************************************
    '************************************************************************************************************
    '************************************************************************************************************
    Private Sub TrdLoadTables()
        ' Characters 2 to 12 are rewritten and characters 13 and 14 are kept, so the first-run and
        ' completion markers survive each reload.
        m_DataTablesUpd = "y23456789012" & Mid(m_DataTablesUpd, 13, 1) & "L"
        Call p_ProGressBar(True, "Loading Customer Data...", 3)
        ' The loader runs the "Load" request for the "Billing" table in the background and reports
        ' back through the four LoadDataThreadRpt1 events handled below.
        Call LoadDataThreadRpt1.WhatThread("CustomerAR", "Billing", "na", "na", "na", "na", "na", "na",
                                            "na", "na", "na", "na", "Load")
    End Sub

    Private Delegate Sub m_CompleteHandler(ByRef t_CloneName1 As DataSet, ByRef t_CloneName2 As DataSet,
                                           ByRef t_CloneName3 As DataSet, ByRef t_CloneName4 As DataSet)
    Private Sub m_CompleteHandle(ByRef t_CloneName1 As DataSet, ByRef t_CloneName2 As DataSet,
                                      ByRef t_CloneName3 As DataSet, ByRef t_CloneName4 As DataSet)
        ' Results are used only when the completion marker is present. Either way, slot 1 is then
        ' released so later loads and other screens can start.
        If Mid(m_DataTablesUpd, 14, 1) = "L" Then
            m_DataSetClone1 = t_CloneName1 : m_DataSetClone2 = t_CloneName2
            If Mid(m_DataTablesUpd, 13, 1) = "T" Then
                Call TrdMergeTables(True)
            Else
                Call TrdMergeTables(False)
            End If
        End If
        ' Cleared after TrdMergeTables has returned, so a new load cannot start while the totals
        ' are still being written.
        v_cThreadRunning(1) = False
    End Sub

    Private Delegate Sub m_ErrorHandler(ByRef t_TableName As String)
    ''' <summary>
    ''' Any load failure releases the thread slot, hides the progress bar and closes the form, so
    ''' the screen never stays open with partial data.
    ''' </summary>
    Private Sub m_ErrorHandle(ByRef t_TableName As String)
        v_cThreadRunning(1) = False
        v_WorkProGressBar.Hide()
        v_Msg = "Error trying to load table - " & Trim(t_TableName) & vbCrLf & "This program will be closed..."
        v_MsgIcon = 1
        Call p_GetOkOnly()
        Me.Close()
    End Sub

    Private Delegate Sub m_ProgressBarHandler(ByVal t_Title As String)
    Private Sub m_ProgressBarHandle(ByVal t_Title As String)
        Call p_ProGressBar(False, t_Title, 0)
    End Sub

    Private Delegate Sub m_CancelHandler()
    ''' <summary>
    ''' A cancelled load is handled like an error: the slot is freed, the user is told, and the form
    ''' closes.
    ''' </summary>
    Private Sub m_CancelHandle()
        v_cThreadRunning(1) = False
        v_WorkProGressBar.Hide()
        v_Msg = "This operation has been cancelled..." & vbCrLf & "This program will be closed..."
        v_MsgIcon = 1
        Call p_GetOkOnly()
        Me.Close()
    End Sub

    '************************************************************************************************************************
    '***** Start of BackGroundWorker Logic ***********************************************************************************
    '************************************************************************************************************************
    Private Sub LoadDataThreadRpt1_LoadDataSetComplete(ByRef t_CloneName1 As DataSet, ByRef t_CloneName2 As DataSet,
                                                       ByRef t_CloneName3 As DataSet, ByRef t_CloneName4 As DataSet) Handles LoadDataThreadRpt1.LoadDataSetComplete
        ' BeginInvoke queues the handler on the form's UI thread, so the dataset and grid are
        ' changed only from that thread and the loader does not wait for the merge.
        Me.BeginInvoke(New m_CompleteHandler(AddressOf m_CompleteHandle), t_CloneName1, t_CloneName2,
                       t_CloneName3, t_CloneName4)
    End Sub

    Private Sub LoadDataThreadRpt1_LoadDataSetError(ByRef t_TableName As String) Handles LoadDataThreadRpt1.LoadDataSetError
        Me.BeginInvoke(New m_ErrorHandler(AddressOf m_ErrorHandle), t_TableName)
    End Sub

    Private Sub LoadDataThreadRpt1_UpdProgressBar(ByVal t_Title As String) Handles LoadDataThreadRpt1.UpdProgressBar
        Me.BeginInvoke(New m_ProgressBarHandler(AddressOf m_ProgressBarHandle), t_Title)
    End Sub

    Private Sub LoadDataThreadRpt1_LoadDataSetCancel() Handles LoadDataThreadRpt1.LoadDataSetCancel
        Me.BeginInvoke(New m_CancelHandler(AddressOf m_CancelHandle))
    End Sub

    '************************************************************************************************************************
    '***** Finalize Load logic ***********************************************************************************************
    '************************************************************************************************************************
    Private Sub TrdMergeTables(ByRef cFirstRun As Boolean)
        Call p_ProGressBar(False, "Finalizing Customer Load...", 0)
        If Mid(m_DataTablesUpd, 1, 1) = "y" Then
            Dim myDrow As Object
            Dim vLineTotal As Decimal
            Dim vDetl As Decimal
            ' Merging into the designer's CustomerDataSet keeps the existing binding source and
            ' grid attached. It is emptied first, so rows deleted at the source do not stay.
            ' Clearing the source table afterwards frees its rows.
            Me.CustomerDataSet.Billing.Clear()
            Me.CustomerDataSet.Billing.Merge(m_DataSetClone1.Tables("Billing"))
            m_DataSetClone1.Tables("Billing").Clear()
            ''Enum Row Inq Totals.
            vDetl = 0 : vLineTotal = 0
            ' Late-bound rows let the typed columns be read by name. Decimal.TryParse sets vDetl
            ' to 0 when a value does not parse, so that month adds nothing.
            For Each myDrow In Me.CustomerDataSet.Billing.Rows
                vLineTotal = 0
                Decimal.TryParse(myDrow.c_curt01, vDetl) : vLineTotal = vLineTotal + vDetl
                Decimal.TryParse(myDrow.c_curt02, vDetl) : vLineTotal = vLineTotal + vDetl
                Decimal.TryParse(myDrow.c_curt03, vDetl) : vLineTotal = vLineTotal + vDetl
                Decimal.TryParse(myDrow.c_curt04, vDetl) : vLineTotal = vLineTotal + vDetl
                Decimal.TryParse(myDrow.c_curt05, vDetl) : vLineTotal = vLineTotal + vDetl
                Decimal.TryParse(myDrow.c_curt06, vDetl) : vLineTotal = vLineTotal + vDetl
                Decimal.TryParse(myDrow.c_curt07, vDetl) : vLineTotal = vLineTotal + vDetl
                Decimal.TryParse(myDrow.c_curt08, vDetl) : vLineTotal = vLineTotal + vDetl
                Decimal.TryParse(myDrow.c_curt09, vDetl) : vLineTotal = vLineTotal + vDetl
                Decimal.TryParse(myDrow.c_curt10, vDetl) : vLineTotal = vLineTotal + vDetl
                Decimal.TryParse(myDrow.c_curt11, vDetl) : vLineTotal = vLineTotal + vDetl
                Decimal.TryParse(myDrow.c_curt12, vDetl) : vLineTotal = vLineTotal + vDetl
                ' Totals are written back as "N2" strings. For example, 100 in January, 50.5 in
                ' March and 0 elsewhere gives "150.50", which SetFilter's sales test then
                ' compares.
                myDrow.c_curt13 = vLineTotal.ToString("N2")

                vLineTotal = 0
                Decimal.TryParse(myDrow.c_last01, vDetl) : vLineTotal = vLineTotal + vDetl
                Decimal.TryParse(myDrow.c_last02, vDetl) : vLineTotal = vLineTotal + vDetl
                Decimal.TryParse(myDrow.c_last03, vDetl) : vLineTotal = vLineTotal + vDetl
                Decimal.TryParse(myDrow.c_last04, vDetl) : vLineTotal = vLineTotal + vDetl
                Decimal.TryParse(myDrow.c_last05, vDetl) : vLineTotal = vLineTotal + vDetl
                Decimal.TryParse(myDrow.c_last06, vDetl) : vLineTotal = vLineTotal + vDetl
                Decimal.TryParse(myDrow.c_last07, vDetl) : vLineTotal = vLineTotal + vDetl
                Decimal.TryParse(myDrow.c_last08, vDetl) : vLineTotal = vLineTotal + vDetl
                Decimal.TryParse(myDrow.c_last09, vDetl) : vLineTotal = vLineTotal + vDetl
                Decimal.TryParse(myDrow.c_last10, vDetl) : vLineTotal = vLineTotal + vDetl
                Decimal.TryParse(myDrow.c_last11, vDetl) : vLineTotal = vLineTotal + vDetl
                Decimal.TryParse(myDrow.c_last12, vDetl) : vLineTotal = vLineTotal + vDetl
                ' c_balance is overwritten with the sum of the twelve c_last months and is shown
                ' in the grid as Last-Total.
                myDrow.c_balance = vLineTotal.ToString("N2")

                vLineTotal = 0
                Decimal.TryParse(myDrow.c_prev01, vDetl) : vLineTotal = vLineTotal + vDetl
                Decimal.TryParse(myDrow.c_prev02, vDetl) : vLineTotal = vLineTotal + vDetl
                Decimal.TryParse(myDrow.c_prev03, vDetl) : vLineTotal = vLineTotal + vDetl
                Decimal.TryParse(myDrow.c_prev04, vDetl) : vLineTotal = vLineTotal + vDetl
                Decimal.TryParse(myDrow.c_prev05, vDetl) : vLineTotal = vLineTotal + vDetl
                Decimal.TryParse(myDrow.c_prev06, vDetl) : vLineTotal = vLineTotal + vDetl
                Decimal.TryParse(myDrow.c_prev07, vDetl) : vLineTotal = vLineTotal + vDetl
                Decimal.TryParse(myDrow.c_prev08, vDetl) : vLineTotal = vLineTotal + vDetl
                Decimal.TryParse(myDrow.c_prev09, vDetl) : vLineTotal = vLineTotal + vDetl
                Decimal.TryParse(myDrow.c_prev10, vDetl) : vLineTotal = vLineTotal + vDetl
                Decimal.TryParse(myDrow.c_prev11, vDetl) : vLineTotal = vLineTotal + vDetl
                Decimal.TryParse(myDrow.c_prev12, vDetl) : vLineTotal = vLineTotal + vDetl
                ' c_pbalance gets the twelve c_prev months in the same way and is shown as
                ' Prev-Total.
                myDrow.c_pbalance = vLineTotal.ToString("N2")
            Next myDrow

            ' The filter is re-applied after the totals are written, so the sales test reads the
            ' new c_curt13 values.
            Call SetFilter()
        End If
        vp_AllowSaveAll = False
        Call CmdsOnOff(True, False, True, False)
        ' Only a run started with "T" in position 13 clears the Working label; other runs leave it
        ' as it is.
        If cFirstRun = True Then m_Working.Text = ""
        v_WorkProGressBar.Hide()
    End Sub
#End Region
End Class
