Imports VB = Microsoft.VisualBasic

Partial Public Class SalesCallFM
    Inherits System.Windows.Forms.Form

    ' SubTables Sales Calls Variables...

    ''' <summary>
    ''' Refuses to turn the e-mail list option on while the address box is empty: it warns, unchecks
    ''' the box and returns focus; otherwise it enables Apply through p_SetApplyShipTo.
    ''' </summary>
    Private Sub C_emaillistShipToCheckBox_Click(sender As Object, e As EventArgs) Handles C_emaillistShipToCheckBox.Click

        ' The message is set before the test because p_GetOkOnly shows v_Msg; when an address
        ' exists it is simply not shown.
        v_Msg = "NO eMail Address Entry... " &
                "You should enter a vaild eMail address before setting this on.."
        If f_IsStringEmpty(C_emailShipToTextBox.Text) Then
            v_MsgIcon = 3
            p_GetOkOnly()
            ' CheckState 0 is Unchecked.
            C_emaillistShipToCheckBox.CheckState = 0
            C_emaillistShipToCheckBox.Focus()
            Exit Sub
        End If
        p_SetApplyShipTo()

    End Sub

    ''' <summary>
    ''' Checks each address in the ship-to e-mail box after it validates, and lets the user keep the
    ''' entry or go back to it if any address fails f_IsValidEmail; nothing is rejected outright.
    ''' </summary>
    Private Sub C_emailTextBox_Validated(sender As Object, e As EventArgs) Handles C_emailShipToTextBox.Validated
        Dim v_FromForm As String
        Dim v_IsFound As Boolean
        ' Mono validates every box, also the disabled ones, when the form closes: only a ship-to being edited is checked.
        If Not vp_InputHasChg Then Exit Sub

        ' The sender's name is tested so the handler could serve other e-mail boxes; only the
        ' ship-to box is handled.
        v_FromForm = (CType(sender, System.Windows.Forms.TextBox).Name)

        v_IsFound = False
        If v_FromForm.StartsWith("C_emailShipToText") Then
            If Len(Trim(C_emailShipToTextBox.Text)) > 0 Then
                ' p_LoadEmailArray splits the text into v_SendToAry; the loop reads at most 50
                ' entries and stops at the first empty one, so entries after a gap are not
                ' checked.
                p_LoadEmailArray(C_emailShipToTextBox.Text)
                For I As Integer = 0 To 49
                    If f_IsStringEmpty(v_SendToAry(I)) Then
                        Exit For
                    Else
                        If Not f_IsValidEmail(v_SendToAry(I)) Then
                            ' One bad address is enough; the loop ends at the first failure.
                            v_IsFound = True
                            Exit For
                        End If
                    End If
                Next
            End If
        End If
        If v_IsFound Then
            v_Msg = "Check email address... " &
                    vbCr & "Continue with what's entered?"
            v_MsgIcon = 3
            p_GetYesNo()
            ' Any answer other than Yes sends focus back to the box for correction; Yes keeps the
            ' text as typed.
            If v_ans <> "Yes" Then
                If v_FromForm.StartsWith("C_emailShipToText") Then
                    C_emailShipToTextBox.Focus()
                End If
            End If
        End If

    End Sub
    ''' <summary>
    ''' Refilters as the name is typed but skips when the last character is a space, so typing "Acme
    ''' " waits for the next word; clearing the box always refilters.
    ''' </summary>
    Private Sub m_TypeIDFilter_TextChanged(sender As Object, e As EventArgs) Handles m_TypeIDFilterName.TextChanged
        Dim v_Len As Int16 = 0
        v_Len = Len(m_TypeIDFilterName.Text)
        If v_Len > 0 Then
            ' Mid with v_Len as its start position takes the last character.
            If Mid(m_TypeIDFilterName.Text, v_Len, 1) <> Space(1) Then
                SetFilter()
            End If
        Else
            SetFilter()
        End If
    End Sub
    ''' <summary>
    ''' Customer number and phone refilter on every change; SetFilter itself may clear these boxes,
    ''' which raises this event again and reruns the filter.
    ''' </summary>
    Private Sub m_TypeIDFilterCustNo_TextChanged(sender As Object, e As EventArgs) Handles m_TypeIDFilterCustNo.TextChanged
        SetFilter()

    End Sub
    Private Sub m_TypeIDFilterPhone_TextChanged(sender As Object, e As EventArgs) Handles m_TypeIDFilterPhone.TextChanged
        SetFilter()

    End Sub
    ''' <summary>
    ''' When a territory is entered and vp_ValidateEntry is set, the typed text goes through slot 5
    ''' to the LookUp2Sel dialog, and the value read back from that slot replaces the box text
    ''' before filtering.
    ''' </summary>
    Private Sub m_TypeIDFilterTerr_Validated(sender As Object, e As EventArgs) Handles m_TypeIDFilterTerr.Validated
        If vp_ValidateEntry Then
            ' An empty territory skips the lookup but still clears the flag and refilters,
            ' dropping the territory condition.
            If f_IsStringEmpty(m_TypeIDFilterTerr.Text) Then
            Else
                Dim v_Value As String = m_TypeIDFilterTerr.Text
                p_PassValuesC(5, v_Value)
                Dim VIntCode = "Territory"
                Using VarForm = New LookUp2Sel
                    VarForm.ReceiveVars(VIntCode)
                    VarForm.TopLevel = True
                    VarForm.ShowDialog()
                End Using
                ' Read after the dialog is disposed, through the same slot 5 that carried the
                ' typed text in.
                m_TypeIDFilterTerr.Text = f_ReturnValuesC(5, 1)
            End If
            vp_ValidateEntry = False
            SetFilter()
        End If
    End Sub

    ' Trims a typed filter value and doubles its quotes for use inside a filter expression
    Private Function f_FilterValue(v_Text As String) As String
        ' Example: " O'Brien " becomes "O''Brien", which keeps the quote from ending the string
        ' literal in the filter.
        Return Replace(Trim(v_Text), "'", "''")
    End Function

    ''' <summary>
    ''' Builds one ShipToBindingSource filter from the four boxes; territory combines with whichever
    ''' of name, customer number or phone applies, and each is a prefix match through a trailing
    ''' wildcard.
    ''' </summary>
    Private Sub SetFilter()
        Try
            Dim v_Flg As Boolean = False
            Dim v_Filter As String = ""                 ' Assign Filter if set on Zero all rows will be returned
            Dim v_BypassFilter As String = ""           ' Assign Filter if set on Zero all rows will be returned
            Dim v_Key As String
            v_Key = f_FilterValue(m_TypeIDFilterTerr.Text)
            ' Default when no box has text: c_misc5 NOT LIKE 'XX' passes every row whose c_misc5
            ' is not exactly XX.
            v_BypassFilter = "(c_misc5 NOT LIKE 'XX')"
            If f_IsStringEmpty(v_Key) Then
            Else
                ' Code point 37 is the percent sign, so territory "N" gives (c_terrcode LIKE
                ' 'N%').
                v_Key = v_Key & Char.ConvertFromUtf32(37)
                v_Filter = "(c_terrcode LIKE '" & v_Key & "')"
                v_Flg = True
            End If

            v_Key = ""
            v_Key = f_FilterValue(m_TypeIDFilterName.Text)
            If f_IsStringEmpty(v_Key) Then
            Else
                ' A name search clears customer number and phone so only one key is used; clearing
                ' them raises their TextChanged and re-enters SetFilter, which then finds them
                ' empty.
                m_TypeIDFilterCustNo.Text = ""
                m_TypeIDFilterPhone.Text = ""
                v_Key = v_Key & Char.ConvertFromUtf32(37)
                ' Each of the name, customer and phone blocks overwrites v_Filter rather than
                ' appending, so the territory condition is rebuilt inside each combined form;
                ' territory "N" and name "Ac" give (c_terrcode LIKE 'N%' AND c_company LIKE
                ' 'Ac%').
                If f_IsStringEmpty(f_FilterValue(m_TypeIDFilterTerr.Text)) Then
                    v_Filter = "(c_company LIKE '" & v_Key & "')"
                    v_BypassFilter = "(c_company NOT LIKE 'XX')"
                Else
                    v_Filter = "(c_terrcode LIKE '" & (f_FilterValue(m_TypeIDFilterTerr.Text)) & Char.ConvertFromUtf32(37) & "'" &
                                " AND c_company LIKE '" & (f_FilterValue(m_TypeIDFilterName.Text)) & Char.ConvertFromUtf32(37) & "')"
                End If
                v_Flg = True
            End If
            ' A non-empty name has already cleared this box, so this block takes effect only when
            ' the name is empty; it in turn clears phone.
            v_Key = f_FilterValue(m_TypeIDFilterCustNo.Text)
            If f_IsStringEmpty(v_Key) Then
            Else
                m_TypeIDFilterPhone.Text = ""
                v_Key = v_Key & Char.ConvertFromUtf32(37)
                If f_IsStringEmpty(f_FilterValue(m_TypeIDFilterTerr.Text)) Then
                    v_Filter = "(c_custno LIKE '" & v_Key & "')"
                    v_BypassFilter = "(c_custno NOT LIKE 'XX')"
                Else
                    v_Filter = "(c_terrcode LIKE '" & (f_FilterValue(m_TypeIDFilterTerr.Text)) & Char.ConvertFromUtf32(37) & "'" &
                                " AND c_custno LIKE '" & (f_FilterValue(m_TypeIDFilterCustNo.Text)) & Char.ConvertFromUtf32(37) & "')"
                End If
                v_Flg = True
            End If

            ' Phone is used only when name and customer number are both empty, since either of
            ' those clears this box first.
            v_Key = f_FilterValue(m_TypeIDFilterPhone.Text)
            If f_IsStringEmpty(v_Key) Then
            Else
                v_Key = v_Key & Char.ConvertFromUtf32(37)
                If f_IsStringEmpty(f_FilterValue(m_TypeIDFilterTerr.Text)) Then
                    v_Filter = "(c_locphone LIKE '" & (f_FilterValue(m_TypeIDFilterPhone.Text)) & Char.ConvertFromUtf32(37) & "')"
                    v_BypassFilter = "(c_locphone NOT LIKE 'XX')"
                Else
                    v_Filter = "(c_terrcode LIKE '" & (f_FilterValue(m_TypeIDFilterTerr.Text)) & Char.ConvertFromUtf32(37) & "'" &
                                " AND c_locphone LIKE '" & (f_FilterValue(m_TypeIDFilterPhone.Text)) & Char.ConvertFromUtf32(37) & "')"
                End If
                v_Flg = True
            End If

            ' v_Flg is True whenever any box has text; otherwise the default filter shows the
            ' whole list.
            If v_Flg Then
                ShipToBindingSource.Filter = v_Filter
            Else
                ShipToBindingSource.Filter = v_BypassFilter
            End If
            ' CmdsOnOff is called after every refilter with the same arguments, whatever the
            ' result.
            CmdsOnOff(True, True, False, False)
        Catch ex As Exception
            ' Any exception, such as a filter expression the binding source cannot parse, is shown
            ' as a message box.
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    ' +++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++
    ' Entry Handlers.....
    ' +++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++

    ' Function to handle actions on a tab page selected ...
    Private Sub AnyTabPage_Enter(sender As Object, e As EventArgs) Handles TabHistory.Enter, TabSales.Enter, TabNotes.Enter, TabLostSales.Enter
        ' Data tabs open only when vp_InputHasChg is True and vp_UpdTabItems is False; otherwise
        ' selection goes back to the profile tab.
        If vp_IsTabLoading Then Exit Sub
        ' Mono enters the page again when New switches off its focused button: a call being entered stays.
        If vp_InputHasChg2 Then Exit Sub
        Dim v_FromForm As String = (CType(sender, System.Windows.Forms.TabPage).Name)
        ' When UpdTab by Process vp_IsTabActive is True so make it False. On a TabFolder selected determine 
        ' if active by Changes in input and if update Okay...
        vp_IsTabActive = vp_InputHasChg
        If vp_UpdTabItems Then vp_IsTabActive = False                   ' Set this to show update is not from User
        If vp_IsTabActive Then
            If v_FromForm.StartsWith("TabSales") Then
                ' If character 56 of v_UsersOptions (GetChar counts from 1) is N, the tab is
                ' blocked with a security message and the user is sent back to the profile tab.
                If VB.GetChar(v_UsersOptions, 56) = "N" Then
                    v_Msg = "Security Restriction – This user account does not have permissions to perform " &
                            "this action.. Please contact Administrator..."
                    v_MsgIcon = 3
                    p_GetOkOnly()
                    vp_IsTabActive = False
                End If
            End If
            If v_FromForm.StartsWith("TabLostSales") Then
                If VB.GetChar(v_UsersOptions, 56) = "N" Then
                    v_Msg = "Security Restriction – This user account does not have permissions to perform " &
                            "this action.. Please contact Administrator..."
                    v_MsgIcon = 3
                    p_GetOkOnly()
                    vp_IsTabActive = False
                End If
            End If
        End If
        If vp_IsTabActive Then
            ' If OnOff was False for Apply was turned off, so turn on when any tab selected...
            CmdCancelEdit.Enabled = False
            CmdApply.Enabled = False        ' Turn back more just to be sure... all see still appropriate...

            If v_FromForm.StartsWith("PeriodSales") Then
            End If
            If v_FromForm.StartsWith("TabHistory") Then
                Dim v_shipto As String = Trim(C_custnoShipToTextBox.Text)
                ' Retrieve data if new. vp_FillHistory set False by TrdLoadSubTables...
                If vp_FillHistory Then
                    TrdLoadSubTables(v_shipto, "H")
                End If
                v_shipto = Trim(C_shipnoTextBox.Text)                       ' Get shipto sequence 
                ' No wildcard is added, so this LIKE matches the shipno exactly.
                Dim v_Filter = "(c_shipno LIKE '" & (v_shipto) & "')"
                SalesCallTranBindingSource.Filter = v_Filter
                SalesCallTranBindingSource.Sort = "c_keyid"
                vp_FillHistory = False
                ' The history tab opens with its inputs off and the call commands set to their
                ' first state.
                InputSlsCallOnOff(False)
                CmdSlsCallOnOff(True, True, False, False)
            End If
            If v_FromForm.StartsWith("TabSales") Then
                Dim v_shipto As String = Trim(C_custnoShipToTextBox.Text)
                ' Retrieve data if new. vp_FillSales set False by TrdLoadSubTables...
                If vp_FillSales Then
                    TrdLoadSubTables(v_shipto, "D")
                    p_ProGressBar(True, "Building Detail Sales Data...", 1)
                    ' Kit rows come back in OrdersDataSet.DetailKit; their c_subtotal and
                    ' c_totprice are set to 0.00 before Merge adds them to Details, so they bring
                    ' no price value of their own.
                    Dim vcDataTable = OrdersDataSet.DetailKit   'KitHead Read as Detail
                    For Each row In vcDataTable.Rows
                        row.c_subtotal = "0.00"
                        row.c_totprice = "0.00"
                    Next

                    OrdersDataSet.Details.Merge(vcDataTable)    'Merge Detail records
                    p_ProGressBar(False, "Finalizing Load........", 0)
                    ' After the bar is hidden, the item filter is cleared so SalesSetFilter starts
                    ' from all items in the date range and the totals follow.
                    v_WorkProGressBar.Hide()
                    SalesItemNoFilter.Text = ""
                    SalesSetFilter()
                    DetailsBindingSource.Sort = "c_invno"       ' Sort on Invoice Number
                    vp_FillSales = False
                End If
            End If
            If v_FromForm.StartsWith("TabLostSales") Then
                Dim v_shipto As String = Trim(C_custnoShipToTextBox.Text)
                ' Retrieve data if new. vp_FillLostSales set False by TrdLoadSubTables...
                If vp_FillLostSales Then
                    TrdLoadSubTables(v_shipto, "L")
                    LostSalesItemNoFilter.Text = ""
                    ' Same load-once pattern as sales, without the kit merge or progress bar.
                    LostSalesSetFilter()
                    LostSalesBindingSource.Sort = "c_invno"     ' Sort on Invoice Number
                    vp_FillLostSales = False
                End If
            End If
        Else
            ' Setting SelectedTab raises SelectedIndexChanged, but TabChanged does nothing because
            ' vp_IsTabActive is now False.
            TabControl1.SelectedTab = TabProFile             ' Reset the Tab to original since we don't update
        End If


    End Sub

    ' Function to handle actions on a tab page left ...
    Private Sub AnyTabPage_Leave(sender As Object, e As EventArgs) Handles TabNotes.Leave
        ' Wired to TabNotes only; leaving it with the list option checked and no e-mail address
        ' unchecks the option with a notice, the same rule C_emaillistShipToCheckBox_Click
        ' applies.
        If vp_IsTabLoading Then Exit Sub
        If vp_IsTabActive Then
            Dim v_FromForm As String = (CType(sender, System.Windows.Forms.TabPage).Name)
            If v_FromForm.StartsWith("TabNotes") Then                'TabNotes
                v_Msg = "All e-mail options have been turned off - No e-mail Address Entry..."
                If f_IsStringEmpty(C_emailShipToTextBox.Text) Then
                    If C_emaillistShipToCheckBox.CheckState = CheckState.Checked Then
                        v_MsgIcon = 3
                        p_GetOkOnly()
                        C_emaillistShipToCheckBox.CheckState = 0
                    End If
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Only index 0 acts: it re-enables Cancel and sets Apply back to vp_IsApplyOn, undoing what
    ''' AnyTabPage_Enter turned off.
    ''' </summary>
    Private Sub TabChanged(sender As Object, e As System.EventArgs) Handles TabControl1.SelectedIndexChanged
        If vp_IsTabLoading Then Exit Sub
        If vp_IsTabActive Then
            Dim v_FromForm As String = CStr(TabControl1.SelectedIndex)
            If v_FromForm = "0" Then
                CmdCancelEdit.Enabled = True
                CmdApply.Enabled = vp_IsApplyOn
            End If
            If v_FromForm = "1" Then
            End If
            If v_FromForm = "4" Then
            End If
        End If
    End Sub

    ''' <summary>
    ''' The item box and filter button refilter only while vp_InputHasChg is True; typing in the
    ''' item box has no effect otherwise.
    ''' </summary>
    Private Sub SalesCmdSetFilter_Click(sender As System.Object, e As System.EventArgs) Handles SalesCmdSetFilter.Click
        If vp_InputHasChg Then
            SalesSetFilter()
        End If
    End Sub

    Private Sub SalesItemNoFilter_TextChanged(sender As Object, e As EventArgs) Handles SalesItemNoFilter.TextChanged
        If vp_InputHasChg Then
            SalesSetFilter()
        End If
    End Sub

    ''' <summary>
    ''' Filters sales details to this ship-to, status P and the picker date range, optionally by
    ''' item prefix, then totals the visible grid rows.
    ''' </summary>
    Private Sub SalesSetFilter()
        ' Filter on only History of this Trans...
        Dim v_Date As Date                                          ' From Date...
        Dim v_EndDate As Date                                       ' To Date... 
        Dim v_Key As String                                         ' Local ItemNo Filter
        Dim v_shipto As String                                      ' Shipno Filter
        Dim v_StatSetting As String                                 ' Stattype Filter
        Dim v_YesItemFilter As String                               ' Filter if ItemNoFilter on
        Dim v_NotItemFilter As String                               ' Filter if ItemNoFilter off
        Dim v_Flag As Boolean = True                                ' Used to set 3:00 PM using function (1 or 2)
        ' f_ReturnFilterDateTimes gets True for the start bound and False for the end bound; the
        ' returned dates become text through the concatenation below and are quoted in the filter.
        v_Date = f_ReturnFilterDateTimes(v_Flag, SalesFrom_DateTimePicker.Value)
        v_Flag = False
        v_EndDate = f_ReturnFilterDateTimes(v_Flag, SalesTo_DateTimePicker.Value)
        ' Example: item "AB1" gives c_itemno LIKE 'AB1%'; the wildcard is added even for an empty
        ' box, but that case uses the filter without the item condition.
        v_Key = f_FilterValue(SalesItemNoFilter.Text) & Char.ConvertFromUtf32(37)
        v_StatSetting = "P"                                         ' pending _ Sold vs Lost
        v_shipto = Trim(C_shipnoTextBox.Text)                       ' Get shipto sequence 
        v_YesItemFilter = "(c_shipno LIKE '" & (v_shipto) & "'" &
                        " AND c_statcode LIKE '" & (v_StatSetting) & "'" &
                        " AND c_itemno LIKE '" & (v_Key) & "'" &
                        " AND c_dteship >= '" & v_Date & "'" &
                        " AND c_dteship <= '" & v_EndDate & "')"
        v_NotItemFilter = "(c_shipno LIKE '" & (v_shipto) & "'" &
                        " AND c_statcode LIKE '" & (v_StatSetting) & "'" &
                        " AND c_dteship >= '" & v_Date & "'" &
                        " AND c_dteship <= '" & v_EndDate & "')"
        ' The choice uses the trimmed box text, so a box holding only spaces gets the no-item
        ' filter.
        If Trim(SalesItemNoFilter.Text) = "" Then
            DetailsBindingSource.Filter = v_NotItemFilter
        Else
            DetailsBindingSource.Filter = v_YesItemFilter
        End If
        ' Totals are summed from the grid after the filter is set, so they cover only the rows the
        ' filter leaves; an empty result shows 0.00 in both boxes.
        Dim v_TotalWtChg As Decimal = 0.00
        Dim v_TotalFrtChg As Decimal = 0.00
        Dim v_FrtChg As Decimal = 0.00
        Dim v_WtChg As Decimal = 0.00
        ' Setup DataGrid for current display...
        ' this should automatically be the current record as defined in WHERE clause of the SELECT alone...
        For I = 0 To DetailsDataGridView.RowCount - 1
            ' TryParse sets the target to 0 on failure, so a blank or non-numeric cell adds
            ' nothing; column 5 sums into v_TotalFrtChg and column 9 into v_TotalWtChg.
            Decimal.TryParse(CStr(DetailsDataGridView.Item(5, I).Value), v_WtChg)
            Decimal.TryParse(CStr(DetailsDataGridView.Item(9, I).Value), v_FrtChg) ' Different order a little
            v_TotalFrtChg = Decimal.Add(v_TotalFrtChg, v_WtChg)  'Retrieve all current row values in list 
            v_TotalWtChg = Decimal.Add(v_TotalWtChg, v_FrtChg)
        Next
        ' Example: two rows with column 9 values 10 and 2.5 and column 5 values 3 and 1 show
        ' amount 12.50 and quantity 4.00.
        m_TotSalesAmt.Text = v_TotalWtChg.ToString("N2")   ' Total sales amount
        m_TotSalesQty.Text = v_TotalFrtChg.ToString("N2")   ' Total quantity
    End Sub

    ''' <summary>
    ''' Same gating as the sales filter: nothing happens while vp_InputHasChg is False.
    ''' </summary>
    Private Sub LostSalesCmdSetFilter_Click(sender As Object, e As EventArgs) Handles LostSalesCmdSetFilter.Click
        If vp_InputHasChg Then
            LostSalesSetFilter()
        End If
    End Sub
    Private Sub LostSalesItemNoFilter_TextChanged(sender As Object, e As EventArgs) Handles LostSalesItemNoFilter.TextChanged
        If vp_InputHasChg Then
            LostSalesSetFilter()
        End If
    End Sub

    ''' <summary>
    ''' Works like SalesSetFilter but with no status condition, and its dates are matched against
    ''' c_dtelost.
    ''' </summary>
    Private Sub LostSalesSetFilter()
        ' Filter on only History of this Trans...
        Dim v_Date As Date                                          ' From Date...
        Dim v_EndDate As Date                                       ' To Date... 
        Dim v_Key As String                                         ' Local ItemNo Filter
        Dim v_shipto As String                                      ' Shipno Filter
        Dim v_YesItemFilter As String                               ' Filter if ItemNoFilter on
        Dim v_NotItemFilter As String                               ' Filter if ItemNoFilter off
        Dim v_Flag As Boolean = True                                ' Used to set 3:00 PM using function (1 or 2)
        v_Date = f_ReturnFilterDateTimes(v_Flag, LostSalesFromDateTimePicker.Value)
        v_Flag = False
        v_EndDate = f_ReturnFilterDateTimes(v_Flag, LostSalesToDateTimePicker.Value)
        v_Key = f_FilterValue(LostSalesItemNoFilter.Text) & Char.ConvertFromUtf32(37)
        v_shipto = Trim(C_shipnoTextBox.Text)
        v_YesItemFilter = "(c_shipno LIKE '" & (v_shipto) & "'" &
                        " AND c_itemno LIKE '" & (v_Key) & "'" &
                        " AND c_dtelost >= '" & v_Date & "'" &
                        " AND c_dtelost <= '" & v_EndDate & "')"
        v_NotItemFilter = "(c_shipno LIKE '" & (v_shipto) & "'" &
                        " AND c_dtelost >= '" & v_Date & "'" &
                        " AND c_dtelost <= '" & v_EndDate & "')"
        ' Same trimmed blank check as the sales tab.
        If Trim(LostSalesItemNoFilter.Text) = "" Then
            LostSalesBindingSource.Filter = v_NotItemFilter
        Else
            LostSalesBindingSource.Filter = v_YesItemFilter
        End If
        Dim v_TotalWtChg As Decimal = 0.00
        Dim v_TotalFrtChg As Decimal = 0.00
        Dim v_FrtChg As Decimal = 0.00
        Dim v_WtChg As Decimal = 0.00
        ' Setup DataGrid for current display...
        ' this should automatically be the current record as defined in WHERE clause of the SELECT alone...
        For I = 0 To LostSalesDataGridView.RowCount - 1
            ' Column 8 sums into the lost quantity and column 11 into the lost amount; failed
            ' parses count as 0.
            Decimal.TryParse(CStr(LostSalesDataGridView.Item(8, I).Value), v_WtChg)
            Decimal.TryParse(CStr(LostSalesDataGridView.Item(11, I).Value), v_FrtChg) ' Different order a little
            v_TotalFrtChg = Decimal.Add(v_TotalFrtChg, v_WtChg)  'Retrieve all current row values in list 
            v_TotalWtChg = Decimal.Add(v_TotalWtChg, v_FrtChg)
        Next
        m_TotSalesAmtLost.Text = v_TotalWtChg.ToString("N2")   ' Total lost sales amount
        m_TotSalesQtyLost.Text = v_TotalFrtChg.ToString("N2")   ' Total lost quantity
    End Sub

    ''' <summary>
    ''' One handler for all seven comment buttons: it opens LookUpComment and puts the chosen text
    ''' into the box that matches the clicked button's name.
    ''' </summary>
    Private Sub AnyCommentCmd_Click(sender As Object, e As EventArgs) Handles CmdSalesCallNote1.Click,
                                                                            CmdSalesCallNote2.Click, CmdSalesCallNote3.Click,
                                                                            Comt1ShipToCmd.Click, Comt2ShipToCmd.Click,
                                                                            Comt3ShipToCmd.Click, HotNoteShipToCmd.Click
        Dim v_FromForm As String = (CType(sender, System.Windows.Forms.Button).Name)
        Dim v_type As String = ""
        ' An empty value is placed in slot 5 before the dialog opens; the selection is read back
        ' from slot 5, index 1 once it closes.
        p_PassValuesC(5, v_type)
        Dim VIntCode = "Comment"
        Using VarForm = New LookUpComment
            VarForm.ReceiveVars(VIntCode)
            VarForm.TopLevel = True
            VarForm.ShowDialog()
        End Using
        ' Prefix tests on the button name pick the target box, and each of the seven names matches
        ' exactly one branch.
        If v_FromForm.StartsWith("CmdSalesCallNote1") Then
            C_SlsCall_note1TextBox.Text = f_ReturnValuesC(5, 1)
        End If
        If v_FromForm.StartsWith("CmdSalesCallNote2") Then
            C_SlsCall_note2TextBox.Text = f_ReturnValuesC(5, 1)
        End If
        If v_FromForm.StartsWith("CmdSalesCallNote3") Then
            C_SlsCall_note3TextBox.Text = f_ReturnValuesC(5, 1)
        End If
        If v_FromForm.StartsWith("Comt1ShipTo") Then
            C_comt1TextBox.Text = f_ReturnValuesC(5, 1)
        End If
        If v_FromForm.StartsWith("Comt2ShipTo") Then
            C_comt2TextBox.Text = f_ReturnValuesC(5, 1)
        End If
        If v_FromForm.StartsWith("Comt3ShipTo") Then
            C_comt3TextBox.Text = f_ReturnValuesC(5, 1)
        End If
        If v_FromForm.StartsWith("HotNoteShipTo") Then
            C_hotnotesTextBox.Text = f_ReturnValuesC(5, 1)
        End If
    End Sub

End Class
