Partial Public Class PriceChg
  Inherits System.Windows.Forms.Form

  ''' <summary>
  ''' Runs only when vp_IsMoreWarehouse is set, in two passes: it gathers the fields of matching
  ''' "001" rows, then writes them into the same items' rows in other warehouses.
  ''' </summary>
  Private Sub ManUpdateItems()
    If vp_IsMoreWarehouse Then
      p_ProGressBar(True, "(1) Updating Inventory Warehouse Price Change...", 4)
      Dim t_DefVendorNo As String = Trim(C_vendnoTextBox.Text)
      Dim t_DefCatalog1 As String = Trim(C_catalog1TextBox.Text)
      Dim t_DefCatalog2 As String = Trim(C_catalog2TextBox.Text)

      Dim t_GTable As DataTable = InventoryDataSet.Inventory
      ' Matches are stored from index 1, and index 0 is never used; columns 1 to 11 hold the item
      ' number, the cost, the five prices and the four alternate prices.
      Dim t_UpdateItem As Integer = InventoryBindingSource.Count + 50
      Dim t_MatchItem(t_UpdateItem, 12) As Object
      Dim t_UpdateIdx As Integer = 0
      For Each Erow As Object In t_GTable.Rows
        ' Only non-discontinued rows of warehouse "001" can be a source; the Erow members are
        ' late-bound, so their names must match the column names exactly.
        If Erow.c_warehouse = "001" And
           Erow.c_discontinued = False Then
          ' The vendor number's first six characters must equal the vendor box, and catalog
          ' characters 1-3 must equal the first catalog box; characters 4-6 are checked only when
          ' the second box is not blank, so catalog "ABC123" matches "ABC"/"" and "ABC"/"123" but
          ' not "ABC"/"124".
          If Mid(Erow.c_vendno, 1, 6) = t_DefVendorNo And
             Mid(Erow.c_catalog, 1, 3) = t_DefCatalog1 AndAlso (ValidationUtilities.f_IsStringEmpty(t_DefCatalog2) Or
             Mid(Erow.c_catalog, 4, 3) = t_DefCatalog2) Then
            t_UpdateIdx = t_UpdateIdx + 1
            t_MatchItem(t_UpdateIdx, 1) = Erow.c_itemno
            t_MatchItem(t_UpdateIdx, 2) = Erow.c_cost
            t_MatchItem(t_UpdateIdx, 3) = Erow.c_price1
            t_MatchItem(t_UpdateIdx, 4) = Erow.c_price2
            t_MatchItem(t_UpdateIdx, 5) = Erow.c_price3
            t_MatchItem(t_UpdateIdx, 6) = Erow.c_price4
            t_MatchItem(t_UpdateIdx, 7) = Erow.c_price5
            t_MatchItem(t_UpdateIdx, 8) = Erow.c_altprice1
            t_MatchItem(t_UpdateIdx, 9) = Erow.c_altprice2
            t_MatchItem(t_UpdateIdx, 10) = Erow.c_altprice3
            t_MatchItem(t_UpdateIdx, 11) = Erow.c_altprice4
          End If
        End If

      Next
      p_ProGressBar(False, "(2) Updating Inventory Warehouse Price Change...", 0)

      Dim t_Cost As Decimal = 0, t_ValueCheck As Decimal = 0
      Dim t_Itemno As String = ""
      Dim cRetCode As Boolean = True
      ' The writes are bracketed by SetFilter(True) here and SetFilter(False) after the loop, in
      ' the same order Cancel uses.
      SetFilter(cRetCode)

      p_ProGressBar(False, "(3) Updating Inventory Warehouse Price Change...", 0)

      ' Unfilled slots hold Nothing, which compares equal to "" on Object, so the loop stops right
      ' after the last gathered item.
      For J As Integer = 1 To t_UpdateItem
        If t_MatchItem(J, 1) = "" Then
          Exit For
        End If
        t_Itemno = t_MatchItem(J, 1)
        ' Each gathered item rescans every row, and every non-"001" row with that item number gets
        ' the values.
        For Each Erow As Object In t_GTable.Rows
          If Not Erow.c_warehouse = "001" And
               Erow.c_itemno = t_Itemno Then
            ' TryParse sets the target to 0 when parsing fails, so an unparsable source or target
            ' field compares as 0; a value is written only when the two differ, formatted "N4",
            ' e.g. 12.5 becomes "12.5000".
            Decimal.TryParse(t_MatchItem(J, 2), t_Cost)
            Decimal.TryParse(Erow.c_cost, t_ValueCheck)
            If t_Cost <> t_ValueCheck Then Erow.c_cost = t_Cost.ToString("N4")

            Decimal.TryParse(t_MatchItem(J, 3), t_Cost)
            Decimal.TryParse(Erow.c_price1, t_ValueCheck)
            If t_Cost <> t_ValueCheck Then Erow.c_price1 = t_Cost.ToString("N4")

            Decimal.TryParse(t_MatchItem(J, 4), t_Cost)
            Decimal.TryParse(Erow.c_price2, t_ValueCheck)
            If t_Cost <> t_ValueCheck Then Erow.c_price2 = t_Cost.ToString("N4")
            Decimal.TryParse(t_MatchItem(J, 5), t_Cost)
            Decimal.TryParse(Erow.c_price3, t_ValueCheck)
            If t_Cost <> t_ValueCheck Then Erow.c_price3 = t_Cost.ToString("N4")

            Decimal.TryParse(t_MatchItem(J, 6), t_Cost)
            Decimal.TryParse(Erow.c_price4, t_ValueCheck)
            If t_Cost <> t_ValueCheck Then Erow.c_price4 = t_Cost.ToString("N4")

            Decimal.TryParse(t_MatchItem(J, 7), t_Cost)
            Decimal.TryParse(Erow.c_price5, t_ValueCheck)
            If t_Cost <> t_ValueCheck Then Erow.c_price5 = t_Cost.ToString("N4")

            Decimal.TryParse(t_MatchItem(J, 8), t_Cost)
            Decimal.TryParse(Erow.c_altprice1, t_ValueCheck)
            If t_Cost <> t_ValueCheck Then Erow.c_altprice1 = t_Cost.ToString("N4")


            Decimal.TryParse(t_MatchItem(J, 9), t_Cost)
            Decimal.TryParse(Erow.c_altprice2, t_ValueCheck)
            If t_Cost <> t_ValueCheck Then Erow.c_altprice2 = t_Cost.ToString("N4")

            Decimal.TryParse(t_MatchItem(J, 10), t_Cost)
            Decimal.TryParse(Erow.c_altprice3, t_ValueCheck)
            If t_Cost <> t_ValueCheck Then Erow.c_altprice3 = t_Cost.ToString("N4")

            Decimal.TryParse(t_MatchItem(J, 11), t_Cost)
            Decimal.TryParse(Erow.c_altprice4, t_ValueCheck)
            If t_Cost <> t_ValueCheck Then Erow.c_altprice4 = t_Cost.ToString("N4")
          End If
        Next
      Next

      p_ProGressBar(False, "Finalizing Inventory Global Price Change...", 0)
      ' SetFilter(False) closes the bracket opened before the write loop.
      cRetCode = False
      SetFilter(cRetCode)
      v_WorkProGressBar.Hide()
    End If
  End Sub

  ''' <summary>
  ''' Discards pending edits: it resets the update flag and command buttons, then runs
  ''' CloneInventory "R" followed by "S" between SetFilter(True) and SetFilter(False), with the
  ''' progress bar counting down from 5.
  ''' </summary>
  Private Sub UpdCmdCancel_Click(ByVal sender As System.Object,
   ByVal e As System.EventArgs) Handles UpdCmdCancel.Click

    p_ProGressBar(True, "(1) Cancelling Inventory Global Price Change...", 5)
    vp_HasUpdatedInvt = False
    CmdsOnOffInvt(True, False, False)
    vp_WhatCmdOn = "FFT"
    p_ProGressBar(False, "(2) Cancelling Inventory Global Price Change...", 4)
    Dim cRetCode As Boolean = True
    SetFilter(cRetCode)
    p_ProGressBar(False, "(3) Cancelling Inventory Global Price Change...", 3)
    CloneInventory("R")
    p_ProGressBar(False, "(4) Re-Loading Inventory Global Price Change Data...", 2)
    CloneInventory("S")
    p_ProGressBar(False, "(5) Re-Loading Inventory Global Price Change Data...", 1)
    cRetCode = False
    SetFilter(cRetCode)
    p_ProGressBar(False, "Finalizing Inventory for Global Price Change...", 0)
    v_WorkProGressBar.Hide()

  End Sub


  ''' <summary>
  ''' Starts a background inventory load; if a load is already running it shows v_ThreadRunMessage
  ''' and closes the form instead.
  ''' </summary>
  Private Sub TrdLoadTables()
    If v_cThreadRunning(1) = True Then
      v_Msg = v_ThreadRunMessage
      v_MsgIcon = 1
      p_GetOkOnly()
      Me.Close()
      Exit Sub
    End If
    vp_HasInvtUpdated = False
    Me.InventoryDataSet.Inventory.Clear()
    ' Rebuilds the flag string: "y" at position 1 allows the merge, the previous position 13 is
    ' kept, and "L" at position 14 tells m_CompleteHandle that the result belongs to this load.
    m_DataTablesUpd = "y23456789012" & Mid(m_DataTablesUpd, 13, 1) & "L"
    p_ProGressBar(True, "Loading Inventory Data...", 2)
    ' Requests the "Inventory" table in "Load" mode; the result comes back through the
    ' LoadDataThread1 events below.
    LoadDataThread1.WhatThread("InqOnHand", "Inventory", "na", "na", "na", "na", "na", "na", "na", "na", "na", "na", "Load")
  End Sub

  Private Delegate Sub m_CompleteHandler(ByRef t_CloneName1 As DataSet, ByRef t_CloneName2 As DataSet,
                                ByRef t_CloneName3 As DataSet, ByRef t_CloneName4 As DataSet)
  ''' <summary>
  ''' Runs on the UI thread. It takes the first returned DataSet only when a load is pending, and
  ''' clears the running flag on every call so a later load can start.
  ''' </summary>
  Public Sub m_CompleteHandle(ByRef t_CloneName1 As DataSet, ByRef t_CloneName2 As DataSet,
                              ByRef t_CloneName3 As DataSet, ByRef t_CloneName4 As DataSet)
    If Mid(m_DataTablesUpd, 14, 1) = "L" Then
      m_DataSetClone1 = t_CloneName1
      If Mid(m_DataTablesUpd, 13, 1) = "T" Then
        TrdMergeTables(True)
      Else
        TrdMergeTables(False)
      End If
    End If
    v_cThreadRunning(1) = False
  End Sub

  Private Delegate Sub m_ErrorHandler(ByRef t_TableName As String)
  ''' <summary>
  ''' A failed load hides the progress bar, reports the table name and closes the form.
  ''' </summary>
  Public Sub m_ErrorHandle(ByRef t_TableName As String)
    v_cThreadRunning(1) = False
    v_WorkProGressBar.Hide()
    v_Msg = "Error trying to load table - " & Trim(t_TableName) & vbCrLf & "This program will be closed..."
    v_MsgIcon = 1
    p_GetOkOnly()
    Me.Close()
  End Sub

  Private Delegate Sub m_ProgressBarHandler(ByVal t_Title As String)
  Public Sub m_ProgressBarHandle(ByVal t_Title As String)
    p_ProGressBar(False, t_Title, 0)
  End Sub

  Private Delegate Sub m_CancelHandler()
  ''' <summary>
  ''' A cancelled load clears the running flag and closes the form, just as the error path does.
  ''' </summary>
  Public Sub m_CancelHandle()
    v_cThreadRunning(1) = False
    v_WorkProGressBar.Hide()
    v_Msg = "This operation has been cancelled..." & vbCrLf & "This program will be closed..."
    v_MsgIcon = 1
    p_GetOkOnly()
    Me.Close()
  End Sub


  ''' <summary>
  ''' These handlers run on the loader's thread, so each one posts its work with BeginInvoke, which
  ''' returns without waiting for the UI thread to run it.
  ''' </summary>
  Private Sub LoadDataThread1_LoadDataSetComplete(ByRef t_CloneName1 As DataSet, ByRef t_CloneName2 As DataSet, ByRef t_CloneName3 As DataSet, ByRef t_CloneName4 As DataSet) Handles LoadDataThread1.LoadDataSetComplete
    Me.BeginInvoke(New m_CompleteHandler(AddressOf m_CompleteHandle), t_CloneName1, t_CloneName2, t_CloneName3, t_CloneName4)
  End Sub

  Private Sub LoadDataThread1_LoadDataSetError(ByRef t_TableName As String) Handles LoadDataThread1.LoadDataSetError
    Me.BeginInvoke(New m_ErrorHandler(AddressOf m_ErrorHandle), t_TableName)
  End Sub

  Private Sub LoadDataThread1_UpdProgressBar(ByVal t_Title As String) Handles LoadDataThread1.UpdProgressBar
    Me.BeginInvoke(New m_ProgressBarHandler(AddressOf m_ProgressBarHandle), t_Title)
  End Sub

  Private Sub LoadDataThread1_LoadDataSetCancel() Handles LoadDataThread1.LoadDataSetCancel
    ' An empty argument array matches the parameterless m_CancelHandler.
    Me.BeginInvoke(New m_CancelHandler(AddressOf m_CancelHandle), New Object() {})
  End Sub

  ''' <summary>
  ''' Merges the loaded rows into the bound Inventory table, then empties the clone's table so the
  ''' next load starts from nothing.
  ''' </summary>
  Private Sub TrdMergeTables(ByRef cFirstRun As Boolean)
    p_ProGressBar(False, "Finalizing Inventory Load...", 0)
    If Mid(m_DataTablesUpd, 1, 1) = "y" Then
      Me.InventoryDataSet.Inventory.Merge(m_DataSetClone1.Tables("Inventory"))
      m_DataSetClone1.Tables("Inventory").Clear()
      InventoryDataGridView.Refresh()
    End If
    p_ProGressBar(False, "Completed Process......", 0)
    Dim t_FirstRun As Boolean = True
    ' LoadData always gets True here, whatever cFirstRun holds.
    LoadData(t_FirstRun)
    ' Moves the binding back to the item held in vp_CurtItem by its c_keyid value, only when one
    ' is set.
    If Not ValidationUtilities.f_IsStringEmpty(vp_CurtItem) Then
      GlobalPriceBindingSource.Position = GlobalPriceBindingSource.Find("c_keyid", vp_CurtItem)
    End If
    v_WorkProGressBar.Hide()
  End Sub
End Class
