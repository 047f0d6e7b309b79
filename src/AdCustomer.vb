''' <summary>
''' Billing rows arrive from LoadDataThreadAD1 and are merged into CustomerDataSet, which the grid
''' shows through BillingBindingSource. The grid edits, the Update button, the no-sales link and
''' Add/Delete change only that in-memory table, and CmdSaveAll_Click is the one path that writes
''' Billing back. The zip code link instead fills and saves the Zipcode table of SystemDataSet on
''' its own.
''' </summary>
Public Class AdCustomer
    ' //7/12/12 - This module will allow the user to make changes
    '   some field (Specific) in a given datatable. The table(s) are
    '   loaded in the form Declarations (DataSet) and when saved back to the
    '   the Store all changes are in effect.
    ' This is important for Background Loading
    Private m_DataSetClone1 As DataSet
    Private m_DataSetClone2 As DataSet
    ''' <summary>
    ''' Single characters of this string are read by position: TrdMergeTables tests positions 1 to 4
    ''' for a lowercase "y", m_CompleteHandle tests position 13 for "T" and position 14 for "L". For
    ''' example, "123456789012TL" after TrdLoadTables becomes "y23456789012TL", so only Billing is
    ''' merged and the merge receives True.
    ''' </summary>
    Private m_DataTablesUpd As String = "123456789012TL"        ' Yes-No tables need to be updated during a table Cancel-Error, then have it be (N)
    ' m_DataTablesUpd will have to be SET to (Y). This string represent Yes-No updates to more than (twelve) possible datatables  
    ' that can be updated through all of the different screens... This is very important... This string is "NULL" out during a ReFresh_DataSet call
    ' from the caller...this will then set the appropriate datatable def to (N) for a full database reload. If this string is set to "na" during
    ' a call to the Load_DataSetLoad DataSet routine no checking is made... A full load is performed again...

#Region "ALL"

    ''' <summary>
    ''' Position 13 is set to "T" here, so the completion of this first load calls
    ''' TrdMergeTables(True); after a save it is "F" and the call passes False.
    ''' </summary>
    Private Sub AdCustomer_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        ' one-time load (basically indicates to reload ALL tables) State(N)....  The state (Y) indicates tables should be skipped...
        ' No need to check for any validity of this datatable (Y-N) state...
        m_DataTablesUpd = "123456789012TL"    'y23456789012TL     Y-First Two are CustNo/ShipTo... next ten are currently in (SalesDataSet) (3 thru 12 tables) 13th and 14th are combined...
        ' (Y-Yes load this table - N-No Skip this table, but do check if other tables needs to be loaded afterwards - A-All despite (Y-N) update flag, do not check for any other datatables and load all...) 
        ' can be changed to (Y) within TrdMergetables, but may also be required to be set to all tables yes(Y) such as cases when CANCEL is clicked...
        TrdLoadTables()
    End Sub

    ''' <summary>
    ''' Saving needs two steps to pass: the typed password must match the stored value, and then the
    ''' user must answer "Yes" to the confirmation. Either refusal leaves every pending change in
    ''' CustomerDataSet unwritten.
    ''' </summary>
    Private Sub CmdSaveAll_Click(ByVal sender As Object, ByVal e As EventArgs) Handles CmdSaveAll.Click
        '//////////////////////////////////////////////////  ESCAPE Hatch ///////////////////////////////////////////////////////////    
        Dim l_LocalPassword As String
        ' //5/16/13 - Custom... No matter what ALWAYS code Password FIRST for IC processes
        Using t_GLUpdates As New GLUpdates
            ' The GLUpdates dialog runs modally with the "GetPassword" request before anything is
            ' compared, and the Using block disposes it once it closes.
            t_GLUpdates.ReceiveVars("GetPassword")
            t_GLUpdates.TopLevel = True
            t_GLUpdates.ShowDialog()
        End Using
        ' save this up need to change in the future...
        l_LocalPassword = Main.f_ReturnValuesC(25, 1)
        Dim inputUser As String
        ' The InputBox text is compared by plain string equality with the value read from
        ' Main.f_ReturnValuesC(25, 1), so no trimming is applied to either side.
        inputUser = InputBox("Please enter the Admin Editer Password:", "Editer Security", "")
        If Not inputUser = l_LocalPassword Then
            ' // ///////////////////////////////////////////  Do NOT allow  //////////////////////////////////////////

            ' Check to see if the user wants to Escape before the Variables are changed
            v_Msg = "Invalid Password... This process requires a unique password for security reasons... Please contact Administrator for that password..."
            ' v_Msg and v_MsgIcon are shared variables that Main.p_GetOkOnly and Main.p_GetYesNo
            ' read, so they must be set before each call.
            v_MsgIcon = 3
            Main.p_GetOkOnly()

            ' //////////////////////////////////////////////////////////////////////////////////////////////////////////////////////
        Else
            ' This routine will only save the singular (table itself for updating)... Datanavigators may allow ADds and Deletes...
            ' Need to alert users as to the possibility that may lose ADDS/DELETES submited to the primary dataset... The
            ' save of the primary dataset makes these permanent... Deletes are immediate...
            v_Msg = v_SaveMessage

            v_MsgIcon = 3
            Main.p_GetYesNo()
            ' The answer comes back through the shared v_ans; only an exact "Yes" proceeds to the
            ' save.
            If v_ans = "Yes" Then
                Try
                    ' Validate the changes that maybe pending in the current record.
                    Me.Validate()

                    ' EndEdit pushes any cell still being edited into its DataRow, so UpdateAll
                    ' sees it as a modified row.
                    Me.BillingBindingSource.EndEdit()     ' REMEMNBER: DO not add a commitedit to the dataset when table updates are in process like this...

                    ' Commit the movement of the data back to the (SQL Store) server.
                    Main.p_ProGressBar(True, "Updating Customer Data...", 2)
                    ' Only BillingTableAdapter is assigned in this manager, so UpdateAll writes
                    ' Billing inserts, updates and deletes, in that order. ShipTo and the other
                    ' tables are not written here.
                    Me.TableAdapterManager.UpdateAll(Me.CustomerDataSet)
                    Main.p_ProGressBar(False, "Retrieving Customer Data........", 2)
                    Main.p_ProGressBar(False, "Retrieving Customer Data..............", 2)
                    ' The progress bar is shown by Main.p_ProGressBar and hidden through the
                    ' shared v_WorkProGressBar.
                    v_WorkProGressBar.Hide()
                Catch ex As Exception
                    ' A failed update is reported and keeps the unsaved changes; the reload below
                    ' is skipped.
                    v_WorkProGressBar.Hide()
                    MsgBox(ex.Message, vbOKOnly + vbCritical)
                    Exit Sub
                End Try
                ' FLL(N)
                m_DataTablesUpd = "123456789012FL"
                ' The reload runs only after UpdateAll succeeded. TrdLoadTables clears Billing
                ' first, so the grid shows what the store returns.
                TrdLoadTables()
            End If
        End If
    End Sub

    ''' <summary>
    ''' The MiscUpdates dialog is run with the "CustNo" request, and its result is read back from
    ''' Main.f_ReturnValuesC(9, 1).
    ''' </summary>
    Private Sub CmdAddNewRec_Click(ByVal sender As Object, ByVal e As EventArgs) Handles CmdAddNewRec.Click
        ' /// 3/1/12 Add Counter number to database
        Dim NewCat As String
        Using t_MiscUpdates As New MiscUpdates
            t_MiscUpdates.ReceiveVars("CustNo")
            t_MiscUpdates.TopLevel = True
            t_MiscUpdates.ShowDialog()
        End Using

        ' Returned Number
        NewCat = Main.f_ReturnValuesC(9, 1)

        ' Check For invalid number
        If Mid(NewCat, 1, 6) = "NOGOOD" Then

            ' Let the user know what is happening... 
            v_Msg = "Counter not found... Check with administrator..."
            v_MsgIcon = 1
            Main.p_GetOkOnly()
            Exit Sub
        End If
        ' NewCat is displayed and then a new row is added to Billing through the binding source.
        ' The row becomes permanent only after Save All.
        MsgBox(NewCat)
        Me.BillingBindingSource.AddNew()
    End Sub

    Private Sub CmdDeleteRec_Click(ByVal sender As Object, ByVal e As EventArgs) Handles CmdDeleteRec.Click
        ' cToUpdate is set True here and never changed, so the inner test always passes.
        Dim cToUpdate As Boolean = True
        ' //////////////////////////////////////////////////////////////////////////////
        v_Msg = "Are you sure? Delete this record"
        v_MsgIcon = 2
        ' displays Yes or No to process or escape 
        Main.p_GetYesNo()
        ' This is to avoid accidental deletes...
        ' Yes because Default area is (Yes)
        If Not v_ans = "No" Then
            ' can process
            If cToUpdate Then
                Try
                    ' The grid has AllowUserToDeleteRows off, so this button is the way rows are
                    ' removed. RemoveCurrent marks the current Billing row deleted in the dataset,
                    ' and UpdateAll deletes it from the store on the next Save All.
                    Me.BillingBindingSource.RemoveCurrent()
                Catch ex As Exception
                    MsgBox(ex.Message, vbOKOnly + vbCritical)
                End Try ' 3/19/12 
            End If
        End If
    End Sub

    ''' <summary>
    ''' The filter is a prefix match on c_company. Typing "SMI" yields "(c_company LIKE 'SMI%')",
    ''' and an apostrophe is doubled, so "O'N" becomes "(c_company LIKE 'O''N%')" and stays a valid
    ''' filter expression.
    ''' </summary>
    Private Sub m_TypeIDFilter_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles m_TypeIDFilter.TextChanged
        ' Filter out items in the grid starting from what's typed into the textbox
        Try
            ' The filter is built from the trimmed text, while the box keeps the text as typed.
            Dim customerFilter As String = Replace(Trim(m_TypeIDFilter.Text), "'", "''") & "%"
            Dim filterString As String = "(c_company LIKE '" & customerFilter & "')"
            ' An empty box switches to this expression, which keeps every row whose c_company is
            ' not exactly "XX", since LIKE without a wildcard compares the whole value.
            Dim initialString As String = "(c_company NOT LIKE 'XX')"
            If Trim(m_TypeIDFilter.Text) = "" Then
                BillingBindingSource.Filter = initialString
            Else
                BillingBindingSource.Filter = filterString
            End If

        Catch e2 As Exception

            MessageBox.Show(e2.Message)

        End Try
    End Sub

    ''' <summary>
    ''' This works the same way on c_custno, limited to 6 characters by the box. Both filter boxes
    ''' assign the same BillingBindingSource.Filter, so the box changed last replaces the other
    ''' box's filter instead of combining with it.
    ''' </summary>
    Private Sub m_TypeIDFilterCustNo_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles m_TypeIDFilterCustNo.TextChanged
        ' Filter out items in the grid starting from what's typed into the textbox
        Try
            m_TypeIDFilterCustNo.Text = Trim(m_TypeIDFilterCustNo.Text)
            Dim customerFilter As String = Replace(m_TypeIDFilterCustNo.Text, "'", "''") & "%"
            Dim filterString As String = "(c_custno LIKE '" & customerFilter & "')"
            Dim initialString As String = "(c_custno NOT LIKE 'XX')"
            If m_TypeIDFilterCustNo.Text = "" Then
                BillingBindingSource.Filter = initialString
            Else
                BillingBindingSource.Filter = filterString
            End If

        Catch e2 As Exception

            MessageBox.Show(e2.Message)

        End Try
    End Sub
    ' ADDR *****

    Private Sub All_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' 8/16/13 Close Out Forms NOT Needed...
        Me.CustomerDataSet.Clear() ' Always Clear Out the Loaded DataSet...
        ' Closing clears the loaded Billing rows and drops the form's and the loader's references
        ' to the clone datasets, the worker thread object and the form.
        If Not m_DataSetClone1 Is Nothing Then
            ' Clear everything on the table screen
            m_DataSetClone1 = Nothing
        End If
        If Not m_DataSetClone2 Is Nothing Then
            ' Clear everything on the table screen
            m_DataSetClone2 = Nothing
        End If
        If Not LoadDataThreadAD1.t_DataSetClone1 Is Nothing Then
            ' Clear everything on the table screen
            LoadDataThreadAD1.t_DataSetClone1 = Nothing
        End If
        If Not LoadDataThreadAD1.t_DataSetClone2 Is Nothing Then
            ' Clear everything on the table screen
            LoadDataThreadAD1.t_DataSetClone2 = Nothing
        End If
        If Not LoadDataThreadAD1.t_DataSetClone3 Is Nothing Then
            ' Clear everything on the table screen
            LoadDataThreadAD1.t_DataSetClone3 = Nothing
        End If
        If Not LoadDataThreadAD1.t_DataSetClone4 Is Nothing Then
            ' Clear everything on the table screen
            LoadDataThreadAD1.t_DataSetClone4 = Nothing
        End If
        LoadDataThreadAD1.t_WorkerThread = Nothing ' Test whether the Thread is Nothing in subroutine
        LoadDataThreadAD1.t_ThisForm = Nothing   '   " same as above...      "
    End Sub

    '   Updates Block for Various Changes
    Private Sub m_CmdUpdate_Click(ByVal sender As Object, ByVal e As EventArgs) Handles m_CmdUpdate.Click
        ' 07/01/14 Just update it ALL...
        ' UPDATE REST OF FILE...
        Dim t_DataTable7 As DataTable
        ' The loop walks every row of the Billing DataTable, not the binding source view, so the
        ' name and account filters do not narrow which rows are replaced. The changes stay in
        ' memory until Save All.
        t_DataTable7 = Me.CustomerDataSet.Billing
        Dim cName As String = ""
        For Each Dr As DataRow In t_DataTable7.Rows
            If m_RadioDiscClass.Checked = True Then
                ' Matching compares whole trimmed values. With Find "A" and Replace "B", a
                ' c_discclass of "A " becomes "B", while "AB" is left alone.
                If Trim(Dr("c_discclass")) = Trim(m_TextFind.Text) Then
                    Dr("c_discclass") = Trim(m_TextReplace.Text)
                End If
            End If
            If m_RadioClass.Checked = True Then
                If Trim(Dr("c_class")) = Trim(m_TextFind.Text) Then
                    Dr("c_class") = Trim(m_TextReplace.Text)
                End If
            End If
            If m_RadioTerms.Checked Then
                ' For terms, a null value is first set to the replacement, and the comparison
                ' below then sees that value. With Find "NET30" and Replace "NET15", a null row
                ' and a "NET30" row both end as "NET15".
                If IsDBNull(Dr("c_terms")) Then
                    Dr("c_terms") = Trim(m_TextReplace.Text)
                End If
                If Trim(Dr("c_terms")) = Trim(m_TextFind.Text) Then
                    Dr("c_terms") = Trim(m_TextReplace.Text)
                End If
            End If
            If m_RadioZipcode.Checked Then
                ' The zip code option handles nulls the same way as terms: a null c_zipcode is
                ' filled with the replacement before the Find comparison.
                If IsDBNull(Dr("c_zipcode")) Then
                    Dr("c_zipcode") = Trim(m_TextReplace.Text)
                End If
                If Trim(Dr("c_zipcode")) = Trim(m_TextFind.Text) Then
                    Dr("c_zipcode") = Trim(m_TextReplace.Text)
                End If
            End If
            If m_RadioAddress.Checked = True Then
                ' Check for null or "ZNULL" 
                If Not IsDBNull(Dr("c_addr1")) Then
                    ' Addresses ignore the Find and Replace boxes. Every non-null c_addr1 other
                    ' than "ZNULL" is passed through Main.f_ReturnProperCASE and stored trimmed.
                    If Not Trim(Dr("c_addr1")) = "ZNULL" Then
                        cName = Main.f_ReturnProperCASE(Trim(Dr("c_addr1")))
                        Dr("c_addr1") = Trim(cName)
                    End If
                End If
            End If
        Next

    End Sub

    ''' <summary>
    ''' This sums the twelve c_curt, c_last and c_prev period values of each Billing row and turns
    ''' c_active off when the total is zero. The rows change in memory only and are written by Save
    ''' All.
    ''' </summary>
    Private Sub m_NoSalesLink_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles m_NoSalesLink.LinkClicked
        ' This function will update all records that have no sales in the current, last and previous years... - End of Year Function...
        v_Msg = "This will Set To In-Active for No Sales in Curt, Last and Prev Years NOT Already Off... Are you sure? Run this Update?"
        v_MsgIcon = 2
        Main.p_GetYesNo()
        ' Any answer other than "No" runs the update.
        If Not v_ans = "No" Then
            ' Yes
            Dim l_CalculatedUnitCost As Decimal
            Dim t_Curt As Decimal
            Dim t_Last As Decimal
            Dim t_Prev As Decimal
            ' t_Count counts only rows switched from active to inactive by this run. Rows that
            ' were already inactive are not counted.
            Dim t_Count As Integer

            ' Set up variables for Datatable
            t_Curt = 0
            t_Last = 0
            t_Prev = 0
            t_Count = 0

            Dim t_DataTable6 As DataTable
            t_DataTable6 = Me.CustomerDataSet.Billing

            ' Summarize ALL Periods - If NO SALES in all Years Turn Active State off.

            For Each Dr In t_DataTable6.Rows

                ' Set up variables for Items

                t_Last = 0
                ' The three totals are reset for every row, so one customer's sales never carry
                ' into the next row.
                t_Prev = 0
                t_Curt = 0

                ' Get Curt... SUM
                Decimal.TryParse(Dr.c_curt01, l_CalculatedUnitCost)
                ' Decimal.TryParse leaves l_CalculatedUnitCost at zero when a value does not
                ' parse, so an unreadable period adds nothing to the sum.
                t_Curt = t_Curt + l_CalculatedUnitCost
                Decimal.TryParse(Dr.c_curt02, l_CalculatedUnitCost)
                t_Curt = t_Curt + l_CalculatedUnitCost
                Decimal.TryParse(Dr.c_curt03, l_CalculatedUnitCost)
                t_Curt = t_Curt + l_CalculatedUnitCost
                Decimal.TryParse(Dr.c_curt04, l_CalculatedUnitCost)
                t_Curt = t_Curt + l_CalculatedUnitCost
                Decimal.TryParse(Dr.c_curt05, l_CalculatedUnitCost)
                t_Curt = t_Curt + l_CalculatedUnitCost
                Decimal.TryParse(Dr.c_curt06, l_CalculatedUnitCost)
                t_Curt = t_Curt + l_CalculatedUnitCost
                Decimal.TryParse(Dr.c_curt07, l_CalculatedUnitCost)
                t_Curt = t_Curt + l_CalculatedUnitCost
                Decimal.TryParse(Dr.c_curt08, l_CalculatedUnitCost)
                t_Curt = t_Curt + l_CalculatedUnitCost
                Decimal.TryParse(Dr.c_curt09, l_CalculatedUnitCost)
                t_Curt = t_Curt + l_CalculatedUnitCost
                Decimal.TryParse(Dr.c_curt10, l_CalculatedUnitCost)
                t_Curt = t_Curt + l_CalculatedUnitCost
                Decimal.TryParse(Dr.c_curt11, l_CalculatedUnitCost)
                t_Curt = t_Curt + l_CalculatedUnitCost
                Decimal.TryParse(Dr.c_curt12, l_CalculatedUnitCost)
                ' Only c_curt01 to c_curt12 are added, even though the row also has a c_curt13
                ' column.
                t_Curt = t_Curt + l_CalculatedUnitCost

                ' Get Last Yrs
                Decimal.TryParse(Dr.c_last01, l_CalculatedUnitCost)
                t_Last = t_Last + l_CalculatedUnitCost
                Decimal.TryParse(Dr.c_last02, l_CalculatedUnitCost)
                t_Last = t_Last + l_CalculatedUnitCost
                Decimal.TryParse(Dr.c_last03, l_CalculatedUnitCost)
                t_Last = t_Last + l_CalculatedUnitCost
                Decimal.TryParse(Dr.c_last04, l_CalculatedUnitCost)
                t_Last = t_Last + l_CalculatedUnitCost
                Decimal.TryParse(Dr.c_last05, l_CalculatedUnitCost)
                t_Last = t_Last + l_CalculatedUnitCost
                Decimal.TryParse(Dr.c_last06, l_CalculatedUnitCost)
                t_Last = t_Last + l_CalculatedUnitCost
                Decimal.TryParse(Dr.c_last07, l_CalculatedUnitCost)
                t_Last = t_Last + l_CalculatedUnitCost
                Decimal.TryParse(Dr.c_last08, l_CalculatedUnitCost)
                t_Last = t_Last + l_CalculatedUnitCost
                Decimal.TryParse(Dr.c_last09, l_CalculatedUnitCost)
                t_Last = t_Last + l_CalculatedUnitCost
                Decimal.TryParse(Dr.c_last10, l_CalculatedUnitCost)
                t_Last = t_Last + l_CalculatedUnitCost
                Decimal.TryParse(Dr.c_last11, l_CalculatedUnitCost)
                t_Last = t_Last + l_CalculatedUnitCost
                Decimal.TryParse(Dr.c_last12, l_CalculatedUnitCost)
                t_Last = t_Last + l_CalculatedUnitCost

                ' Get Prev Yrs
                Decimal.TryParse(Dr.c_prev01, l_CalculatedUnitCost)
                t_Prev = t_Prev + l_CalculatedUnitCost
                Decimal.TryParse(Dr.c_prev02, l_CalculatedUnitCost)
                t_Prev = t_Prev + l_CalculatedUnitCost
                Decimal.TryParse(Dr.c_prev03, l_CalculatedUnitCost)
                t_Prev = t_Prev + l_CalculatedUnitCost
                Decimal.TryParse(Dr.c_prev04, l_CalculatedUnitCost)
                t_Prev = t_Prev + l_CalculatedUnitCost
                Decimal.TryParse(Dr.c_prev05, l_CalculatedUnitCost)
                t_Prev = t_Prev + l_CalculatedUnitCost
                Decimal.TryParse(Dr.c_prev06, l_CalculatedUnitCost)
                t_Prev = t_Prev + l_CalculatedUnitCost
                Decimal.TryParse(Dr.c_prev07, l_CalculatedUnitCost)
                t_Prev = t_Prev + l_CalculatedUnitCost
                Decimal.TryParse(Dr.c_prev08, l_CalculatedUnitCost)
                t_Prev = t_Prev + l_CalculatedUnitCost
                Decimal.TryParse(Dr.c_prev09, l_CalculatedUnitCost)
                t_Prev = t_Prev + l_CalculatedUnitCost
                Decimal.TryParse(Dr.c_prev10, l_CalculatedUnitCost)
                t_Prev = t_Prev + l_CalculatedUnitCost
                Decimal.TryParse(Dr.c_prev11, l_CalculatedUnitCost)
                t_Prev = t_Prev + l_CalculatedUnitCost
                Decimal.TryParse(Dr.c_prev12, l_CalculatedUnitCost)
                t_Prev = t_Prev + l_CalculatedUnitCost

                ' all values are reset at the beginning of the process for each recorded item.... 

                ' Check Out All Balances ... 
                If t_Curt + t_Last + t_Prev = 0.0 Then
                    ' Check if Customer is Already In-Active - then ignore...
                    If Dr.c_active = True Then
                        ' The test is on the combined total, so offsetting values also count as no
                        ' sales. For example, 100 in c_curt03 and -100 in c_last07 sum to 0 and
                        ' the customer is set inactive.
                        Dr.c_active = False
                        t_Count = t_Count + 1
                    End If
                End If
            Next
            ' Display the Text
            m_TotUpdatedRec.Text = t_Count.ToString("N0")
        End If
    End Sub

    ''' <summary>
    ''' Missing five-digit zip codes are added to the Zipcode table, taken first from Billing and
    ''' then from ShipTo, and the new rows are saved at once. This path does not go through
    ''' CmdSaveAll_Click or its password.
    ''' </summary>
    Private Sub m_LinkZipCode_Click(ByVal sender As Object, ByVal e As EventArgs) Handles m_LinkZipCode.Click
        ' This function will add additional (MISSING) direct additional ZipCode Values to the ZipCode Datatable (target)...
        ' MISSING's are from Billing as a Prime Choice and followed by ShipTo... Only missing should be added...
        ' Billing

        Main.p_ProGressBar(True, "Updating Target Zip Datatable...(Billing)", 3) ' Put in process of updating to target customer file

        ' ClearBeforeFill is on, so the Zipcode table is reloaded from the store before the
        ' duplicate checks run.
        ZipcodeTableAdapter.Fill(SystemDataSet.Zipcode)

        Dim h1 As DataTable
        Dim h2 As DataTable
        h1 = Me.CustomerDataSet.Billing
        h2 = Me.SystemDataSet.Zipcode
        ' A DataRow can be added to a table only once, so a fresh row is created after every add.
        Dim dtNewRow As DataRow = Me.SystemDataSet.Zipcode.NewRow()
        Dim NoCounter As Boolean
        Dim t_Mid As String = ""
        NoCounter = False

        ' Send in the base datatable (first) datatype and datarows...
        For Each DrV In h1.Rows

            ' A row is skipped when its zip, city or state is "ZNULL". The plain And evaluates all
            ' three Trim calls.
            If (Trim(DrV.c_zip) <> "ZNULL" And Trim(DrV.c_city) <> "ZNULL" And Trim(DrV.c_state) <> "ZNULL") Then ' 7/23/13 - Possible bad (duplicate customer... no date... remove from count)
                ' Only the first five characters are kept, so "12345-6789" is handled as "12345".
                t_Mid = Mid(DrV.c_zip, 1, 5)
                NoCounter = True


                ' The scan also covers rows added earlier in this run. When two customers share
                ' zip "12345", it is added once, with the city and state of the first customer
                ' met.
                For Each Dr2 In h2.Rows
                    ' See if already in the list... don't add if already present.... ZipCode...
                    If Mid(Dr2.c_zipcode, 1, 5) = t_Mid Then
                        NoCounter = False
                    End If
                Next

                'Verify that Mid(t_Mid) has 5 valid values... (Numeric)

                If Main.f_IsThisCharPresent("0123456789", Mid(t_Mid, 1, 1)) = False Then
                    ' Each of the five characters is checked against the digit list through
                    ' Main.f_IsThisCharPresent, and any False result blocks the add. "1234A" is
                    ' skipped on its fifth character.
                    NoCounter = False
                End If
                If Main.f_IsThisCharPresent("0123456789", Mid(t_Mid, 2, 1)) = False Then
                    NoCounter = False
                End If
                If Main.f_IsThisCharPresent("0123456789", Mid(t_Mid, 3, 1)) = False Then
                    NoCounter = False
                End If
                If Main.f_IsThisCharPresent("0123456789", Mid(t_Mid, 4, 1)) = False Then
                    NoCounter = False
                End If
                If Main.f_IsThisCharPresent("0123456789", Mid(t_Mid, 5, 1)) = False Then
                    NoCounter = False
                End If
                If NoCounter And Not Trim(t_Mid) = "ZNULL" Then
                    ' Add this to the Zipcode table...
                    dtNewRow.Item("c_zipcode") = t_Mid
                    dtNewRow.Item("c_city") = Trim(DrV.c_city)
                    dtNewRow.Item("c_county") = ""
                    dtNewRow.Item("c_state") = Trim(DrV.c_state)
                    dtNewRow.Item("c_active") = True
                    dtNewRow.Item("c_terrcode") = ""
                    dtNewRow.Item("c_taxcode") = ""
                    dtNewRow.Item("c_dteupdated") = Date.Now
                    dtNewRow.Item("c_subcity") = ""                        ' Need to set as Nulls (Empty)
                    ' The added row carries the customer's trimmed city and state, is marked
                    ' active, and leaves the county, territory, tax and subcity values empty.
                    h2.Rows.Add(dtNewRow)
                    ' 7/5/19
                    dtNewRow = SystemDataSet.Zipcode.NewRow()      ' Start A New Row...
                End If
            End If
        Next

        ' ShipTo 
        Main.p_ProGressBar(False, "Updating Target Zip Datatable...(ShipTo)", 0) ' Put in process of updating to target customer file
        ' TrdLoadTables flags only Billing for merging, so ShipTo is filled from the store here,
        ' just for this scan.
        ShipToTableAdapter.Fill(Me.CustomerDataSet.ShipTo)
        h1 = Me.CustomerDataSet.ShipTo

        ' Send in the base datatable (first) datatype and datarows...
        For Each DrV In h1.Rows

            ' The ShipTo pass uses the same rules as the Billing pass. Because Billing ran first,
            ' a zip already added from Billing keeps Billing's city and state.
            If (Trim(DrV.c_zip) <> "ZNULL" And Trim(DrV.c_city) <> "ZNULL" And Trim(DrV.c_state) <> "ZNULL") Then ' 7/23/13 - Possible bad (duplicate customer... no date... remove from count)
                t_Mid = Mid(DrV.c_zip, 1, 5)
                NoCounter = True


                For Each Dr2 In h2.Rows
                    ' See if already in the list... don't add if already present.... ZipCode...
                    If Mid(Dr2.c_zipcode, 1, 5) = t_Mid Then
                        NoCounter = False
                    End If
                Next

                'Verify that Mid(t_Mid) has 5 valid values... (Numeric)

                If Main.f_IsThisCharPresent("0123456789", Mid(t_Mid, 1, 1)) = False Then
                    NoCounter = False
                End If
                If Main.f_IsThisCharPresent("0123456789", Mid(t_Mid, 2, 1)) = False Then
                    NoCounter = False
                End If
                If Main.f_IsThisCharPresent("0123456789", Mid(t_Mid, 3, 1)) = False Then
                    NoCounter = False
                End If
                If Main.f_IsThisCharPresent("0123456789", Mid(t_Mid, 4, 1)) = False Then
                    NoCounter = False
                End If
                If Main.f_IsThisCharPresent("0123456789", Mid(t_Mid, 5, 1)) = False Then
                    NoCounter = False
                End If
                ' NoCounter is reset to True for each address, so one rejected zip does not block
                ' the next one.
                If NoCounter And Not Trim(t_Mid) = "ZNULL" Then
                    ' Add this to the Zipcode table...
                    dtNewRow.Item("c_zipcode") = t_Mid
                    dtNewRow.Item("c_city") = Trim(DrV.c_city)
                    dtNewRow.Item("c_county") = ""
                    dtNewRow.Item("c_state") = Trim(DrV.c_state)
                    dtNewRow.Item("c_active") = True
                    dtNewRow.Item("c_terrcode") = ""
                    dtNewRow.Item("c_taxcode") = ""
                    dtNewRow.Item("c_dteupdated") = Date.Now
                    dtNewRow.Item("c_subcity") = ""                        ' Need to set as Nulls (Empty)
                    h2.Rows.Add(dtNewRow)
                    ' 7/5/19
                    dtNewRow = SystemDataSet.Zipcode.NewRow()      ' Start A New Row...
                End If
            End If
        Next

        Main.p_ProGressBar(False, "Updating Target ZipCode Datatable...", 0) ' Put in process of updating to target customer file

        ' The count is taken before the save and includes the rows just added, since the binding
        ' source has no filter.
        m_TotalZipCount.Text = ZipcodeBindingSource.Count.ToString("N0")
        ' //////////////////////////////////////////////
        ' need to update information now... Put into dataset..
        ' Commit the movement of the data back to the (SQL Store) server.
        Try
            Me.Validate()
            Me.ZipcodeBindingSource.EndEdit()
            ' Only ZipcodeTableAdapter is assigned in this manager, so UpdateAll inserts the new
            ' Zipcode rows into the store.
            Me.TableAdapterManagerSys.UpdateAll(Me.SystemDataSet)
        Catch ex As Exception
            MsgBox(ex.Message, vbOKOnly + vbCritical)
        End Try
        ' The progress bar is hidden even when the save failed, after its message has been shown.
        DeclareSystemVar.v_WorkProGressBar.Hide()

    End Sub

