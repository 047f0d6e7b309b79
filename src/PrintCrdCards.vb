Imports Microsoft.Reporting.WinForms

Public Class PrintCrdCards
    Dim vp_Warehouse As String = Mid(v_CompNo, 1, 3)
    Dim vp_MainCompName As String = ""
    Dim vp_MainWarehouse As String = ""
    Dim vp_SkipLoad As Boolean = False
    Dim vp_MainTitle As String = "Title"
    Dim vp_SubTitle As String = "SubTitle"
    Dim vp_ReportType As String = ""
    Dim c_DataSetClone1 As DataSet
    Dim OrdersDataSetClone As DataSet
    ''' <summary>
    ''' Call ReceiveVars before the form is shown, because Load reads vp_ReportType and LoadReport
    ''' merges the CardTran table from c_DataSetClone1. Slot 20 starts at "0" here, and LoadReport
    ''' sets it to "1" when it finds no rows or no warehouse.
    ''' </summary>
    Public Sub ReceiveVars(ByRef cReportType As String, ByRef cCloneDataSet As DataSet)
        '      ============================================================================
        vp_ReportType = cReportType
        c_DataSetClone1 = cCloneDataSet
        p_PassValuesC(20, "0")
    End Sub
    Private Sub PrintOrders_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        '      ========================================================================================================
        m_PrtVersion.Text = "Default - v1.0"
        ' Only type "C" sets the header. Any other type keeps "Label1", and LoadReport then uses
        ' that text as the report title.
        Select Case vp_ReportType
            Case "C"         'Credit Card Used Report
                PrintHeader.Text = "Open Credit Cards"
        End Select
        LoadReport()
        v_WorkProGressBar.Hide()
        ' LoadReport sets vp_SkipLoad on failure after putting the message in v_Msg, which
        ' p_GetOkOnly shows before the form closes.
        If vp_SkipLoad Then
            v_MsgIcon = 3
            p_GetOkOnly()
            Close()
            Exit Sub
        End If
        Me.ReportViewer1.RefreshReport()
    End Sub
    Private Sub PrintOrder_Shown(sender As Object, e As EventArgs) Handles MyBase.Shown
        '      ===============================================================================
        C_codeidTextBox.Visible = False  '(Credit Report Table Field)
    End Sub
    Private Sub LoadReport()
        '      ==================
        Dim CErrorFound As Boolean

        vp_MainTitle = PrintHeader.Text
        p_ProGressBar(True, "Finalizing Report - Sorting Final Report Data...", 2)

        ' Clearing first keeps rows from an earlier load from adding up with the merged copy.
        Me.OrdersDataSet.CardTran.Clear()
        Me.OrdersDataSet.CardTran.Merge(c_DataSetClone1.Tables("CardTran"))
        p_PassValuesC(20, "0")

        CErrorFound = True
        Dim iCnt As Short = 0
        ' iCnt is a Short, so a row count above 32,767 raises an OverflowException here.
        iCnt = CardTranBindingSource.Count
        p_ProGressBar(False, "Finalizing Report for display... Record Cnt: " & iCnt.ToString("N0"), 0)

        If iCnt > 0 Then CErrorFound = False
        If CErrorFound = True Then
            v_Msg = "(A) No Orders found to report for Criteria given..."
            p_PassValuesC(20, "1")
            vp_SkipLoad = True
            Exit Sub
        End If

        If f_IsThisCharPresent("C", vp_ReportType) Then
            OrdersDataSetClone = Me.OrdersDataSet.Clone
            OrdersDataSetClone.Clear()

            ' After sorting by c_custno, the loop steps the binding source row by row and reads
            ' each c_codeid through the bound text box. VB sizes the array to iCnt+1 elements, so
            ' with 3 rows slots 0 to 2 are filled and slot 3 stays empty.
            CardTranBindingSource.Sort = "c_custno"
            CardTranBindingSource.MoveFirst()
            Dim vp_incoming_string(iCnt) As Object
            For ix = 0 To iCnt - 1
                vp_incoming_string(ix) = Trim(C_codeidTextBox.Text)
                If ix < iCnt - 1 Then CardTranBindingSource.MoveNext()
            Next

            Dim vp_Customer As String = ""
            OrdersDataSetClone.Tables("CardTran").Clear()
            Dim orow As DataTable = OrdersDataSetClone.Tables("CardTran")
            Dim irow As DataTable = Me.OrdersDataSet.CardTran
            ' For each distinct code in customer order, every row with that code is copied into the
            ' clone once, and a blank code is skipped. A code that appears on two rows is handled
            ' only at its first slot, so rows A, A, B give three imported rows.
            For ix = 0 To iCnt - 1
                If Trim(vp_incoming_string(ix)) = "" Then Continue For
                If Array.IndexOf(vp_incoming_string, vp_incoming_string(ix)) < ix Then Continue For
                vp_Customer = Trim(vp_incoming_string(ix))
                For Each arec In irow.Rows
                    If Trim(arec.c_codeid) = vp_Customer Then
                        orow.ImportRow(arec)
                    End If
                Next
            Next

            ' Clearing and merging back replaces the table with the grouped rows that the report
            ' reads.
            Me.OrdersDataSet.CardTran.Clear()
            irow.Merge(orow)

            ' -*-*-*-*-*-*-*-*-*-*-*- Fix Credit Card Values -----> Start -*-*-*-*-*-*-*-*-*-*-*-*-
            For Each arec In irow.Rows
                ' The decrypted value is read back from slot 21 and written over c_cardnumber in
                ' the table the report shows.
                p_Encryption(False, arec.c_cardnumber)
                arec.c_cardnumber = f_ReturnValuesC(21, 1)
            Next
            '  -*-*-*-*-*-*-*-*-*-*-*- Fix Credit Card Values -----> End -*-*-*-*-*-*-*-*-*-*-*-*-
        End If


        ' ----------------------------> Set Up Selection Criteria text
        WarehouseTableAdapter.FillBySysID(Me.SystemDataSet.Warehouse, vp_Warehouse)

        CErrorFound = True
        Dim aTable4 As DataTable = Me.SystemDataSet.Warehouse
        ' The first row whose c_sysid equals the three-character vp_Warehouse supplies the company
        ' name from c_addr1 and the warehouse name from c_selname.
        For Each arec In aTable4.Rows
            If arec.c_sysid = vp_Warehouse Then
                CErrorFound = False
                vp_MainCompName = Trim(arec.c_addr1)
                vp_MainWarehouse = Trim(arec.c_selname)
                Exit For
            End If
        Next
        If CErrorFound = True Then
            v_Msg = "Warehouse Code - " & vp_Warehouse & " NOT Found... please contact System Administrator..."
            vp_SkipLoad = True
            p_PassValuesC(20, "1")
            Exit Sub
        End If

        CErrorFound = True
        Select Case vp_ReportType
            Case "C"
                ReportViewer1.LocalReport.ReportEmbeddedResource = "EvmeRel.PrtCrdCards.rdlc"
        End Select

        ' ----------------------------------------------->  MUST THE LAST THING YOU DO

        Dim parameters As New List(Of ReportParameter)
        ' These names must match the parameters declared in the .rdlc. They are set only after
        ' ReportEmbeddedResource has chosen the report definition.
        parameters.Add(New ReportParameter("MainCompName", vp_MainCompName))
        parameters.Add(New ReportParameter("MainWarehouse", vp_MainWarehouse))
        parameters.Add(New ReportParameter("MainTitle", vp_MainTitle))
        ReportViewer1.LocalReport.SetParameters(parameters)

        ReportViewer1.LocalReport.DisplayName = vp_MainTitle

    End Sub
End Class
