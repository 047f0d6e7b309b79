Imports System.Data.SqlTypes
Imports System.Data.SqlClient
Imports System.Drawing.SystemIcons

''' <summary>
''' Admin maintenance form over the order Master table. Load clears the table and starts
''' LoadDataThreadAD1, whose events return through BeginInvoke and end in TrdMergeTables merging the
''' loaded Master rows into OrdersDataSet. The two filter boxes narrow the grid through
''' MasterBindingSource.Filter, while Update runs the checked radio option over every row of the
''' Master DataTable, whatever the filter shows. Most options change rows only in memory, so Save
''' All, behind a password and a yes/no prompt, writes Master and Details through
''' TableAdapterManager; the Details option, behind the same password, and the territory and
''' TrackOrders options write live as they go. Two pieces of state are shared: m_DataTablesUpd
''' steers the merge, and the hidden bound text boxes feed the TrackOrders batch array from the
''' current row.
''' </summary>
Public Class AdOrdMaster

    ''' <summary>
    ''' Rows handled since the last SysTimeOut pause. It is a field, not a local, so the count
    ''' carries over between Update runs and between the main and territory loops, and it is reset
    ''' only when a pause fires.
    ''' </summary>
    Private vp_Waitcnt As Int16 = 0
    ''' <summary>
    ''' Multiplier on v_WaitMaxCnt that sets how many rows run between pauses. It is 1 for the Load
    ''' Only "P"s, Details and territory options and 5 for the plain find-and-replace options. For
    ''' example, if v_WaitMaxCnt were 100, a pause would come every 100 or every 500 rows.
    ''' </summary>
    Private vp_WaitcntTimes As Short = 1

    ''' <summary>
    ''' Clone1 is kept only for reference; Clone2 is the DataSet whose "Master" table TrdMergeTables
    ''' merges in.
    ''' </summary>
    Dim m_DataSetClone1 As System.Data.DataSet
    Dim m_DataSetClone2 As System.Data.DataSet

    ''' <summary>
    ''' Positional flag string. Character 9 set to "y" makes TrdMergeTables merge Master, character
    ''' 13 picks the argument passed to TrdMergeTables, and character 14 must be "L" for
    ''' m_CompleteHandle to merge at all.
    ''' </summary>
    Dim m_DataTablesUpd As String = "123456789012TL"

    ''' <summary>
    ''' Delegates that match the LoadDataThreadAD1 event signatures, so each event can be re-posted
    ''' to the form's thread with BeginInvoke.
    ''' </summary>
    Private Delegate Sub m_CompleteHandler(ByRef t_CloneName1 As DataSet, _
                                           ByRef t_CloneName2 As DataSet, _
                                           ByRef t_CloneName3 As DataSet, _
                                           ByRef t_CloneName4 As DataSet)
    Private Delegate Sub m_ErrorHandler(ByRef t_TableName As String)
    Private Delegate Sub m_ProgressBarHandler(ByVal t_Title As String)
    Private Delegate Sub m_CancelHandler()


    Private Sub AdCustomer_Load(ByVal sender As Object, _
                                 ByVal e As System.EventArgs) Handles MyBase.Load

        ' The checked state makes TrdLoadTables keep its default "O" code, so a plain Load brings
        ' in open orders.
        m_OpenOrPosted.CheckState = CheckState.Checked '-- With AllwaysClosed as Unchecked.....

    End Sub


    ''' <summary>
    ''' Starts an asynchronous reload; the grid fills later, when the loader's completion event
    ''' reaches m_CompleteHandle.
    ''' </summary>
    Private Sub CmdLoad_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CmdLoad.Click

        m_WorkingText.Text = ""
        m_WorkingText.Refresh()

        ' Restores the flag string before TrdLoadTables rewrites character 9, so that earlier runs
        ' leave no stale flags.
        m_DataTablesUpd = "123456789012TL"

        TrdLoadTables()

    End Sub


    ''' <summary>
    ''' Writes every pending Master and Details change to the database. This covers grid edits,
    ''' adds, deletes and the in-memory changes made by Update.
    ''' </summary>
    Private Sub CmdSaveAll_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CmdSaveAll.Click

        ' The GLUpdates dialog runs with "GetPassword" before the expected password is read back,
        ' so the read must follow the dialog.
        Using GLUpdates1 As New GLUpdates
            With GLUpdates1
                .ReceiveVars("GetPassword")
                .TopLevel = True
                .ShowDialog()
            End With
        End Using

        Dim AdminPassword As String
        ' The value f_ReturnValuesC gives for {25, 1} is the password the typed entry must equal,
        ' case included.
        AdminPassword = f_ReturnValuesC(25, 1)

        Dim myPrompt As String = "Please enter the Admin Editer Password:"
        Dim myTitle As String = "Editer Security"
        Dim myDefault As String = ""
        Dim myValue As String '-- Keep as string to accommidate blanks entered.....

        ' InputBox echoes what is typed, and the comparison below is an exact string match.
        myValue = InputBox(myPrompt, myTitle, myDefault)

        ' On a wrong password the method leaves before any prompt or write. On a match the save is
        ' still gated by the yes/no answer in v_ans.
        If myValue = AdminPassword Then
            v_Msg = v_SaveMessage : v_MsgIcon = 3
            p_GetYesNo()
        Else
            v_Msg = "Invalid Password... This process requires a unique password for security reasons... Please contact Administrator for that password..."
            v_MsgIcon = 3
            p_GetOkOnly()
            Exit Sub
        End If

        If v_ans = "Yes" Then
            Try
                ' Validate and EndEdit push the cell or row still being edited into the DataTable;
                ' without them, UpdateAll would miss the last edit.
                MyBase.Validate()
                Me.MasterBindingSource.EndEdit()

                p_ProGressBar(True, "Updating Order Master Data...", 3)
                ' The manager holds only the Master and Details adapters, so Invoice rows filled
                ' during Update are never written back here. The order is inserts, then updates,
                ' then deletes.
                Me.TableAdapterManager.UpdateAll(Me.OrdersDataSet)

                p_ProGressBar(False, "Retrieving Order Master Data........", 2)
                p_ProGressBar(False, "Retrieving Order Master Data..............", 2)

                ' Hides the progress window opened by the p_ProGressBar(True, ...) call above. An
                ' exception skips this line, so the Catch hides the window instead.
                v_WorkProGressBar.Hide()

            Catch ex As Exception
                v_WorkProGressBar.Hide()
                MsgBox(ex.Message, MsgBoxStyle.Critical)
            End Try

        End If

    End Sub

    ''' <summary>
    ''' Asks MiscUpdates for the next work counter, shows it, then appends a blank Master row to the
    ''' binding source.
    ''' </summary>
    Private Sub CmdAddNewRec_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CmdAddNewRec.Click

        Dim p_Counter As String

        ' Places "001" under slot 9 before the "WorkNo" dialog runs; the result is then read back
        ' from {9, 1}.
        p_PassValuesC(9, "001")

        Using MiscUpdates1 As New MiscUpdates
            With MiscUpdates1
                .ReceiveVars("WorkNo")
                If .Modal = False Then
                    .TopLevel = True
                End If
                .ShowDialog()
            End With
        End Using

        ' A result beginning "NOGOOD" means no counter was found, and the add is abandoned before
        ' any row exists.
        p_Counter = f_ReturnValuesC(9, 1)

        If Mid(p_Counter, 1, 6) = "NOGOOD" Then
            v_Msg = "Counter not found... Check with administrator..."
            v_MsgIcon = 1
            p_GetOkOnly()
            Exit Sub
        End If

        MsgBox(p_Counter)

        ' The new row stays in the DataSet only until Save All writes it. Reloading clears it
        ' first.
        MasterBindingSource.AddNew()


    End Sub

    ''' <summary>
    ''' Removes the current grid row from the DataSet; the database delete happens only on Save All.
    ''' </summary>
    Private Sub CmdDeleteRec_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CmdDeleteRec.Click

        Dim v_DoDelete As Boolean

        v_DoDelete = True

        v_Msg = "Are you sure? Delete this record"
        v_MsgIcon = 2
        p_GetYesNo()

        ' Only an explicit "No" cancels; v_DoDelete is always True, so any other answer deletes.
        If v_ans = "No" Then
            Exit Sub
        End If

        If v_DoDelete = True Then
            Try
                ' RemoveCurrent throws when the binding source is empty, and that exception is
                ' caught and shown.
                MasterBindingSource.RemoveCurrent()

            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.Critical)
            End Try
        End If

    End Sub


    ''' <summary>
    ''' Hides the bound helper text boxes. They stay bound, so they still track
    ''' MasterBindingSource.Current, and f_SetTrackOrdersAryUpd reads the current row through them.
    ''' </summary>
    Private Sub AdOrdMaster_Shown(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Shown

        C_companyTextBox.Visible = False
        C_custnoTextBox.Visible = False
        C_discbalTextBox.Visible = False
        C_dteaddedTextBox.Visible = False
        C_dteconfirmTextBox.Visible = False
        C_dteshipTextBox.Visible = False
        C_dteupdatedTextBox.Visible = False
        C_invnoTextBox.Visible = False
        C_statcodeTextBox.Visible = False
        C_totsaleTextBox.Visible = False
        C_typeorderTextBox.Visible = False
        C_userctTextBox.Visible = False
        C_warehouseTextBox.Visible = False

    End Sub


    ''' <summary>
    ''' Filters the grid by leading company name. This and the account-number box both set the same
    ''' MasterBindingSource.Filter, so whichever box changed last replaces the other's filter.
    ''' </summary>
    Private Sub m_TypeIDFilter_TextChanged(ByVal sender As System.Object, _
                                     ByVal e As System.EventArgs) _
                                     Handles m_TypeIDFilter.TextChanged

        Dim FilterText As String
        Dim myFilter As String
        Dim myFilterNot As String

        Try

            ' The filter is built from the trimmed text, while the box keeps the text as typed.
            ' Quotes are doubled for the filter syntax and a trailing % makes it a prefix match.
            ' For example, O'NEIL becomes the filter (c_company LIKE 'O''NEIL%').
            FilterText = Replace(Trim(m_TypeIDFilter.Text), "'", "''") & "%"

            myFilter = "(c_company LIKE '" & FilterText & "')"
            myFilterNot = "(c_company NOT LIKE 'XX')"

            ' An empty box does not clear the filter; it swaps in the NOT LIKE 'XX' expression
            ' instead, which has no wildcard and so excludes only rows equal to XX.
            If Trim(m_TypeIDFilter.Text) = "" Then
                MasterBindingSource.Filter = myFilterNot
            Else
                MasterBindingSource.Filter = myFilter
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try

    End Sub


    ''' <summary>
    ''' Same prefix filter as the company box, on c_custno. The control uppercases the text and caps
    ''' it at 6 characters.
    ''' </summary>
    Private Sub m_TypeIDFilterCustNo_TextChanged(ByVal sender As System.Object, _
                                         ByVal e As System.EventArgs) _
                                         Handles m_TypeIDFilterCustNo.TextChanged

        Dim FilterText As String
        Dim myFilter As String
        Dim myFilterNot As String

        Try

            m_TypeIDFilterCustNo.Text = Trim(m_TypeIDFilterCustNo.Text)
            FilterText = Replace(m_TypeIDFilterCustNo.Text, "'", "''") & "%"

            myFilter = "(c_custno LIKE '" & FilterText & "')"
            myFilterNot = "(c_custno NOT LIKE 'XX')"

            If m_TypeIDFilterCustNo.Text = "" Then
                MasterBindingSource.Filter = myFilterNot
            Else
                MasterBindingSource.Filter = myFilter
            End If

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Runs the one checked radio option; all radios share the form as parent, so at most one is
    ''' checked. Territory and TrackOrders branch off before the row loop. Every other option walks
    ''' all rows of OrdersDataSet.Master, not just the filtered grid rows, and shows processed and
    ''' hit counts as it goes.
    ''' </summary>
    Private Sub m_CmdUpdate_Click(sender As System.Object, e As System.EventArgs) Handles m_CmdUpdate.Click

        Dim myDataTbl As System.Data.DataTable
        Dim myDataTblI As System.Data.DataTable
        Dim myDataTblD As System.Data.DataTable
        Dim myRowI As DataRow
        Dim myRowInv As Object
        Dim myRowD As Object
        Dim v_InvNo As String = ""

        Dim myLoopCntHit As Integer = 0 '-- THIS IS THE HIT COUNTER WHICH UPDATED RECORDS.....
        Dim myLoopCntUpd As Integer = 0 '-- THIS IS THE COUNTER OF RECORDS PROCESSED.....
        Dim myLoopMaxCmp As Integer = 1000 '-- THIS IS THE COUNTER MAXIMUM TO LOOK FOR ON UPDATE.....

        ' This check comes before the Working text is set, because the territory option reports
        ' its own status and fills its own rows.
        If m_RadioUpdTerrSales.Checked Then  '-- FIND THE SHIPTO RECORD WITH THE -SPECIAL- TERRITORY.....

            v_Msg = "This will Update Live, Build Territory Sales History.. (Did you enter TerrCode into Find Text...) Are You Sure?"
            v_MsgIcon = 3

            p_GetYesNo()

            If v_ans = "Yes" Then

                UpdTerrSales()

                Exit Sub

            Else

                Exit Sub

            End If

        End If

        ' Details writes live, so it asks for the same password as Save All first.
        If m_RadioDetails.Checked = True Then
            Using GLUpdates1 As New GLUpdates
                With GLUpdates1
                    .ReceiveVars("GetPassword")
                    .TopLevel = True
                    .ShowDialog()
                End With
            End Using
            If InputBox("Please enter the Admin Editer Password:", "Editer Security", "") <> f_ReturnValuesC(25, 1) Then
                v_Msg = "Invalid Password... This process requires a unique password for security reasons... Please contact Administrator for that password..."
                v_MsgIcon = 3
                p_GetOkOnly()
                Exit Sub
            End If
        End If

        m_WorkingText.Text = "Working..."
        m_WorkingText.Refresh()

        ' TrackOrders works from the loaded rows through the binding source and exits here, so no
        ' row-loop option runs in the same click.
        If m_RadioTrackOrders.Checked Then  '-- BUILD THE NEW TRACKORDERS AS LIVE PROCESS.....
            v_Msg = "This will Update Live, Build TrackOrders.. Are You Sure?"
            v_MsgIcon = 3
            p_GetYesNo()

            If v_ans = "Yes" Then
                UpdTrackOrders()
            End If

            Exit Sub '-- DON'T RUN ANYTHING DEEPER.....

        End If

        ' The reset-returns option only asks for confirmation here; the work happens inside the
        ' row loop.
        If m_RadioUpdReturns.Checked = True Then  '-- RESET RETURNS TO "DONE" STATUS SO NO PROGRAMS WILL RUN UNLESS INTENTIONALLY DONE PER PROGRAM.....
            v_Msg = "This will Reset All Returns As Completed eMail Feature... Are You Sure?"
            v_MsgIcon = 3
            p_GetYesNo()

            If v_ans = "No" Then
                Exit Sub
            End If
        End If

        myDataTbl = Me.OrdersDataSet.Master

        myDataTblI = Me.OrdersDataSet.Invoice

        myDataTblD = Me.OrdersDataSet.Details

        v_InvNo = ""

        '-- SET MAX IF ONLYING PSTATCODE AND DETAILS.....

        myLoopCntUpd = 0
        myLoopCntHit = 0

        myLoopMaxCmp = 1000

        ' For these two options the Find box holds a hit limit. Integer.TryParse sets the limit to
        ' 0 on non-numeric text, so the loop then stops after the first hit. With "250", it stops
        ' once hits reach 251.
        If m_RadioOnlyPs.Checked = True Or m_RadioDetails.Checked = True Then
            Integer.TryParse(m_TextFind.Text, myLoopMaxCmp)
            vp_WaitcntTimes = 1 '-- MAKE THE MALTIPLIER 1 FOR THIS SPECIAL VERSION WHICH LOADS MINIMAL KEYS.....
        Else
            vp_WaitcntTimes = 5
        End If

        ' Iterates the DataTable's rows directly. Row edits change only column values, so the
        ' collection is not altered during the loop. Rows deleted before Save All are skipped.
        For Each myRowI In myDataTbl.Rows
            If myRowI.RowState = DataRowState.Deleted Then Continue For

            myLoopCntUpd = myLoopCntUpd + 1

            vp_Waitcnt = vp_Waitcnt + 1
            ' Every threshold of rows, SysTimeOut is shown. If f_ReturnValuesL({9, 1}) then
            ' returns True, the loop ends early; changes already made stay in memory.
            If vp_Waitcnt >= (v_WaitMaxCnt * vp_WaitcntTimes) Then
                Using SysTimeOut1 As New SysTimeOut
                    With SysTimeOut1
                        .TopLevel = True
                        .ShowDialog()
                    End With
                End Using
                vp_Waitcnt = 0
                If f_ReturnValuesL({9, 1}) = True Then
                    Exit For
                End If

                m_TotPro.Text = (myLoopCntUpd).ToString("N0")
                m_TotPro.Refresh()
                m_TotUpd.Text = (myLoopCntHit).ToString("N0")
                m_TotUpd.Refresh()

            End If

            '-- UPDATE THE RETURNS AS DONE SO THAT EMAILS WON'T SEND OUT PER EACH RETURN.....
            If (m_RadioUpdReturns.Checked = True AndAlso myRowI("c_typeorder") = "R") Then
                ' Returns still in "O" status are left alone. Any other status gets c_usered set
                ' to "YYN" and is counted as a hit.
                If Trim(myRowI("c_statcode")) = "O" Then
                Else
                    myRowI("c_usered") = "YYN"
                    myLoopCntHit = myLoopCntHit + 1
                End If
            End If

            '-- RADIO FOR SHIPVIA IS PRESELECTED.....
            If m_RadioShipVia.Checked Then
                ' A null field is first set to the replacement, then compared with the find text.
                ' For example, with find UPS and replace FEDX, a null becomes FEDX and is not
                ' counted; a row with UPS becomes FEDX and is counted.
                If IsDBNull(myRowI("c_shipvia")) Then
                    myRowI("c_shipvia") = Trim(m_TextReplace.Text)
                End If
                If Trim(myRowI("c_shipvia")) = Trim(m_TextFind.Text) Then
                    myRowI("c_shipvia") = Trim(m_TextReplace.Text)
                    myLoopCntHit = myLoopCntHit + 1
                End If
            End If

            '-- RADIO FOR ROUTE IS PRESELECTED.....
            If m_RadioRoute1.Checked Then
                If IsDBNull(myRowI("c_route")) Then
                    myRowI("c_route") = Trim(m_TextReplace.Text)
                End If
                If Trim(myRowI("c_route")) = Trim(m_TextFind.Text) Then
                    myRowI("c_route") = Trim(m_TextReplace.Text)
                    myLoopCntHit = myLoopCntHit + 1
                End If
            End If

            '-- RADIO FOR TERMS IS PRESELECTED.....
            If m_RadioTerms.Checked Then
                If IsDBNull(myRowI("c_terms")) Then
                    myRowI("c_terms") = Trim(m_TextReplace.Text)
                End If
                If Trim(myRowI("c_terms")) = Trim(m_TextFind.Text) Then
                    myRowI("c_terms") = Trim(m_TextReplace.Text)
                    myLoopCntHit = myLoopCntHit + 1
                End If
            End If

            '-- RADIO FOR STATCODE IS PRESELECTED.....
            If m_RadioStatCode.Checked Then
                If IsDBNull(myRowI("c_statcode")) Then
                    myRowI("c_statcode") = Trim(m_TextReplace.Text)
                End If

                If Trim(myRowI("c_statcode")) = Trim(m_TextFind.Text) Then
                    myRowI("c_statcode") = Trim(m_TextReplace.Text)
                    myLoopCntHit = myLoopCntHit + 1
                End If
            End If

            '-- LOOK ONLY FOR CLOSED IN INVOICE SO THAT ORDERS CAN BE CLOSED....
            If m_RadioOnlyPs.Checked = True Then
                ' Only "S" orders are checked against the invoice table. An order closes when its
                ' invoice row has status "C", and it takes the invoice's c_dteclosed.
                If myRowI("c_typeorder") = "S" Then

                    v_InvNo = myRowI("c_invno")

                    ' ClearBeforeFill is True, so the Invoice table then holds only this invoice's
                    ' rows, and the scan below looks at just those. myRowInv is Object, so its
                    ' member access is late-bound.
                    InvoiceTableAdapter.FillByInvNo(Me.OrdersDataSet.Invoice, v_InvNo)

                    For Each myRowInv In myDataTblI.Rows

                        If myRowInv.c_invno = v_InvNo And myRowInv.c_statcode = "C" Then
                            myRowI("c_dteclosed") = myRowInv.c_dteclosed
                            myRowI("c_statcode") = "C"
                            myLoopCntHit = myLoopCntHit + 1
                            Exit For
                        End If

                    Next

                End If
                ' Returns are set to "C" without an invoice check and are not counted toward the
                ' hit limit.
                If myRowI("c_typeorder") = "R" Then
                    myRowI("c_statcode") = "C"
                End If
                ' Checked after each row, so the limit stops the loop only once hits exceed it,
                ' not when it is reached.
                If myLoopCntHit > myLoopMaxCmp Then
                    Exit For
                End If
            End If

            If m_RadioDetails.Checked = True Then

                v_InvNo = myRowI("c_invno")

                ' Reloads Details with just this order's lines, which replace the previous order's
                ' lines, then stamps each line with the order's c_typeorder.
                DetailsTableAdapter.FillByInvNo(Me.OrdersDataSet.Details, v_InvNo)

                For Each myRowD In myDataTblD.Rows
                    If myRowD.c_invno = v_InvNo Then
                        myRowD.c_typeorder = myRowI("c_typeorder")
                        myLoopCntHit = myLoopCntHit + 1
                    End If
                Next

                ' Writes live for every row. Because the manager saves Master too, any pending
                ' Master edits are written at the same moment.
                Me.TableAdapterManager.UpdateAll(Me.OrdersDataSet)

                If myLoopCntHit > myLoopMaxCmp Then
                    Exit For
                End If

            End If

            m_TotPro.Text = (myLoopCntUpd).ToString("N0")
            m_TotPro.Refresh()
            m_TotUpd.Text = (myLoopCntHit).ToString("N0")
            m_TotUpd.Refresh()

        Next

        m_TotPro.Text = (myLoopCntUpd).ToString("N0")
        m_TotPro.Refresh()
        m_TotUpd.Text = (myLoopCntHit).ToString("N0")
        m_TotUpd.Refresh()

        m_WorkingText.Text = "Done..."
        m_WorkingText.Refresh()

    End Sub


    '-- UpdTerrSales FOR UPDATING.....
    Private Sub UpdTerrSales()

        Dim myDataTbl As System.Data.DataTable '-- WHICH TABLE TO SELECT FROM.....
        Dim myDataTblL As System.Data.DataTable '-- TABLE OF THE CURRENT LOOP.....
        Dim myRowS As DataRow
        Dim myRowM As Object

        Dim myLoopCntHit As Integer = 0 '-- THIS IS THE HIT COUNTER WHICH UPDATED RECORDS.....
        Dim myLoopCntUpd As Integer = 0 '-- THIS IS THE COUNTER OF RECORDS PROCESSED.....

        Dim v_ShipNo As String = ""
        Dim v_TerrCode As String = ""
        Dim v_TrgtArFlag As Boolean = False

        ' The territory code to rebuild comes from the Find box; with no code there, nothing is
        ' loaded or changed.
        If Trim(m_TextFind.Text) = "" Then
            v_Msg = "You should enter the TerrCode To be Updated into the Find Text..."
            v_MsgIcon = 2
            p_GetOkOnly()
            Exit Sub
        End If
        m_WorkingText.Text = "Working..."
        m_WorkingText.Refresh()

        myDataTbl = Me.OrdersDataSet.Master

        myDataTblL = Me.CustomerDataSet.ShipTo

        v_ShipNo = ""
        v_TerrCode = ""

        myLoopCntUpd = 0
        myLoopCntHit = 0

        vp_WaitcntTimes = 1 '-- MAKE THE MALTIPLIER 1 FOR THIS SPECIAL VERSION WHICH LOADS MINIMAL KEYS.....

        ' Loads every ship-to row. Each match then refills Master with ClearBeforeFill, which
        ' discards the earlier Master rows and any unsaved edits, so afterwards the grid holds
        ' only the last ship-to's orders.
        Me.ShipToTableAdapter.Fill(Me.CustomerDataSet.ShipTo)

        For Each myRowS In myDataTblL.Rows

            myLoopCntUpd = myLoopCntUpd + 1

            vp_Waitcnt = vp_Waitcnt + 1
            If vp_Waitcnt >= (v_WaitMaxCnt * vp_WaitcntTimes) Then
                Using SysTimeOut1 As New SysTimeOut
                    With SysTimeOut1
                        .TopLevel = True
                        .ShowDialog()
                    End With
                End Using
                vp_Waitcnt = 0
                If f_ReturnValuesL({9, 1}) = True Then
                    Exit For
                End If

                m_TotPro.Text = (myLoopCntUpd).ToString("N0")
                m_TotPro.Refresh()
                m_TotUpd.Text = (myLoopCntHit).ToString("N0")
                m_TotUpd.Refresh()

            End If

            ' Ship-tos coded "ZNU" are skipped outright, so entering ZNU as the find text updates
            ' nothing.
            If Not myRowS("c_terrcode") = "ZNU" Then
                If myRowS("c_terrcode") = Trim(m_TextFind.Text) Then
                    v_TrgtArFlag = False
                    v_ShipNo = myRowS("c_shipno")
                    v_TerrCode = myRowS("c_terrcode")

                    ' Loads just this ship-to's orders, copies the ship-to's territory code onto
                    ' each, and counts each row changed.
                    MasterTableAdapter.FillByShipNo(Me.OrdersDataSet.Master, v_ShipNo)

                    For Each myRowM In myDataTbl.Rows

                        If myRowM.c_shipno = v_ShipNo Then
                            myRowM.c_terrcode = v_TerrCode
                            myLoopCntHit = myLoopCntHit + 1
                            v_TrgtArFlag = True
                        End If

                    Next

                    ' Writes live only when at least one order was stamped, which avoids a save
                    ' round trip for ship-tos with no orders.
                    If v_TrgtArFlag = True Then
                        Me.TableAdapterManager.UpdateAll(Me.OrdersDataSet)
                    End If

                End If
            End If

            m_TotPro.Text = (myLoopCntUpd).ToString("N0")
            m_TotPro.Refresh()
            m_TotUpd.Text = (myLoopCntHit).ToString("N0")
            m_TotUpd.Refresh()

        Next

        m_TotPro.Text = (myLoopCntUpd).ToString("N0")
        m_TotPro.Refresh()
        m_TotUpd.Text = (myLoopCntHit).ToString("N0")
        m_TotUpd.Refresh()

        m_WorkingText.Text = "Done..."
        m_WorkingText.Refresh()

    End Sub


    '-- UpdTrackOrders FOR BUILDING TRACKORDERS FROM THE LOADED MASTER RECORDS.....
    Private Sub UpdTrackOrders()

        Dim myLoopCntUpd As Integer = 0 '-- THIS IS THE COUNTER OF RECORDS PROCESSED.....
        Dim myLoopCntHit As Integer = 0 '-- THIS IS THE HIT COUNTER WHICH UPDATED RECORDS.....

        myLoopCntUpd = 0
        myLoopCntHit = 0

        m_TotPro.Text = (myLoopCntUpd).ToString("N0")
        m_TotPro.Refresh()
        m_TotUpd.Text = (myLoopCntHit).ToString("N0")
        m_TotUpd.Refresh()

        ' The count is held in Int16, so a binding source with more than 32,767 rows overflows on
        ' this conversion.
        Dim v_MasterCount As Int16 = MasterBindingSource.Count
        Dim myUpdArray(v_MasterCount) As Object

        Dim i As Integer
        Dim vp_UpdCnt As Int16 = 0

        ' Clears the shared 50-slot batch array before the first order is added.
        f_SetTrackOrdersAryUpd("Empty", "0")

        vp_UpdCnt = 0

        ' The batch builder reads the current row through the hidden bound text boxes, so the
        ' binding position must step through the rows in order, from first to last.
        MasterBindingSource.MoveFirst()

        For i = 0 To (v_MasterCount - 1)

            vp_UpdCnt = vp_UpdCnt + 1

            myLoopCntUpd = myLoopCntUpd + 1

            f_SetTrackOrdersAryUpd("AddCode", "0")

            myLoopCntHit = myLoopCntHit + 1
            m_TotPro.Text = (myLoopCntUpd).ToString("N0")
            m_TotPro.Refresh()
            m_TotUpd.Text = (myLoopCntHit).ToString("N0")
            m_TotUpd.Refresh()

            ' vp_UpdCnt is raised before this test, so a batch is flushed after 46 orders, well
            ' under the array's 50 slots. For example, 100 rows flush at 46 and 92, and the last 8
            ' are flushed after the loop.
            If vp_UpdCnt > 45 Then
                f_SetTrackOrdersAryUpd("Update", "O")
                f_SetTrackOrdersAryUpd("Empty", "0")
                vp_UpdCnt = 0
            End If

            ' Moving on the last row would leave the position unchanged, so the move is skipped
            ' there.
            If i < (v_MasterCount - 1) Then
                MasterBindingSource.MoveNext()
            End If

        Next

        ' Flushes the final partial batch. Nothing is sent when the row count is an exact multiple
        ' of 46.
        If vp_UpdCnt > 0 Then
            f_SetTrackOrdersAryUpd("Update", "O")
        End If

        m_TotPro.Text = (myLoopCntUpd).ToString("N0")
        m_TotPro.Refresh()
        m_TotUpd.Text = (myLoopCntHit).ToString("N0")
        m_TotUpd.Refresh()

        m_WorkingText.Text = "Done..."
        m_WorkingText.Refresh()

    End Sub

    '-- f_SetTrackOrdersAryUpd WHICH UPDATES THE ARRAY FOR UPDATE AS REQUIRED.....
    Private Sub f_SetTrackOrdersAryUpd(ByVal cDoWhat As String, ByVal cUpdCode As String)

        Dim i As Integer
        Dim vp_UpdIdx As Integer
        Dim vp_UpdCnt As Integer = 0
        Dim vp_UpdInvNo As String

        ' "Empty" resets every slot, "AddCode" falls through to fill a slot from the current row,
        ' "Update" jumps to the send step, and any other text does nothing.
        Select Case Trim(cDoWhat)
            Case "Empty"
                For i = 0 To 49     '-- CLEAR 50 ENTRY ARRAY.....
                    v_cTrackOrderUpdAry(i, 0) = ""
                    v_cTrackOrderUpdAry(i, 1) = ""
                    v_cTrackOrderUpdAry(i, 2) = ""
                    v_cTrackOrderUpdAry(i, 3) = ""
                    v_cTrackOrderUpdAry(i, 4) = ""
                    v_cTrackOrderUpdAry(i, 5) = ""
                    v_cTrackOrderUpdAry(i, 6) = ""
                    v_cTrackOrderUpdAry(i, 7) = ""
                    v_cTrackOrderUpdAry(i, 8) = ""
                    v_cTrackOrderUpdAry(i, 9) = ""
                    v_cTrackOrderUpdAry(i, 10) = ""
                    v_cTrackOrderUpdAry(i, 11) = ""
                    v_cTrackOrderUpdAry(i, 12) = ""
                Next
                Exit Sub
            Case "AddCode"
            Case "Update"
                GoTo UpdTrackOrders
            Case Else
                Exit Sub
        End Select

        vp_UpdInvNo = Trim(C_invnoTextBox.Text)

        vp_UpdIdx = 0

        ' Reuses the slot that already holds this invoice number, otherwise takes the first empty
        ' slot. If all 50 slots are full with no match, the index stays 0 and slot 0 is
        ' overwritten.
        For vp_UpdCnt = 0 To 49
            If Trim(v_cTrackOrderUpdAry(vp_UpdCnt, 0)) = vp_UpdInvNo Then
                vp_UpdIdx = vp_UpdCnt
                Exit For
            ElseIf v_cTrackOrderUpdAry(vp_UpdCnt, 0) = "" Then
                vp_UpdIdx = vp_UpdCnt
                Exit For
            End If
        Next

        ' Columns 0 to 12 follow a fixed order that the "TrackOrderUpd" dialog reads; each value
        ' is the bound text of the current Master row.
        v_cTrackOrderUpdAry(vp_UpdIdx, 0) = C_invnoTextBox.Text
        v_cTrackOrderUpdAry(vp_UpdIdx, 1) = C_custnoTextBox.Text
        v_cTrackOrderUpdAry(vp_UpdIdx, 2) = C_dteaddedTextBox.Text
        v_cTrackOrderUpdAry(vp_UpdIdx, 3) = C_dteupdatedTextBox.Text
        v_cTrackOrderUpdAry(vp_UpdIdx, 4) = C_totsaleTextBox.Text
        v_cTrackOrderUpdAry(vp_UpdIdx, 5) = C_typeorderTextBox.Text
        v_cTrackOrderUpdAry(vp_UpdIdx, 6) = C_statcodeTextBox.Text
        v_cTrackOrderUpdAry(vp_UpdIdx, 7) = C_userctTextBox.Text
        ' Only the first three characters of v_UserSelName are kept.
        v_cTrackOrderUpdAry(vp_UpdIdx, 8) = Mid(v_UserSelName, 1, 3)

        v_cTrackOrderUpdAry(vp_UpdIdx, 9) = C_companyTextBox.Text
        v_cTrackOrderUpdAry(vp_UpdIdx, 10) = C_warehouseTextBox.Text
        v_cTrackOrderUpdAry(vp_UpdIdx, 11) = "Good"     'Useredcode
        v_cTrackOrderUpdAry(vp_UpdIdx, 12) = C_discbalTextBox.Text

        ' When c_typeorder contains C, the confirm date is run through f_ReturnStrDate and column
        ' 3 takes v_StrToDayDate. An empty or non-date text skips this step.
        If f_IsThisCharPresent("C", C_typeorderTextBox.Text) = True AndAlso IsDate(C_dteconfirmTextBox.Text) Then
            Dim dtsRef As DateTime
            dtsRef = C_dteconfirmTextBox.Text
            f_ReturnStrDate(True, dtsRef)
            C_dteconfirmTextBox.Text = dtsRef
            v_cTrackOrderUpdAry(vp_UpdIdx, 3) = v_StrToDayDate
        End If

        ' Same step for status P with the ship date. It runs after the C step, so when both apply
        ' the P result is what stays in column 3.
        If f_IsThisCharPresent("P", C_statcodeTextBox.Text) = True AndAlso IsDate(C_dteshipTextBox.Text) Then
            Dim dtsRef As DateTime
            dtsRef = C_dteshipTextBox.Text
            f_ReturnStrDate(True, dtsRef)
            C_dteshipTextBox.Text = dtsRef
            v_cTrackOrderUpdAry(vp_UpdIdx, 3) = v_StrToDayDate
        End If

        ' Only "D" changes the slot, setting status D and stamping column 3 from the current time.
        ' The "0" passed by UpdTrackOrders leaves the slot unchanged.
        Select Case cUpdCode
            Case "D"
                v_cTrackOrderUpdAry(vp_UpdIdx, 6) = "D"
                Dim dtsRef As DateTime
                dtsRef = Date.Now
                f_ReturnStrDate(True, dtsRef)
                v_cTrackOrderUpdAry(vp_UpdIdx, 3) = v_StrToDayDate
            Case Else
        End Select

        '-- EXIT NOW IF ONLY UPDATING THE ARRAY.....
        Exit Sub

' Send step: slot 0 empty means nothing was batched, so no dialog is shown. Otherwise GLUpdates
' processes the whole array, and a "NOGOOD" result under {9, 1} is reported.
UpdTrackOrders:

        '-- IF TRACKORDER ARRAY IS EMPTY THEN DON'T UPDATE OR ADD TRACKORDER.....
        If ValidationUtilities.f_IsStringEmpty(v_cTrackOrderUpdAry(0, 0)) = False Then

            Dim vp_CharSelCursor As Integer = 0

            '-- ADD THE TRACKORDER DATA.....
            Using GLUpdates1 As New GLUpdates
                With GLUpdates1
                    .ReceiveVars("TrackOrderUpd")
                    .TopLevel = True
                    .ShowDialog()
                End With
            End Using

            ' The failure message is shown, but UpdTrackOrders still goes on to empty the array
            ' and start the next batch.
            If Mid(f_ReturnValuesC(9, 1), 1, 6) = "NOGOOD" Then
                v_Msg = "Unable to Update TrackOrders... Check with administrator..."
                v_MsgIcon = 1
                p_GetOkOnly()
                Exit Sub
            End If

        End If


    End Sub


    '-- TrdLoadTables FOR UPDATING.....
    Private Sub TrdLoadTables()

        ' Empties Master first, so the merge below yields only the rows this load brings in.
        Me.OrdersDataSet.Master.Clear()


        ' Status code order matters: "O" by default, "P" when unchecked, "A" when indeterminate,
        ' and "N" for Load Only "P"s, which overrides the checkbox.
        p_PassValuesC(24, "O")


        If m_OpenOrPosted.CheckState = CheckState.Unchecked Then
            p_PassValuesC(24, "P")
        End If


        If m_OpenOrPosted.CheckState = CheckState.Indeterminate Then
            p_PassValuesC(24, "A")
        End If


        If m_RadioOnlyPs.Checked Then
            p_PassValuesC(24, "N")
        End If


        ' Sets character 9 to "y" so that Master is merged, keeps character 13, and forces
        ' character 14 to "L". From the reset value this yields 12345678y012TL.
        m_DataTablesUpd = "12345678y012" & Mid(m_DataTablesUpd, 13, 1) & "L"

        p_ProGressBar(True, "Loading Customer Data...", 3)

        ' Only starts the load; the results come back through the LoadDataThreadAD1 events below.
        LoadDataThreadAD1.WhatThread("Customer", _
                            "na", _
                            "na", _
                            "na", _
                            "na", _
                            "na", _
                            "na", _
                            "na", _
                            "na", _
                            "Master", _
                            "na", _
                            "na", _
                            "Load")


    End Sub

    ''' <summary>
    ''' Runs on the form's thread via BeginInvoke. It keeps the returned DataSets and merges only
    ''' when character 14 of the flags is "L", passing True when character 13 is "T".
    ''' </summary>
    Private Sub m_CompleteHandle(ByRef t_CloneName1 As DataSet, _
                                 ByRef t_CloneName2 As DataSet, _
                                 ByRef t_CloneName3 As DataSet, _
                                 ByRef t_CloneName4 As DataSet)


        m_DataSetClone1 = t_CloneName1
        m_DataSetClone2 = t_CloneName2

        If Mid(m_DataTablesUpd, 14, 1) = "L" Then

            If Mid(m_DataTablesUpd, 13, 1) = "T" Then

                TrdMergeTables(True)

            Else

                TrdMergeTables(False)

            End If

        End If

    End Sub


    ''' <summary>
    ''' A load error hides the progress window, reports the table named by the loader, and closes
    ''' the form.
    ''' </summary>
    Private Sub m_ErrorHandle(ByRef t_TableName As String)

        v_WorkProGressBar.Hide()

        v_Msg = "Error trying to load table - " & Trim(t_TableName) & vbCrLf & _
                "This program will be closed..."
        v_MsgIcon = 1
        p_GetOkOnly()

        ' Closing the form discards everything loaded so far and all unsaved changes.
        MyClass.Close()

    End Sub

    Private Sub m_ProgressBarHandle(ByVal t_Title As String)

        p_ProGressBar(False, t_Title, 0)

    End Sub

    ''' <summary>
    ''' A cancelled load takes the same path as an error: hide the progress window, tell the user,
    ''' close the form.
    ''' </summary>
    Private Sub m_CancelHandle()

        v_WorkProGressBar.Hide()

        v_Msg = "This operation has been cancelled..." & vbCrLf & _
                "This program will be closed..."
        v_MsgIcon = 1
        p_GetOkOnly()

        MyClass.Close()

    End Sub

    ''' <summary>
    ''' The loader may raise these events from another thread. BeginInvoke queues each handler on
    ''' the form's thread, so controls and the bound DataSet are touched only there.
    ''' </summary>
    Private Sub LoadDataThreadAD1_LoadDataSetComplete(ByRef t_CloneName1 As DataSet, _
                                                      ByRef t_CloneName2 As DataSet, _
                                                      ByRef t_CloneName3 As DataSet, _
                                                      ByRef t_CloneName4 As DataSet) Handles LoadDataThreadAD1.LoadDataSetComplete

        ' BeginInvoke does not wait, and it passes the arguments by value in the array, so ByRef
        ' changes made by the handler do not reach the loader.
        Me.BeginInvoke(New m_CompleteHandler(AddressOf Me.m_CompleteHandle), _
                       New Object() {t_CloneName1, _
                                     t_CloneName2, _
                                     t_CloneName3, _
                                     t_CloneName4})

    End Sub

    Private Sub LoadDataThreadAD1_LoadDataSetError(ByRef t_TableName As String) Handles LoadDataThreadAD1.LoadDataSetError

        Me.BeginInvoke(New m_ErrorHandler(AddressOf Me.m_ErrorHandle), _
                       New Object() {t_TableName})

    End Sub

    Private Sub LoadDataThreadAD1_UpdProgressBar(ByVal t_Title As String) Handles LoadDataThreadAD1.UpdProgressBar

        Me.BeginInvoke(New m_ProgressBarHandler(AddressOf Me.m_ProgressBarHandle), _
                       New Object() {t_Title})

    End Sub

    Private Sub LoadDataThreadAD1_LoadDataSetCancel() Handles LoadDataThreadAD1.LoadDataSetCancel

        Me.BeginInvoke(New m_CancelHandler(AddressOf Me.m_CancelHandle), New Object() {})

    End Sub

    ''' <summary>
    ''' Copies the loaded Master rows into the bound table. The clone's table is then cleared so its
    ''' rows are not held twice.
    ''' </summary>
    Private Sub TrdMergeTables(ByRef cFirstRun As Boolean)


        p_ProGressBar(False, "Finalizing Sales Master Load...", 0)

        ' Merge matches rows by primary key. Master was cleared before the load, so in practice
        ' every loaded row is added.
        If Mid(m_DataTablesUpd, 9, 1) = "y" Then
            Me.OrdersDataSet.Master.Merge(m_DataSetClone2.Tables("Master"))
            m_DataSetClone2.Tables("Master").Clear()
            Me.MasterDataGridView.Refresh()
        End If

        p_ProGressBar(False, "Completed Process......", 0)

        ' Closes the progress window that TrdLoadTables opened with p_ProGressBar(True, ...).
        v_WorkProGressBar.Hide()

    End Sub


End Class