#End Region

#Region "THREAD"

#Region "Data Loader Thread"

    ''' <summary>
    ''' This starts the background load of Billing. Results come back through the LoadDataThreadAD1
    ''' events and are merged by TrdMergeTables.
    ''' </summary>
    Private Sub TrdLoadTables()
        ' Start to load the Billing table...
        Me.CustomerDataSet.Billing.Clear()
        ' Positions 1 to 12 are rebuilt so that only position 1 is "y", position 13 keeps its old
        ' T or F, and position 14 is forced to "L". For example, "123456789012FL" becomes
        ' "y23456789012FL".
        m_DataTablesUpd = "y23456789012" & Mid(m_DataTablesUpd, 13, 1) & "L"
        Main.p_ProGressBar(True, "Loading Customer Data...", 3)
        ' The loader is asked to "Load" the "Billing" table of "Customer". The "na" arguments fill
        ' its remaining slots.
        LoadDataThreadAD1.WhatThread("Customer", "Billing", "na", "na", "na", "na", "na", "na", "na", "na", "na", "na", "Load")
    End Sub

    ''' <summary>
    ''' The delegate signature matches the LoadDataSetComplete event, so BeginInvoke can forward the
    ''' four clone datasets unchanged.
    ''' </summary>
    Private Delegate Sub m_CompleteHandler(ByRef t_CloneName1 As DataSet, ByRef t_CloneName2 As DataSet, ByRef t_CloneName3 As DataSet, ByRef t_CloneName4 As DataSet)

    ''' <summary>
    ''' Only the first clone is kept. Position 14 is always "L" after TrdLoadTables, and position 13
    ''' selects the flag passed to the merge.
    ''' </summary>
    Private Sub m_CompleteHandle(ByRef t_CloneName1 As DataSet, ByRef t_CloneName2 As DataSet, ByRef t_CloneName3 As DataSet, ByRef t_CloneName4 As DataSet)
        If Mid(m_DataTablesUpd, 14, 1) = "L" Then
            m_DataSetClone1 = t_CloneName1
            If Mid(m_DataTablesUpd, 13, 1) = "T" Then
                TrdMergeTables(True)
            Else
                TrdMergeTables(False)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Each event handled below gets a matching delegate so it can be marshalled onto the form's
    ''' thread.
    ''' </summary>
    Private Delegate Sub m_ErrorHandler(ByRef t_TableName As String)

    ' If table(s) are missing this is a known problem... Simple fix... Get the table updated for the database schema file...
    Private Sub m_ErrorHandle(ByRef t_TableName As String)
        ' A table that fails to load closes the form after the message. Close raises FormClosing,
        ' which clears the dataset and loader references.
        DeclareSystemVar.v_WorkProGressBar.Hide()
        v_Msg = "Error trying to load table - " & Trim(t_TableName) & vbCrLf & "This program will be closed..."
        v_MsgIcon = 1
        Main.p_GetOkOnly()
        Close()
    End Sub

    Private Delegate Sub m_ProgressBarHandler(ByVal t_Title As String)

    ''' <summary>
    ''' A progress title from the loader updates the shared progress bar without changing its
    ''' visible state.
    ''' </summary>
    Private Sub m_ProgressBarHandle(ByVal t_Title As String)
        Main.p_ProGressBar(False, t_Title, 0)
    End Sub

    Private Delegate Sub m_CancelHandler()

    ' Cancel Operation on Load...
    Private Sub m_CancelHandle()
        ' A cancelled load closes the form in the same way as a load error.
        DeclareSystemVar.v_WorkProGressBar.Hide()
        v_Msg = "This operation has been cancelled..." & vbCrLf & "This program will be closed..."
        v_MsgIcon = 1
        Main.p_GetOkOnly()
        Close()
    End Sub

    Private Sub LoadDataThreadAD1_LoadDataSetComplete(ByRef t_CloneName1 As DataSet, ByRef t_CloneName2 As DataSet, ByRef t_CloneName3 As DataSet, ByRef t_CloneName4 As DataSet) Handles LoadDataThreadAD1.LoadDataSetComplete
        ' BeginInvoke queues the handler on the thread that owns the form, so the grid and dataset
        ' are touched only there even when the loader raises the event from another thread.
        Me.BeginInvoke(New m_CompleteHandler(AddressOf m_CompleteHandle), t_CloneName1, t_CloneName2, t_CloneName3, t_CloneName4)
    End Sub

    Private Sub LoadDataThreadAD1_LoadDataSetError(ByRef t_TableName As String) Handles LoadDataThreadAD1.LoadDataSetError
        ' BeginInvoke does not wait, so the loader carries on while the error message is queued.
        Me.BeginInvoke(New m_ErrorHandler(AddressOf m_ErrorHandle), t_TableName)
    End Sub

    Private Sub LoadDataThreadAD1_UpdProgressBar(ByVal t_Title As String) Handles LoadDataThreadAD1.UpdProgressBar
        ' Progress titles are queued in the same way and shown in the order they were raised.
        Me.BeginInvoke(New m_ProgressBarHandler(AddressOf m_ProgressBarHandle), t_Title)
    End Sub

    Private Sub LoadDataThreadAD1_LoadDataSetCancel() Handles LoadDataThreadAD1.LoadDataSetCancel
        ' The cancel notice carries no data, so the delegate takes no arguments.
        Me.BeginInvoke(New m_CancelHandler(AddressOf m_CancelHandle))
    End Sub

    ''' <summary>
    ''' The tables flagged "y" in positions 1 to 4 of m_DataTablesUpd are merged from
    ''' m_DataSetClone1 into CustomerDataSet. After TrdLoadTables only Billing is flagged, so
    ''' ShipTo, Discount and CreditCard stay as they are.
    ''' </summary>
    Private Sub TrdMergeTables(ByRef cFirstRun As Boolean)
        ' //////////////////////////////////////////////////////////////////////////  Merge Needed Datatables /////////////////////////////////////////////////////////////////////////    

        Main.p_ProGressBar(False, "Finalizing Customer Load...", 0)

        If Mid(m_DataTablesUpd, 1, 1) = "y" Then
            ' Merge is done here, on the form's thread, because BillingBindingSource and the grid
            ' are bound to CustomerDataSet.Billing.
            Me.CustomerDataSet.Billing.Merge(m_DataSetClone1.Tables("Billing"))
            ' Clearing the clone table after the merge keeps the rows from being held twice, once
            ' in the clone and once in the bound table.
            m_DataSetClone1.Tables("Billing").Clear()
            BillingDataGridView.Refresh()
        End If
        If Mid(m_DataTablesUpd, 2, 1) = "y" Then
            Me.CustomerDataSet.ShipTo.Merge(m_DataSetClone1.Tables("ShipTo"))
            m_DataSetClone1.Tables("ShipTo").Clear()
        End If ' 2/26/12
        If Mid(m_DataTablesUpd, 3, 1) = "y" Then
            Me.CustomerDataSet.Discount.Merge(m_DataSetClone1.Tables("Discount"))
            m_DataSetClone1.Tables("Discount").Clear()
        End If ' 2/26/12
        If Mid(m_DataTablesUpd, 4, 1) = "y" Then
            Me.CustomerDataSet.CreditCard.Merge(m_DataSetClone1.Tables("CreditCard"))
            m_DataSetClone1.Tables("CreditCard").Clear()
        End If ' 2/26/12

        ' The progress bar is hidden only after every flagged table has been merged.
        Main.p_ProGressBar(False, "Completed Process......", 0)
        DeclareSystemVar.v_WorkProGressBar.Hide()

    End Sub

#End Region

#End Region


End Class
