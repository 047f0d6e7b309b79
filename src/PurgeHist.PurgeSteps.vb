Partial Public Class PurgeHist
    Inherits System.Windows.Forms.Form

#Region "Button MainMenu"

#Region "CmdReSet - Timer1"

    ' Control       
    ' Form          
    ' Datapackage   
    ' Datatable     
    ' Datatable     
    ' Datacolumn    
    ' Datacolumn    
    ' Argument      
    ' Returncode    
    ' Externals     
    ' History       22/05/2010; 04/02/2016
    Private Sub CmdReSet_Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick

        ' When vp_TimerOnOff is False the timer is switched off and the tick does no work.
        ' CmdReset_SubUpdate clears this flag, so any tick already queued before the timer stopped
        ' also ends here instead of starting a second pass.
        If vp_TimerOnOff = False Then
            Timer1.Enabled = False
            Exit Sub
        End If

        ' The counter rises on every tick that gets past the on/off check. This includes ticks
        ' spent waiting on the background job, so the timeout below measures total ticks rather
        ' than ticks since the job started.
        vp_TimerCounter += 1
        ' While background job slot 1 is busy, no purge step is dispatched and the tick only
        ' checks for timeout. The step chosen by vp_TimerCall runs on the first tick after the job
        ' finishes.
        If DeclareSystemVar.v_cThreadRunning(1) Then
            ' Only after more than 14400 ticks with the job still running does the form give up.
            ' For example, tick 14400 still waits, and tick 14401 stops the timer, reports and
            ' closes the form.
            If vp_TimerCounter > 14400 Then
                Timer1.Enabled = False
                ' The timeout text is prefixed to whatever message the running job last left in
                ' v_ThreadRunMessage, so the user sees which job stalled.
                DeclareSystemVar.v_Msg = "TimeOut - " & DeclareSystemVar.v_ThreadRunMessage
                DeclareSystemVar.v_MsgIcon = 1
                Main.p_GetOkOnly()
                ' Closing happens after the OK-only message returns. No purge step has run on this
                ' path, so no rows have been marked deleted by this tick.
                Close()
            End If
            ' Exiting here, rather than falling into the Select, keeps purge steps from touching
            ' the DataSets while the background job is still working with them.
            Exit Sub
        End If

        ' vp_TimerCall is compared as a string. A value with no Case here matches nothing and the
        ' tick does no work.
        Select Case vp_TimerCall

            ' "1" runs the whole sequence through CmdReset_SubUpdate, which stops the timer
            ' itself. The other values call a single step directly and leave the timer and
            ' vp_TimerOnOff as they are.
            Case "1"
                CmdReset_SubUpdate()
            Case "2"
                Call SubUpd02()
            Case "3"
                Call SubUpd03()
            Case "4"
                Call SubUpd04()
            Case "5"
                Call SubUpd05()
            Case "6"
                Call SubUpd06()
            Case "7"
                Call SubUpd07()
            Case "8"
                Call SubUpd08()
            Case "9"
                Call SubUpd09()
            Case "10"
                Call SubUpd10()
            Case "11"
                Call SubUpd11()
            Case "12"
                Call SubUpd12()
            Case "13"
                Call SubUpd13()
            Case "14"
                Call SubUpd14()
            Case "15"
                Call SubUpd15()
            Case "16"
                Call SubUpd16()

        End Select

    End Sub

    ' Control       CmdReset_SubUpdate

    ' Form          PurgeHist
    ' Datapackage   
    ' Datatable     
    ' Datacolumn    
    ' Datacolumn    
    ' Argument      
    ' Returncode    
    ' Externals     
    ' History       13/05/2010
    Private Sub CmdReset_SubUpdate()

        ' Both the flag and the timer are turned off before any step runs. Each step can open the
        ' modal SysTimeOut dialog, whose message loop would otherwise let Timer1 tick again and
        ' start another pass in the middle of this one.
        vp_TimerOnOff = False
        Timer1.Enabled = False
        ' The steps run one after another on the UI thread, each over its own table. A step that
        ' is quit from its dialog only ends its own loop, and the next step still runs. SubUpd03
        ' reads TrackOrder and poShipTo rows by invoice number, so it must run while those tables
        ' are loaded.
        Call SubUpd01()                                'Bomkit
        Call SubUpd02()                                'Master
        Call SubUpd03()                                'Invoice
        Call SubUpd04()                                'Master
        Call SubUpd05()                                'Payment
        Call SubUpd06()                                'ShipTo
        Call SubUpd07()                                'Distribution
        Call SubUpd08()                                'apMaster
        Call SubUpd09()                                'CreditCard
        Call SubUpd10()                                'Discount
        Call SubUpd11()                                'History
        Call SubUpd12()                                'Details
        Call SubUpd13()
        Call SubUpd14()
        Call SubUpd15()
        Call SubUpd16()
        Call SubUpd17()
        Call SubUpd18()
        Call SubUpd19()

        ' The shared running totals are cleared once every step has finished. Each step's own
        ' m_DelCnt label keeps the number that step marked for deletion.
        vp_TotPro = 0
        vp_TotUpd = 0
        vp_TotCnt = 0
        m_TotCnt.Text = vp_TotCnt.ToString("N0")
        m_TotPro.Text = vp_TotPro.ToString("N0")
        m_TotUpd.Text = vp_TotUpd.ToString("N0")
        m_Working.Text = "Done...."
        ' Saving is enabled only if some step marked at least one row. vp_GoodUpd is only ever set
        ' to True in the steps shown, so a pass that finds no "DELETE" rows leaves vp_AllowSaveAll
        ' as vp_GoodUpd already was.
        vp_AllowSaveAll = vp_GoodUpd
        Call CmdsOnOff(1, 0, 1, 0)

    End Sub

    ' Control       SubUpd01

    ' Form          PurgeHist
    ' Datapackage   
    ' Datatable     Bomkit
    ' Datacolumn    Itemno
    ' Datacolumn    
    ' Argument      
    ' Returncode    
    ' Externals     
    ' History       
    Private Sub SubUpd01()

        ' The step scans every BomKit row and marks for deletion those whose item number, after
        ' trimming, is "DELETE". SubUpd02 to SubUpd12 repeat this same loop over their own tables.
        m_Working.Text = "Working...."
        Dim p_Bomkit As DataTable
        ' The table is taken straight from the typed DataSet, so marked rows change the same
        ' in-memory data the binding sources show.
        p_Bomkit = InventoryDataSet.BomKit                 '[Kitno]+[Itemno]+[Bomtype]+[Qtyreq]+[desc]+[cost]+[partno]+[newitem]+[updsw]+[lastup]+[whse]
        m_Working1.Text = "Working..."
        ' The total comes from the binding source, a view over the table. It can therefore differ
        ' from the number of rows the loop visits; a view normally hides rows already marked
        ' Deleted, which the loop still walks.
        vp_TotCnt = BomKitBindingSource.Count
        m_TotCnt.Text = vp_TotCnt.ToString("N0")
        ' vp_TotPro and vp_TotUpd, with their labels, are shared by all steps. Each step resets
        ' them, so on screen they describe only the step now running.
        vp_TotPro = 0
        vp_TotUpd = 0
        m_TotUpd.Text = vp_TotUpd.ToString("N0")
        Dim da_DataRow As DataRow
        ' Rows marked here stay in the Rows collection with state Deleted. The loop therefore
        ' keeps walking the same set of rows while it marks them.
        For Each da_DataRow In p_Bomkit.Rows
            ' vp_Waitcnt is not reset at the start of a step. It carries over from earlier steps,
            ' so the first pause can come part-way into any table.
            vp_Waitcnt += 1
            ' The pause comes every v_WaitMaxCnt × vp_WaitcntTimes rows. For example, with 500 and
            ' 2, the dialog opens on the 1000th row counted since the last pause.
            If vp_Waitcnt >= (DeclareSystemVar.v_WaitMaxCnt * vp_WaitcntTimes) Then
                ' ShowDialog blocks this loop until SysTimeOut closes. While the dialog is open
                ' its message loop lets the counter labels repaint.
                Using fm_SysTimeOut As New SysTimeOut
                    fm_SysTimeOut.TopLevel = True
                    fm_SysTimeOut.ShowDialog()
                End Using
                ' The counter restarts only after the dialog closes, so the next pause comes after
                ' another full threshold of rows.
                vp_Waitcnt = 0
                ' When f_ReturnValuesL(9, 1) is True, the loop stops before this row is counted or
                ' checked. The lines after the loop still run, so m_DelCnt1 shows the rows marked
                ' so far.
                If f_ReturnValuesL(9, 1) Then                         'Error or Quit
                    Exit For
                End If
            End If
            ' Every visited row is counted as processed, including rows skipped below because they
            ' were already marked Deleted.
            vp_TotPro += 1
            m_TotPro.Text = vp_TotPro.ToString("N0")
            ' A row already in Deleted state cannot have its current values read; ADO.NET throws
            ' if Item is accessed. The state check must come before the column is read.
            If da_DataRow.RowState = DataRowState.Deleted Then Continue For
            ' Trim removes leading and trailing spaces before the comparison, so a padded value
            ' such as "  DELETE " also matches.
            If Trim(da_DataRow.Item("c_itemno")) = "DELETE" Then
                ' This flag is later copied into vp_AllowSaveAll, which is what allows the marked
                ' rows to be saved.
                vp_GoodUpd = True
                ' Delete only marks the row in memory. Nothing reaches the database in this
                ' method.
                da_DataRow.Delete()
                vp_TotUpd += 1
                m_TotUpd.Text = vp_TotUpd.ToString("N0")
            End If
        Next da_DataRow
        ' The final count is copied to the step's own label before the next step resets vp_TotUpd.
        m_DelCnt1.Text = vp_TotUpd.ToString("N0")
        m_Working1.Text = "Done"

    End Sub

    ' Control       SubUpd02

    ' Form          PurgeHist
    ' Datapackage   
    ' Datatable     Master
    ' Datacolumn    Custno
    ' Datacolumn    
    ' Argument      
    ' Returncode    
    ' Externals     
    ' History       13/05/2010
    Private Sub SubUpd02()

        ' The step marks OrdersDataSet.Master rows whose trimmed c_custno is "DELETE", using the
        ' same paced loop as SubUpd01.
        m_Working.Text = "Working...."
        Dim p_Master As DataTable
        p_Master = OrdersDataSet.Master                    '[Ordno]+[Totamt]+[Custno]+[Orddate]+[Terms]+[Custpo]+[Misc1]+[Misc2]+[Misc3]+[Misc4]+[void]+[allocated]+[whse]+[prntsw]+[taxcode]+
                                                           '  [clerk]+[invno]+[invdate]+[stateno]+[amtprepd]+[stat]+[dateupd]+[timeupd]+[transtype]+[ordertype]+[createdate]+[retdate]+[disctype]+[discount]+[delivery]+[targtot]+[discfact]+
                                                           '  [updsw]+[lastup]+[takenby]+[void1]+[rtndate]+[rtnstore]+[rtntaxamt]+[rtntotamt]+[datesent]+[rtnclock]+[rtnslsno]+[rtnrefno]+[vendno]+[sbidid]+[taxrate1]+[taxrate2]+[taxrate3]+
                                                           '  [exempt]+[flatfact]+[emailsw]+[emailaddr]+[discamt]+[ordraddr]+[curr]+[bkordnof]+[status]+[lastinvno]+[spriceid]+[ecomsw]+[shipmeth]+[amtprepd2]+[ckdigitCC]
        m_Working2.Text = "Working..."
        ' The count is taken from MasterBindingSource, the binding source over this table, not the
        ' purchase-order one used in SubUpd04.
        vp_TotCnt = MasterBindingSource.Count
        m_TotCnt.Text = vp_TotCnt.ToString("N0")
        vp_TotPro = 0
        vp_TotUpd = 0
        m_TotUpd.Text = vp_TotUpd.ToString("N0")
        Dim da_DataRow As DataRow
        For Each da_DataRow In p_Master.Rows
            vp_Waitcnt += 1
            ' The shared vp_Waitcnt keeps counting from where SubUpd01 stopped.
            If vp_Waitcnt >= (DeclareSystemVar.v_WaitMaxCnt * vp_WaitcntTimes) Then
                Using fm_SysTimeOut As New SysTimeOut
                    fm_SysTimeOut.TopLevel = True
                    fm_SysTimeOut.ShowDialog()
                End Using
                vp_Waitcnt = 0
                ' Quitting here ends only this table's scan; the steps after it still run when
                ' called from CmdReset_SubUpdate.
                If f_ReturnValuesL(9, 1) Then                         'Error or Quit
                    Exit For
                End If
            End If
            vp_TotPro += 1
            m_TotPro.Text = vp_TotPro.ToString("N0")
            ' Rows already marked Deleted are skipped before their c_custno is read.
            If da_DataRow.RowState = DataRowState.Deleted Then Continue For
            If Trim(da_DataRow.Item("c_custno")) = "DELETE" Then
                vp_GoodUpd = True
                da_DataRow.Delete()
                vp_TotUpd += 1
                m_TotUpd.Text = vp_TotUpd.ToString("N0")
            End If
        Next da_DataRow
        ' Only order-master rows are counted here; no related tables are changed by this step.
        m_DelCnt2.Text = vp_TotUpd.ToString("N0")
        m_Working2.Text = "Done"

    End Sub

    ' Control       SubUpd03

    ' Form          PurgeHist
    ' Datapackage   
    ' Datatable     Invoice
    ' Datacolumn    Custno
    ' Datacolumn    
    ' Argument      
    ' Returncode    
    ' Externals     
    ' History       25/01/2010
    Private Sub SubUpd03()

        ' Flagged invoices are marked for deletion, and each one also removes its matching
        ' TrackOrder row and sets its matching poShipTo row's status to "D".
        m_Working.Text = "Working...."
        ' poShipTo is filled from the database at the start of this step, so the status changes
        ' below apply to rows loaded by this call. Fill merges into whatever the table already
        ' holds.
        PoShipToTableAdapter.Fill(InventoryDataSet.poShipTo)
        Dim p_PoShipTo As DataTable
        p_PoShipTo = InventoryDataSet.poShipTo             '[Ponum]+[ShipTo]+[Addr1]+[Addr2]+[City]+[State]+[Zip]+[Contact]+[Phone]+[Lastup]+[prntsw]+[statcode]
        Dim p_Invoice As DataTable
        p_Invoice = OrdersDataSet.Invoice                  '[Invno]+[Invdate]+[Totamt]+[Cost]+[Custno]+[Price]+[Terms]+[Headerid]+[Detailid]+[Adj]+[Aloid]+[Pono]+[taxcode]+[Updsw]+[Lastup]+[statcode]+[Prntsw]+[ponum]
                                                           '  [DeliveryDate]+[ShipDate]+[ShipMeth]+[Comment]+[ComSw]+[TrackNo]+
                                                           '  [ShipToid]+[clerk]+[Subtotamt]+[Hisreforhis]+[Sourcesw]+[Expglacct]+[Taxrate1]+[Taxrate2]+[Exempt]+[Ordertype]+[Discfact]+[Termtype]+
                                                           '  [Refno]+[OrigOrdno]+[POdate]+[CustName]+[Status]+[DueToVend]+[shipto]+[shipvia]+[operator]

        Dim p_TrackOrder As DataTable
        ' TrackOrder rows are matched against the invoice number, so this table must already hold
        ' the rows to be removed.
        p_TrackOrder = GeneralDataSet.TrackOrder           '[Ordno][ShipVia][ShipDate][DeliveryDate][ShipToid][ShipTo1][ShipTo2][ShipTo3][ShipTo4][TrackNo1][TrackNo2][TrackNo3][TrackNo4][prntsw]
        m_Working3.Text = "Working..."
        ' The total is the invoice view's count. Linked TrackOrder and poShipTo rows are not part
        ' of any total shown.
        vp_TotCnt = InvoiceBindingSource.Count
        m_TotCnt.Text = vp_TotCnt.ToString("N0")
        vp_TotPro = 0
        vp_TotUpd = 0
        m_TotUpd.Text = vp_TotUpd.ToString("N0")
        ' da_DataRow walks invoices. da_DataRow1 and da_DataRow2 walk the linked tables for each
        ' flagged invoice.
        Dim da_DataRow As DataRow
        Dim da_DataRow1, da_DataRow2 As DataRow
        For Each da_DataRow In p_Invoice.Rows
            vp_Waitcnt += 1
            ' The pause counts invoices only. The inner scans of linked tables do not advance
            ' vp_Waitcnt, however many rows they walk.
            If vp_Waitcnt >= (DeclareSystemVar.v_WaitMaxCnt * vp_WaitcntTimes) Then
                Using fm_SysTimeOut As New SysTimeOut
                    fm_SysTimeOut.TopLevel = True
                    fm_SysTimeOut.ShowDialog()
                End Using
                vp_Waitcnt = 0
                If f_ReturnValuesL(9, 1) Then                         'Error or Quit
                    Exit For
                End If
            End If
            vp_TotPro += 1
            m_TotPro.Text = vp_TotPro.ToString("N0")
            ' Invoices already marked are skipped, so their linked rows are not searched again.
            If da_DataRow.RowState = DataRowState.Deleted Then Continue For
            If Trim(da_DataRow.Item("c_custno")) = "DELETE" Then
                vp_GoodUpd = True
                ' vp_TotUpd is incremented before the linked rows are touched and counts invoices,
                ' not linked rows.
                vp_TotUpd += 1
                m_TotUpd.Text = vp_TotUpd.ToString("N0")
                ' The whole TrackOrder table is scanned for each flagged invoice. For example, 50
                ' flagged invoices against 10,000 TrackOrder rows can mean up to 500,000 row
                ' checks.
                For Each da_DataRow1 In p_TrackOrder.Rows           'Delete TrackOrder
                    If da_DataRow1.RowState = DataRowState.Deleted Then Continue For
                    ' Both keys are trimmed, so an invoice numbered "1234 " matches a TrackOrder
                    ' c_ordno of "1234".
                    If Trim(da_DataRow1.Item("c_ordno")) = Trim(da_DataRow.Item("c_invno")) Then
                        da_DataRow1.Delete()
                        ' Only the first matching TrackOrder row is removed. Any later row with
                        ' the same order number is left as it is.
                        Exit For
                    End If
                Next da_DataRow1
                For Each da_DataRow2 In p_PoShipTo.Rows      'Update PoShipTo
                    If da_DataRow2.RowState = DataRowState.Deleted Then Continue For
                    ' A poShipTo row is linked by c_ponum equal to the trimmed invoice number, the
                    ' same key used for TrackOrder above.
                    If Trim(da_DataRow2.Item("c_ponum")) = Trim(da_DataRow.Item("c_invno")) Then
                        ' The poShipTo row is kept and only its status code changes to "D". It
                        ' therefore stays in the table as a modified row, not a deleted one.
                        da_DataRow2.Item("c_statcode") = "D"

                        ' As with TrackOrder, only the first matching poShipTo row is updated.
                        Exit For
                    End If
                Next da_DataRow2
                ' The invoice is marked last because its c_invno is read by both inner scans, and
                ' a row in Deleted state cannot be read.
                da_DataRow.Delete()
            End If
        Next da_DataRow
        ' The count reported is the number of invoices marked, not the number of linked rows
        ' changed.
        m_DelCnt3.Text = vp_TotUpd.ToString("N0")
        m_Working3.Text = "Done"

    End Sub

    ' Control       SubUpd04

    ' Form          PurgeHist
    ' Datapackage   
    ' Datatable     Masterpo
    ' Datacolumn    Custno
    ' Datacolumn    
    ' Argument      
    ' Returncode    
    ' Externals     
    ' History       13/05/2010
    Private Sub SubUpd04()

        ' Purchase-order master rows from InventoryDataSet are marked for deletion when their
        ' trimmed c_custno is "DELETE".
        m_Working.Text = "Working...."
        Dim p_Masterpo As DataTable
        ' This is InventoryDataSet.Master, a different table from the OrdersDataSet.Master handled
        ' in SubUpd02, even though both are named Master.
        p_Masterpo = InventoryDataSet.Master               '[Pono]+[Totamt]+[Vendno]+[Orddate]+[Terms]+[Misc1]+[Misc2]+[Misc3]+[Misc4]+[void]+[whse]+[prntsw]+[taxcode]+[origpono]+[Clerk]+
                                                           '  [stateno]+[stat]+[refno]+[dateupd]+[timeupd]+[transtype]+[createdate]+[disctype]+[discount]+[delivery]+[targtot]+[Dueto]+[discfact]+[expglacct]+
                                                           '  [updsw]+[lastup]+[void1]+[flatfact]+[expgldt]+[expgltm]+[bkordnof]+[expgltime]+[status]+[ifex]+[p_custno]+[hostpono]+[takenby]+[dateexpt]+[curr]+[expgl]+[prntposw]+[testsw]
        m_Working4.Text = "Working..."
        ' The count is taken from MasterBindingSourcePO, the binding source over this
        ' purchase-order table.
        vp_TotCnt = MasterBindingSourcePO.Count
        m_TotCnt.Text = vp_TotCnt.ToString("N0")
        vp_TotPro = 0
        vp_TotUpd = 0
        m_TotUpd.Text = vp_TotUpd.ToString("N0")
        Dim da_DataRow As DataRow
        For Each da_DataRow In p_Masterpo.Rows
            vp_Waitcnt += 1
            If vp_Waitcnt >= (DeclareSystemVar.v_WaitMaxCnt * vp_WaitcntTimes) Then
                Using fm_SysTimeOut As New SysTimeOut
                    fm_SysTimeOut.TopLevel = True
                    fm_SysTimeOut.ShowDialog()
                End Using
                vp_Waitcnt = 0
                If f_ReturnValuesL(9, 1) Then                         'Error or Quit
                    Exit For
                End If
            End If
            vp_TotPro += 1
            m_TotPro.Text = vp_TotPro.ToString("N0")
            ' Rows already marked Deleted are passed over before their c_custno is read, as in
            ' every step.
            If da_DataRow.RowState = DataRowState.Deleted Then Continue For
            If Trim(da_DataRow.Item("c_custno")) = "DELETE" Then
                vp_GoodUpd = True
                da_DataRow.Delete()
                vp_TotUpd += 1
                m_TotUpd.Text = vp_TotUpd.ToString("N0")
            End If
        Next da_DataRow
        ' m_DelCnt4 reports only this table's marked rows.
        m_DelCnt4.Text = vp_TotUpd.ToString("N0")
        m_Working4.Text = "Done"

    End Sub

    ' Control       SubUpd05

    ' Form          PurgeHist
    ' Datapackage   
    ' Datatable     Payment
    ' Datacolumn    Custno
    ' Datacolumn    
    ' Argument      
    ' Returncode    
    ' Externals     
    ' History       13/05/2010
    Private Sub SubUpd05()

        ' OrdersDataSet.Payment rows whose trimmed c_custno is "DELETE" are marked for deletion.
        m_Working.Text = "Working...."
        Dim p_Payment As DataTable
        p_Payment = OrdersDataSet.Payment                  '[OrdNo]+[Amount]+[Custno]+[ChkNo]+[transdte]+[invno]+[ChkDate]+[DepName]+[CustName]+[paidby]+[bank]+[updsw]+[lastup]+[statcode]
        m_Working5.Text = "Working..."
        ' PaymentBindingSource supplies the total shown for this step.
        vp_TotCnt = PaymentBindingSource.Count
        m_TotCnt.Text = vp_TotCnt.ToString("N0")
        vp_TotPro = 0
        vp_TotUpd = 0
        m_TotUpd.Text = vp_TotUpd.ToString("N0")
        Dim da_DataRow As DataRow
        For Each da_DataRow In p_Payment.Rows
            vp_Waitcnt += 1
            If vp_Waitcnt >= (DeclareSystemVar.v_WaitMaxCnt * vp_WaitcntTimes) Then
                Using fm_SysTimeOut As New SysTimeOut
                    fm_SysTimeOut.TopLevel = True
                    fm_SysTimeOut.ShowDialog()
                End Using
                vp_Waitcnt = 0
                If f_ReturnValuesL(9, 1) Then                         'Error or Quit
                    Exit For
                End If
            End If
            vp_TotPro += 1
            m_TotPro.Text = vp_TotPro.ToString("N0")
            ' Skipping rows already in Deleted state avoids reading a column from a row that
            ' cannot be read.
            If da_DataRow.RowState = DataRowState.Deleted Then Continue For
            If Trim(da_DataRow.Item("c_custno")) = "DELETE" Then
                vp_GoodUpd = True
                da_DataRow.Delete()
                vp_TotUpd += 1
                m_TotUpd.Text = vp_TotUpd.ToString("N0")
            End If
        Next da_DataRow
        ' The label is written even when the loop stopped early from the dialog.
        m_DelCnt5.Text = vp_TotUpd.ToString("N0")
        m_Working5.Text = "Done"

    End Sub

    ' Control       SubUpd06

    ' Form          PurgeHist
    ' Datapackage   
    ' Datatable     ShipTo
    ' Datacolumn    Custno
    ' Datacolumn    
    ' Argument      
    ' Returncode    
    ' Externals     
    ' History       13/05/2010
    Private Sub SubUpd06()

        ' CustomerDataSet.ShipTo rows are marked for deletion when their trimmed c_custno is
        ' "DELETE". This is the customer ship-to table, not the poShipTo table changed in
        ' SubUpd03.
        m_Working.Text = "Working...."
        Dim p_Shipto As DataTable
        p_Shipto = CustomerDataSet.ShipTo                  '[Custno]+[Recno]+[Address1]+[Address2]+[City]+[State]+[Zip]+[Phone]+[Contact]+[lastupd]+[loccode]+[prntsw]+[statcode]
        m_Working6.Text = "Working..."
        vp_TotCnt = ShipToBindingSource.Count
        m_TotCnt.Text = vp_TotCnt.ToString("N0")
        vp_TotPro = 0
        vp_TotUpd = 0
        m_TotUpd.Text = vp_TotUpd.ToString("N0")
        Dim da_DataRow As DataRow
        For Each da_DataRow In p_Shipto.Rows
            vp_Waitcnt += 1
            If vp_Waitcnt >= (DeclareSystemVar.v_WaitMaxCnt * vp_WaitcntTimes) Then
                Using fm_SysTimeOut As New SysTimeOut
                    fm_SysTimeOut.TopLevel = True
                    fm_SysTimeOut.ShowDialog()
                End Using
                vp_Waitcnt = 0
                If f_ReturnValuesL(9, 1) Then                         'Error or Quit
                    Exit For
                End If
            End If
            vp_TotPro += 1
            m_TotPro.Text = vp_TotPro.ToString("N0")
            ' Already deleted ship-to rows count as processed but are not counted again as marked.
            If da_DataRow.RowState = DataRowState.Deleted Then Continue For
            If Trim(da_DataRow.Item("c_custno")) = "DELETE" Then
                vp_GoodUpd = True
                da_DataRow.Delete()
                vp_TotUpd += 1
                m_TotUpd.Text = vp_TotUpd.ToString("N0")
            End If
        Next da_DataRow
        m_DelCnt6.Text = vp_TotUpd.ToString("N0")
        m_Working6.Text = "Done"

    End Sub

    ' Control       SubUpd07

    ' Form          PurgeHist
    ' Datapackage   
    ' Datatable     Distribution
    ' Datacolumn    Cashid
    ' Datacolumn    
    ' Argument      
    ' Returncode    
    ' Externals     
    ' History       13/05/2010
    Private Sub SubUpd07()

        ' The Distribution step tests c_cashid, not c_custno, for the "DELETE" value.
        m_Working.Text = "Working...."
        Dim p_Distribution As DataTable
        p_Distribution = OrdersDataSet.Distribution        '[Ordno]+[orddate]+[custno]+[totamt]+[taxamt]+[amtpaid]+[cashid]+[drcrdesc]+[desc1]+[desc2]+[prntsw]
        m_Working7.Text = "Working..."
        vp_TotCnt = DistributionBindingSource.Count
        m_TotCnt.Text = vp_TotCnt.ToString("N0")
        vp_TotPro = 0
        vp_TotUpd = 0
        m_TotUpd.Text = vp_TotUpd.ToString("N0")
        Dim da_DataRow As DataRow
        For Each da_DataRow In p_Distribution.Rows
            vp_Waitcnt += 1
            If vp_Waitcnt >= (DeclareSystemVar.v_WaitMaxCnt * vp_WaitcntTimes) Then
                Using fm_SysTimeOut As New SysTimeOut
                    fm_SysTimeOut.TopLevel = True
                    fm_SysTimeOut.ShowDialog()
                End Using
                vp_Waitcnt = 0
                If f_ReturnValuesL(9, 1) Then                         'Error or Quit
                    Exit For
                End If
            End If
            vp_TotPro += 1
            m_TotPro.Text = vp_TotPro.ToString("N0")
            If da_DataRow.RowState = DataRowState.Deleted Then Continue For
            ' Only the cash id column decides the match. A row whose custno is "DELETE" but whose
            ' cashid is not stays.
            If Trim(da_DataRow.Item("c_cashid")) = "DELETE" Then
                vp_GoodUpd = True
                da_DataRow.Delete()
                vp_TotUpd += 1
                m_TotUpd.Text = vp_TotUpd.ToString("N0")
            End If
        Next da_DataRow
        ' The count goes to m_DelCnt7.
        m_DelCnt7.Text = vp_TotUpd.ToString("N0")
        m_Working7.Text = "Done"

    End Sub

    ' Control       SubUpd08

    ' Form          PurgeHist
    ' Datapackage   
    ' Datatable     ApMaster
    ' Datacolumn    Vendno
    ' Datacolumn    
    ' Argument      
    ' Returncode    
    ' Externals     
    ' History       13/05/2010
    Private Sub SubUpd08()

        ' Rows of GeneralDataSet.apMaster are marked for deletion by their trimmed c_vendno. The
        ' labels used are the 7a set.
        m_Working.Text = "Working...."
        Dim p_Apmaster As DataTable
        p_Apmaster = GeneralDataSet.apMaster               '[Vendno]+[Vendname]+[Address1]+[Address2]+[City]+[State]+[Zip]+[Contact]+[Phone]+[Terms]+[Balance]+[lastupd]+[left]+[mobile]
        m_Working7a.Text = "Working..."
        vp_TotCnt = ApMasterBindingSource.Count
        m_TotCnt.Text = vp_TotCnt.ToString("N0")
        vp_TotPro = 0
        vp_TotUpd = 0
        m_TotUpd.Text = vp_TotUpd.ToString("N0")
        Dim da_DataRow As DataRow
        For Each da_DataRow In p_Apmaster.Rows
            vp_Waitcnt += 1
            If vp_Waitcnt >= (DeclareSystemVar.v_WaitMaxCnt * vp_WaitcntTimes) Then
                Using fm_SysTimeOut As New SysTimeOut
                    fm_SysTimeOut.TopLevel = True
                    fm_SysTimeOut.ShowDialog()
                End Using
                vp_Waitcnt = 0
                If f_ReturnValuesL(9, 1) Then                         'Error or Quit
                    Exit For
                End If
            End If
            vp_TotPro += 1
            m_TotPro.Text = vp_TotPro.ToString("N0")
            If da_DataRow.RowState = DataRowState.Deleted Then Continue For
            ' Vendor rows match on c_vendno only.
            If Trim(da_DataRow.Item("c_vendno")) = "DELETE" Then
                vp_GoodUpd = True
                da_DataRow.Delete()
                vp_TotUpd += 1
                m_TotUpd.Text = vp_TotUpd.ToString("N0")
            End If
        Next da_DataRow
        ' The result goes to m_DelCnt7a and m_Working7a, not the numbered 8 labels used by
        ' SubUpd09.
        m_DelCnt7a.Text = vp_TotUpd.ToString("N0")
        m_Working7a.Text = "Done"

    End Sub

    ' Control       SubUpd09

    ' Form          PurgeHist
    ' Datapackage   
    ' Datatable     CreditCard
    ' Datacolumn    Custno
    ' Datacolumn    
    ' Argument      
    ' Returncode    
    ' Externals     
    ' History       13/05/2010
    Private Sub SubUpd09()

        ' CustomerDataSet.CreditCard rows whose trimmed c_custno is "DELETE" are marked for
        ' deletion; the labels used are the 8 set.
        m_Working.Text = "Working...."
        Dim p_CreditCard As DataTable
        p_CreditCard = CustomerDataSet.CreditCard          '[Custno]+[Cardno]+[Namecard]+[address]+[cardtype]+[expiredm]+[expiredy]+[cardname]+[lastupd]+[updsw]+[defaultcard]+[custname]+[userid]
        m_Working8.Text = "Working..."
        vp_TotCnt = CreditCardBindingSource.Count
        m_TotCnt.Text = vp_TotCnt.ToString("N0")
        vp_TotPro = 0
        vp_TotUpd = 0
        m_TotUpd.Text = vp_TotUpd.ToString("N0")
        Dim da_DataRow As DataRow
        For Each da_DataRow In p_CreditCard.Rows
            vp_Waitcnt += 1
            If vp_Waitcnt >= (DeclareSystemVar.v_WaitMaxCnt * vp_WaitcntTimes) Then
                Using fm_SysTimeOut As New SysTimeOut
                    fm_SysTimeOut.TopLevel = True
                    fm_SysTimeOut.ShowDialog()
                End Using
                vp_Waitcnt = 0
                If f_ReturnValuesL(9, 1) Then                         'Error or Quit
                    Exit For
                End If
            End If
            vp_TotPro += 1
            m_TotPro.Text = vp_TotPro.ToString("N0")
            If da_DataRow.RowState = DataRowState.Deleted Then Continue For
            ' The match is on the card row's own c_custno. The customer master table is not
            ' consulted.
            If Trim(da_DataRow.Item("c_custno")) = "DELETE" Then
                vp_GoodUpd = True
                da_DataRow.Delete()
                vp_TotUpd += 1
                m_TotUpd.Text = vp_TotUpd.ToString("N0")
            End If
        Next da_DataRow
        m_DelCnt8.Text = vp_TotUpd.ToString("N0")
        m_Working8.Text = "Done"

    End Sub

    ' Control       SubUpd10

    ' Form          PurgeHist
    ' Datapackage   
    ' Datatable     Discount
    ' Datacolumn    Custno
    ' Datacolumn    
    ' Argument      
    ' Returncode    
    ' Externals     
    ' History       13/05/2010
    Private Sub SubUpd10()

        ' CustomerDataSet.Discount rows are marked by trimmed c_custno and reported on the 9
        ' labels.
        m_Working.Text = "Working...."
        Dim p_Discount As DataTable
        p_Discount = CustomerDataSet.Discount              '[Custno]+[Type]+[Percent]+[ItemGroup]+[ItemNo]+[lastupd]+[updsw]+[statcode]+[category]
        m_Working9.Text = "Working..."
        vp_TotCnt = DiscountBindingSource.Count
        m_TotCnt.Text = vp_TotCnt.ToString("N0")
        vp_TotPro = 0
        vp_TotUpd = 0
        m_TotUpd.Text = vp_TotUpd.ToString("N0")
        Dim da_DataRow As DataRow
        For Each da_DataRow In p_Discount.Rows
            vp_Waitcnt += 1
            If vp_Waitcnt >= (DeclareSystemVar.v_WaitMaxCnt * vp_WaitcntTimes) Then
                Using fm_SysTimeOut As New SysTimeOut
                    fm_SysTimeOut.TopLevel = True
                    fm_SysTimeOut.ShowDialog()
                End Using
                vp_Waitcnt = 0
                If f_ReturnValuesL(9, 1) Then                         'Error or Quit
                    Exit For
                End If
            End If
            vp_TotPro += 1
            m_TotPro.Text = vp_TotPro.ToString("N0")
            If da_DataRow.RowState = DataRowState.Deleted Then Continue For
            ' Every discount row for a flagged customer value is marked, whatever its type or
            ' item.
            If Trim(da_DataRow.Item("c_custno")) = "DELETE" Then
                vp_GoodUpd = True
                da_DataRow.Delete()
                vp_TotUpd += 1
                m_TotUpd.Text = vp_TotUpd.ToString("N0")
            End If
        Next da_DataRow
        m_DelCnt9.Text = vp_TotUpd.ToString("N0")
        m_Working9.Text = "Done"

    End Sub

    ' Control       SubUpd11

    ' Form          PurgeHist
    ' Datapackage   
    ' Datatable     History
    ' Datacolumn    Custno
    ' Datacolumn    
    ' Argument      
    ' Returncode    
    ' Externals     
    ' History       13/05/2010
    Private Sub SubUpd11()

        ' CustomerDataSet.History rows are marked by trimmed c_custno and reported on the 10
        ' labels.
        m_Working.Text = "Working...."
        Dim p_History As DataTable
        p_History = CustomerDataSet.History                '[Custno]+[Trantype]+[TranDate]+[TranID]+[TranNo]+[Sourcesw]+[Totamt]+[statcode]+[prntsw]
        m_Working10.Text = "Working..."
        vp_TotCnt = HistoryBindingSource.Count
        m_TotCnt.Text = vp_TotCnt.ToString("N0")
        vp_TotPro = 0
        vp_TotUpd = 0
        m_TotUpd.Text = vp_TotUpd.ToString("N0")
        Dim da_DataRow As DataRow
        For Each da_DataRow In p_History.Rows
            vp_Waitcnt += 1
            If vp_Waitcnt >= (DeclareSystemVar.v_WaitMaxCnt * vp_WaitcntTimes) Then
                Using fm_SysTimeOut As New SysTimeOut
                    fm_SysTimeOut.TopLevel = True
                    fm_SysTimeOut.ShowDialog()
                End Using
                vp_Waitcnt = 0
                If f_ReturnValuesL(9, 1) Then                         'Error or Quit
                    Exit For
                End If
            End If
            vp_TotPro += 1
            m_TotPro.Text = vp_TotPro.ToString("N0")
            If da_DataRow.RowState = DataRowState.Deleted Then Continue For
            ' Every history entry carrying the flagged value is marked, whatever its transaction
            ' type.
            If Trim(da_DataRow.Item("c_custno")) = "DELETE" Then
                vp_GoodUpd = True
                da_DataRow.Delete()
                vp_TotUpd += 1
                m_TotUpd.Text = vp_TotUpd.ToString("N0")
            End If
        Next da_DataRow
        m_DelCnt10.Text = vp_TotUpd.ToString("N0")
        m_Working10.Text = "Done"

    End Sub

    ' Control       SubUpd12

    ' Form          PurgeHist
    ' Datapackage   
    ' Datatable     Details
    ' Datacolumn    Invno
    ' Datacolumn    
    ' Argument      
    ' Returncode    
    ' Externals     
    ' History       13/05/2010
    Private Sub SubUpd12()

        ' OrdersDataSet.Details rows are marked by trimmed c_invno, not c_custno, and reported on
        ' the 11 labels.
        m_Working.Text = "Working...."
        Dim p_Details As DataTable
        p_Details = OrdersDataSet.Details                  '[Ordno]+[Invno]+[Line]+[ItmNo]+[Description]+[Qty]+[Price]+[OrdAmt]+[Taxamt]+[Cost]+[Misc]+[post]+[Type]+[Bal]+[coop]+[Rate]+[taxcode]+[Updsw]+[Lastup]+[invoicenoheader]+[Invdetid]+[orddate]+[Custno]+[Pickticket]+[Targtot]+[Parts]+[whse]+[Costsw]+[datedue]+[lastqtydate]+[costtotal]+[rqty]+[returnqty]+[Adjrecno]+[damsw]+[returnstore]+[partno]+[costtotalx]+[pricex]"seqno"+[newitemindic]+[severinstall]+[drcust]+[drinvno]+[droldqty]+[prntswd]+[prntswm]+[Exemp]
        m_Working11.Text = "Working..."
        vp_TotCnt = DetailsBindingSource.Count
        m_TotCnt.Text = vp_TotCnt.ToString("N0")
        vp_TotPro = 0
        vp_TotUpd = 0
        m_TotUpd.Text = vp_TotUpd.ToString("N0")
        Dim da_DataRow As DataRow
        For Each da_DataRow In p_Details.Rows
            vp_Waitcnt += 1
            If vp_Waitcnt >= (DeclareSystemVar.v_WaitMaxCnt * vp_WaitcntTimes) Then
                Using fm_SysTimeOut As New SysTimeOut
                    fm_SysTimeOut.TopLevel = True
                    fm_SysTimeOut.ShowDialog()
                End Using
                vp_Waitcnt = 0
                If f_ReturnValuesL(9, 1) Then                         'Error or Quit
                    Exit For
                End If
            End If
            vp_TotPro += 1
            m_TotPro.Text = vp_TotPro.ToString("N0")
            If da_DataRow.RowState = DataRowState.Deleted Then Continue For
            ' Detail lines match on their own c_invno, independently of SubUpd03. A detail line
            ' whose invoice was marked there is not marked here unless its own c_invno is
            ' "DELETE".
            If Trim(da_DataRow.Item("c_invno")) = "DELETE" Then
                vp_GoodUpd = True
                da_DataRow.Delete()
                vp_TotUpd += 1
                m_TotUpd.Text = vp_TotUpd.ToString("N0")
            End If
        Next da_DataRow
        ' This is the last count written by the shown steps, and it stays on m_DelCnt11 after
        ' CmdReset_SubUpdate clears the shared totals.
        m_DelCnt11.Text = vp_TotUpd.ToString("N0")
        m_Working11.Text = "Done"

    End Sub

#End Region

#End Region

End Class
