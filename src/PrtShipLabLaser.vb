Imports Microsoft.Reporting.WinForms

Public Class PrtShipLabLaser
    ''' <summary>
    ''' Holds the account key, a customer number for type "B" or a ship-to number for type "S". It
    ''' is also shown in the header and in the not-found message.
    ''' </summary>
    Dim vp_AcctNo As String = ""
    ''' <summary>
    ''' 1-based position of the label on the sheet. Only the values 1 through 6 match one of the six
    ''' rows that LoadReport builds.
    ''' </summary>
    Dim vp_LabelNumber As Int16 = 0
    Dim vp_AcctType As String = ""
    ''' <summary>
    ''' Sysid of the warehouse that supplies the sender's address. "001" applies only if ReceiveVars
    ''' is never called.
    ''' </summary>
    Dim vp_Warehouse As String = "001"
    ''' <summary>
    ''' Overwritten from the warehouse row, so the city/state/postcode format follows the sending
    ''' warehouse's country, not the customer's.
    ''' </summary>
    Dim v_cCountry As String = "United States"
    ''' <summary>
    ''' Picks the RDLC layout. The values "Style I" and "Style II" each select a layout.
    ''' </summary>
    Dim vp_Style As String = "Style I"
    ''' <summary>
    ''' LoadReport sets this when a lookup fails, so the Load handler closes the form instead of
    ''' leaving it open.
    ''' </summary>
    Dim vp_SkipLoad As Boolean = False
    ''' <summary>
    ''' Becomes the report display name; nothing in this class changes it from its default.
    ''' </summary>
    Dim vp_MainTitle As String = "Title"

    Private OrdersDataSetClone As DataSet

    ''' <summary>
    ''' Must be called before the form is shown, because the Load handler reads these fields
    ''' straight away. The ByRef parameters are only read here, never written back to the caller.
    ''' </summary>
    Public Sub ReceiveVars(ByRef cOrderNo As String, ByRef cLabelNumber As Int16, ByRef cStyle As String,
                           ByRef cAcctType As String, ByRef cWarehouse As String)

        vp_AcctNo = cOrderNo
        vp_LabelNumber = cLabelNumber
        vp_Style = cStyle
        vp_AcctType = cAcctType
        vp_Warehouse = cWarehouse

    End Sub

    ''' <summary>
    ''' Sets the header, builds the report, then closes the form if LoadReport flagged a missing
    ''' warehouse or account. Because Close runs inside Load, the form is not displayed in that
    ''' case.
    ''' </summary>
    Private Sub PrintOrders_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        m_PrtVersion.Text = "Default - v1.0"

        PrintHeader.Text = "Shipping Labels - " & vp_AcctNo

        LoadReport()

        If vp_SkipLoad Then
            Close()
        End If

    End Sub

    Private Sub PrintOrder_Shown(sender As Object, e As EventArgs) Handles MyBase.Shown

    End Sub

    ''' <summary>
    ''' Works in three stages, in this order: read the sender's address from the warehouse row, then
    ''' read and format the customer's address, then replace the Warehouse table with six label rows
    ''' and put both addresses on the chosen one. The third stage clears the table the first stage
    ''' read, so the warehouse values must first be copied into locals.
    ''' </summary>
    Private Sub LoadReport()

        ' found works inverted. It starts True and becomes False when a matching row is seen, so
        ' True after a loop means nothing matched.
        Dim found = True

        Dim Vendor_Not_Found As String = "Account Number - " & vp_AcctNo & " NOT Found... please contact System Administrator..."

        ' ClearBeforeFill is True in the designer, so the table holds only the rows returned for
        ' this sysid.
        Me.WarehouseTableAdapter.FillBySysID(Me.SystemDataSet.Warehouse, vp_Warehouse)

        found = True
        ' "ZNULL" is the marker this code uses for an empty line. A warehouse field that is DBNull
        ' or blank keeps the marker.
        Dim v_caddr1 As String = "ZNULL"
        Dim v_caddr2 As String = "ZNULL"
        Dim v_caddr3 As String = "ZNULL"
        Dim v_caddr4 As String = "ZNULL"
        Dim v_ccompany As String = "ZNULL"
        Dim v_cmsg01 As String = "ZNULL"
        Dim v_cmsg02 As String = "ZNULL"
        Dim v_cmsg03 As String = "ZNULL"
        Dim v_cmsg04 As String = "ZNULL"

        ' Rows are matched again on c_sysid, and only the first match is used before Exit For.
        For Each mrow As DataRow In Me.SystemDataSet.Warehouse.Rows
            If mrow("c_sysid") = vp_Warehouse Then
                found = False
                v_cCountry = Trim(mrow("c_country"))
                ' Each warehouse address line is copied only when it is neither DBNull nor blank
                ' after trimming. The copy is trimmed.
                If IsDBNull(mrow("c_addr1")) = False Then
                    If Trim(mrow("c_addr1")) = "" Then
                    Else
                        v_caddr1 = Trim(mrow("c_addr1"))
                    End If
                End If
                If IsDBNull(mrow("c_addr2")) = False Then
                    If Trim(mrow("c_addr2")) = "" Then
                    Else
                        v_caddr2 = Trim(mrow("c_addr2"))
                    End If
                End If
                If IsDBNull(mrow("c_addr3")) = False Then
                    If Trim(mrow("c_addr3")) = "" Then
                    Else
                        v_caddr3 = Trim(mrow("c_addr3"))
                    End If
                End If
                If IsDBNull(mrow("c_addr4")) = False Then
                    If Trim(mrow("c_addr4")) = "" Then
                    Else
                        v_caddr4 = Trim(mrow("c_addr4"))
                    End If
                End If
                Exit For
            End If
        Next

        ' With no matching warehouse there is no sender address, so the method stops before any
        ' customer lookup and Load closes the form.
        If found Then
            MsgBox("Warehouse Code - " & vp_Warehouse & " NOT Found... please contact System Administrator...")
            vp_SkipLoad = True
            Return
        End If

        found = True
        Dim cAbortLabel As Boolean = False

        ' For "B" the customer's address comes from Billing by c_custno; for "S" it comes from
        ' ShipTo by c_shipno. Any other type leaves found True and ends in the not-found message.
        If vp_AcctType = "B" Then

            Me.BillingTableAdapter.FillByCustNo(Me.CustomerDataSet.Billing, vp_AcctNo)

            For Each mrow In Me.CustomerDataSet.Billing.Rows
                If mrow.c_custno = vp_AcctNo Then
                    found = False
                    'load the destination line
                    For x = 0 To 5
                        Select Case v_cCountry
                            Case "United States"
                                ' The city line goes into the first of c_addr2, c_addr3 and
                                ' c_addr4 that is "ZNULL", and the later lines are reset to
                                ' "ZNULL". If c_addr2 and c_addr3 are both filled, c_addr4 is
                                ' overwritten. Example: c_addr2 "ZNULL", city "Dayton", state
                                ' "OHIO", zip "45402" gives c_addr2 "Dayton, OH 45402".
                                If Trim(mrow.c_zip) <> "ZNULL" Then
                                    If Trim(mrow.c_addr2) = "ZNULL" Then
                                        mrow.c_addr2 = Trim(mrow.c_city) & ", " & Mid(mrow.c_state, 1, 2) & " " & mrow.c_zip()
                                        mrow.c_addr3 = "ZNULL"
                                        mrow.c_addr4 = "ZNULL"
                                    Else
                                        If Trim(mrow.c_addr3) = "ZNULL" Then
                                            mrow.c_addr3 = Trim(mrow.c_city) & ", " & Mid(mrow.c_state, 1, 2) & " " & mrow.c_zip()
                                            mrow.c_addr4 = "ZNULL"
                                        Else
                                            mrow.c_addr4 = Trim(mrow.c_city) & ", " & Mid(mrow.c_state, 1, 2) & " " & mrow.c_zip()
                                        End If
                                    End If
                                    Exit For
                                End If
                            Case "Canada"
                                ' Canada is formatted like the US except that no comma follows the
                                ' city.
                                If Trim(mrow.c_zip) <> "ZNULL" Then
                                    If Trim(mrow.c_addr2) = "ZNULL" Then
                                        mrow.c_addr2 = Trim(mrow.c_city) & " " & Mid(mrow.c_state, 1, 2) & " " & mrow.c_zip()
                                        mrow.c_addr3 = "ZNULL"
                                        mrow.c_addr4 = "ZNULL"
                                    Else
                                        If Trim(mrow.c_addr3) = "ZNULL" Then
                                            mrow.c_addr3 = Trim(mrow.c_city) & " " & Mid(mrow.c_state, 1, 2) & " " & mrow.c_zip()
                                            mrow.c_addr4 = "ZNULL"
                                        Else
                                            mrow.c_addr4 = Trim(mrow.c_city) & " " & Mid(mrow.c_state, 1, 2) & " " & mrow.c_zip()
                                        End If
                                    End If
                                    Exit For
                                End If
                            Case "Australia"
                                If Trim(mrow.c_zip) <> "ZNULL" Then
                                    ' Takes the first three characters of the state. A state
                                    ' beginning with SA, NT or WA keeps only those two letters, so
                                    ' for example "NSW" stays "NSW" while "WAX" becomes "WA".
                                    Dim wkstate As String = Mid(mrow.c_state, 1, 3)
                                    If Mid(mrow.c_state, 1, 2) = "SA" Then
                                        wkstate = "SA"
                                    End If
                                    If Mid(mrow.c_state, 1, 2) = "NT" Then
                                        wkstate = "NT"
                                    End If
                                    If Mid(mrow.c_state, 1, 2) = "WA" Then
                                        wkstate = "WA"
                                    End If
                                    If Trim(mrow.c_addr2) = "ZNULL" Then
                                        mrow.c_addr2 = Trim(mrow.c_city) & " " & Trim(wkstate) & " " & mrow.c_zip()
                                        mrow.c_addr3 = "ZNULL"
                                        mrow.c_addr4 = "ZNULL"
                                    Else
                                        If Trim(mrow.c_addr3) = "ZNULL" Then
                                            mrow.c_addr3 = Trim(mrow.c_city) & " " & Trim(wkstate) & " " & mrow.c_zip()
                                            mrow.c_addr4 = "ZNULL"
                                        Else
                                            mrow.c_addr4 = Trim(mrow.c_city) & " " & Trim(wkstate) & " " & mrow.c_zip()
                                        End If
                                    End If
                                    Exit For
                                End If
                            Case "United Kingdom"
                                If Trim(mrow.c_zip) <> "ZNULL" Then
                                    If Trim(mrow.c_addr2) = "ZNULL" Then
                                        ' The UK line uses the whole trimmed state text rather
                                        ' than a shortened code.
                                        mrow.c_addr2 = Trim(mrow.c_city) & " " & Trim(mrow.c_state) & " " & mrow.c_zip
                                        mrow.c_addr3 = "ZNULL"
                                        mrow.c_addr4 = "ZNULL"
                                    Else
                                        If Trim(mrow.c_addr3) = "ZNULL" Then
                                            mrow.c_addr3 = Trim(mrow.c_city) & " " & Trim(mrow.c_state) & " " & mrow.c_zip
                                            mrow.c_addr4 = "ZNULL"
                                        Else
                                            mrow.c_addr4 = Trim(mrow.c_city) & " " & Trim(mrow.c_state) & " " & mrow.c_zip
                                        End If
                                    End If
                                    Exit For
                                End If
                        End Select
                    Next
                    ' set the company name and the return information lines
                    v_ccompany = Trim(mrow.c_company)
                    ' The edits above change only the filled row in memory. This class calls no
                    ' Update, so nothing is written back. The customer's trimmed lines become the
                    ' label's message fields.
                    v_cmsg01 = Trim(mrow.c_addr1)
                    v_cmsg02 = Trim(mrow.c_addr2)
                    v_cmsg03 = Trim(mrow.c_addr3)
                    v_cmsg04 = Trim(mrow.c_addr4)
                    Exit For
                End If
            Next
        End If

        ' The ShipTo path repeats the Billing logic on ShipTo rows matched by c_shipno, with the
        ' differences noted below.
        If vp_AcctType = "S" Then

            Me.ShipToTableAdapter.FillByShipNo(Me.CustomerDataSet.ShipTo, vp_AcctNo)

            For Each mrow In Me.CustomerDataSet.ShipTo.Rows
                If mrow.c_shipno = vp_AcctNo Then
                    found = False
                    'load the destination line
                    For x = 0 To 5
                        Select Case v_cCountry
                            Case "United States"
                                If Trim(mrow.c_zip) <> "ZNULL" Then
                                    ' Unlike Billing, the US and Canada ShipTo branches move
                                    ' c_addr4 up into c_addr3 when the city line takes c_addr2.
                                    ' They also leave c_addr4 unchanged when the city line takes
                                    ' c_addr3.
                                    If Trim(mrow.c_addr2) = "ZNULL" Then
                                        mrow.c_addr2 = Trim(mrow.c_city) & ", " & Mid(mrow.c_state, 1, 2) & " " & mrow.c_zip()
                                        mrow.c_addr3 = mrow.c_addr4
                                        mrow.c_addr4 = "ZNULL"
                                    Else
                                        If Trim(mrow.c_addr3) = "ZNULL" Then
                                            mrow.c_addr3 = Trim(mrow.c_city) & ", " & Mid(mrow.c_state, 1, 2) & " " & mrow.c_zip()
                                        Else
                                            mrow.c_addr4 = Trim(mrow.c_city) & ", " & Mid(mrow.c_state, 1, 2) & " " & mrow.c_zip()
                                        End If
                                    End If
                                    Exit For
                                End If
                            Case "Canada"
                                If Trim(mrow.c_zip) <> "ZNULL" Then
                                    If Trim(mrow.c_addr2) = "ZNULL" Then
                                        mrow.c_addr2 = Trim(mrow.c_city) & " " & Mid(mrow.c_state, 1, 2) & " " & mrow.c_zip()
                                        mrow.c_addr3 = mrow.c_addr4
                                        mrow.c_addr4 = "ZNULL"
                                    Else
                                        If Trim(mrow.c_addr3) = "ZNULL" Then
                                            mrow.c_addr3 = Trim(mrow.c_city) & " " & Mid(mrow.c_state, 1, 2) & " " & mrow.c_zip()
                                        Else
                                            mrow.c_addr4 = Trim(mrow.c_city) & " " & Mid(mrow.c_state, 1, 2) & " " & mrow.c_zip()
                                        End If
                                    End If
                                    Exit For
                                End If
                            Case "Australia"
                                If Trim(mrow.c_zip) <> "ZNULL" Then
                                    Dim wkstate As String = Mid(mrow.c_state, 1, 3)
                                    If Mid(mrow.c_state, 1, 2) = "SA" Then
                                        wkstate = "SA"
                                    End If
                                    If Mid(mrow.c_state, 1, 2) = "NT" Then
                                        wkstate = "NT"
                                    End If
                                    If Mid(mrow.c_state, 1, 2) = "WA" Then
                                        wkstate = "WA"
                                    End If
                                    If Trim(mrow.c_addr2) = "ZNULL" Then
                                        mrow.c_addr2 = Trim(mrow.c_city) & " " & Trim(wkstate) & " " & mrow.c_zip
                                        mrow.c_addr3 = "ZNULL"
                                        mrow.c_addr4 = "ZNULL"
                                    Else
                                        If Trim(mrow.c_addr3) = "ZNULL" Then
                                            mrow.c_addr3 = Trim(mrow.c_city) & " " & Trim(wkstate) & " " & mrow.c_zip
                                            mrow.c_addr4 = "ZNULL"
                                        Else
                                            mrow.c_addr4 = Trim(mrow.c_city) & " " & Trim(wkstate) & " " & mrow.c_zip
                                        End If
                                    End If
                                    Exit For
                                End If
                            Case "United Kingdom"
                                If Trim(mrow.c_zip) <> "ZNULL" Then
                                    If Trim(mrow.c_addr2) = "ZNULL" Then
                                        mrow.c_addr2 = Trim(mrow.c_city) & " " & Trim(mrow.c_state) & " " & mrow.c_zip
                                        mrow.c_addr3 = "ZNULL"
                                        mrow.c_addr4 = "ZNULL"
                                    Else
                                        If Trim(mrow.c_addr3) = "ZNULL" Then
                                            mrow.c_addr3 = Trim(mrow.c_city) & " " & Trim(mrow.c_state) & " " & mrow.c_zip
                                            mrow.c_addr4 = "ZNULL"
                                        Else
                                            mrow.c_addr4 = Trim(mrow.c_city) & " " & Trim(mrow.c_state) & " " & mrow.c_zip
                                        End If
                                    End If
                                    Exit For
                                End If
                        End Select
                    Next
                    ' set the company name and the return information lines
                    v_ccompany = Trim(mrow.c_company)
                    v_cmsg01 = Trim(mrow.c_addr1)
                    v_cmsg02 = Trim(mrow.c_addr2)
                    v_cmsg03 = Trim(mrow.c_addr3)
                    v_cmsg04 = Trim(mrow.c_addr4)
                    Exit For
                End If
            Next
        End If

        ' Reached when the account type matched neither "B" nor "S", or when no row carried the
        ' account number.
        If found Then
            MsgBox("Account Number - " & vp_AcctNo & " NOT Found... please contact System Administrator...")
            vp_SkipLoad = True
            Return
        End If

        found = True

        Dim nextrow1 As System.Data.DataRow = Me.SystemDataSet.Warehouse.NewRow

        Dim ds1 As System.Data.DataTable = Me.SystemDataSet.Warehouse

        ' Clear removes the loaded warehouse row. From here on the table holds only the six label
        ' rows, which the designer binds to the report as "SystemDataSet_Warehouse".
        Me.SystemDataSet.Warehouse.Clear()

        Dim cWhseNumber As String = ""

        ' Builds six rows, one per label position, with sysids "000" through "005" in the order
        ' they are added.
        For x1 = 0 To 5

            If x1 = 0 Then cWhseNumber = "000"
            If x1 = 1 Then cWhseNumber = "001"
            If x1 = 2 Then cWhseNumber = "002"
            If x1 = 3 Then cWhseNumber = "003"
            If x1 = 4 Then cWhseNumber = "004"
            If x1 = 5 Then cWhseNumber = "005"

            ' Every column gets a filler value, so the new row holds no DBNull. Only the company,
            ' address and message columns receive real data below.
            nextrow1("c_sysid") = cWhseNumber
            nextrow1("c_company") = "ZNULL"
            nextrow1("c_addr1") = "ZNULL"
            nextrow1("c_addr2") = "ZNULL"
            nextrow1("c_addr3") = "ZNULL"
            nextrow1("c_addr4") = "ZNULL"
            nextrow1("c_locphone") = "na"
            nextrow1("c_tolphone") = "na"
            nextrow1("c_locfaxphone") = "na"
            nextrow1("c_tolfaxphone") = "na"
            nextrow1("c_wocounter") = "0"
            nextrow1("c_pocounter") = "0"
            nextrow1("c_chcounter") = "0"
            nextrow1("c_ctcounter") = "0"
            nextrow1("c_shcounter") = "0"
            nextrow1("c_vdcountera") = "x"
            nextrow1("c_wocountera") = "x"
            nextrow1("c_pocountera") = "x"
            nextrow1("c_chcountera") = "x"
            nextrow1("c_ctcountera") = "x"
            nextrow1("c_shcountera") = "x"
            nextrow1("c_vdcountera") = "x"
            nextrow1("c_chopmax") = "0"
            nextrow1("c_curtprd") = "na"
            nextrow1("c_sttax") = "0.0"
            nextrow1("c_cttax") = "0.0"
            nextrow1("c_cytax") = "0.0"
            nextrow1("c_timeout") = "0"
            nextrow1("c_upsno") = "na"
            nextrow1("c_clbdef") = "na"
            nextrow1("c_holdsys") = "False"
            nextrow1("c_dteadded") = Date.Now
            nextrow1("c_dteupdated") = Date.Now
            nextrow1("c_lstcldate") = Date.Now
            nextrow1("c_lstclyear") = Date.Now
            nextrow1("c_prtshiplab") = "False"
            nextrow1("c_prtchoplab") = "False"
            nextrow1("c_defroute") = "False"
            nextrow1("c_sortloc") = "False"
            nextrow1("c_addcust") = "False"
            nextrow1("c_addvend") = "False"
            nextrow1("c_hotnotes") = "False"
            nextrow1("c_hidecard") = "False"
            nextrow1("c_isthist1") = "False"
            nextrow1("c_bestdisc") = "False"
            nextrow1("c_locfor5") = "False"
            nextrow1("c_wostyle") = "na"
            nextrow1("c_ivstyle") = "na"
            nextrow1("c_rtstyle") = "na"
            nextrow1("c_wocopy") = "0"
            nextrow1("c_ivcopy") = "0"
            nextrow1("c_rtcopy") = "0"
            nextrow1("c_prttimer") = "0"
            nextrow1("c_arcode") = "na"
            nextrow1("c_country") = "na"
            nextrow1("c_woextra") = "False"
            nextrow1("c_kitextra") = "False"
            nextrow1("c_wocopykit") = "0"
            nextrow1("c_ivcopykit") = "0"
            nextrow1("c_msg01") = "ZNULL"
            nextrow1("c_msg02") = "ZNULL"
            nextrow1("c_msg03") = "ZNULL"
            nextrow1("c_msg04") = "ZNULL"
            nextrow1("c_msg05") = "ZNULL"
            nextrow1("c_msg06") = "ZNULL"
            nextrow1("c_selname") = "na"
            nextrow1("c_manager") = "na"
            nextrow1("c_manemail") = "na"
            nextrow1("c_installid") = "2"
            nextrow1("c_chplabsize") = "na"
            nextrow1("c_shplabsize") = "na"
            nextrow1("c_headwo") = "na"
            nextrow1("c_headso") = "na"
            nextrow1("c_headiv") = "na"
            nextrow1("c_headcf") = "na"
            nextrow1("c_spare1") = "na"
            nextrow1("c_spare2") = "na"
            nextrow1("c_spare3") = "n"
            nextrow1("c_spare4") = "na"
            nextrow1("c_spare5") = "0"
            nextrow1("c_spare6") = "0"
            nextrow1("c_spare7") = "False"
            nextrow1("c_spare8") = "False"
            nextrow1("c_active") = "True"

            ' A fresh row must be made after each Add, because a DataRow that is already in a
            ' table cannot be added again.
            ds1.Rows.Add(nextrow1)
            nextrow1 = Me.SystemDataSet.Warehouse.NewRow

        Next

        ' Walks the six rows in order with a 1-based counter, so vp_LabelNumber 3 fills the row
        ' with sysid "002". A value outside 1 to 6 fills no row, and every label stays "ZNULL".
        Dim LabelCounter As Int16 = 1
        For Each mrow In ds1.Rows
            If LabelCounter = vp_LabelNumber Then
                ' The warehouse address goes into c_addr1 to c_addr4. The customer's company and
                ' lines go into c_company and c_msg01 to c_msg04.
                mrow.c_addr1 = v_caddr1
                mrow.c_addr2 = v_caddr2
                mrow.c_addr3 = v_caddr3
                mrow.c_addr4 = v_caddr4
                mrow.c_company = v_ccompany
                mrow.c_msg01 = v_cmsg01
                mrow.c_msg02 = v_cmsg02
                mrow.c_msg03 = v_cmsg03
                mrow.c_msg04 = v_cmsg04
                ' When the customer address has no third line, it is shifted down two slots so it
                ' ends at c_msg04. Example: company "X", addr1 "12 Main St", addr2 "Dayton, OH
                ' 45402" puts "X" in c_msg02, the street in c_msg03 and the city line in c_msg04,
                ' with "ZNULL" in c_company and c_msg01.
                If v_cmsg03 = "ZNULL" Then
                    mrow.c_msg04 = v_cmsg02
                    mrow.c_msg03 = v_cmsg01
                    mrow.c_msg02 = v_ccompany
                    mrow.c_company = "ZNULL"
                    mrow.c_msg01 = "ZNULL"
                End If
                Exit For
            Else
                LabelCounter = LabelCounter + 1
            End If
        Next

        Dim vp_appStartupPath As String = Application.StartupPath

        ' A style other than these two leaves the embedded resource as set in the designer.
        If vp_Style = "Style I" Then
            ReportViewer1.LocalReport.ReportEmbeddedResource = "EvmeRel.ShipLab.rdlc"
        End If

        If vp_Style = "Style II" Then
            ReportViewer1.LocalReport.ReportEmbeddedResource = "EvmeRel.ShipLab2.rdlc"
        End If

        ' The list is empty, so SetParameters passes no parameter values to the report.
        Dim ReportParameters As New List(Of ReportParameter)

        ReportViewer1.LocalReport.SetParameters(ReportParameters)

        ReportViewer1.LocalReport.DisplayName = vp_MainTitle

        ' Renders the chosen layout from the six rows now in the Warehouse table.
        ReportViewer1.RefreshReport()

    End Sub

End Class
