Partial Public Class SalesCallFM
    Inherits System.Windows.Forms.Form

#Region " Send eMail Sub-Routines "
    ' *********************************************************
    '*  Send eMail Sub-Routines
    ' *********************************************************
    Private Sub eMailCmd_Click(ByVal sender As System.Object, _
                     ByVal e As System.EventArgs) Handles eMailShipToCmd.Click

        ' The sender's name decides whether the address box is checked, so only the ship-to button
        ' gets the empty-address guard.
        Dim t_CmdName As String = CType(sender, Button).Name
        ' The message is set before the check so that p_GetOkOnly has it ready if the address is
        ' blank.
        v_Msg = "NO eMail Address Entry... You should enter a vaild eMail address before sending eMail"

        ' **************************************************************************************
        ' *** Pass Email Parms 5 = eMail Address,
        ' ***                 6=Attach1,7=Attach2,8=Attach3,9=Attach4, 10 = Subject
        ' ***                 11=Send Email
        ' **************************************************************************************
        If t_CmdName.StartsWith("eMailShipToCmd") Then
            ' A blank address stops here and puts focus back in the box, and nothing else is
            ' passed or sent.
            If f_IsStringEmpty(C_emailShipToTextBox.Text) Then
                v_MsgIcon = 3
                p_GetOkOnly()
                C_emailShipToTextBox.Focus()
                Exit Sub
            End If
            p_PassValuesC(5, C_emailShipToTextBox.Text)
        End If

        ' Slots 6 to 10 are reset on every click so that values left over from an earlier send are
        ' not picked up below.
        p_PassValuesC(6, "General")
        p_PassValuesC(7, "")
        p_PassValuesC(8, "")
        p_PassValuesC(9, "")
        p_PassValuesC(10, "")
        Dim t_FileName As String = "General"
        ' The first three characters of v_UserSelName are the user key. They pick between the
        ' direct-send routine and the interactive SendEmail form.
        If p_IsProSendEmail(Mid(v_UserSelName, 1, 3)) Then
            Dim t_UserID As String = Mid(v_UserSelName, 1, 3)
            Dim t_Company As String = C_companyShipToTextBox.Text
            ' The values are read back from the slots just written. With the values set above, the
            ' subject is "General" and the attachments are empty.
            Dim t_eMailAddress As String = Trim(f_ReturnValuesC(5, 1))
            Dim t_Attach1 As String = Trim(f_ReturnValuesC(9, 1))
            Dim t_Attach2 As String = Trim(f_ReturnValuesC(10, 1))
            Dim t_Subject As String = Trim(f_ReturnValuesC(6, 1))
            Dim t_Attach3 As String = Trim(f_ReturnValuesC(8, 1))
            ' Empty attachment values are replaced with the placeholder "ZNULL", and an empty
            ' subject with "Enter Subject". With the values set above, all three attachments
            ' become "ZNULL" and the subject stays "General".
            If f_IsStringEmpty(t_Attach1) Then t_Attach1 = "ZNULL"
            If f_IsStringEmpty(t_Attach2) Then t_Attach2 = "ZNULL"
            If f_IsStringEmpty(t_Attach3) Then t_Attach3 = "ZNULL"
            If f_IsStringEmpty(t_Subject) Then t_Subject = "Enter Subject"
            p_ExeProSendEmail(t_UserID, t_Company, t_eMailAddress, t_Attach1, t_Attach2, t_Subject, _
                       t_Attach3, "No", "ZNULL")  ' Do Not Send eMails Right Now
        Else
            ' Modal dialog. Using disposes the form as soon as it closes.
            Using SendEmailFM As New SendEmail
                SendEmailFM.ReceiveVars(t_FileName, "000", False, False)
                SendEmailFM.TopLevel = True
                SendEmailFM.ShowDialog()
            End Using
            f_ReturnValuesL(5, 1)
        End If

    End Sub

#End Region


