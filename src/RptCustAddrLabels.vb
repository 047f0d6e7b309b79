''' <summary>
''' Keeps one batch of billing accounts for the session. Each accepted account's Billing rows are
''' merged into CustomerDataSetClone. That clone is what the Build button hands to the label or
''' letter form, while ListBox1 and vp_TotRunItems only mirror it for the user.
''' </summary>
Public Class RptCustAddrLabels
    Dim vp_ReportType As String = ""
    Dim vp_InputHasChg As Boolean = False
    Dim vp_ValidateEntry As Boolean = False
    Dim vp_TotRunItems As Int16 = 0
    Dim CustomerDataSetClone As DataSet
    ''' <summary>
    ''' Call this before the form is shown, because Load and Shown read vp_ReportType to pick the
    ''' header, the total caption and the size notes.
    ''' </summary>
    Public Sub ReceiveVars(ByRef cReportType As String)
        '------------------------------------------------------------------------------------------------------
        'PURPOSE: Receive any variables from prior screens.
        'PARMS..: cReportType = Incoming report type from calling program.
        '------------------------------------------------------------------------------------------------------
        '
        vp_ReportType = cReportType
        '
    End Sub
    Private Sub RptWork_Load(sender As Object, e As EventArgs) Handles Me.Load
        '
        m_PrtOrderLabelCk.CheckState = CheckState.Unchecked
        m_PrtOrderLabelCk.Enabled = False
        '
        If Main.f_IsThisCharPresent("C", vp_ReportType) Then
            ' If the type holds both "C" and "L", the letter check below runs second and its text
            ' wins.
            FormHeader.Text = "Billing Address Labels"
            m_RunningTotText.Text = "Total Labels: 00"
        End If
        If Main.f_IsThisCharPresent("L", vp_ReportType) Then
            FormHeader.Text = "Billing Form Letters"
            m_RunningTotText.Text = "Total Letters: 00"
        End If
        ' DataSet.Clone copies the tables and columns but no rows, so the batch starts empty yet
        ' still has a "Billing" table for SetEdit to search and merge into.
        CustomerDataSetClone = Me.CustomerDataSet.Clone()
        '
        CustomerDataSetClone.Clear()
        m_Working.Text = ""
        ListBox1.Items.Clear()
        vp_InputHasChg = True
        ' Search stays disabled until Validated accepts a non-blank entry.
        m_GetNextSearch.Enabled = False
        m_GetNextPanelOrdNo.Text = ""
        m_GetNextPanelOrdNo.Focus()
        '
    End Sub
    Private Sub AnyText_EnterKey(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles m_GetNextPanelOrdNo.KeyPress
        '-------------------------------------------------------------------------------------------
        ' CHECK THE KEY THAT WAS PRESSED.
        '-------------------------------------------------------------------------------------------
        If e.KeyChar = Chr(13) Then
            ' Enter is swallowed and sent as Tab so focus leaves the box, which fires Validated
            ' and its zero padding.
            e.Handled = True
            Main.SendTabKey("{TAB}")                                    ' (Sends the TAB key)
        End If
        '
    End Sub
    Private Sub m_GetNextPanelOrdNo_Validated(ByVal sender As Object, ByVal e As EventArgs) Handles m_GetNextPanelOrdNo.Validated
        '
        Dim n_Count As Int16 = 0
        '
        m_GetNextSearch.Enabled = False
        ' A blank entry is cleared and leaves Search disabled.
        If ValidationUtilities.f_IsStringEmpty(m_GetNextPanelOrdNo.Text) Then
            m_GetNextPanelOrdNo.Text = ""
            Exit Sub
        End If
        '
        'Pad With Zeros To Size
        '
        Dim ctemp = Trim(m_GetNextPanelOrdNo.Text)
        ctemp = "0000000" & ctemp
        n_Count = Len(ctemp)
        ' Mid is 1-based, so starting at length minus 5 keeps the last six characters; "123"
        ' becomes "0000000123" (length 10), and Mid(…, 5, 6) gives "000123".
        m_GetNextPanelOrdNo.Text = Mid(ctemp, n_Count - 5, 6)
        m_GetNextPanelOrdNo.Refresh()
        m_GetNextSearch.Enabled = True
        m_GetNextSearch.Focus()
        '
    End Sub
    Private Sub m_GetNextSearch_Click(sender As Object, e As EventArgs) Handles m_GetNextSearch.Click
        SetEdit()
    End Sub
    Private Sub SetEdit()
        Dim m_searchAccount As String = Trim(m_GetNextPanelOrdNo.Text)
        Dim ArecFound As Boolean = False
        Dim AlreadyExists As Boolean = False
        ' ClearBeforeFill is True, so Billing holds only this lookup's rows, and the Merge below
        ' adds just this account.
        BillingTableAdapter.FillByCustNo(Me.CustomerDataSet.Billing, m_searchAccount)
        For Each Row As Object In Me.CustomerDataSet.Billing.Rows
            If Row.c_custno = m_searchAccount Then
                ArecFound = True
            End If
        Next
        '
        ' COULD THIS ESTABLISHMENT BEEN PREVIOUSLY (TODAY) SELECTED
        ' WITHOUT HAVING BEEN "TRANSMITTED" - IF SO, INITIATE A DISPLAY
        '  OF MESSAGE AND STOP THIS NEW INCREMENT.
        '
        For Each row As Object In CustomerDataSetClone.Tables("Billing").Rows
            If row.c_custno = m_searchAccount Then
                AlreadyExists = True
                Exit For
            End If
        Next
        ' An account already in the batch is dropped without a message; the list, total and clone
        ' stay unchanged and the entry box is reset.
        If AlreadyExists = True Then
            m_GetNextSearch.Enabled = False
            m_GetNextPanelOrdNo.Text = ""
            m_GetNextPanelOrdNo.Focus()
            Exit Sub
        End If
        If ArecFound = True Then
            Dim n_Count As Int16 = 0
            ' n_Count is always 1 here, so each account adds one to the total however many Billing
            ' rows it merged; a total of 4 becomes 5 and the list shows "000123 - 1".
            n_Count = n_Count + 1
            Dim cnt As String = n_Count.ToString("N0")
            CustomerDataSetClone.Tables("Billing").Merge(Me.CustomerDataSet.Billing)
            ListBox1.Items.Add(m_searchAccount & " - " & cnt)
            vp_TotRunItems = vp_TotRunItems + n_Count
            cnt = vp_TotRunItems.ToString("N0")
            ' The caption is refreshed only when the type is exactly "C" or "L", unlike Load,
            ' which tests whether the character is present.
            If vp_ReportType = "C" Then
                m_RunningTotText.Text = "Total Labels: " & Trim(cnt)
            End If
            If vp_ReportType = "L" Then
                m_RunningTotText.Text = "Total Letters: " & Trim(cnt)
            End If
            m_GetNextSearch.Enabled = False
            m_GetNextPanelOrdNo.Text = ""
            m_GetNextPanelOrdNo.Focus()
            Exit Sub
        Else
            ' An account with no Billing row opens the selection window instead.
            CallOrdList()
            Exit Sub
        End If
    End Sub
    ''' <summary>
    ''' Shows CustSelection modally, then reads the chosen account from Main.f_ReturnValuesC(10, 1).
    ''' An empty result or the text "Nothing" is taken as no choice. Any other value goes back
    ''' through SetEdit without the padding step, so an account that is still not found opens the
    ''' selection window again.
    ''' </summary>
    Private Sub CallOrdList()
        '
        Dim cReturnDataItems As String = ""
        Using WinForm As New CustSelection
            WinForm.ReceiveVars("L")
            WinForm.TopLevel = True
            WinForm.ShowDialog()
        End Using
        cReturnDataItems = Main.f_ReturnValuesC(10, 1)
        If ValidationUtilities.f_IsStringEmpty(cReturnDataItems) Or cReturnDataItems = "Nothing" Then
            m_GetNextSearch.Enabled = False
            m_GetNextPanelOrdNo.Text = ""
            m_GetNextPanelOrdNo.Focus()
            Exit Sub
        Else
            m_GetNextPanelOrdNo.Text = cReturnDataItems
            SetEdit()
        End If
    End Sub
    ''' <summary>
    ''' Empties the batch list, the counter and the clone; the Billing lookup table is left as last
    ''' filled.
    ''' </summary>
    Private Sub m_GetReSet_Click(sender As Object, e As EventArgs) Handles m_GetReSet.Click
        If vp_ReportType = "C" Then
            m_RunningTotText.Text = "Total Labels: 00"
        End If
        If vp_ReportType = "L" Then
            m_RunningTotText.Text = "Total Letters: 00"
        End If
        vp_TotRunItems = 0
        ListBox1.Items.Clear()
        CustomerDataSetClone.Clear()
    End Sub
    Private Sub Form_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        ' The order-number option is hidden, and its box was unchecked in Load, so labels are
        ' never asked to print order numbers from here.
        m_OtherLabel.Visible = False
        m_PrtOrderLabelCk.Visible = False
        m_LabelSize3.Visible = False
        If Main.f_IsThisCharPresent("L", vp_ReportType) Then
            m_LabelSize1.Visible = False
            m_LabelSize2.Visible = False
            m_LabelSize3.Visible = True
        End If
    End Sub
    Private Sub AnyPrintCmd_Click(sender As Object, e As EventArgs) Handles CmdBuild.Click
        Dim hcButtonName As String = ""
        hcButtonName = CType(sender, Button).Name
        '
        m_Working.Text = "Loading " & Trim(FormHeader.Text) & "..."
        m_Working.Refresh()
        '
        Dim cToPrintOrderOnLabels As String = "Noo"
        '
        'CHECK FOR ORDER PRT BUTTON CLICK.
        '
        Dim hdResult As CheckState
        hdResult = m_PrtOrderLabelCk.CheckState
        ' The whole clone goes to the print form as it stands; nothing here stops an empty batch
        ' from being sent.
        If vp_ReportType = "C" Then
            Using WinForm As New PrintAddrLabels
                WinForm.ReceiveVars(vp_ReportType, CustomerDataSetClone, cToPrintOrderOnLabels)
                WinForm.TopLevel = True
                WinForm.ShowDialog()
            End Using
        End If
        If vp_ReportType = "L" Then
            Using WinForm As New PrtFormLetter
                WinForm.ReceiveVars("BATCHX", "1", "NONAME", CustomerDataSetClone)
                WinForm.TopLevel = True
                WinForm.ShowDialog()
            End Using
        End If
        ' The batch is kept after printing, so Build can be run again on the same accounts.
        m_Working.Text = ""
        '
    End Sub
End Class
