Partial Public Class CloseGL
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Blanks the debit and credit headers until an account type is shown, and loads data before
    ''' setting dates because SetDates reads the last-close and current-period boxes that LoadData
    ''' fills.
    ''' </summary>
    Private Sub Journal_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        m_DebitHeader.Text = ""
        m_CreditHeader.Text = ""
        LoadData()
        SetDates()
    End Sub
    ''' <summary>
    ''' Sets the date range to the period after the last close. The month labels count back from the
    ''' current period so each grid column is named.
    ''' </summary>
    Private Sub SetDates()

        ' Value, not Text: Mono's DateTimePicker parses Text only in its own display format.
        m_From_DateTimePicker.Value = CDate(C_lastcloseTextBox.Text)

        Dim vNextPeriod As String
        Dim vSavePeriod As String

        ' Starts the range on the day after the last close, and To starts on that same day.
        m_From_DateTimePicker.Value = m_From_DateTimePicker.Value.AddDays(1.0)
        m_To_DateTimePicker.Value = CDate(CStr(m_From_DateTimePicker.Value))
        vSavePeriod = Main.f_ReturnPeriodNSD(m_To_DateTimePicker.Value)

        vNextPeriod = Main.f_ReturnPeriodNSD(m_To_DateTimePicker.Value)
        ' Walks To forward one day at a time until the period code changes, then steps back one
        ' day. vNextPeriod keeps the changed value, so the loop ends with To on the last day of
        ' the period, e.g. if the period changes after day N, To stops at day N.
        While vSavePeriod = vNextPeriod

            m_To_DateTimePicker.Value = m_To_DateTimePicker.Value.AddDays(1.0)
            vNextPeriod = Main.f_ReturnPeriodNSD(m_To_DateTimePicker.Value)
            If vSavePeriod <> vNextPeriod Then
                m_To_DateTimePicker.Value = m_To_DateTimePicker.Value.AddDays(-1.0)
            End If
        End While
        Dim vMonth As Short = 1
        ' Reads the current period number. MonthName needs a value from 1 to 12.
        Short.TryParse(C_curtprdTextBox.Text, vMonth)

        m_CurtMth.Text = CStr(MonthName(vMonth, False))
        ' Labels run backward from the month before the current one, wrapping from 1 to 12: for
        ' current period 3, Mth1 is February, Mth2 January, Mth3 December. The twelfth pass
        ' assigns no label.
        vMonth -= 1

        If vMonth = 0 Then vMonth = 12
        For i As Integer = 1 To 12

            If i = 1 Then m_Mth1.Text = CStr(MonthName(vMonth, False))
            If i = 2 Then m_Mth2.Text = CStr(MonthName(vMonth, False))
            If i = 3 Then m_Mth3.Text = CStr(MonthName(vMonth, False))
            If i = 4 Then m_Mth4.Text = CStr(MonthName(vMonth, False))
            If i = 5 Then m_Mth5.Text = CStr(MonthName(vMonth, False))
            If i = 6 Then m_Mth6.Text = CStr(MonthName(vMonth, False))
            If i = 7 Then m_Mth7.Text = CStr(MonthName(vMonth, False))
            If i = 8 Then m_Mth8.Text = CStr(MonthName(vMonth, False))
            If i = 9 Then m_Mth9.Text = CStr(MonthName(vMonth, False))
            If i = 10 Then m_Mth10.Text = CStr(MonthName(vMonth, False))
            If i = 11 Then m_Mth11.Text = CStr(MonthName(vMonth, False))

            vMonth -= 1


            If vMonth = 0 Then vMonth = 12
        Next i

    End Sub
    ''' <summary>
    ''' Loads active accounts and lookup tables and empties the working tables. A later save then
    ''' sends only the rows the background close puts back. It also resets filters, totals and
    ''' command states.
    ''' </summary>
    Private Sub LoadData()

        Main.p_ProGressBar(True, "Retrieving General Ledger Data...", 1)

        AccountsTableAdapter.FillByActive(GeneralDataSet.Accounts, True)

        ' These tables are cleared, not filled. The close process repopulates them before
        ' CmdSaveAll pushes every dataset.
        Me.GeneralDataSet.Journal.Clear()
        Me.GeneralDataSet.BusStatus.Clear()

        Me.CustomerDataSet.History.Clear()
        Me.CustomerDataSet.PrdBalFwd.Clear()
        Me.CustomerDataSet.Billing.Clear()

        Me.InventoryDataSet.Inventory.Clear()
        Me.InventoryDataSet.Vendor.Clear()

        Me.OrdersDataSet.Invoice.Clear()
        Me.OrdersDataSet.Master.Clear()
        Me.OrdersDataSet.Payment.Clear()

        Main.p_ProGressBar(False, "Finalizing General Ledger Data...", 0)

        Me.TermsTableAdapter.Fill(Me.SystemDataSet.Terms)
        Me.LookUp2TableAdapter.FillByNotStates(Me.SystemDataSet.LookUp2, "3")
        Me.WarehouseTableAdapter.Fill(Me.SystemDataSet.Warehouse)
        ' Moves the warehouse and GL-system bindings to fixed key rows so the bound boxes show
        ' those records.
        Me.WarehouseBindingSource.Position = Me.WarehouseBindingSource.Find("c_sysid", "001")
        Me.GLsystemTableAdapter.Fill(Me.GeneralDataSet.GLsystem)
        Me.GLsystemBindingSource.Position = Me.GLsystemBindingSource.Find("c_keyid", "002")

        Dim vCurtPeriod As String
        Dim vTmp1 As Date

        vTmp1 = CDate(C_lastcloseTextBox.Text)
        ' Works out the period that follows the last close, wrapping "13" to "01". If it equals
        ' the current period, the flag is set that makes CmdClsPeriod refuse to run.
        vCurtPeriod = Main.f_ReturnPeriodNSD(vTmp1.AddDays(1.0))
        If vCurtPeriod = "13" Then vCurtPeriod = "01"
        If vCurtPeriod = C_curtprdTextBox.Text Then vp_BusStatusNotCls = True

        For Each v_DataRow_GLsystem As Object In GeneralDataSet.GLsystem.Rows
            If v_DataRow_GLsystem.c_keyid = "002" Then

                ' Reads the day limit from the "002" row unless it holds "na". A non-numeric value
                ' makes TryParse store 0, and "0" itself becomes 2500.
                If Trim(v_DataRow_GLsystem.c_password12) <> "na" Then

                    Short.TryParse(Trim(v_DataRow_GLsystem.c_password12), vp_DaysOldLimit)
                    If Trim(v_DataRow_GLsystem.c_password12) = "0" Then vp_DaysOldLimit = 2500

                End If

            End If
        Next

        ' Moves back to the "001" row after reading the "002" row, so the bound boxes show that
        ' record.
        GLsystemBindingSource.Position = GLsystemBindingSource.Find("c_keyid", "001")

        ' Stops the filter TextChanged handlers from calling SetFilter while the boxes are cleared
        ' here.
        vp_SkipFilter = True
        m_TypeIDFilter.Text = ""
        m_TypeIDFilterCustNo.Text = ""

        ' This expression excludes only account numbers that match the literal pattern, so the
        ' grid shows the accounts in sort-sequence order.
        Dim vSortKey As String = "(c_acctno NOT LIKE 'zxzxzx')"

        AccountsBindingSource.Filter = vSortKey
        AccountsBindingSource.Sort = "c_sortseq ASC"

        ReCalBalance()
        ' A fresh load has nothing to save, so Save stays off and closing or refreshing does not
        ' prompt.
        vp_AllowSaveAll = False
        vp_SkipFilter = False
        vp_HavePosted = False
        m_PostHeader.Text = ""

        CmdsOnOff(True, True, False, True)
        InputsOnOff(False)

        v_WorkProGressBar.Hide()

    End Sub
    ''' <summary>
    ''' Totals the rows now in the grid, so the figures follow the active filter. Columns 3, 4 and 5
    ''' are debit, credit and balance, and column 1 is the type letter used to bucket the balance. A
    ''' cell that does not parse adds 0, because TryParse resets vTmp.
    ''' </summary>
    Private Sub ReCalBalance()

        Dim vTotDebit As Decimal = 0
        Dim vTotCredit As Decimal = 0
        Dim vTotExpense As Decimal = 0
        Dim vTotRevenue As Decimal = 0
        Dim vTotNetBeForExp As Decimal = 0
        Dim vTotNet As Decimal = 0
        Dim vTotCostOfGoods As Decimal = 0

        Dim vTotAssets As Decimal = 0
        Dim vTotLiabilty As Decimal = 0
        Dim vTotNetAssets As Decimal = 0

        Dim vTotBalance As Decimal = 0
        Dim vTmp As Decimal
        Dim vKey As String

        For i As Integer = 0 To AccountsDataGridView.RowCount - 1

            Decimal.TryParse(CStr(AccountsDataGridView.Rows(i).Cells(3).Value), vTmp)

            vTotDebit += vTmp

            Decimal.TryParse(CStr(AccountsDataGridView.Rows(i).Cells(4).Value), vTmp)

            vTotCredit += vTmp

            Decimal.TryParse(CStr(AccountsDataGridView.Rows(i).Cells(5).Value), vTmp)

            vKey = Trim(CStr(AccountsDataGridView.Rows(i).Cells(1).Value))

            vTotBalance += vTmp

            If vKey = "R" Then vTotRevenue += vTmp

            If vKey = "C" Then vTotCostOfGoods += vTmp
            If vKey = "E" Then
            End If
            If vKey = "X" Then vTotExpense += vTmp
            '
            ' Balance Sheet
            '
            If vKey = "A" Then vTotAssets += vTmp
            If vKey = "L" Then vTotLiabilty += vTmp
            '
            '  Capital = Assets (+) minus Liabilities (-) and does not equal Ending Capital... 
            '
        Next

        m_TotDebit.Text = vTotDebit.ToString("N2")
        m_TotCredit.Text = vTotCredit.ToString("N2")
        m_TotAssets.Text = vTotAssets.ToString("N2")
        m_TotCostOfGoods.Text = vTotCostOfGoods.ToString("N2")
        m_TotExpense.Text = vTotExpense.ToString("N2")
        m_TotLiabilty.Text = vTotLiabilty.ToString("N2")
        m_TotRevenue.Text = vTotRevenue.ToString("N2")

        ' Net before expenses is revenue minus cost of goods, and net subtracts expenses: revenue
        ' 1000, cost 400 and expense 250 give 600, then 350.
        vTotNetBeForExp = vTotRevenue - vTotCostOfGoods
        m_TotNetBeForExp.Text = vTotNetBeForExp.ToString("N2")
        vTotNet = vTotNetBeForExp - vTotExpense
        m_TotNet.Text = vTotNet.ToString("N2")

        ' Net assets is assets minus liabilities, using the signed balances as stored.
        vTotNetAssets = vTotAssets - vTotLiabilty
        m_TotNetAssets.Text = vTotNetAssets.ToString("N2")

        ' The overall balance is shown only while a filter is in use. With both filter boxes empty
        ' it is forced to 0.
        If f_IsStringEmpty(m_TypeIDFilter.Text) And f_IsStringEmpty(m_TypeIDFilterCustNo.Text) Then vTotBalance = 0
        m_TotBalance.Text = vTotBalance.ToString("N2")

    End Sub
    ''' <summary>
    ''' Hides the bound boxes that only carry values for the code, such as the current period and
    ''' key fields, once the form is on screen.
    ''' </summary>
    Private Sub Form_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown

        C_sortseqTextBox.Visible = False
        C_crdnegativeCheckBox.Visible = False
        C_curtprdTextBox.Visible = False
        C_lstclyearTextBox.Visible = False
        HistoryC_keyidTextBox.Visible = False
        InvC_invnoTextBox.Visible = False
        PrdBalC_keyidTextBox.Visible = False

    End Sub
    Private Sub CmdRefresh_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CmdRefresh.Click

        ' Asks before reloading only when unsaved close results exist, since LoadData discards
        ' them.
        If vp_AllowSaveAll Then
            v_Msg = v_RefreshMessage
            v_MsgIcon = 2
            Main.p_GetYesNo()

            If v_ans = "No" Then Exit Sub
        End If
        vp_SkipEvent = True
        LoadData()
        SetDates()

    End Sub
    ''' <summary>
    ''' Enables navigation, refresh, grid and Save together. Save is also held off until
    ''' vp_AllowSaveAll is set, and the date pickers stay disabled whatever is passed.
    ''' </summary>
    Private Sub CmdsOnOff(ByVal OnOff As Boolean, ByVal OnOffPeriod As Boolean, ByVal OnOffYear As Boolean, ByVal OnOffFilter As Boolean)

        CmdMoveFirstRec.Enabled = OnOff
        CmdMovePrvRec.Enabled = OnOff
        CmdMoveLastRec.Enabled = OnOff
        CmdMoveNextRec.Enabled = OnOff

        CmdSaveAll.Enabled = OnOff
        If vp_AllowSaveAll = False Then CmdSaveAll.Enabled = False

        BindingNavigatorPositionItem.Enabled = OnOff
        CmdClsPeriod.Enabled = OnOffPeriod
        CmdClsYear.Enabled = OnOffYear
        CmdRefresh.Enabled = OnOff

        m_To_DateTimePicker.Enabled = False
        m_From_DateTimePicker.Enabled = False

        m_TypeIDFilter.Enabled = OnOffFilter
        m_TypeIDFilterCustNo.Enabled = OnOffFilter

        AccountsDataGridView.Enabled = OnOff

        Dim dTmp As Double = 0

        dTmp = CDbl(BindingNavigatorPositionItem.Text)

    End Sub
    ''' <summary>
    ''' The only effect is on vp_SkipEvent: inputs on lets bound-control events run, inputs off
    ''' suppresses them.
    ''' </summary>
    Private Sub InputsOnOff(ByVal OnOff As Boolean)

        Dim vTmp As Boolean

        vTmp = vp_InAddMode

        If OnOff Then
            vp_SkipEvent = False
            Exit Sub
        Else
            vp_SkipEvent = True
        End If

    End Sub
    Private Sub CmdSaveAll_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CmdSaveAll.Click

        ' When the new period is "13" the save is refused outright, so a year-end period close
        ' cannot be committed without closing the year.
        If vp_NewPeriod = "13" Then
            v_Msg = "System indicates that you just Closed Period 12, you should also Close the Year... If you are not ready to Close the Year, then Exit without Saving... Make sure you have printed General Ledger and Income Statement for your records before Closing Year..."
            v_MsgIcon = 2
            Main.p_GetOkOnly()
            Exit Sub
        End If
        v_Msg = v_SaveMessage
        v_MsgIcon = 3
        Main.p_GetYesNo()
        If v_ans = "Yes" Then

            Try
                ' Validate pushes any pending edit into the datasets before the adapters write
                ' them.
                Validate()

                If v_ClientLicenseID = "001248" Then
                    ' The progress count starts one higher for the license that has the extra
                    ' balance-forward step, so the bar counts down to 0 either way.
                    Main.p_ProGressBar(True, "Updating System Database...", 8)
                Else
                    Main.p_ProGressBar(True, "Updating System Database...", 7)
                End If
                ' Saves in a fixed order: system, history, customer, orders, inventory, then GL,
                ' followed by customer balances.
                TableAdapterManagerSys.UpdateAll(SystemDataSet)
                Main.p_ProGressBar(False, "Initializing History Updates...", 6)
                SubUpdateHistory()
                Main.p_ProGressBar(False, "Updating Customer/History Database...", 5)
                ' Balance-forward rows are cleared so the customer UpdateAll does not send them.
                ' They are written only by SubUpdatePrdBalFwd.
                Me.CustomerDataSet.PrdBalFwd.Clear()
                TableAdapterManagerCust.UpdateAll(CustomerDataSet)
                Main.p_ProGressBar(False, "Updating Orders/Invoice Database...", 4)
                TableAdapterManagerInv.UpdateAll(OrdersDataSet)
                Main.p_ProGressBar(False, "Updating Inventory/Vendor Database...", 3)
                TableAdapterManagerInvt.UpdateAll(InventoryDataSet)
                Main.p_ProGressBar(False, "Updating General Ledger Database...", 2)
                TableAdapterManagerGL.UpdateAll(GeneralDataSet)
                Main.p_ProGressBar(False, "Updating Customer Balance Data...", 1)
                SubUpdCustBal()
                If v_ClientLicenseID = "001248" Then
                    Main.p_ProGressBar(False, "Updating Balance Foward Database...", 0)
                    SubUpdatePrdBalFwd()

                End If

                ' The journal is written only when the journal array has a first entry.
                If Not f_IsStringEmpty(v_GLjournalAry(0, 0)) Then

                    v_WorkProGressBar.Hide()
                    ' Allows up to six attempts. Slot 9 is reset to "GOOD" before each one, and
                    ' anything other than "NOGOOD" afterward ends the loop. After attempts one to
                    ' five the user may retry; the sixth failure shows the manual-entry message.
                    For i As Short = 0 To 5

                        Main.p_PassValuesC(9, "GOOD")
                        SubUpdJournal()
                        If Trim(Main.f_ReturnValuesC(9, 1)) <> "NOGOOD" Then Exit For
                        If i < 5 Then
                            v_Msg = "Unable to update General Journal, most likely another user has updated the table before you did... The system is designed to try at least 5 times before giving up, so you should select YES to try again... Would you like to try to update again?" : v_MsgIcon = 3 : Main.p_GetYesNo()
                            If v_ans <> "No" Then Continue For
                            Exit For
                        End If
                        v_Msg = "Unable to update General Journal, you should record this transaction... This transaction will have to be manually entered in the General Journal... Please contact System Administrator..." : v_MsgIcon = 1 : Main.p_GetOkOnly()

                    Next

                End If
                v_WorkProGressBar.Hide()
                v_Msg = "Close Period Update has Completed..." : v_MsgIcon = 4 : Main.p_GetOkOnly()

            Catch ex As Exception

                ' Any failure in the sequence is shown. Tables saved before it stay saved, and the
                ' form still closes below.
                MsgBox(ex.Message, MsgBoxStyle.Critical)

            End Try
            ' Clearing the flag before Close skips the unsaved-data prompt in FormClosing.
            vp_AllowSaveAll = False
            Me.Close()
        End If
    End Sub
    Private Sub All_FormClosing(ByVal sender As Object, ByVal e As FormClosingEventArgs) Handles Me.FormClosing

        ' Closing with unsaved close results needs confirmation, and answering No keeps the form
        ' open.
        If vp_AllowSaveAll Then
            v_Msg = v_ExitMessage
            v_MsgIcon = 2
            Main.p_GetYesNo()
            If v_ans = "No" Then
                e.Cancel = True
            End If
        End If
        ' Suppresses bound-control events during teardown.
        vp_SkipEvent = True
        vp_InAddMode = False

    End Sub
    '
    '  This SECTION IS FOR FILTERS ON DATA GRID VIEW
    '
    Private Sub m_TypeIDFilter_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles m_TypeIDFilter.TextChanged

        ' "T" marks a change to the type filter and "A" a change to the account-number filter.
        ' SetFilter combines them when both are filled.
        SetFilter("T")

    End Sub
    Private Sub m_TypeIDFilterCustNo_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles m_TypeIDFilterCustNo.TextChanged

        SetFilter("A")

    End Sub
    ''' <summary>
    ''' Builds the grid filter from the two prefix boxes and then recalculates totals. A change to
    ''' one box becomes "B" when the other box also has text, so both conditions apply at once.
    ''' </summary>
    Private Sub SetFilter(ByVal vWhatCall As String)

        If vp_SkipFilter Then Exit Sub

        Dim vStartDate As DateTime
        Dim vEndDate As DateTime
        Dim vSortKey As String
        Dim vSortKeyALL As String
        Dim vKey As String = ""

        vStartDate = Main.f_ReturnFilterDateTimes(True, m_From_DateTimePicker.Value)
        vEndDate = Main.f_ReturnFilterDateTimes(False, m_To_DateTimePicker.Value)

        vSortKey = ""
        vSortKeyALL = ""
        '
        '  We want to use All Filters at once. Track WhatCallEvent for Duplicate.
        '
        If vWhatCall = "T" And Not f_IsStringEmpty(m_TypeIDFilterCustNo.Text) Then vWhatCall = "B"
        If vWhatCall = "A" And Not f_IsStringEmpty(m_TypeIDFilter.Text) Then vWhatCall = "B"

        Try

            ' Each box is a prefix match: typing "1" in the account box gives "(c_acctno LIKE
            ' '1%')".
            If vWhatCall = "T" Then
                m_TypeIDFilter.Text = Trim(m_TypeIDFilter.Text)
                vKey = m_TypeIDFilter.Text
                Dim vData As String = m_TypeIDFilter.Text.Replace("'", "''") + "%"
                vSortKey = "(c_accttype LIKE '" + vData + "')"
                vSortKeyALL = "(c_accttype NOT LIKE 'zxzxzx')"
            End If

            If vWhatCall = "A" Then
                m_TypeIDFilterCustNo.Text = Trim(m_TypeIDFilterCustNo.Text)
                vKey = m_TypeIDFilterCustNo.Text
                Dim vData As String = m_TypeIDFilterCustNo.Text.Replace("'", "''") + "%"
                vSortKey = "(c_acctno LIKE '" + vData + "')"
                vSortKeyALL = "(c_acctno NOT LIKE 'zxzxzx')"
            End If
            If vWhatCall = "B" Then
                m_TypeIDFilterCustNo.Text = Trim(m_TypeIDFilterCustNo.Text)
                vKey = m_TypeIDFilterCustNo.Text
                Dim vData As String = m_TypeIDFilterCustNo.Text.Replace("'", "''") + "%"
                m_TypeIDFilter.Text = Trim(m_TypeIDFilter.Text)
                vKey = m_TypeIDFilter.Text
                Dim vData2 As String = m_TypeIDFilter.Text.Replace("'", "''") + "%"
                vSortKey = "(c_acctno LIKE '" + vData + "' AND c_accttype LIKE '" + vData2 + "')"
                vSortKeyALL = "(c_acctno NOT LIKE 'zxzxzx')"
            End If

            ' An empty key uses the expression that keeps all accounts. Trimming the box text here
            ' raises TextChanged again, which re-runs this method with the same text.
            If vKey = "" Then
                AccountsBindingSource.Filter = vSortKeyALL
            Else
                AccountsBindingSource.Filter = vSortKey
            End If
            ReCalBalance()

        Catch ex As Exception

            MessageBox.Show(ex.Message)

        End Try

    End Sub
    ''' <summary>
    ''' Types A, C and X get "Increase" over the debit column and all others over the credit column.
    ''' For a type holding "R", debit is shown as the decrease.
    ''' </summary>
    Private Sub C_accttypeTextBox_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles C_accttypeTextBox.TextChanged

        Dim vTypeChar As String = "ACX"
        Dim vTmp As Boolean

        vTmp = Main.f_IsThisCharPresent(vTypeChar, C_accttypeTextBox.Text)

        If vTmp Then
            m_DebitHeader.Text = "Increase"
            m_CreditHeader.Text = "(Decrease)"
        Else
            m_DebitHeader.Text = "(Decrease)"
            m_CreditHeader.Text = "Increase"
        End If
        m_DebitHeader.Refresh()
        m_CreditHeader.Refresh()

    End Sub
    ''' <summary>
    ''' Polls every tick. While the background load runs it waits, and after 600 ticks (about 300
    ''' seconds at the 500 ms interval set by CmdClsPeriod) it stops the timer, reports a timeout
    ''' and closes. Once the load is done, vp_TimerCall picks whether the period or year close is
    ''' applied.
    ''' </summary>
    Private Sub CmdUpd_Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick

        If Not vp_TimerOnOff Then
            Timer1.Enabled = False
            Exit Sub
        End If

        vp_TimerCounter += 1

        If v_cThreadRunning(1) Then
            If vp_TimerCounter > 600 Then
                Timer1.Enabled = False
                v_Msg = "TimeOut - " & v_ThreadRunMessage : v_MsgIcon = 1 : Main.p_GetOkOnly() : Me.Close()
                Exit Sub
            End If
            Exit Sub
        End If

        Select Case vp_TimerCall
            Case "1"
                UpdClose("Period")
            Case "2"
                UpdClose("Year")
            Case Else
                Exit Sub
        End Select

    End Sub
    Private Sub CmdClsPeriod_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CmdClsPeriod.Click

        ' The business-status close must come first. LoadData sets this flag when the period after
        ' the last close still equals the current period.
        If vp_BusStatusNotCls Then
            v_Msg = "System indicates that you have not Closed the Business Status Period Yet... The Close Period Process is - 1st Close Period (BS) Business Status... Then.. 2nd Close Period (GL) and Close Year (GL) if end of year... " & vbCr &
            "You should Exit and then Close Period (BS)" : v_MsgIcon = 3 : Main.p_GetOkOnly() : Exit Sub
        End If
        v_Msg = "This action will close the General Ledger Current Period Balances, push current period into history, zero out current period to start new period  and calculate any late fees for open accounts receivables... " & vbCr &
        "Are you sure? Close Current Period" : v_MsgIcon = 2 : Main.p_GetYesNo()

        If v_ans = "No" Then Exit Sub

        Dim vAns As String
        Dim vString As String
        Dim vTitle As String
        Dim vDefault As String
        Dim vLenUserSelName As Short

        ' The dialog fetches the close password into return slot 17, which is read below. It is
        ' disposed before the comparison.
        Using vGLUpdates As New GLUpdates

            vGLUpdates.ReceiveVars("GetPassword")
            vGLUpdates.TopLevel = True
            vGLUpdates.ShowDialog()

        End Using
        '
        '   Verify that they are authorized to Close General Ledger
        '

        vAns = Main.f_ReturnValuesC(17, 1)
        vString = "Please enter the Close Password:"    ' Prompt.
        vTitle = "Close GL Security"   ' Title.
        vDefault = ""   ' Default.
        ' Display message, title, and default value.

        If Not CStr(InputBox(vString, vTitle, vDefault)) = vAns Then
            v_Msg = "Invalid Password... This process requires a unique password for security reasons... Please contact Administrator for that password..." : v_MsgIcon = 3 : Main.p_GetOkOnly() : Exit Sub
        End If

        ' Stops here if the system test does not return true.
        If Not f_TestSystem("Good") Then Exit Sub
        vLenUserSelName = Len(Trim(v_UserSelName))
        ' Only a specific admin user on company "001", with the first user option set to "Y", is
        ' offered to skip finance charges. Answering Yes clears vp_RunFinance.
        If GetChar(v_UsersOptions, 1) = "Y" And vLenUserSelName = 20 AndAlso (Mid(v_UserSelName, 5, 16) = "ElmeTra Software" And Mid(v_CompNo, 1, 3) = "001") Then
            v_Msg = "Admin - Exclude Finance Charge... Yes = Exclude, No = Run Finance Charge" : v_MsgIcon = 3 : Main.p_GetYesNo()
            If v_ans = "Yes" Then
                vp_RunFinance = False
            End If
        End If

        ' Only one background load may run at a time.
        If v_cThreadRunning(1) Then v_Msg = v_ThreadRunMessage : v_MsgIcon = 1 : Main.p_GetOkOnly() : Exit Sub


        ' Starts the background table load for a period close ("P"). The timer then polls every
        ' 500 ms with counter 0 and call "1", and runs UpdClose("Period") when the load finishes.
        TrdLoadTables("P")
        Timer1.Interval = 500
        vp_TimerCall = "1"
        vp_TimerCounter = 0
        vp_TimerOnOff = True
        Timer1.Enabled = True

    End Sub

End Class