#Region " Print Sales Call Subs "

    ''' <summary>
    ''' Prints the call sheet for the selected ship-to, then can print a monthly totals report. Both
    ''' reports run as modal dialogs one after the other, so each must close before the next step
    ''' runs.
    ''' </summary>
    Private Sub CmdPrtQue_Click(ByVal sender As System.Object, _
                          ByVal e As System.EventArgs) Handles CmdPrtQue.Click
        ' ************************************************
        '*** Option Period Options
        '*** Sub-Routine
        ' ************************************************
        If vp_AllowSaveAll = True Then
            ' Only shown while unsaved edits may exist; answering "No" cancels all printing.
            v_Msg = "Sales Call Sheet data comes from live database, you may want to Save All before printing..."
            v_Msg = v_Msg & " Do you want to print anyway?"
            v_MsgIcon = 3
            p_GetYesNo()
            If v_ans = "No" Then Exit Sub
        End If
        ' First day of the year in v_cCurtYear, built as text and converted to Date implicitly. It
        ' is passed to f_ReturnFilterDateTimes to get the call sheet filter date.
        Dim t_B4Date As Date = "01/01/" & v_cCurtYear
        Dim t_FilterDate As System.DateTime = f_ReturnFilterDateTimes(True, t_B4Date)
        Dim v_OrigTerrCode As String = ""
        ' The territory code is handed to MiscUpdates in slot 11, and the dialog leaves its answer
        ' in that same slot.
        If Not f_IsStringEmpty(C_terrcodeTextBox.Text) Then
            p_PassValuesC(11, C_terrcodeTextBox.Text)
            Using MiscUpdatesFM As New MiscUpdates
                MiscUpdatesFM.ReceiveVars("GetSlsMan")
                MiscUpdatesFM.TopLevel = True
                MiscUpdatesFM.ShowDialog()
            End Using
            ' "NOGOOD" in slot 11 means no usable answer, so v_OrigTerrCode stays empty and the
            ' call sheet is printed without it.
            If Trim(f_ReturnValuesC(11, 1)) <> "NOGOOD" Then v_OrigTerrCode = Trim(f_ReturnValuesC(11, 1))
        End If

        ' Call sheet for this ship-to number and customer number, filtered from t_FilterDate.
        Using PrintCustomerFM As New PrintCustomer
            PrintCustomerFM.ReceiveVars("C", Me.C_shipnoTextBox.Text, Me.C_custnoShipToTextBox.Text, v_OrigTerrCode, _
                                        t_FilterDate, New System.DateTime(2012, 1, 1), "na", "na", "na", "na")
            PrintCustomerFM.TopLevel = True
            PrintCustomerFM.ShowDialog()
        End Using

        Dim t_StartDate, t_EndDate As System.DateTime
        Dim t_FromNSD As String
        Dim t_ToNSD As String
        Dim t_FromPer As String
        Dim t_ToPer As String
        Dim t_Terrcode As String
        Dim t_SlsPrsn As String
        Dim t_cSlsIndic As String
        Dim t_cReportID As String

        v_Msg = "Sales Call Monthly Totals Report..."
        v_Msg = v_Msg & " Would Like To Print Monthly Totals Report?"
        v_MsgIcon = 3
        p_GetYesNo()
        ' Any answer other than "No" prints the monthly totals report.
        If v_ans <> "No" Then
           ' ****************************************************************************************
           '*** Parameters for Reports
           '*** Table Print Codes = W = Work Print (General Type),
           '***      Work Print Tables = CustWorkRtn, OrderWorkRtn
           '*** Reports Subs - Selections Codes = p_SrpWorkReports()
           '              re = SR =Sales Report Per Cust
           '              re = CM = Cycle Menu Report
           ' **************************************************************************************
            t_Terrcode = "000"
            ' Territory, salesperson and "from" period are all zero codes, so the report is
            ' bounded only by the dates found below.
            t_cSlsIndic = ""   '*** No Indicator Passed
            t_SlsPrsn = "000"
            t_FromNSD = "000"
            t_FromPer = "00000"

             ' *** Set To Period
            t_ToNSD = f_ReturnPeriodNSD(Date.Now)
            ' Both strings start as the period of today, and the loop runs until they differ.
            t_ToPer = f_ReturnPeriodNSD(Date.Now)
            t_StartDate = Date.Now
            t_EndDate = Date.Now  ' *** Just to start the process out
            ' The loop steps t_EndDate one day at a time until f_ReturnPeriodNSD gives a new
            ' period. That first day of the next period, minus 12 months, becomes t_StartDate. The
            ' day before it becomes t_EndDate. If periods are calendar months, a day mid-month
            ' gives an end of that month's last day and a start of the 1st of the following month
            ' one year earlier.
            While t_ToNSD = t_ToPer
                t_EndDate = t_EndDate.AddDays(1)
                t_ToPer = f_ReturnPeriodNSD(t_EndDate)
                ' Once the values differ the loop condition fails, so this branch runs exactly
                ' once, on the first day of the new period.
                If t_ToNSD <> t_ToPer Then
                    t_StartDate = t_EndDate.AddMonths(-12)
                    t_EndDate = t_EndDate.AddDays(-1)
                End If
            End While
            ' ***** Bogus Passing Here...
            Dim t_NoneDefined As String = "N"
            ' Selection values for the report are passed through slots 9 and 22 to 26. Slot 23
            ' gets the ship-to number and slot 26 gets the company name text.
            p_PassValuesC(9, t_NoneDefined)
            Dim t_CustomerOrShipTo As String = "C"
            p_PassValuesC(22, t_CustomerOrShipTo)
            Dim t_cCustNumberFrom As String = Trim(C_shipnoTextBox.Text)
            p_PassValuesC(23, t_cCustNumberFrom)
            Dim t_cCustNumberTo As String = "ZZZ"
            p_PassValuesC(24, t_cCustNumberTo)
            Dim t_cProdNumberFrom As String = "000000"
            p_PassValuesC(25, t_cProdNumberFrom)
            Dim t_cProdNumberTo As String = Trim(C_companyShipToTextBox.Text)
            p_PassValuesC(26, t_cProdNumberTo)

            ' Report "R" with indicator "SR". The earlier empty t_cSlsIndic is replaced here
            ' before the call.
            t_cReportID = "R"
            t_cSlsIndic = "SR"

            Using PrintWorkFM As New PrintWork
                PrintWorkFM.ReceiveVars(t_cReportID, t_Terrcode, t_cSlsIndic, t_SlsPrsn, t_StartDate, t_EndDate, t_FromPer, t_FromNSD)
                PrintWorkFM.TopLevel = True
                PrintWorkFM.ShowDialog()
            End Using

        End If

    End Sub

#End Region

#Region " Thread Delegates Load Tables "

    ''' <summary>
    ''' Starts a full reload. The bound tables are emptied first so the merge in TrdMergeTables
    ''' fills them fresh.
    ''' </summary>
    Private Sub TrdLoadTables()

        CustomerDataSet.ShipTo.Clear()
        CustomerDataSet.SalesCallTran.Clear()
        ' Only flag 2 (ShipTo) is set, and "L" in position 14 sends the completion to
        ' TrdMergeTables.
        m_DataTablesUpd = "1y3456789012" & Mid(m_DataTablesUpd, 13, 1) & "L"
        p_ProgressBar(True, "Loading Customer Data...", 7)
      ' *** Parms here are CustomerDataSet, String,ShipTo,String,String,String,String,String,String,String,String,String,Type of Load "Load" or "Sub"
        LoadDataThread1.WhatThread("Customer", "na", "ShipTo", "na", "na", "na", "na", "na", "na", "na", "na", "na", "Load")

    End Sub

    ''' <summary>
    ''' cFileID selects the sub-table: "D" for order details and kits, "H" for sales call history,
    ''' "L" for lost sales. Any other value only passes cKeyID and starts no load.
    ''' </summary>
    Private Sub TrdLoadSubTables(ByVal cKeyID As String, _
                                 ByVal cFileID As String)

        ' Only one load may run at a time. The flag is cleared again in m_CompleteHandle,
        ' m_ErrorHandle and m_CancelHandle.
        If v_cThreadRunning(1) = True Then
            v_Msg = v_ThreadRunMessage
            v_MsgIcon = 1
            p_GetOkOnly()
            Exit Sub
        End If

        If Trim(cFileID) = "H" Then CustomerDataSet.SalesCallTran.Clear()
        If Trim(cFileID) = "D" Then
            OrdersDataSet.DetailKit.Clear()
            OrdersDataSet.Details.Clear()
        End If
        If Trim(cFileID) = "L" Then OrdersDataSet.LostSales.Clear()

        ' Slot 11 carries the key for the loader; the same slot is used for the territory code
        ' when printing.
        p_PassValuesC(11, cKeyID)

        If Trim(cFileID) = "D" Then
            ' Flag 8 with "S" makes TrdMergeSubTables copy both Details and DetailKit from Clone2.
            m_DataTablesUpd = "1234567y9012" & Mid(m_DataTablesUpd, 13, 1) & "S"
            p_ProgressBar(True, "Loading Sub Customer Data...", 3)
          ' *** Parms here are CustomerDataSet, String,String,String,String,String,String,String, Details, String,String,String,Sub
            LoadDataThread1.WhatThread("Customer", "na", "na", "na", "na", "na", "na", "na", "Details", "na", "na", "na", "Sub")
        End If

        If Trim(cFileID) = "H" Then
            ' Flag 9 selects SalesCallTran from Clone1.
            m_DataTablesUpd = "12345678y012" & Mid(m_DataTablesUpd, 13, 1) & "S"
            p_ProgressBar(True, "Loading Sub Customer Data...", 2)
         ' *** Parms here are CustomerDataSet, String,String,String,String,String,String,String,String, SalesCallTran, String,String,Sub
            LoadDataThread1.WhatThread("Customer", "na", "na", "na", "na", "na", "na", "na", "na", "SalesCallTran", "na", "na", "Sub")
        End If

        If Trim(cFileID) = "L" Then
            ' Flag 10 selects LostSales from Clone2.
            m_DataTablesUpd = "123456789y12" & Mid(m_DataTablesUpd, 13, 1) & "S"
            p_ProgressBar(True, "Loading Sub Customer Data...", 3)
         ' *** Parms here are CustomerDataSet, String,String,String,String,String,String,String,String,String, LostSales, String,Sub
            LoadDataThread1.WhatThread("Customer", "na", "na", "na", "na", "na", "na", "na", "na", "na", "LostSales", "na", "Sub")
        End If

    End Sub

#End Region

#Region " Thread Delegates Background Agent Threads "

    ''' <summary>
    ''' Runs on the UI thread through BeginInvoke. Character 14 of m_DataTablesUpd decides which
    ''' merge routine receives the returned DataSets. The third and fourth DataSets are not used.
    ''' </summary>
    Private Sub m_CompleteHandle(ByRef t_CloneName1 As System.Data.DataSet, _
                                   ByRef t_CloneName2 As System.Data.DataSet, _
                                   ByRef t_CloneName3 As System.Data.DataSet, _
                                   ByRef t_CloneName4 As System.Data.DataSet)

        If Mid(m_DataTablesUpd, 14, 1) = "L" Then
            m_DataSetClone1 = t_CloneName1
            m_DataSetClone2 = t_CloneName2
            ' A "T" carried over in character 13 marks the first run, which sorts the grid by
            ' company instead of returning to the last ship-to.
            If Mid(m_DataTablesUpd, 13, 1) = "T" Then
                TrdMergeTables(True)
            Else
                TrdMergeTables(False)
            End If
        End If
        If Mid(m_DataTablesUpd, 14, 1) = "S" Then
            m_DataSetClone1 = t_CloneName1
            m_DataSetClone2 = t_CloneName2
            TrdMergeSubTables()
        End If
        ' Cleared only after the merge, so a new sub-table request cannot start while data is
        ' still being copied in.
        v_cThreadRunning(1) = False

    End Sub

    ''' <summary>
    ''' A failed load closes the whole form after the message, because its tables may be only partly
    ''' filled.
    ''' </summary>
    Private Sub m_ErrorHandle(ByRef t_TableName As String)

        v_cThreadRunning(1) = False
        ' The progress bar is hidden before the modal message so it does not stay on screen behind
        ' it.
        v_WorkProGressBar.Hide()
        v_Msg = "Error trying to load table - " & Trim(t_TableName) & Chr(13) & _
                Chr(10) & "This program will be closed..."
        v_MsgIcon = 1
        p_GetOkOnly()
        Me.Close()
        Exit Sub

    End Sub

    ''' <summary>
    ''' Updates only the progress title; a count of 0 is passed since the step count was set when
    ''' the load began.
    ''' </summary>
    Private Sub m_ProgressBarHandle(ByVal t_Title As String)

        p_ProgressBar(False, t_Title, 0)

    End Sub

    ''' <summary>
    ''' Same shutdown as m_ErrorHandle: clear the busy flag, hide progress, warn, close.
    ''' </summary>
    Private Sub m_CancelHandle()

        v_cThreadRunning(1) = False
        v_WorkProGressBar.Hide()
        v_Msg = "This operation has been cancelled..." & Chr(13) & _
                Chr(10) & "This program will be closed..."
        v_MsgIcon = 1
        p_GetOkOnly()
        Me.Close()
        Exit Sub

    End Sub

    ''' <summary>
    ''' These delegate signatures match the handlers above so BeginInvoke can call them with an
    ''' Object array of arguments.
    ''' </summary>
    Private Delegate Sub m_CompleteHandler(ByRef t_CloneName1 As System.Data.DataSet, _
                                         ByRef t_CloneName2 As System.Data.DataSet, _
                                         ByRef t_CloneName3 As System.Data.DataSet, _
                                         ByRef t_CloneName4 As System.Data.DataSet)
    Private Delegate Sub m_ErrorHandler(ByRef t_TableName As String)
    Private Delegate Sub m_ProgressBarHandler(ByVal t_Title As String)
    Private Delegate Sub m_CancelHandler()

