Imports System
Imports System.Data
Imports System.Data.SqlClient
Imports System.Drawing.Printing
Imports System.IO
Imports CustomReports

''' <summary>
''' Merges one customer's Billing or ShipTo row into an RTF form-letter template and stages the
''' merged text as WDOmaster rows for printing or e-mail. Choosing a letter in the combo loads the
''' template into a working copy under the user's Documents folder. Every merge pass reloads that
''' copy, so placeholders written as {column} are always replaced from a fresh template. The text
''' "ZNULL" marks an empty field throughout, both when rows are read and when e-mail values are
''' passed on.
''' </summary>
Public Class PrtFormLetter
    ''' <summary>
    ''' Path of the master template under the application's LetterSys folder; this form only copies
    ''' from it.
    ''' </summary>
    Dim vp_LoadPath1 As String = ""
    ''' <summary>
    ''' Path of the working copy in the user's Documents folder; it is the file loaded, reloaded
    ''' after each row, and opened in WordPad.
    ''' </summary>
    Dim vp_SavePath1 As String = ""
    ''' <summary>
    ''' Two-digit letter number chosen in the combo: 01 to 04 for billing letters and 05 to 08 for
    ''' ShipTo letters.
    ''' </summary>
    Dim vp_ReportType As String = ""
    Dim vp_AcctNo As String = ""
    Dim vp_CustName As String = ""
    Dim vp_AllowSaveAll As Boolean = False
    Dim vp_RptName As String = ""
    ''' <summary>
    ''' Drive the delay after WordPad is launched: the counter counts timer ticks, TimerCall picks
    ''' the action, and TimerOnOff lets a stray tick switch the timer off.
    ''' </summary>
    Dim vp_TimerCounter As Integer = 0
    Dim vp_TimerCall As String = "1"
    Dim vp_TimerOnOff As Boolean = False
    ''' <summary>
    ''' 1 selects the Billing table and letters 01-04; any other value, in practice 2, selects
    ''' ShipTo and letters 05-08.
    ''' </summary>
    Dim vp_FileType As String = "1"
    Dim vp_KeyID As String = ""
    Dim vp_Company As String = ""
    Dim vp_addr1 As String = ""
    ''' <summary>
    ''' True until the first merge pass finishes; only that pass rewrites the address lines, so
    ''' later reloads do not stack a second city line.
    ''' </summary>
    Dim vp_FirstTimeLoad As Boolean = True
    Dim vp_AppStartUpPath As String = Application.StartupPath
    ''' <summary>
    ''' Schema-only copy of OrdersDataSet that receives the merged letters just before they are
    ''' handed to the print form.
    ''' </summary>
    Dim OrdersDataSetClone As DataSet
    ''' <summary>
    ''' Caller-supplied data set; its Billing table replaces the loaded one when the account is
    ''' BATCHX.
    ''' </summary>
    Dim c_DataSetClone2 As DataSet

    ''' <summary>
    ''' Must be called before the form is shown, because Load reads the account, the file type and,
    ''' for BATCHX, the Billing table of cDataSet2. The ByRef parameters are only read.
    ''' </summary>
    Public Sub ReceiveVars(ByVal cAcctNo As String, ByRef cFileType As String, ByRef cCustName As String, ByVal cDataSet2 As DataSet)
        vp_AcctNo = cAcctNo
        vp_FileType = cFileType
        vp_CustName = cCustName
        c_DataSetClone2 = cDataSet2
    End Sub

    ''' <summary>
    ''' Loads the data, builds the letter list and selects its first entry; that selection raises
    ''' SelectedIndexChanged, which loads and merges the first template before Load returns.
    ''' </summary>
    Private Sub Base_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' WDOmaster rows filled here do not survive, since each merge pass clears the table before
        ' adding its own letters.
        Me.WDOmasterTableAdapter.Fill(Me.OrdersDataSet.WDOmaster)

        ' Both tables are filtered by the same account number; which one the letters use depends
        ' on vp_FileType.
        Me.ShipToTableAdapter.FillByShipNo(Me.CustomerDataSet.ShipTo, vp_AcctNo)
        Me.BillingTableAdapter.FillByCustNo(Me.CustomerDataSet.Billing, vp_AcctNo)
        ' Option rows of type 12 hold the placeholder definitions read by SubInsert and
        ' SubInsert2.
        Me.SelOptionsTableAdapter.FillByTypeID(Me.SystemDataSet.SelOptions, "12")

        ' Clone copies only the schema of the data set, so the clone starts without rows.
        OrdersDataSetClone = OrdersDataSet.Clone
        OrdersDataSetClone.Clear()

        m_CustName.Text = Trim(vp_AcctNo) & " - " & Trim(vp_CustName)
        ' For a batch run the Billing rows come from the caller, every row of that table gets a
        ' letter, and e-mail and WordPad editing are turned off.
        If vp_AcctNo = "BATCHX" Then
            CustomerDataSet.Billing.Clear()
            CustomerDataSet.Billing.Merge(c_DataSetClone2.Tables("Billing"))
            m_CustName.Text = "Batch Billing"
            CmdEmail.Enabled = False
            CmdOpenWord.Enabled = False
        End If

        Try
            ' The filter only changes what the binding source shows; the merge code reads the
            ' SelOptions table directly and applies the same level 2 and active test itself.
            Dim FilterCriteriaOption As String = "(c_level LIKE '2' AND c_active = TRUE)"
            SelOptionsBindingSource.Filter = FilterCriteriaOption  'Load into Combo List
        Catch exp As Exception
            MessageBox.Show(exp.Message)
        End Try

        ' The item order here fixes the index-to-letter mapping in
        ' m_ReportCombo_SelectedIndexChanged, so the two lists must change together.
        If vp_FileType = "1" Then
            m_ReportCombo.Items.Add("Form Letter-01 (Billing Table)")
            m_ReportCombo.Items.Add("Form Letter-02 (Billing Table)")
            m_ReportCombo.Items.Add("Form Letter-03 (Billing Table)")
            m_ReportCombo.Items.Add("Form Letter-04 (Billing Table)")
        Else
            m_ReportCombo.Items.Add("Form Letter-05 (ShipTo Table)")
            m_ReportCombo.Items.Add("Form Letter-06 (ShipTo Table)")
            m_ReportCombo.Items.Add("Form Letter-07 (ShipTo Table)")
            m_ReportCombo.Items.Add("Form Letter-08 (ShipTo Table)")
        End If

        ' Setting the index raises SelectedIndexChanged, which is how the first template gets
        ' loaded.
        m_ReportCombo.SelectedIndex = 0
        m_Working.Text = "" 'This is set to working incase a refresh is called.
    End Sub

    ''' <summary>
    ''' The bound text boxes and RichTextBox2 stay on the form, still bound to WDOmaster, but are
    ''' hidden once the form is on screen; the merge writes through them.
    ''' </summary>
    Private Sub Form_Shown(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Shown
        RichTextBox2.Visible = False
        LetterC_keyidTextBox.Visible = False
        LetterC_companyTextBox.Visible = False
        LetterC_addr1TextBox.Visible = False
        LetterC_addr2TextBox.Visible = False
        LetterC_addr3TextBox.Visible = False
        LetterC_addr4TextBox.Visible = False
        LetterC_noteTextBox.Visible = False
    End Sub

    ''' <summary>
    ''' Builds the file names for the chosen letter, copies the master template to the working copy,
    ''' loads it and runs the merge. For letter 03 the name is FrmLetter_03.rtf, read from
    ''' StartupPath\LetterSys\FrmLetter_03.rtf and copied to Documents\Temp_FrmLetter_03.rtf.
    ''' </summary>
    Private Sub LoadReport()
        vp_RptName = "FrmLetter_" & Trim(vp_ReportType) & ".rtf"
        FormHeader.Text = "Form Letter " & Trim(vp_ReportType) & " - " & vp_RptName
        vp_LoadPath1 = Trim(vp_AppStartUpPath) & "\LetterSys\" & vp_RptName
        ' Personal maps to the user's Documents folder, so each user edits a private copy and the
        ' master template is left alone.
        vp_SavePath1 = Trim(System.Environment.GetFolderPath(Environment.SpecialFolder.Personal)) & "\" & "Temp_" & vp_RptName

        ' A missing template stops here with a message, leaving the previous letter's text and
        ' rows in place.
        If My.Computer.FileSystem.FileExists(vp_LoadPath1) Then  'CHECK THAT THE GIVEN FILE EXISTS BEFORE COPY
            FileCopy(vp_LoadPath1, vp_SavePath1)
            Try
                Call p_ProGressBar(True, "Loading Report Form - " & vp_RptName, 1)
                ' The working copy, not the master, is loaded, so changes saved from WordPad show
                ' up in the next merge.
                RichTextBox1.LoadFile(vp_SavePath1, RichTextBoxStreamType.RichText)
                Call p_ProGressBar(False, "Loading Report Form - " & vp_RptName, 0)
            Catch ex As Exception
                MsgBox(ex.Message & " (1)", MsgBoxStyle.OkOnly Or MsgBoxStyle.Critical)
                Me.Close()
                v_WorkProGressBar.Hide()
                Exit Sub
            End Try
            If ValidationUtilities.f_IsStringEmpty(LetterC_keyidTextBox.Text) Then
                InsertData(vp_FirstTimeLoad)
            Else
                InsertData(vp_FirstTimeLoad)  'Temporary fix so I don't have to save the LetterSysTmp table.
            End If
        Else
            ' v_Msg and v_MsgIcon are shared values read by p_GetOkOnly, so they must be set
            ' before the call.
            v_Msg = "This Form Letter Document - " & vp_RptName & " ... cannot be found in the default path (1)..."
            v_MsgIcon = 1
            Call p_GetOkOnly()
            Exit Sub
        End If

        v_WorkProGressBar.Hide()
        CmdOpenWord.Enabled = True
        If vp_ReportType = "L" Then CmdOpenWord.Enabled = False
        vp_AllowSaveAll = False

    End Sub

    ''' <summary>
    ''' Creates one WDOmaster letter row per row of the active table. It lays out the address on the
    ''' first pass and fills the hidden bound text boxes. It then replaces placeholders through
    ''' SubInsert or SubInsert2, stores the merged plain text as the note and reloads the template
    ''' for the next row. cLoadAcct decides whether the address layout runs; callers pass
    ''' vp_FirstTimeLoad.
    ''' </summary>
    Private Sub InsertData(ByVal cLoadAcct As Boolean)
        'Requery Billing or ShipTo Table
        Dim vl_todayP1, vl_todayP2 As DateTime, vl_todayDate As DateTime = Now
        Dim vl_countLines As Integer = RichTextBox1.Lines.Count
        ' The template in RichTextBox1 must have at least one line for Lines(0) to be read.
        Dim vl_FirstLine As String = RichTextBox1.Lines(0)
        Dim vl_ActiveTable As DataTable = CustomerDataSet.Billing

        ' For ShipTo letters the date later written to c_ncdate comes from shared value slot 14
        ' through f_ReturnValuesC.
        If vp_FileType = "2" Then
            vl_ActiveTable = CustomerDataSet.ShipTo
            vl_todayDate = f_ReturnValuesC(14, 1)
        End If

        ' Clearing first means the table only ever holds the letters of the latest pass, so a
        ' refresh or reload does not duplicate them.
        OrdersDataSet.WDOmaster.Clear()
        ' row is typed Object, so the c_ column names below are bound late and resolved at run
        ' time against the typed Billing or ShipTo row.
        For Each row As Object In vl_ActiveTable.Rows
            Dim vl_todayTest As Boolean = True
            ' The rewrite below changes the rows in the data set itself; running it again would
            ' move the city line down a slot, which is why only the first pass does it.
            If cLoadAcct Then
                ' The flag is cleared before the Select, so the body runs exactly once; the While
                ' is there so each branch can leave with Exit While.
                While vl_todayTest
                    If vp_FileType = "2" Then
                        row.c_ncdate = vl_todayDate
                    End If
                    vl_todayTest = False
                    ' Countries not listed, and rows whose zip is ZNULL, keep their address lines
                    ' unchanged.
                    Select Case v_cCountry
                        Case "United States"
                            If Trim(row.c_zip) <> "ZNULL" Then
                                ' The city, state and zip line goes into the first empty slot of
                                ' addr2, addr3 and addr4, and the slots after it are marked ZNULL.
                                ' With addr2 ZNULL, city Austin, state TX and zip 78701, addr2
                                ' becomes "Austin, TX 78701" and addr3 and addr4 become ZNULL.
                                If Trim(row.c_addr2) = "ZNULL" Then
                                    row.c_addr2 = Trim(row.c_city) & ", " & Mid(row.c_state, 1, 2) & " " & row.c_zip
                                    row.c_addr3 = "ZNULL"
                                    row.c_addr4 = "ZNULL"
                                    Exit While
                                End If
                                If Trim(row.c_addr3) = "ZNULL" Then
                                    row.c_addr3 = Trim(row.c_city) & ", " & Mid(row.c_state, 1, 2) & " " & row.c_zip
                                    row.c_addr4 = "ZNULL"
                                    Exit While
                                End If
                                ' With addr2 and addr3 both in use, addr4 is overwritten whatever
                                ' it held.
                                row.c_addr4 = Trim(row.c_city) & ", " & Mid(row.c_state, 1, 2) & " " & row.c_zip
                                Exit While
                            End If
                        ' Same slot rule as the United States, but without the comma after the
                        ' city and with the state cut to two characters.
                        Case "Canada"
                            If Trim(row.c_zip) <> "ZNULL" Then
                                If Trim(row.c_addr2) = "ZNULL" Then
                                    row.c_addr2 = Trim(row.c_city) & " " & Mid(row.c_state, 1, 2) & " " & row.c_zip
                                    row.c_addr3 = "ZNULL"
                                    row.c_addr4 = "ZNULL"
                                    Exit While
                                End If
                                If Trim(row.c_addr3) = "ZNULL" Then
                                    row.c_addr3 = Trim(row.c_city) & " " & Mid(row.c_state, 1, 2) & " " & row.c_zip
                                    row.c_addr4 = "ZNULL"
                                    Exit While
                                End If
                                row.c_addr4 = Trim(row.c_city) & " " & Mid(row.c_state, 1, 2) & " " & row.c_zip
                                Exit While
                            End If
                        ' Australian states keep up to three characters, such as VIC or NSW,
                        ' except that a state beginning with SA, NT or WA is cut to those two
                        ' letters.
                        Case "Australia"
                            If Trim(row.c_zip) <> "ZNULL" Then
                                Dim vl_State As String = Mid(row.c_state, 1, 3)
                                If (Mid(row.c_state, 1, 2)) = "SA" Then
                                    vl_State = "SA"
                                End If
                                If (Mid(row.c_state, 1, 2)) = "NT" Then
                                    vl_State = "NT"
                                End If
                                If (Mid(row.c_state, 1, 2)) = "WA" Then
                                    vl_State = "WA"
                                End If

                                If Trim(row.c_addr2) = "ZNULL" Then
                                    row.c_addr2 = Trim(row.c_city) & " " & Trim(vl_State) & " " & row.c_zip
                                    row.c_addr3 = "ZNULL"
                                    row.c_addr4 = "ZNULL"
                                    Exit While
                                End If
                                If Trim(row.c_addr3) = "ZNULL" Then
                                    row.c_addr3 = Trim(row.c_city) & " " & Trim(vl_State) & " " & row.c_zip
                                    row.c_addr4 = "ZNULL"
                                    Exit While
                                End If
                                row.c_addr4 = Trim(row.c_city) & " " & Trim(vl_State) & " " & row.c_zip
                                Exit While
                            End If
                        ' The state is used in full, trimmed, instead of being cut to a code.
                        Case "United Kingdom"
                            If Trim(row.c_zip) <> "ZNULL" Then
                                If Trim(row.c_addr2) = "ZNULL" Then
                                    row.c_addr2 = Trim(row.c_city) & " " & Trim(row.c_state) & " " & row.c_zip
                                    row.c_addr3 = "ZNULL"
                                    row.c_addr4 = "ZNULL"
                                    Exit While
                                End If
                                If Trim(row.c_addr3) = "ZNULL" Then
                                    row.c_addr3 = Trim(row.c_city) & " " & Trim(row.c_state) & " " & row.c_zip
                                    row.c_addr4 = "ZNULL"
                                    Exit While
                                End If
                                row.c_addr4 = Trim(row.c_city) & " " & Trim(row.c_state) & " " & row.c_zip
                                Exit While
                            End If
                    End Select
                End While
            End If
            ' Both boxes are cleared for every row, so after a batch they show the e-mail of the
            ' last row only, or nothing if that row's e-mail is ZNULL.
            m_SendTo_01.Text = ""
            m_SendTo_02.Text = ""
            If Trim(row.c_email) <> "ZNULL" Then
                m_SendTo_01.Text = Trim(row.c_email)
            End If

            ' AddNew makes the new WDOmaster row current, so the hidden text boxes bound to it are
            ' the ones given the key, company and address values below.
            WDOmasterBindingSource.AddNew()   'Add a new record to the Orders DataSet
            ' The key is c_custno for billing letters and c_shipno for ShipTo letters; the same
            ' value is what SubInsert or SubInsert2 matches against.
            If vp_FileType = "1" Then
                LetterC_keyidTextBox.Text = row.c_custno
            Else
                LetterC_keyidTextBox.Text = row.c_shipno
            End If
            LetterC_companyTextBox.Text = row.c_company
            LetterC_addr1TextBox.Text = row.c_addr1
            LetterC_addr2TextBox.Text = row.c_addr2
            LetterC_addr3TextBox.Text = row.c_addr3
            LetterC_addr4TextBox.Text = row.c_addr4
            If vp_FileType = "1" Then
                SubInsert(LetterC_keyidTextBox.Text)
            End If
            If vp_FileType = "2" Then
                SubInsert2(LetterC_keyidTextBox.Text)
            End If

            ' 3500 is also the MaxLength of the note box. Longer letters store a warning text
            ' instead of being cut. Only the plain Text is kept, so the RTF formatting is not
            ' stored in the note.
            If Len(Trim(RichTextBox1.Text)) > 3500 Then
                LetterC_noteTextBox.Text = "Form Letter contains more then the 3500 character limit..."
            Else
                LetterC_noteTextBox.Text = RichTextBox1.Text
            End If

            ' EndEdit commits the new row before the template is reloaded for the next customer
            ' row.
            WDOmasterBindingSource.EndEdit()
            ' Reloading undoes this row's replacements so the next row sees the placeholders
            ' again; after the last row the box shows the template, not a merged letter.
            RichTextBox1.LoadFile(vp_SavePath1, RichTextBoxStreamType.RichText)
            vl_countLines = RichTextBox1.Lines.Count - 1
            vl_FirstLine = RichTextBox1.Lines(0)
        Next
        ' From now on, refreshes and WordPad reloads skip the address rewrite.
        vp_FirstTimeLoad = False
    End Sub

    ''' <summary>
    ''' Replaces every {option} placeholder in RichTextBox1 with the value of that column from the
    ''' Billing row whose trimmed c_custno equals cAcctNo. The placeholders are the c_option values
    ''' of active SelOptions rows at level 2. A DBNull or ZNULL value, a ShipTo-only column, or an
    ''' option not listed below leaves the value empty, so the placeholder is removed rather than
    ''' left in the letter.
    ''' </summary>
    Private Sub SubInsert(ByRef cAcctNo As String)
        Dim vl_SelOptions As String = ""
        Dim vl_FirstName As String = ""
        Dim vl_CheckBullet As String = ""

        Dim vl_ActiveTable As DataTable = CustomerDataSet.Billing
        Dim vl_SelOptTable As DataTable = Me.SystemDataSet.SelOptions
        For Each selrow As DataRow In vl_SelOptTable.Rows
            ' Reading items of a deleted row throws DeletedRowInaccessibleException, so such rows
            ' are passed over.
            If selrow.RowState = DataRowState.Deleted Then
                Continue For
            End If
            ' Same test as the binding-source filter set in Base_Load.
            If Trim(selrow.Item("c_level")) = "2" And selrow.Item("c_active") = True Then
                vl_SelOptions = Trim(selrow.Item("c_option"))
                vl_CheckBullet = "{" & Trim(selrow.Item("c_option")) & "}"
                vl_FirstName = ""
                ' Exit For inside the Select leaves this loop over rows, so the search stops at
                ' the first matching row.
                For Each row As DataRow In vl_ActiveTable.Rows
                    If Trim(row.Item("c_custno")) = cAcctNo Then
                        Select Case vl_SelOptions

                            Case "c_custno"
                                vl_FirstName = Trim(row.Item("c_custno"))
                                Exit For
                            ' SubInsert only runs for billing letters, so ShipTo-only columns such
                            ' as c_shipno, c_route1, c_owner, c_manager, c_lcdate and c_ncdate
                            ' always give an empty value here.
                            Case "c_shipno"
                                If vp_FileType <> "2" Then Exit For
                                vl_FirstName = Trim(row.Item("c_shipno"))
                                Exit For
                            Case "c_company"
                                If IsDBNull(row.Item("c_company")) <> True And Trim(row.Item("c_company")) <> "ZNULL" Then
                                    vl_FirstName = Trim(row.Item("c_company"))
                                    Exit For
                                End If
                            Case "c_addr1"
                                If IsDBNull(row.Item("c_addr1")) <> True And Trim(row.Item("c_addr1")) <> "ZNULL" Then
                                    vl_FirstName = Trim(row.Item("c_addr1"))
                                    Exit For
                                End If
                            Case "c_addr2"
                                If IsDBNull(row.Item("c_addr2")) <> True And Trim(row.Item("c_addr2")) <> "ZNULL" Then
                                    vl_FirstName = Trim(row.Item("c_addr2"))
                                    Exit For
                                End If
                            Case "c_addr3"
                                If IsDBNull(row.Item("c_addr3")) <> True And Trim(row.Item("c_addr3")) <> "ZNULL" Then
                                    vl_FirstName = Trim(row.Item("c_addr3"))
                                    Exit For
                                End If
                            Case "c_addr4"
                                If IsDBNull(row.Item("c_addr4")) <> True And Trim(row.Item("c_addr4")) <> "ZNULL" Then
                                    vl_FirstName = Trim(row.Item("c_addr4"))
                                    Exit For
                                End If
                            Case "c_contact"
                                If IsDBNull(row.Item("c_contact")) <> True And Trim(row.Item("c_contact")) <> "ZNULL" Then
                                    vl_FirstName = Trim(row.Item("c_contact"))
                                    Exit For
                                End If
                            Case "c_locphone"
                                If IsDBNull(row.Item("c_locphone")) <> True And Trim(row.Item("c_locphone")) <> "ZNULL" Then
                                    vl_FirstName = Trim(row.Item("c_locphone"))
                                    Exit For
                                End If
                            Case "c_mobilephone"
                                If IsDBNull(row.Item("c_mobilephone")) <> True And Trim(row.Item("c_mobilephone")) <> "ZNULL" Then
                                    vl_FirstName = Trim(row.Item("c_mobilephone"))
                                    Exit For
                                End If
                            Case "c_website"
                                If IsDBNull(row.Item("c_website")) <> True And Trim(row.Item("c_website")) <> "ZNULL" Then
                                    vl_FirstName = Trim(row.Item("c_website"))
                                    Exit For
                                End If
                            Case "c_email"
                                If IsDBNull(row.Item("c_email")) <> True And Trim(row.Item("c_email")) <> "ZNULL" Then
                                    vl_FirstName = Trim(row.Item("c_email"))
                                    Exit For
                                End If
                            ' Numeric columns are not checked for ZNULL; Trim turns the number
                            ' into its string form.
                            Case "c_cbalance"   'Billing Table Only
                                If vp_FileType <> "1" Then Exit For
                                If IsDBNull(row.Item("c_cbalance")) <> True Then
                                    vl_FirstName = Trim(row.Item("c_cbalance"))
                                    Exit For
                                End If
                            Case "c_route1"  'ShipTo Table Only
                                If vp_FileType <> "2" Then Exit For
                                If IsDBNull(row.Item("c_route1")) <> True And Trim(row.Item("c_route1")) <> "ZNULL" Then
                                    vl_FirstName = Trim(row.Item("c_route1"))
                                    Exit For
                                End If
                            Case "c_owner"  'ShipTo Table Only
                                If vp_FileType <> "2" Then Exit For
                                If IsDBNull(row.Item("c_owner")) <> True And Trim(row.Item("c_owner")) <> "ZNULL" Then
                                    vl_FirstName = Trim(row.Item("c_owner"))
                                    Exit For
                                End If
                            Case "c_colamt"  'Billing Table Only
                                If vp_FileType <> "1" Then Exit For
                                If IsDBNull(row.Item("c_colamt")) <> True Then
                                    vl_FirstName = Trim(row.Item("c_colamt"))
                                    Exit For
                                End If
                            ' f_ReturnStrDate leaves its result in the shared v_StrToDayDate, so
                            ' the value must be read right after the call.
                            Case "c_dteadded"
                                If IsDBNull(row.Item("c_dteadded")) <> True Then
                                    Call f_ReturnStrDate(False, row("c_dteadded"))
                                    vl_FirstName = v_StrToDayDate
                                    Exit For
                                End If

                            Case "c_manager"  'ShipTo Table Only
                                If vp_FileType <> "2" Then Exit For
                                If IsDBNull(row.Item("c_manager")) <> True And Trim(row.Item("c_manager")) <> "ZNULL" Then
                                    vl_FirstName = Trim(row.Item("c_manager"))
                                    Exit For
                                End If
                            Case "c_misc1"  'Billing Only
                                If vp_FileType <> "1" Then Exit For
                                If IsDBNull(row.Item("c_misc1")) <> True And Trim(row.Item("c_misc1")) <> "ZNULL" Then
                                    vl_FirstName = Trim(row.Item("c_misc1"))
                                    Exit For
                                End If
                            Case "c_misc2"  'Billing Only
                                If vp_FileType <> "1" Then Exit For
                                If IsDBNull(row.Item("c_misc2")) <> True And Trim(row.Item("c_misc2")) <> "ZNULL" Then
                                    vl_FirstName = Trim(row.Item("c_misc2"))
                                    Exit For
                                End If
                            Case "c_misc3"  'Billing Only
                                If vp_FileType <> "1" Then Exit For
                                If IsDBNull(row.Item("c_misc3")) <> True And Trim(row.Item("c_misc3")) <> "ZNULL" Then
                                    vl_FirstName = Trim(row.Item("c_misc3"))
                                    Exit For
                                End If
                            Case "c_misc4"    'Billing Only
                                If vp_FileType <> "1" Then Exit For
                                If IsDBNull(row.Item("c_misc4")) <> True And Trim(row.Item("c_misc4")) <> "ZNULL" Then
                                    vl_FirstName = Trim(row.Item("c_misc4"))
                                    Exit For
                                End If
                            Case "c_misc5"
                                If vp_FileType <> "1" Then Exit For
                                If IsDBNull(row.Item("c_misc5")) <> True And Trim(row.Item("c_misc5")) <> "ZNULL" Then
                                    vl_FirstName = Trim(row.Item("c_misc5"))
                                    Exit For
                                End If
                            Case "c_lcdate"
                                If vp_FileType <> "2" Then Exit For    'ShipTo Table Only
                                If IsDBNull(row.Item("c_lcdate")) <> True Then
                                    Call f_ReturnStrDate(False, row("c_lcdate"))
                                    vl_FirstName = v_StrToDayDate
                                    Exit For
                                End If
                            Case "c_ncdate"
                                If vp_FileType <> "2" Then Exit For    'ShipTo Table Only
                                If IsDBNull(row.Item("c_ncdate")) <> True Then
                                    Call f_ReturnStrDate(False, row("c_ncdate"))
                                    vl_FirstName = v_StrToDayDate
                                    Exit For
                                End If
                        End Select
                        ' Reached when a column test fails, for example when c_company is ZNULL;
                        ' the value stays empty and the search still ends at this row.
                        Exit For
                    End If
                Next
                ' Each pass finds the placeholder case-sensitively in the box and overwrites the
                ' selection, replacing one occurrence. After a replacement the selection is empty,
                ' so when Find finds nothing more the text test fails and the loop ends.
                Dim vl_count As Int16 = 0
                Do
                    RichTextBox1.Find(vl_CheckBullet, RichTextBoxFinds.MatchCase)
                    If InStr(RichTextBox1.Text, vl_CheckBullet) > 0 Then RichTextBox1.Select(InStr(RichTextBox1.Text, vl_CheckBullet) - 1, Len(vl_CheckBullet)) ' Mono's Find does not select what it finds
                    If Trim(RichTextBox1.SelectedText) = vl_CheckBullet Then
                        RichTextBox1.SelectedText = vl_FirstName
                        vl_count = vl_count + 1
                        ' The count caps the work at 51 replacements per placeholder, which also
                        ' ends the loop if the value itself contains the placeholder text and
                        ' would be found again.
                        If vl_count > 50 Then Exit Do
                    Else
                        Exit Do
                    End If
                Loop
            End If
        Next
    End Sub

    ''' <summary>
    ''' Same merge as SubInsert, but over the ShipTo table, matching cAcctNo against c_shipno. Since
    ''' it only runs for ShipTo letters, the billing-only columns c_cbalance, c_colamt and c_misc1
    ''' to c_misc5 always give an empty value here. c_ncdate holds the date written by InsertData on
    ''' the first pass.
    ''' </summary>
    Private Sub SubInsert2(ByRef cAcctNo As String)
        Dim vl_SelOptions As String = ""
        Dim vl_FirstName As String = ""
        Dim vl_CheckBullet As String = ""

        Dim vl_ActiveTable As DataTable = CustomerDataSet.ShipTo
        Dim vl_SelOptTable As DataTable = Me.SystemDataSet.SelOptions
        For Each selrow As DataRow In vl_SelOptTable.Rows
            If selrow.RowState = DataRowState.Deleted Then
                Continue For
            End If
            If Trim(selrow.Item("c_level")) = "2" And selrow.Item("c_active") = True Then
                vl_SelOptions = Trim(selrow.Item("c_option"))
                vl_CheckBullet = "{" & Trim(selrow.Item("c_option")) & "}"
                vl_FirstName = ""
                For Each row As DataRow In vl_ActiveTable.Rows
                    ' Only the first ShipTo row with this key is read; later rows with the same
                    ' key are ignored.
                    If Trim(row.Item("c_shipno")) = cAcctNo Then
                        Select Case vl_SelOptions

                            Case "c_custno"
                                vl_FirstName = Trim(row.Item("c_custno"))
                                Exit For
                            Case "c_shipno"
                                If vp_FileType <> "2" Then Exit For
                                vl_FirstName = Trim(row.Item("c_shipno"))
                                Exit For
                            Case "c_company"
                                If IsDBNull(row.Item("c_company")) <> True And Trim(row.Item("c_company")) <> "ZNULL" Then
                                    vl_FirstName = Trim(row.Item("c_company"))
                                    Exit For
                                End If
                            Case "c_addr1"
                                If IsDBNull(row.Item("c_addr1")) <> True And Trim(row.Item("c_addr1")) <> "ZNULL" Then
                                    vl_FirstName = Trim(row.Item("c_addr1"))
                                    Exit For
                                End If
                            Case "c_addr2"
                                If IsDBNull(row.Item("c_addr2")) <> True And Trim(row.Item("c_addr2")) <> "ZNULL" Then
                                    vl_FirstName = Trim(row.Item("c_addr2"))
                                    Exit For
                                End If
                            Case "c_addr3"
                                If IsDBNull(row.Item("c_addr3")) <> True And Trim(row.Item("c_addr3")) <> "ZNULL" Then
                                    vl_FirstName = Trim(row.Item("c_addr3"))
                                    Exit For
                                End If
                            Case "c_addr4"
                                If IsDBNull(row.Item("c_addr4")) <> True And Trim(row.Item("c_addr4")) <> "ZNULL" Then
                                    vl_FirstName = Trim(row.Item("c_addr4"))
                                    Exit For
                                End If
                            Case "c_contact"
                                If IsDBNull(row.Item("c_contact")) <> True And Trim(row.Item("c_contact")) <> "ZNULL" Then
                                    vl_FirstName = Trim(row.Item("c_contact"))
                                    Exit For
                                End If
                            Case "c_locphone"
                                If IsDBNull(row.Item("c_locphone")) <> True And Trim(row.Item("c_locphone")) <> "ZNULL" Then
                                    vl_FirstName = Trim(row.Item("c_locphone"))
                                    Exit For
                                End If
                            Case "c_mobilephone"
                                If IsDBNull(row.Item("c_mobilephone")) <> True And Trim(row.Item("c_mobilephone")) <> "ZNULL" Then
                                    vl_FirstName = Trim(row.Item("c_mobilephone"))
                                    Exit For
                                End If
                            Case "c_website"
                                If IsDBNull(row.Item("c_website")) <> True And Trim(row.Item("c_website")) <> "ZNULL" Then
                                    vl_FirstName = Trim(row.Item("c_website"))
                                    Exit For
                                End If
                            Case "c_email"
                                If IsDBNull(row.Item("c_email")) <> True And Trim(row.Item("c_email")) <> "ZNULL" Then
                                    vl_FirstName = Trim(row.Item("c_email"))
                                    Exit For
                                End If
                            Case "c_cbalance"   'Billing Table Only
                                If vp_FileType <> "1" Then Exit For
                                If IsDBNull(row.Item("c_cbalance")) <> True Then
                                    vl_FirstName = Trim(row.Item("c_cbalance"))
                                    Exit For
                                End If
                            Case "c_route1"  'ShipTo Table Only
                                If vp_FileType <> "2" Then Exit For
                                If IsDBNull(row.Item("c_route1")) <> True And Trim(row.Item("c_route1")) <> "ZNULL" Then
                                    vl_FirstName = Trim(row.Item("c_route1"))
                                    Exit For
                                End If
                            Case "c_owner"  'ShipTo Table Only
                                If vp_FileType <> "2" Then Exit For
                                If IsDBNull(row.Item("c_owner")) <> True And Trim(row.Item("c_owner")) <> "ZNULL" Then
                                    vl_FirstName = Trim(row.Item("c_owner"))
                                    Exit For
                                End If
                            Case "c_colamt"  'Billing Table Only
                                If vp_FileType <> "1" Then Exit For
                                If IsDBNull(row.Item("c_colamt")) <> True Then
                                    vl_FirstName = Trim(row.Item("c_colamt"))
                                    Exit For
                                End If
                            Case "c_dteadded"
                                If IsDBNull(row.Item("c_dteadded")) <> True Then
                                    Call f_ReturnStrDate(False, row("c_dteadded"))
                                    vl_FirstName = v_StrToDayDate
                                    Exit For
                                End If
                            Case "c_manager"  'ShipTo Table Only
                                If vp_FileType <> "2" Then Exit For
                                If IsDBNull(row.Item("c_manager")) <> True And Trim(row.Item("c_manager")) <> "ZNULL" Then
                                    vl_FirstName = Trim(row.Item("c_manager"))
                                    Exit For
                                End If
                            Case "c_misc1"  'Billing Only
                                If vp_FileType <> "1" Then Exit For
                                If IsDBNull(row.Item("c_misc1")) <> True And Trim(row.Item("c_misc1")) <> "ZNULL" Then
                                    vl_FirstName = Trim(row.Item("c_misc1"))
                                    Exit For
                                End If
                            Case "c_misc2"  'Billing Only
                                If vp_FileType <> "1" Then Exit For
                                If IsDBNull(row.Item("c_misc2")) <> True And Trim(row.Item("c_misc2")) <> "ZNULL" Then
                                    vl_FirstName = Trim(row.Item("c_misc2"))
                                    Exit For
                                End If
                            Case "c_misc3"  'Billing Only
                                If vp_FileType <> "1" Then Exit For
                                If IsDBNull(row.Item("c_misc3")) <> True And Trim(row.Item("c_misc3")) <> "ZNULL" Then
                                    vl_FirstName = Trim(row.Item("c_misc3"))
                                    Exit For
                                End If
                            Case "c_misc4"    'Billing Only
                                If vp_FileType <> "1" Then Exit For
                                If IsDBNull(row.Item("c_misc4")) <> True And Trim(row.Item("c_misc4")) <> "ZNULL" Then
                                    vl_FirstName = Trim(row.Item("c_misc4"))
                                    Exit For
                                End If
                            Case "c_misc5"
                                If vp_FileType <> "1" Then Exit For
                                If IsDBNull(row.Item("c_misc5")) <> True And Trim(row.Item("c_misc5")) <> "ZNULL" Then
                                    vl_FirstName = Trim(row.Item("c_misc5"))
                                    Exit For
                                End If
                            Case "c_lcdate"
                                If vp_FileType <> "2" Then Exit For    'ShipTo Table Only
                                If IsDBNull(row.Item("c_lcdate")) <> True Then
                                    Call f_ReturnStrDate(False, row("c_lcdate"))
                                    vl_FirstName = v_StrToDayDate
                                    Exit For
                                End If
                            Case "c_ncdate"
                                If vp_FileType <> "2" Then Exit For    'ShipTo Table Only
                                If IsDBNull(row.Item("c_ncdate")) <> True Then
                                    Call f_ReturnStrDate(False, row("c_ncdate"))
                                    vl_FirstName = v_StrToDayDate
                                    Exit For
                                End If
                        End Select
                        Exit For
                    End If
                Next
                ' Replacement loop as in SubInsert, with the same cap of 51 occurrences per
                ' placeholder.
                Dim vl_count As Int16 = 0
                Do
                    RichTextBox1.Find(vl_CheckBullet, RichTextBoxFinds.MatchCase)
                    If InStr(RichTextBox1.Text, vl_CheckBullet) > 0 Then RichTextBox1.Select(InStr(RichTextBox1.Text, vl_CheckBullet) - 1, Len(vl_CheckBullet)) ' Mono's Find does not select what it finds
                    If Trim(RichTextBox1.SelectedText) = vl_CheckBullet Then
                        RichTextBox1.SelectedText = vl_FirstName
                        vl_count = vl_count + 1
                        If vl_count > 50 Then Exit Do
                    Else
                        Exit Do
                    End If
                Loop
            End If
        Next
    End Sub

    Private Sub All_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        vp_AllowSaveAll = False  'Turn off save warning here only
        If vp_AllowSaveAll = True Then
            v_Msg = v_ExitMessage
            v_MsgIcon = 2
            Call p_GetYesNo()
            If v_ans = "No" Then
                e.Cancel = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' Reloads the working copy, which may have been changed outside the form, and merges again;
    ''' the address rewrite is skipped once the first pass has run.
    ''' </summary>
    Private Sub CmdRefresh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdRefresh.Click
        ' v_Msg and v_MsgIcon feed p_GetYesNo, which leaves its answer in v_ans.
        If vp_AllowSaveAll = True Then
            v_Msg = v_RefreshMessage
            v_MsgIcon = 2
            Call p_GetYesNo()
            If v_ans = "No" Then Exit Sub
        End If
        Try
            Call p_ProGressBar(True, "Loading Report Form - " & vp_RptName, 1)
            RichTextBox1.LoadFile(vp_SavePath1, RichTextBoxStreamType.RichText)
            Call p_ProGressBar(False, "Loading Report Form - " & vp_RptName, 0)
            InsertData(vp_FirstTimeLoad)
            vp_AllowSaveAll = False
            CmdOpenWord.Enabled = True
            If vp_ReportType = "L" Then CmdOpenWord.Enabled = False
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.OkOnly Or MsgBoxStyle.Critical)
        End Try
        ' Runs whether or not the load failed, so the shared progress window does not stay on
        ' screen.
        v_WorkProGressBar.Hide()
    End Sub

    ''' <summary>
    ''' Opens the working copy in WordPad and starts Timer1 so the user is later asked whether to
    ''' reload it. The master template in LetterSys is not touched.
    ''' </summary>
    Private Sub CmdOpenWord_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdOpenWord.Click
        Dim startInfo As New ProcessStartInfo("wordpad.exe")
        startInfo.Arguments = vp_SavePath1
        startInfo.Verb = "open"
        Dim vx As Process = Diagnostics.Process.Start(startInfo)
        If vx IsNot Nothing Then vx.Dispose()
        ' Timer1's interval is set only here; with 500 ms and the action on the fourth tick, the
        ' prompt appears about two seconds after WordPad starts, not when it closes.
        Timer1.Interval = 500
        vp_TimerCall = "1"
        vp_TimerCounter = 0
        vp_TimerOnOff = True
        Timer1.Enabled = True
    End Sub

    ''' <summary>
    ''' Each tick adds one to the counter; ticks one to three return early and the fourth runs the
    ''' action chosen by vp_TimerCall, of which only 1 is handled.
    ''' </summary>
    Private Sub AfterCall_Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        If vp_TimerOnOff = False Then
            Timer1.Enabled = False
            Exit Sub
        End If
        vp_TimerCounter = vp_TimerCounter + 1
        If vp_TimerCounter < 4 Then Exit Sub

        Select Case vp_TimerCall
            Case "1"
                Call AfterExtApp(vp_SavePath1)
                Exit Sub
        End Select

    End Sub

    ''' <summary>
    ''' Stops the timer before prompting, so the modal question is asked once. On Yes the edited
    ''' file is loaded and merged again; the address rewrite does not repeat because
    ''' vp_FirstTimeLoad is already False.
    ''' </summary>
    Private Sub AfterExtApp(ByRef cFileName As String)
        vp_TimerOnOff = False
        Timer1.Enabled = False

        v_Msg = v_AfterOpenMessage
        v_MsgIcon = 3
        Call p_GetYesNo()
        If v_ans = "Yes" Then
            Try
                Call p_ProGressBar(True, "Loading Report Form - " & vp_RptName, 1)
                RichTextBox1.LoadFile(cFileName, RichTextBoxStreamType.RichText)
                Call p_ProGressBar(False, "Loading Report Form - " & vp_RptName, 0)
                InsertData(vp_FirstTimeLoad)

            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.OkOnly Or MsgBoxStyle.Critical)
            End Try
            v_WorkProGressBar.Hide()
        End If
    End Sub

    ''' <summary>
    ''' Maps the combo index to the letter number and reloads. With vp_FileType 2 and index 2 the
    ''' letter is 07, so FrmLetter_07.rtf is loaded. An index outside 0 to 3 leaves vp_ReportType as
    ''' it was.
    ''' </summary>
    Private Sub m_ReportCombo_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles m_ReportCombo.SelectedIndexChanged
        If vp_AllowSaveAll = True Then
            v_Msg = v_RefreshMessage
            v_MsgIcon = 2
            Call p_GetYesNo()
            If v_ans = "No" Then Exit Sub
        End If

        If vp_FileType = "1" Then
            Select Case m_ReportCombo.SelectedIndex
                Case 0
                    vp_ReportType = "01"
                Case 1
                    vp_ReportType = "02"
                Case 2
                    vp_ReportType = "03"
                Case 3
                    vp_ReportType = "04"
            End Select
        Else
            Select Case m_ReportCombo.SelectedIndex
                Case 0
                    vp_ReportType = "05"
                Case 1
                    vp_ReportType = "06"
                Case 2
                    vp_ReportType = "07"
                Case 3
                    vp_ReportType = "08"
            End Select
        End If
        LoadReport()
    End Sub

    ''' <summary>
    ''' Copies the merged WDOmaster rows into the schema-only clone and hands that to
    ''' PrtSingleLetter, so the print form works on its own set of rows.
    ''' </summary>
    Private Sub PrintBuiltIn_Click(ByVal sender As Object, ByVal e As EventArgs) Handles CmdPrt.Click
        m_Working.Text = "Working..."
        ' Clearing first keeps rows from an earlier print out of this one.
        OrdersDataSetClone.Tables("WDOmaster").Clear()
        OrdersDataSetClone.Tables("WDOmaster").Merge(OrdersDataSet.WDOmaster)
        ' Only the first three characters of the shared company number are passed.
        Dim CompNo = Mid(v_CompNo, 1, 3)
        ' ShowDialog blocks until the preview closes, and Using disposes the form after that.
        Using vc_PrintForm = New PrtSingleLetter
            vc_PrintForm.ReceiveVars(OrdersDataSetClone, CompNo, vp_FileType)
            vc_PrintForm.TopLevel = True
            vc_PrintForm.ShowDialog()
        End Using
        m_Working.Text = ""
    End Sub

    ''' <summary>
    ''' Picks recipients from the two Send To boxes and passes them through shared value slots. The
    ''' letter then goes out through p_ExeProSendEmail or through the SendEmail dialog, depending on
    ''' p_IsProSendEmail for the first three characters of v_UserSelName.
    ''' </summary>
    Private Sub CmdEmail_Click(sender As Object, e As EventArgs) Handles CmdEmail.Click
        Dim vl_SendTo As String = ""
        Dim vl_Subject As String = "Letter"
        Dim vl_Cc As String = ""
        Dim vl_Bcc As String = ""

        m_Working.Text = "Working..."
        ' The first box wins; the second becomes the To address only when the first is empty.
        If ValidationUtilities.f_IsStringEmpty(m_SendTo_01.Text) = False Then
            vl_SendTo = m_SendTo_01.Text
        End If
        If ValidationUtilities.f_IsStringEmpty(vl_SendTo) = True Then
            If ValidationUtilities.f_IsStringEmpty(m_SendTo_02.Text) = False Then
                vl_SendTo = m_SendTo_02.Text
            End If
        End If
        If ValidationUtilities.f_IsStringEmpty(vl_SendTo) = True Then
            v_Msg = "No email Address - You should enter at least one email address..."
            v_MsgIcon = 3
            Call p_GetOkOnly()
            m_Working.Text = ""
            Exit Sub
        Else
            ' When both boxes hold addresses the second goes on Cc, unless it repeats the To
            ' address.
            If ValidationUtilities.f_IsStringEmpty(m_SendTo_02.Text) = False And vl_SendTo <> m_SendTo_02.Text Then
                vl_Cc = m_SendTo_02.Text
            End If
        End If

        ' Slots 5 to 10 carry To, subject, two empty values, Cc and Bcc; the first branch below
        ' reads slots 5, 6, 8, 9 and 10 back.
        Call p_PassValuesC(5, vl_SendTo)
        Call p_PassValuesC(6, vl_Subject)
        Call p_PassValuesC(7, "")
        Call p_PassValuesC(8, "")
        Call p_PassValuesC(9, vl_Cc)
        Call p_PassValuesC(10, vl_Bcc)

        ' Label passed to SendEmail in the dialog branch; it is not a file path.
        Dim vl_FullPath As String = "Form Letter - " & vp_AcctNo
        If p_IsProSendEmail(Mid(v_UserSelName, 1, 3)) = True Then
            Dim vl_ClientCode As String = Mid(v_UserSelName, 1, 3)
            ' Read from the bound company box, so it holds the company of the current WDOmaster
            ' row, which after a batch is the last one added.
            Dim vl_GroupId As String = LetterC_companyTextBox.Text
            Dim vl_user As String = Trim(f_ReturnValuesC(5, 1))
            Dim vl_CcList As String = Trim(f_ReturnValuesC(9, 1))
            Dim vl_BccList As String = Trim(f_ReturnValuesC(10, 1))
            Dim vl_SubjectLine As String = Trim(f_ReturnValuesC(6, 1))
            Dim vl_Message As String = Trim(f_ReturnValuesC(8, 1))
            Dim vl_OpenEmail As String = "No"
            Dim vl_custnum As String = vp_AcctNo

            ' Empty Cc, Bcc and message values are sent as ZNULL, and an empty subject as Enter
            ' Subject.
            If ValidationUtilities.f_IsStringEmpty(vl_CcList) = True Then
                vl_CcList = "ZNULL"
            End If
            If ValidationUtilities.f_IsStringEmpty(vl_BccList) = True Then
                vl_BccList = "ZNULL"
            End If
            If ValidationUtilities.f_IsStringEmpty(vl_Message) = True Then
                vl_Message = "ZNULL"
            End If
            If ValidationUtilities.f_IsStringEmpty(vl_SubjectLine) = True Then
                vl_SubjectLine = "Enter Subject"
            End If

            p_ExeProSendEmail(vl_ClientCode, vl_GroupId, vl_user, vl_CcList, vl_BccList, vl_SubjectLine, vl_Message, vl_OpenEmail, vl_custnum)
            m_Working.Text = ""
        Else
            ' The dialog blocks until closed and is disposed by Using.
            Using vc_SendEmail = New SendEmail
                vc_SendEmail.ReceiveVars(vl_FullPath, "000", False, False)
                vc_SendEmail.TopLevel = True
                vc_SendEmail.ShowDialog()
            End Using
            m_Working.Text = ""
            f_ReturnValuesL(5, 1)
        End If
    End Sub
End Class
