Imports Microsoft.Reporting.WinForms
Imports System.Windows.Forms
''' <summary>
''' Builds the period sales report for one report type and year choice, which ReceiveVars must
''' supply before the form loads. The Load handler turns the type letter into a header and a type
''' ID, then LoadReport fills LookUp2 by that ID, swaps last or previous year figures into the
''' current year columns when asked, and looks up the company and warehouse names by vp_Warehouse.
''' Any failure sets v_Msg and vp_SkipLoad and returns early. Load then calls p_GetOkOnly with icon
''' 3 and closes the form.
''' </summary>
Public Class PrintPeriods

    Dim vp_OrderNo As String = ""
    ''' <summary>
    ''' Set when the form object is created, from the first three characters of v_CompNo, so
    ''' "ABC123" gives "ABC".
    ''' </summary>
    Dim vp_Warehouse As String = Mid(v_CompNo, 1, 3)
    Dim vp_MainCompName As String = ""
    Dim vp_MainWarehouse As String = ""

    ''' <summary>
    ''' Only LoadReport sets this, on a fill error, an empty result or a missing warehouse.
    ''' </summary>
    Dim vp_SkipLoad As Boolean = False

    Dim vp_MainTitle As String = "Title"
    Dim vp_SubTitle As String = "Current Year - Period Sales"

    Dim vp_ReportType As String = ""
    ''' <summary>
    ''' Stays "00" when the report type letter matches no case, and LookUp2 is then filled with that
    ''' ID.
    ''' </summary>
    Dim vp_TypeID As String = "00"

    Dim vp_RptYear As String = ""

    Dim vp_KeyWarehouse As String = ""


    ''' <summary>
    ''' Call this before the form loads. A cYear of "L" or "P" picks last or previous year, and any
    ''' other value keeps the current year.
    ''' </summary>
    Public Sub ReceiveVars(ByVal cReportType As String, ByVal cYear As String)
        vp_ReportType = cReportType
        vp_RptYear = cYear
    End Sub

    Private Sub PrintOrders_Load(sender As Object, e As EventArgs) Handles Me.Load

        m_PrtVersion.Text = "Default - v1.1"


        '* Load PrintHeader Name
        Select Case vp_ReportType
            ' An unmatched letter leaves the designer text "Label1" as the header and keeps TypeID
            ' "00".
            Case "D"
                PrintHeader.Text = "Salesman - Period Sales Report"
                vp_TypeID = "02"
            Case "S"
                PrintHeader.Text = "Territory - Period Sales Report"
                vp_TypeID = "03"
            Case "R"
                PrintHeader.Text = "Routes - Period Sales Report"
                vp_TypeID = "04"
            Case "T"
                PrintHeader.Text = "Technicians - Period Sales Report"
                vp_TypeID = "05"
        End Select

        LoadReport()

        '* Progress Ender...
        v_WorkProGressBar.Hide()

        If vp_SkipLoad = True Then
            v_MsgIcon = 3
            p_GetOkOnly()
            Me.Close()
            Exit Sub
        End If

        ReportViewer1.RefreshReport()


    End Sub


    Private Sub LoadReport()

        Dim lp_RowCnt As Int16

        p_ProGressBar(True, "Retrieving Period Sales Data...", 3)

        ' Only a fallback; a known report type replaces it later with a short name such as
        ' "Routes".
        vp_MainTitle = PrintHeader.Text

        '* Load Report

        Try
            p_ProGressBar(False, "Retrieving Period Sales Data...", 2)
            ' ClearBeforeFill is True, so the table holds only the rows of this type ID.
            LookUp2TableAdapter.FillByTypeID(SystemDataSet.LookUp2, vp_TypeID, "2", True)

        Catch ex As Exception
            v_Msg = "(A) Problem loading LookUp2 Table..."
            vp_SkipLoad = True
            Exit Sub
        End Try

        '* Check Row Count exists
        Dim lp_SkipLoad As Boolean = True
        ' The binding source count equals the LookUp2 row count here, because no filter is set on
        ' it.
        lp_RowCnt = LookUp2BindingSource.Count

        p_ProGressBar(False, "Finalizing Report for display... Record Cnt: " & lp_RowCnt.ToString("N0"), 1)

        If lp_RowCnt > 0 Then
            lp_SkipLoad = False
        End If

        If lp_SkipLoad = True Then
            v_Msg = "(A) No Period Sales found to report for Criteria given..."
            vp_SkipLoad = True
            Exit Sub
        End If

        '* Load Prior Info into Current Year Fields for reporting purposes
        If vp_RptYear = "L" Then
            ' Rows are typed Object, so the columns are resolved by name at run time. This
            ' overwrites the twelve current month values in memory only, since nothing here writes
            ' the DataSet back.
            For Each dr As Object In SystemDataSet.LookUp2.Rows
                dr.c_curt01 = dr.c_last01
                dr.c_curt02 = dr.c_last02
                dr.c_curt03 = dr.c_last03
                dr.c_curt04 = dr.c_last04
                dr.c_curt05 = dr.c_last05
                dr.c_curt06 = dr.c_last06
                dr.c_curt07 = dr.c_last07
                dr.c_curt08 = dr.c_last08
                dr.c_curt09 = dr.c_last09
                dr.c_curt10 = dr.c_last10
                dr.c_curt11 = dr.c_last11
                dr.c_curt12 = dr.c_last12
            Next
        End If

        If vp_RptYear = "P" Then
            For Each dr As Object In SystemDataSet.LookUp2.Rows
                dr.c_curt01 = dr.c_prev01
                dr.c_curt02 = dr.c_prev02
                dr.c_curt03 = dr.c_prev03
                dr.c_curt04 = dr.c_prev04
                dr.c_curt05 = dr.c_prev05
                dr.c_curt06 = dr.c_prev06
                dr.c_curt07 = dr.c_prev07
                dr.c_curt08 = dr.c_prev08
                dr.c_curt09 = dr.c_prev09
                dr.c_curt10 = dr.c_prev10
                dr.c_curt11 = dr.c_prev11
                dr.c_curt12 = dr.c_prev12
            Next
        End If


        '* Load Main Company Data
        WarehouseTableAdapter.FillBySysID(SystemDataSet.Warehouse, vp_Warehouse)

        '* Get Main Company Information
        lp_SkipLoad = True
        ' The first row whose c_sysid equals vp_Warehouse wins, and Trim drops the padding from
        ' the two names.
        Dim dt As DataTable = SystemDataSet.Warehouse
        For Each row As DataRow In dt.Rows
            If row.Item("c_sysid") = vp_Warehouse Then
                lp_SkipLoad = False
                vp_MainCompName = Trim(row.Item("c_addr1"))
                vp_MainWarehouse = Trim(row.Item("c_selname"))
                Exit For
            End If
        Next

        If lp_SkipLoad = True Then
            v_Msg = "Warehouse Code - " & vp_Warehouse & " NOT Found... please contact System Administrator..."
            vp_SkipLoad = True
            Exit Sub
        End If

        '* Set Sub Title
        If vp_RptYear = "L" Then
            vp_SubTitle = "Last Year - Period Sales"
        End If

        ' With no "L" or "P", the default "Current Year - Period Sales" stays.
        If vp_RptYear = "P" Then
            vp_SubTitle = "Previous Year - Period Sales"
        End If

        '* Set Main Title
        Select Case vp_ReportType
            Case "D"
                vp_MainTitle = "Salesman"
            Case "S"
                vp_MainTitle = "Territory"
            Case "R"
                vp_MainTitle = "Routes"
            Case "T"
                vp_MainTitle = "Technicians"
        End Select


        '* Set Report File to use
        ReportViewer1.LocalReport.ReportEmbeddedResource = "EvmeRel.PeriodSales.rdlc"

        Dim parameters As New List(Of ReportParameter)

        ' The parameters are added only when f_IsThisCharPresent returns True for "DSRT" and the
        ' type letter. Otherwise an empty list is passed on.
        If f_IsThisCharPresent("DSRT", vp_ReportType) = True Then
            parameters.Add(New ReportParameter("SubTitle", vp_SubTitle))
            parameters.Add(New ReportParameter("MainCompName", vp_MainCompName))
            parameters.Add(New ReportParameter("MainWarehouse", vp_MainWarehouse))
            parameters.Add(New ReportParameter("MainTitle", vp_MainTitle))
        End If

        Me.ReportViewer1.LocalReport.SetParameters(parameters)

        ' The short title, for example "Salesman" for "D", becomes the report's display name in
        ' the viewer.
        ReportViewer1.LocalReport.DisplayName = vp_MainTitle


        p_ProGressBar(False, "Completing Report...", 0)

    End Sub

    Private Sub PrintOrder_Shown(sender As Object, e As EventArgs) Handles Me.Shown

    End Sub

End Class
