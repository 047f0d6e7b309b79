''' <summary>
''' Activates custom reports listed in a CustRpts.txt file in the application's startup folder,
''' running from a timer tick after the form loads the license and selection-option tables. The
''' timer handler first calls p_SetUp, which confirms there is a license row with key 000 and at
''' least one type 11 selection row. It then calls p_SetUpLicense, which checks the file's first
''' line against the license's customer number, marks each listed report's selection row active,
''' saves the data set and deletes the file. Both procedures report back only through the shared
''' vp_StillGood flag and vp_ErrorCode, which the timer handler turns into an error message or a
''' result line.
''' </summary>
Public Class CustRptSetUp
    Dim vp_StillGood As Boolean = False ' this is used to verify all is well with the files, etc
    ''' <summary>
    ''' Ends as 1, 2, 3, 4 or 5 for the step that failed, as 0 when no CustRpts.txt exists, or as G
    ''' after a save was attempted; the starting 10 is always overwritten once p_SetUpLicense runs.
    ''' </summary>
    Dim vp_ErrorCode As String = "10"
    Dim vp_StrRptCnt As String = ""
    ''' <summary>
    ''' Placeholder until p_SetUp copies c_custno from the license row; it is compared with the
    ''' first six characters of the file's first line.
    ''' </summary>
    Dim vp_CustNo As String = "NONE00"

    Private Sub SysStartUp_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        m_Results.Text = ""
        FormHeader.Text = "Searching for any new Custom Reports to Activate... Please wait...."
        ' The fills limit the tables to key 000 and type 11 rows, which are the only rows the
        ' later scans look for.
        Me.UserLicenseTableAdapter.FillByKeyID(Me.SystemDataSet.UserLicense, "000")
        Me.SelOptionsTableAdapter.FillByTypeID(Me.SystemDataSet.SelOptions, "11")

    End Sub

    Private Sub Timer1_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' Disabling the timer first keeps the activation from running again on a later tick.
        Timer1.Enabled = False
        ' check that a license row exists for (000) which is this one
        Call p_SetUp()
        If vp_StillGood = False Then
            FormHeader.Text = "Search Completed..."
            ' The message carries vp_ErrorCode, so 1 or 2 shows which p_SetUp check failed.
            DeclareSystemVar.v_Msg = "(" & vp_ErrorCode & ") Problem with Custom Reports Activation..." & Chr(13) & "Please contact ElmeTra Software at 1.555.555.0100 for help or try again..."
            DeclareSystemVar.v_MsgIcon = 1
            Call Main.p_GetOkOnly()
            Me.Close()
            Exit Sub
        End If

        ' now check for appicable selection rows and activate each report found
        Call p_SetUpLicense()
        If vp_StillGood = False Then
            FormHeader.Text = "Search Completed..."
            DeclareSystemVar.v_Msg = "(" & vp_ErrorCode & ") Problem with Custom Reports Activation..." & Chr(13) & "Please contact ElmeTra Software at 1.555.555.0100 for help or try again..."
            DeclareSystemVar.v_MsgIcon = 1
            Call Main.p_GetOkOnly()
            Me.Close()
            Exit Sub
        End If
        ' Code 0 survives only when no CustRpts.txt was found, since a processed file leaves G or
        ' a failure code.
        If vp_ErrorCode = "0" Then
            m_Results.Text = "No Custom Reports Found to activate..."
        Else
            m_Results.Text = vp_StrRptCnt
        End If
        FormHeader.Text = "Search Completed..."
        FormHeader.Refresh()
        m_Results.Refresh()
    End Sub

    Private Sub Base_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        ' vp_Body serves only as a buffer for splitting the file into lines, so it stays hidden.
        vp_Body.Visible = False
    End Sub
    Private Sub p_SetUp()
        ' Check for valid Licence #   
        ' START (001) Create Variables to Read data
        Dim vp_keyid As String
        Dim vp_UL_row As DataRow
        Dim vp_SO_row As DataRow
        ' END (001)
        vp_keyid = "000"
        ' Deleted rows are skipped because reading their fields throws; the first row whose
        ' trimmed key is 000 supplies the customer number.
        For Each vp_UL_row In Me.SystemDataSet.UserLicense.Rows
            If vp_UL_row.RowState <> DataRowState.Deleted Then
                If Trim(vp_UL_row("c_keyid")) = vp_keyid Then
                    vp_CustNo = vp_UL_row("c_custno")
                    vp_StillGood = True
                    Exit For
                End If
            End If
        Next
        If vp_StillGood = False Then
            vp_ErrorCode = "1"
            Exit Sub
        Else
            ' Reset so the flag now tracks whether a type 11 selection row exists.
            vp_StillGood = False
        End If
        For Each vp_SO_row In Me.SystemDataSet.SelOptions.Rows
            If vp_SO_row.RowState <> DataRowState.Deleted Then
                If Trim(vp_SO_row("c_typeid")) = "11" Then
                    vp_StillGood = True
                    Exit For
                End If
            End If
        Next
        If vp_StillGood = False Then
            vp_ErrorCode = "2"
            Exit Sub
        End If
    End Sub
    Private Sub p_SetUpLicense()

        Dim vp_path As String = System.IO.Path.GetDirectoryName( _
            System.Reflection.Assembly.GetExecutingAssembly().GetName().CodeBase)
        Dim len_vp_pathCode As Int16
        Dim len_vp_keycode As Int16
        Dim vp_customPath As String
        Dim vp_CustRptStgName As String
        Dim vp_focus As String

        len_vp_pathCode = Len(Trim(vp_path))
        vp_customPath = Application.StartupPath

        ' START (001) Create Variables to Read text file
        Dim objReader As IO.TextReader
        ' END (001)
        vp_CustRptStgName = vp_customPath & "\CustRpts.txt"
        ' True with code 0 is the result when the file is absent, which the timer shows as no
        ' reports found.
        vp_StillGood = True
        vp_ErrorCode = "0"

        ' check if file exists
        If My.Computer.FileSystem.FileExists(vp_CustRptStgName) Then
            ' From here the flag turns True only if at least one report row is activated.
            vp_StillGood = False
            objReader = New System.IO.StreamReader(vp_CustRptStgName)
            vp_Body.Text = objReader.ReadToEnd
            ' START (001) Create Variables to Read data
            Dim linecnt As Integer
            Dim vp_data_in As String = ""
            ' END (001)
            ' get first line just to test
            linecnt = vp_Body.Lines.Count
            ' Only the first line is taken, since the loop exits after one pass; an empty file
            ' leaves vp_data_in empty.
            For vp_i As Integer = 0 To linecnt - 1
                vp_data_in = Trim(vp_Body.Lines(vp_i))
                Exit For
            Next
            objReader.Close()
            objReader.Dispose()
            vp_focus = vp_CustRptStgName
            ' get first line and make sure its for this company first 6 characters
            len_vp_keycode = Len(vp_data_in)
            ' Example: with customer number ABC123, the line ABC123101Sales*102Stock* passes and
            ' the rest, 101Sales*102Stock*, becomes vp_rec_in.
            If Mid(vp_data_in, 1, 6) <> vp_CustNo Then
                vp_ErrorCode = "3"
                Exit Sub
            End If
            ' all good so check and activate and listed summary codes
            Dim vp_rec_in As String = Mid(vp_data_in, 7, len_vp_keycode - 6)
            len_vp_keycode = Len(vp_rec_in)
            ' all good so start to activate the reports
            ' the data could be a few or many just use asterisk to separate records
            '  for sure the table could contain a max of 49 different custom report selections
            ' load custom table
            ' START (001) Create Variables to Read data
            Dim vp_strTableValues(50) As String
            Dim vp_strCommaVal As String
            Dim vp_strReportName As String
            Dim vp_strReportVal As String
            Dim vp_int_Report_Cnt As Int16
            Dim vp_SO_Tbl As DataTable
            Dim vp_SO_Rpt_row As DataRow
            ' END (001)
            vp_strCommaVal = ""
            ' Characters accumulate until an asterisk, and then the trimmed segment goes into the
            ' first empty slot; text after the last asterisk is never stored, so each record must
            ' end with one. Once slots 0 to 49 are full, later segments find no empty slot and are
            ' dropped.
            For vp_i As Int16 = 1 To len_vp_keycode + 1
                If Mid(vp_rec_in, vp_i, 1) = "*" Then
                    ' save and start over
                    For vp_j As Int16 = 0 To 49
                        If ValidationUtilities.f_IsStringEmpty(vp_strTableValues(vp_j)) Then
                            vp_strTableValues(vp_j) = Trim(vp_strCommaVal)
                            Exit For
                        End If
                    Next vp_j
                    vp_strCommaVal = ""
                Else
                    vp_strCommaVal = vp_strCommaVal & Mid(vp_rec_in, vp_i, 1)
                End If
            Next
            vp_strReportName = ""
            vp_strReportVal = ""
            vp_int_Report_Cnt = 0
            vp_SO_Tbl = Me.SystemDataSet.SelOptions
            If ValidationUtilities.f_IsStringEmpty(vp_strTableValues(0)) Then ' empy set so exit
            Else
                ' Slots were filled in order, so the first empty one ends the list.
                For vp_i As Int16 = 0 To 49
                    If ValidationUtilities.f_IsStringEmpty(vp_strTableValues(vp_i)) Then
                        Exit For
                    Else
                        vp_strCommaVal = Trim(vp_strTableValues(vp_i))
                        len_vp_keycode = Len(vp_strCommaVal)
                        ' The first three characters are the code and the rest is the name, so
                        ' 101Sales gives code 101 and name Sales.
                        vp_strReportName = Mid(vp_strCommaVal, 4, len_vp_keycode - 3)
                        vp_strCommaVal = Mid(vp_strCommaVal, 1, 3)
                        MsgBox("Report Found: " & vp_strCommaVal & " - " & vp_strReportName)
                        ' Only the first type 11, level 2 row with that code is activated and
                        ' renamed; a code listed twice is counted twice.
                        For Each vp_SO_Rpt_row In vp_SO_Tbl.Rows
                            If vp_SO_Rpt_row.RowState <> DataRowState.Deleted Then
                                If Trim(vp_SO_Rpt_row("c_typeid")) = "11" And vp_SO_Rpt_row("c_level") = "2" Then
                                    If vp_SO_Rpt_row("c_codeid") = vp_strCommaVal Then
                                        vp_int_Report_Cnt = vp_int_Report_Cnt + 1
                                        vp_SO_Rpt_row("c_active") = "True"
                                        vp_SO_Rpt_row("c_selname") = vp_strReportName
                                        vp_StillGood = True
                                        Exit For
                                    End If
                                End If
                            End If
                        Next
                    End If
                Next
            End If
            If vp_StillGood = True Then
                Try
                    vp_ErrorCode = "G" '  for now
                    ' Writes the pending row changes in the data set back through the manager's
                    ' table adapters; a failure keeps the file for another try.
                    Me.TableAdapterManager.UpdateAll(Me.SystemDataSet)
                Catch ex As Exception
                    vp_StillGood = False
                    vp_ErrorCode = "4"
                    MessageBox.Show(ex.Message)
                End Try
                If vp_StillGood Then
                    If My.Computer.FileSystem.FileExists(vp_focus) Then
                        ' Deleting the file after a successful save keeps the same list from being
                        ' activated again on a later run.
                        My.Computer.FileSystem.DeleteFile(vp_focus)
                    End If
                    ' N0 formats the count with group separators and no decimals, so a count of 3
                    ' reads 3 and 1200 reads 1,200 in a comma-grouping culture.
                    Dim vp_intRptCnt As String = vp_int_Report_Cnt.ToString("N0")
                    vp_StrRptCnt = vp_intRptCnt & " Custom Reports was found and activated... See Custom Reports"
                Else
                    ' error in updating data base - could be corrupt
                    ' leave CustRpts.txt alone for this pass should work on next pass
                End If
            Else
                ' A matching file with no matching report rows leaves the flag False, so the timer
                ' reports error 5 and the file stays in place.
                vp_ErrorCode = "5"
            End If
        End If
    End Sub

End Class