#End Region

#Region " Handles for Delegates and Threads "
  ' ********************************************************
  '*** CALLBACK HANDLES: For Thread,Complete and Progress Bar
  '********************************************************
    Private Sub LoadDataThread1_LoadDataSetComplete(ByRef t_CloneName1 As System.Data.DataSet, _
                                                  ByRef t_CloneName2 As System.Data.DataSet, _
                                                  ByRef t_CloneName3 As System.Data.DataSet, _
                                                  ByRef t_CloneName4 As System.Data.DataSet _
                                                  ) Handles LoadDataThread1.LoadDataSetComplete

        ' BeginInvoke queues the merge on the form's UI thread without waiting, so DataSets and
        ' grids bound to controls are changed only from that thread.
        Me.BeginInvoke(New m_CompleteHandler(AddressOf m_CompleteHandle), _
          New Object() {t_CloneName1, t_CloneName2, t_CloneName3, t_CloneName4})

    End Sub

    ''' <summary>
    ''' Queued to the UI thread because the error path shows a dialog and closes the form.
    ''' </summary>
    Private Sub LoadDataThread1_LoadDataSetError(ByRef t_TableName As String) Handles LoadDataThread1.LoadDataSetError

        Me.BeginInvoke(New m_ErrorHandler(AddressOf m_ErrorHandle), _
          New Object() {t_TableName})

    End Sub

    Private Sub LoadDataThread1_UpdProgressBar(ByVal t_Title As String) Handles LoadDataThread1.UpdProgressBar

        Me.BeginInvoke(New m_ProgressBarHandler(AddressOf m_ProgressBarHandle), _
         New Object() {t_Title})

    End Sub

    Private Sub LoadDataThread1_LoadDataSetCancel() Handles LoadDataThread1.LoadDataSetCancel

        Me.BeginInvoke(New m_CancelHandler(AddressOf m_CancelHandle), _
         New Object() {})

    End Sub

#End Region

#Region " Thread Delegates Merge Data Soubtomes "

    ''' <summary>
    ''' Finishes a full load. Only flag 2 copies data (ShipTo from Clone1); flags 1 and 3 to 6 only
    ''' set local values. The sub-tables for the earlier selection are emptied, the fill flags are
    ''' reset, and the grid is sorted or repositioned.
    ''' </summary>
    Private Sub TrdMergeTables(ByRef cFirstRun As Boolean)

        Dim t_CustFlds As Boolean = False
        Dim t_OrdFlds As Boolean = False

        p_ProgressBar(False, "Finalizing Customer Load...", 0)

        If Mid(m_DataTablesUpd, 1, 1) = "y" Then
            t_CustFlds = True
        End If
        If Mid(m_DataTablesUpd, 2, 1) = "y" Then
            ' Merge copies the loaded rows into the bound table, which TrdLoadTables emptied
            ' first. The clone is then cleared so its rows are not merged again on the next load.
            CustomerDataSet.ShipTo.Merge(m_DataSetClone1.Tables("ShipTo"))
            m_DataSetClone1.Tables("ShipTo").Clear()
            ShipToDataGridView.Refresh()
        End If
        If Mid(m_DataTablesUpd, 3, 1) = "y" Then
            t_CustFlds = True
        End If
        If Mid(m_DataTablesUpd, 4, 1) = "y" Then
            t_CustFlds = True
        End If

        ' History and order details belonged to the previously selected ship-to, so they are
        ' emptied until a sub-load brings them back.
        CustomerDataSet.SalesCallTran.Clear()
        SalesCallTranDataGridView.Refresh()
        OrdersDataSet.Details.Clear()
        DetailsDataGridView.Refresh()
        OrdersDataSet.DetailKit.Clear()

        If Mid(m_DataTablesUpd, 5, 1) = "y" Then
            t_OrdFlds = True
        End If
        If Mid(m_DataTablesUpd, 6, 1) = "y" Then
            t_OrdFlds = True
        End If

        CustomerDataSetClone.Tables("SalesCallTran").Clear()
        vp_NewTranPosted = False

        f_SetNewKeyID("Empty")

        p_ProGressBar(False, "Completed Process......", 0)
        ' Set back to True so the sub-tables count as needing a fresh fill after the reload.
        vp_FillHistory = True
        vp_FillSales = True
        vp_FillLostSales = True
        vp_AllowSaveAll = False
        CmdsOnOff(True, True, False, False)  'Ret, Find, Save, Save & Print
        InputsOnOff(False)
        SetFilter()
      ' *** Sorting is for KeyID/Last Invoice/Contrac/ so sort has to be with a cSortFld
        If cFirstRun = True Then
            ' A first run sorts by company name. Later runs go back to the ship-to in vp_KeyCustNo
            ' by its c_shipno value.
            ShipToBindingSource.Sort = "c_company ASC"
        Else
            Me.ShipToBindingSource.Position = Me.ShipToBindingSource.Find("c_shipno", vp_KeyCustNo)
        End If
        v_WorkProGressBar.Hide()

    End Sub

    ''' <summary>
    ''' Copies whichever sub-table was flagged. Each bound table is cleared before the merge, so
    ''' rows for the previous key do not remain.
    ''' </summary>
    Private Sub TrdMergeSubTables()

        p_ProGressBar(False, "Finalizing Sub Table Load...", 0)

        If Mid(m_DataTablesUpd, 8, 1) = "y" Then  ' Details,DetailKit
            OrdersDataSet.DetailKit.Clear()
            OrdersDataSet.Details.Clear()
            ' Details is merged before DetailKit, and each clone table is cleared right after it
            ' is copied.
            OrdersDataSet.Details.Merge(m_DataSetClone2.Tables("Details"))
            m_DataSetClone2.Tables("Details").Clear()
            OrdersDataSet.DetailKit.Merge(m_DataSetClone2.Tables("DetailKit"))
            m_DataSetClone2.Tables("DetailKit").Clear()
        End If
        If Mid(m_DataTablesUpd, 9, 1) = "y" Then  ' SalesCallShip
            ' History rows come from Clone1, the customer-side DataSet, not from Clone2.
            CustomerDataSet.SalesCallTran.Clear()
            CustomerDataSet.SalesCallTran.Merge(m_DataSetClone1.Tables("SalesCallTran"))
            m_DataSetClone1.Tables("SalesCallTran").Clear()
            SalesCallTranDataGridView.Refresh()
        End If
        If Mid(m_DataTablesUpd, 10, 1) = "y" Then ' LostSales
            OrdersDataSet.LostSales.Clear()
            OrdersDataSet.LostSales.Merge(m_DataSetClone2.Tables("LostSales"))
            m_DataSetClone2.Tables("LostSales").Clear()
            LostSalesDataGridView.Refresh()
        End If

        ' The progress bar is hidden only after all flagged tables are copied.
        p_ProGressBar(False, "Completed Process......", 0)
        v_WorkProGressBar.Hide()

    End Sub

#End Region

End Class
