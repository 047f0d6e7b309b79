Public Class RptItemLabels

#Region " SET UP THE FORM "

#Region "  FORM VARIABLES "

  ''' <summary>
  ''' Report type passed in by ReceiveVars before the form loads; it sets the header text on load
  ''' and is handed on to the print screen.
  ''' </summary>
  Dim vp_ReportType As String = ""
  Dim vp_InputHasChg As Boolean = Nothing
  Dim vp_ValidateEntry As Boolean = Nothing
  ''' <summary>
  ''' Running label count across every order added to the print set; it is set back to zero only by
  ''' ReSet.
  ''' </summary>
  Dim vp_TotRunItems As Int16 = Nothing
  ''' <summary>
  ''' Print set: a schema-only copy of OrdersDataSet whose Details table collects the detail rows of
  ''' each accepted order.
  ''' </summary>
  Dim OrdersDataSetClone As DataSet

#End Region

#Region " FORM CONTROLS "

  Public Sub ReceiveVars(ByRef cReportType As String)

    vp_ReportType = cReportType

  End Sub

  ''' <summary>
  ''' Starts with the order-number check box ticked, an empty list and total, and Search disabled
  ''' until an entry has been validated.
  ''' </summary>
  Private Sub RptWork_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

    m_PrtOrderLabelCk.CheckState = CheckState.Checked
    m_PrtOrderLabelCk.Enabled = True

    ' The header is changed only when f_IsThisCharPresent reports an M in the report type.
    If f_IsThisCharPresent("M", vp_ReportType) Then
      FormHeader.Text = "Order Item Labels"
    End If

    'Create clone of dataset (no data)
    OrdersDataSetClone = OrdersDataSet.Clone
    'delete any rows (should not be any)
    OrdersDataSetClone.Clear()

    m_Working.Text = ""
    m_RunningTotText.Text = "Total Labels: 00"

    ListBox1.Items.Clear()

    vp_InputHasChg = True

    m_GetNextSearch.Enabled = False
    m_GetNextPanelOrdNo.Text = ""
    m_GetNextPanelOrdNo.Focus()

  End Sub

#End Region

