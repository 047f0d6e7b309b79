''' <summary>
''' Load reads the WDOmaster table of the dataset handed to ReceiveVars, so ReceiveVars must be
''' called before the form is shown.
''' </summary>
Public Class PrtSingleLetter

    ''' <summary>
    ''' Defaults to the first three characters of v_CompNo, so "ABC12" gives "ABC"; ReceiveVars
    ''' replaces it with the warehouse the caller passes.
    ''' </summary>
    Private vp_Warehouse As String = Mid(v_CompNo, 1, 3)
    Private vp_MainCompName As String = ""
    Private vp_MainWarehouse As String = ""
    Private vp_FileType As String = ""
    Private vp_MainTitle As String = "Title"
    Private vp_SubTitle As String = "SubTitle"
    ''' <summary>
    ''' LoadReport sets this when there are no account rows or no matching warehouse row, and
    ''' CmdReset_SubUpd01 then closes the form.
    ''' </summary>
    Private vp_SkipLoad As Boolean = False
    Private c_DataSetClone1 As DataSet
    ''' <summary>
    ''' The file type chooses the header title: "2" gives the ship-to letter and any other value the
    ''' billing letter.
    ''' </summary>
    Public Sub ReceiveVars(cDataSet1 As DataSet, cWarehouse As String,
                           ByRef cFileType As String)
        c_DataSetClone1 = cDataSet1
        vp_Warehouse = cWarehouse
        vp_FileType = cFileType
    End Sub

    Private Sub PrintOrders_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        p_ProGressBar(True, "Loading Form Letter...", 1)
        WDOmasterTableAdapter.Fill(OrdersDataSet.WDOmaster)
        ' The adapter's rows are discarded so the letter holds only the caller's WDOmaster rows;
        ' Merge matches incoming rows on the table's primary key if one is defined.
        OrdersDataSet.WDOmaster.Clear()
        OrdersDataSet.WDOmaster.Merge(c_DataSetClone1.Tables("WDOmaster"))

        m_PrtVersion.Text = "Default - v1.1"
        PrintHeader.Text = "Billing Form Letter"
        ' The header text chosen here later becomes the report's MainTitle parameter and its
        ' display name.
        If vp_FileType = "2" Then
            PrintHeader.Text = "ShipTo Form Letter"
        End If
        CmdReset_SubUpd01()

    End Sub

    ''' <summary>
    ''' LoadReport must run before the progress bar opened in Load is hidden, because it decides
    ''' whether the form closes instead of rendering.
    ''' </summary>
    Private Sub CmdReset_SubUpd01()
        LoadReport()

        v_WorkProGressBar.Hide()
        If vp_SkipLoad Then
            ' LoadReport stores "1" in slot 20 each time it sets v_Msg, so the prompt appears only
            ' on those paths.
            If f_ReturnValuesC(20, 1) = "1" Then
                v_MsgIcon = 3
                p_GetOkOnly()
            End If
            Me.Close()
            Exit Sub
        End If
        ReportViewer1.RefreshReport()
    End Sub
    Private Sub PrintOrder_Shown(sender As Object, e As EventArgs) Handles MyBase.Shown

    End Sub
    Private Sub LoadReport()
        vp_MainTitle = PrintHeader.Text

        ' Counts the rows the binding source exposes after the merge; with none, the message is
        ' queued and the warehouse is never looked up.
        If CShort(WDOmasterBindingSource.Count) = 0 Then
            v_Msg = "(A) No Account records found to report for Criteria given..."
            p_PassValuesC(20, "1")
            vp_SkipLoad = True
            Exit Sub
        End If
        ' Each field keeps "ZNULL" when its warehouse column is DBNull, and that value reaches the
        ' report parameters unchanged.
        Dim c_addr2 As String = "ZNULL"
        Dim c_addr3 As String = "ZNULL"
        Dim c_addr4 As String = "ZNULL"
        Dim c_locphone As String = "ZNULL"
        Dim c_tolphone As String = "ZNULL"
        Dim c_locfaxphone As String = "ZNULL"
        Dim c_tolfaxphone As String = "ZNULL"
        '
        '   D1) Verify that the warehouse code exists
        '
        WarehouseTableAdapter.FillBySysID(SystemDataSet.Warehouse, vp_Warehouse)

        ' Starts True and becomes False once a matching row is seen, so True after the loop means
        ' the warehouse was not found.
        Dim rcdFound As Boolean = True
        For Each dtRow As DataRow In SystemDataSet.Warehouse.Rows
            If dtRow("c_sysid") = vp_Warehouse Then
                rcdFound = False
                vp_MainCompName = Trim(dtRow("c_addr1"))
                vp_MainWarehouse = Trim(dtRow("c_selname"))

                If Not IsDBNull(dtRow("c_addr2")) Then
                    c_addr2 = Trim(dtRow("c_addr2"))
                End If
                If Not IsDBNull(dtRow("c_addr3")) Then
                    c_addr3 = Trim(dtRow("c_addr3"))
                End If
                If Not IsDBNull(dtRow("c_addr4")) Then
                    c_addr4 = Trim(dtRow("c_addr4"))
                End If

                If Not IsDBNull(dtRow("c_locphone")) Then
                    ' Each label is padded to 20 characters, so the four phone and fax numbers
                    ' start at the same column.
                    c_locphone = "Office Local Phone: " & Trim(dtRow("c_locphone"))
                End If

                If Not IsDBNull(dtRow("c_tolphone")) Then
                    c_tolphone = "Office Toll Free:   " & Trim(dtRow("c_tolphone"))
                End If

                If Not IsDBNull(dtRow("c_locfaxphone")) Then
                    c_locfaxphone = "Fax (Local):        " & Trim(dtRow("c_locfaxphone"))
                End If

                If Not IsDBNull(dtRow("c_tolfaxphone")) Then
                    c_tolfaxphone = "Fax (Toll Free):    " & Trim(dtRow("c_tolfaxphone"))
                End If

                If Not IsDBNull(dtRow("c_msg04")) Then
                    Trim(dtRow("c_msg04"))
                End If

                If Not IsDBNull(dtRow("c_msg05")) Then
                    Trim(dtRow("c_msg05"))
                End If

                If Not IsDBNull(dtRow("c_msg06")) Then
                    Trim(dtRow("c_msg06"))
                End If
                ' Only the first row whose c_sysid matches is used.
                Exit For

            End If
        Next

        If rcdFound Then
            v_Msg = "Warehouse Code - " & vp_Warehouse & " NOT Found... please contact System Administrator..."
            vp_SkipLoad = True
            p_PassValuesC(20, "1")
            Exit Sub
        End If
        rcdFound = True

        If vp_FileType = "1" Then
            ReportViewer1.LocalReport.ReportEmbeddedResource = "EvmeRel.FrmLetter1.rdlc"
        Else
            ReportViewer1.LocalReport.ReportEmbeddedResource = "EvmeRel.FrmLetter1.rdlc"
        End If
        ' Parameter names must match those defined in FrmLetter1.rdlc, because SetParameters
        ' rejects names the report does not declare.
        If f_IsThisCharPresent("12", vp_FileType) Then
            Dim ReportParameters As New Generic.List(Of Microsoft.Reporting.WinForms.ReportParameter)
            ' A single letter is not tied to an order, so OrderNum is always "none".
            ReportParameters.Add(New Microsoft.Reporting.WinForms.ReportParameter("OrderNum", "none"))

            ReportParameters.Add(New Microsoft.Reporting.WinForms.ReportParameter("MainCompName", vp_MainCompName))
            ReportParameters.Add(New Microsoft.Reporting.WinForms.ReportParameter("MainWarehouse", vp_MainWarehouse))
            ReportParameters.Add(New Microsoft.Reporting.WinForms.ReportParameter("MainTitle", vp_MainTitle))

            ReportParameters.Add(New Microsoft.Reporting.WinForms.ReportParameter("MainAddr2", c_addr2))
            ReportParameters.Add(New Microsoft.Reporting.WinForms.ReportParameter("MainAddr3", c_addr3))
            ReportParameters.Add(New Microsoft.Reporting.WinForms.ReportParameter("MainAddr4", c_addr4))
            ReportParameters.Add(New Microsoft.Reporting.WinForms.ReportParameter("MainPh1", c_locphone))
            ReportParameters.Add(New Microsoft.Reporting.WinForms.ReportParameter("MainPh2", c_tolphone))
            ReportParameters.Add(New Microsoft.Reporting.WinForms.ReportParameter("MainPh3", c_locfaxphone))
            ReportParameters.Add(New Microsoft.Reporting.WinForms.ReportParameter("MainPh4", c_tolfaxphone))

            Me.ReportViewer1.LocalReport.SetParameters(ReportParameters)
        End If

        ' The viewer shows the report under the header title and uses it as the default name for
        ' exports.
        Me.ReportViewer1.LocalReport.DisplayName = vp_MainTitle


    End Sub

End Class