#Region " INDIVIDUAL ACTIONS "

  Private Sub AnyText_EnterKey(ByVal sender As Object,
                                   ByVal e As System.Windows.Forms.KeyPressEventArgs) _
                                   Handles m_GetNextPanelOrdNo.KeyPress

    ' Enter is swallowed and replaced by a Tab, so focus leaves the box and its Validated handler
    ' runs.
    If e.KeyChar = vbCr Then
      e.Handled = True
      Dim cTabKey = "{TAB}"
      SendTabKey(cTabKey)
    End If

  End Sub

  Private Sub m_GetNextPanelOrdNo_Validated(sender As Object, e As EventArgs) Handles m_GetNextPanelOrdNo.Validated

    Dim vpLength As Int16 = Nothing

    m_GetNextSearch.Enabled = False
    If ValidationUtilities.f_IsStringEmpty(m_GetNextPanelOrdNo.Text) Then
      m_GetNextPanelOrdNo.Text = ""
      Exit Sub
    End If

    Dim wsInvNo As String = Trim(m_GetNextPanelOrdNo.Text)

    ' Left-pads to eight characters by taking the last eight after prefixing seven zeros, e.g.
    ' "123" becomes "0000000123" (length 10), and Mid from position 3 gives "00000123".
    wsInvNo = "0000000" & wsInvNo
    vpLength = Len(wsInvNo)

    m_GetNextPanelOrdNo.Text = Mid(wsInvNo, vpLength - 7, 8)
    m_GetNextPanelOrdNo.Refresh()

    m_GetNextSearch.Enabled = True
    m_GetNextSearch.Focus()

  End Sub

  Private Sub m_GetNextSearch_Click(sender As Object, e As EventArgs) Handles m_GetNextSearch.Click

    SetEdit()

  End Sub

  Private Sub SetEdit()

    Dim wsInvNo As String = Trim(m_GetNextPanelOrdNo.Text)
    Dim InvFound As Boolean = False
    Dim InvFoundInClone As Boolean = False

    'Look up the order
    MasterTableAdapter.FillByInvNo(OrdersDataSet.Master, wsInvNo)

    'To see if a row was found or not
    Dim MasterTable As DataTable = OrdersDataSet.Master
    ' Master is refilled for this number just above, so any row holding it means the order exists.
    For Each masterRow As Object In MasterTable.Rows()
      'Get to the invoice # to Find...
      If masterRow.c_invno = wsInvNo Then
        InvFound = True
      End If
    Next

    Dim DetailTableClone As DataTable = OrdersDataSetClone.Tables("Details")
    ' Checking the print set first keeps an order's details from being added twice.
    For Each cloneRow As Object In DetailTableClone.Rows()
      'Get to the invoice # to Find...
      If cloneRow.c_invno = wsInvNo Then
        InvFoundInClone = True
        Exit For
      End If
    Next

    If InvFoundInClone Then   'Order previously added... no search needed
      m_GetNextSearch.Enabled = False
      m_GetNextPanelOrdNo.Text = ""
      m_GetNextPanelOrdNo.Focus()
      Exit Sub
    Else
      If InvFound Then   'Order was found
        ' DetailsTableAdapter clears before filling, so Details now holds only this order's rows
        ' and the count below is that order's label count.
        DetailsTableAdapter.FillByInvNoSortKey(OrdersDataSet.Details, wsInvNo)

        'Add up the details to get the totals to print
        Dim DetailTable1 As DataTable = OrdersDataSet.Details
        Dim wsTotal As Int16 = 0
        For Each detailRow As Object In DetailTable1.Rows()
          wsTotal += 1
        Next
        Dim wsTot_str = wsTotal.ToString("N0")

        ' Merge appends those rows to the print set's Details table, which keeps growing until
        ' ReSet.
        OrdersDataSetClone.Tables("Details").Merge(OrdersDataSet.Details)          'Add to the print set

        ListBox1.Items.Add(wsInvNo & " - " & wsTot_str)
        vp_TotRunItems += wsTotal
        wsTot_str = vp_TotRunItems.ToString("N0")
        m_RunningTotText.Text = "Total Labels: " & Trim(wsTot_str)

        m_GetNextSearch.Enabled = False
        m_GetNextPanelOrdNo.Text = ""
        m_GetNextPanelOrdNo.Focus()

        Exit Sub
      Else
        ' An unknown number opens the order list so the user can pick one instead.
        CallOrdList()
      End If
    End If

  End Sub

  Private Sub CallOrdList()

    Dim wsEditOrd As String = ""

    Using NextForm As New OpenOrdList()
      NextForm.ReceiveVars("E")
      NextForm.TopLevel = True
      NextForm.ShowDialog()
    End Using
    ' The chosen order is read back after the dialog closes; an empty value or "NOGOOD" means
    ' nothing was picked.
    wsEditOrd = f_ReturnValuesC(10, 1)

    If ValidationUtilities.f_IsStringEmpty(wsEditOrd) = True Or wsEditOrd = "NOGOOD" Then
      m_GetNextSearch.Enabled = False
      m_GetNextPanelOrdNo.Text = ""
      m_GetNextPanelOrdNo.Focus()
      Exit Sub
    Else
      m_GetNextPanelOrdNo.Text = wsEditOrd
      ' The picked number goes back through SetEdit, which adds it or, if it is still not found,
      ' opens the list again.
      SetEdit()
    End If

  End Sub

  ''' <summary>
  ''' Clears the count, the list and every row of the print set, so building starts over.
  ''' </summary>
  Private Sub m_GetReSet_Click(sender As Object, e As EventArgs) Handles m_GetReSet.Click

    'Reset and clear the running total
    m_RunningTotText.Text = "Total Labels: 00"
    vp_TotRunItems = 0
    'Clear the list box
    ListBox1.Items.Clear()
    'Remove print rows from printset
    OrdersDataSetClone.Clear()


  End Sub

  Private Sub Form_Shown(sender As Object, e As EventArgs) Handles MyBase.Shown

  End Sub

  Private Sub AnyPrintCmd_Click(ByVal sender As Object,
                                ByVal e As System.EventArgs) Handles CmdBuild.Click

    Dim ClickedCmdName As String = DirectCast(sender, Button).Name

    m_Working.Text = "Loading " & Trim(FormHeader.Text) & "..."
    m_Working.Refresh()

    ' The check box becomes "Yes" or "Noo" for the print screen, which also receives the report
    ' type and the print set.
    Dim OriginalQuery As String = "Noo"
    If m_PrtOrderLabelCk.CheckState = CheckState.Checked Then
      OriginalQuery = "Yes"
    End If

    Using NextForm As New PrintItemLabels()
      NextForm.ReceiveVars(vp_ReportType, OrdersDataSetClone, OriginalQuery)
      NextForm.TopLevel = True
      NextForm.ShowDialog()
    End Using

    m_Working.Text = ""
    Exit Sub

  End Sub

#End Region

#End Region

End Class
