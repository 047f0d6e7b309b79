Imports System.Windows.Forms
Imports System.Threading

''' <summary>
''' Renames every item in its SubInvtList table one item at a time. Each new number is the old one
''' with a leading code stripped, a new code prepended, or both. The number is checked, then
''' rewritten across inventory, adjustment, BOM/kit, PO line, order line, kit line, lost-sale and
''' discount rows, and saved dataset by dataset before the next item starts.
''' </summary>
Public Class ReNameItemGlobal


    ''' <summary>
    ''' Item number of the SubInvtList row being processed, taken trimmed. Every
    ''' fill call filters on it, and each delete loop compares trimmed row values against it.
    ''' </summary>
    Dim vp_OldItemNo As String = ""
    ''' <summary>
    ''' Trimmed c_keyid of the current SubInvtList row, used to move the binding source onto that
    ''' row.
    ''' </summary>
    Dim vp_OldItemNoKey As String = ""
    ''' <summary>
    ''' Computed new number, or "NothingXXX" when stripping and adding leave the number unchanged.
    ''' The SubRun routines write it into c_itemno or c_itemkey and build keys from it.
    ''' </summary>
    Dim vp_NewItemNo As String = ""
    ''' <summary>
    ''' Key the new number would have under the first three characters of v_CompNo; v_TestItemNoID
    ''' builds it to look for an existing item with that key.
    ''' </summary>
    Dim vp_NewItemKeyID As String = ""
    ''' <summary>
    ''' Set by SetEdit only after the inventory row for the old item was found. RunUpdate saves the
    ''' three datasets only when it is True.
    ''' </summary>
    Dim vp_SaveAll As Boolean = False
    ''' <summary>
    ''' Cleared by SubRunInventory when the filled inventory row does not carry the old number,
    ''' which stops SetEdit before any other table is touched.
    ''' </summary>
    Dim vp_GoodItemNo As Boolean = False
    ''' <summary>
    ''' Running total of rows loaded by every SubRun routine, carried across all items of one run.
    ''' </summary>
    Dim vp_TotRunItems As Integer = 0
    ''' <summary>
    ''' Rows visited since the last pause. RunUpdate and the SubRun loops share it, so it keeps
    ''' counting across tables and items.
    ''' </summary>
    Dim vp_Waitcnt As Int16 = 0
    ''' <summary>
    ''' When the counter reaches this value, a SysTimeOut dialog is shown and the counter restarts
    ''' from zero.
    ''' </summary>
    Dim vp_WaitcntTimes As Int16 = 200   '  <<<<<<<<< Edit # of records to wait for...
    ''' <summary>
    ''' True when the old item's type is "Custom Kit" or "Finish-BOM". BOM/kit and order-kit rows
    ''' are then matched and rewritten by c_itemkey instead of c_itemno.
    ''' </summary>
    Dim vp_IsThisKit As Boolean = False
    ''' <summary>
    ''' Working copies of the form's datasets. Loaded rows are merged in here, renamed and rekeyed,
    ''' then merged back into the real tables.
    ''' </summary>
    Dim OrdersDataSetClone As DataSet
    Dim InventoryDataSetClone As DataSet
    Dim CustomerDataSetClone As DataSet
    ''' <summary>
    ''' Dataset supplied by the caller through ReceiveVars; only its SubInvtList table is read, and
    ''' only at Load.
    ''' </summary>
    Dim RenameInvtDataSetClone As DataSet
    ''' <summary>
    ''' Must be called before the form loads, because Load merges this dataset's SubInvtList table
    ''' and would fail if it were Nothing.
    ''' </summary>
    Public Sub ReceiveVars(ByRef cDataSetClone As DataSet)
        'Receives values for this form from whatever form's or calling module.
        RenameInvtDataSetClone = cDataSetClone
    End Sub

    ''' <summary>
    ''' Copies the caller's item list into the grid's table and creates the empty working clones. It
    ''' also resets the inputs so Rename stays disabled until a code is typed.
    ''' </summary>
    Private Sub RptWork_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Me.InventoryDataSet.SubInvtList.Clear()
        ' Merge copies the caller's rows, so the grid and the RunUpdate loop work on this form's
        ' own SubInvtList table.
        Me.InventoryDataSet.SubInvtList.Merge(RenameInvtDataSetClone.Tables.Item("SubInvtList"))

        FormHeader.Text = "Rename Item Numbers Utility..."

        ' Clone copies only the table structure, giving empty tables with the same columns in
        ' which renamed rows are staged.
        OrdersDataSetClone = Me.OrdersDataSet.Clone
        OrdersDataSetClone.Clear()
        InventoryDataSetClone = Me.InventoryDataSet.Clone
        InventoryDataSetClone.Clear()
        CustomerDataSetClone = Me.CustomerDataSet.Clone
        Me.CustomerDataSet.Clear()
        ' SetNewItemNo re-enables this once either code box holds text.
        CmdApply.Enabled = False
        m_Working.Text = ""
        ' Stores "NoGood" here; RunUpdate replaces it with "Good" only when a run reaches its end.
        p_PassValuesC(20, "NoGood")
        ListBox1.Items.Clear()
        Me.m_GetChrRemoved.Text = ""
        Me.m_GetChrAdded.Text = ""
        Me.m_GetChrRemoved.Focus()
    End Sub
    Private Sub AnyText_EnterKey(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) _
               Handles m_GetChrRemoved.KeyPress, m_GetChrAdded.KeyPress     'Also handles any other textbox name here.
        Dim RtnCh As String = ""
        If e.KeyChar = ChrW(Keys.Enter) Then
            e.Handled = True   'Enter key acts like Tab key on most screens...
            RtnCh = "{TAB}"
            SendTabKey(RtnCh)
        End If
    End Sub
    ''' <summary>
    ''' Leaving either code box recomputes the preview for the current list row and the Rename
    ''' button's enabled state.
    ''' </summary>
    Private Sub m_GetRemov_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles m_GetChrRemoved.Validated
        SetNewItemNo()
    End Sub

    Private Sub m_GetChrAdded_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles m_GetChrAdded.Validated
        SetNewItemNo()
    End Sub
    ''' <summary>
    ''' Performs the whole rename for one item. RunUpdate must set vp_OldItemNo and vp_NewItemNo
    ''' first. The inventory step runs first, and the other seven tables follow only if the old
    ''' item's inventory row was found.
    ''' </summary>
    Private Sub SetEdit()

        m_Working.Text = "Working... Please Wait..."

        ' Staging left by the previous item is cleared so its rows are not merged back a second
        ' time.
        OrdersDataSetClone.Clear()
        InventoryDataSetClone.Clear()
        Me.CustomerDataSet.Clear()
        ListBox1.Items.Clear()
        vp_SaveAll = False
        vp_GoodItemNo = True

        ' This call sets vp_GoodItemNo and vp_IsThisKit, which the later calls read, so it has to
        ' run first.
        SubRunInventory()
        If vp_GoodItemNo Then
            vp_SaveAll = True

            ' SubRunBomKit and SubRunDetailKit depend on vp_IsThisKit set above. Each routine
            ' loads, stages, rekeys and merges only its own table.
            SubRunAdjust()
            SubRunBomKit()
            SubRunDetailsPO()
            SubRunDetails()
            SubRunDetailKit()
            SubRunLostSls()
            SubRunDiscounts()

        End If

        m_Working.Text = "Completed...                 "

    End Sub
    ''' <summary>
    ''' Loads the old item's inventory rows and checks that the right one was found. It then flags
    ''' kits and replaces each row with a renamed copy whose c_keyid is rebuilt from its warehouse
    ''' and the new number.
    ''' </summary>
    Private Sub SubRunInventory()
        vp_IsThisKit = False
        ' The hidden bound text boxes show the current row after this fill, which is how the found
        ' check and the kit check below read it.
        InventoryTableAdapter.FillBySubItemNo(Me.InventoryDataSet.Inventory, vp_OldItemNo)
        ' The comparison is against the trimmed number, so an empty result or a
        ' different current row counts as not found and SetEdit stops.
        If Not Trim(C_itemnoTextBox.Text) = vp_OldItemNo Then
            vp_GoodItemNo = False
            Exit Sub
        End If
        If Trim(C_typeTextBox.Text) = "Custom Kit" Or Trim(C_typeTextBox.Text) = "Finish-BOM" Then
            vp_IsThisKit = True
        End If
        Dim dt As DataTable = Me.InventoryDataSet.Inventory
        ' The row count feeds only the list entry and the running total.
        Dim rcnt As Int16 = 0
        For Each row As DataRow In dt.Rows
            rcnt += 1
        Next
        Dim strRcnt As String = rcnt.ToString("N0")
        '--- Changes applied directly to Table...
        InventoryDataSetClone.Tables("Inventory").Merge(Me.InventoryDataSet.Inventory)

        ListBox1.Items.Add("Inventory - " & vp_OldItemNo & " - " & vp_NewItemNo & " - " & strRcnt)
        vp_TotRunItems = vp_TotRunItems + rcnt
        strRcnt = vp_TotRunItems.ToString("N0")

        '--- Changes applied to cloned Table for Remark Note purposes...
        Dim dtc As DataTable =
            InventoryDataSetClone.Tables("Inventory")
        Dim ilen As Int16 = 0
        Dim strKeyId As String = ""
        For Each rowa In dtc.Rows
            ' Keys are right-aligned in 30 characters: padding with 30 zeros and keeping the last
            ' 30 (Mid from ilen - 29) turns warehouse "001" and item "AB-12" into 22 zeros
            ' followed by "001AB-12". A combined value longer than 30 characters loses its
            ' leftmost characters.
            Dim WorkId As String = "000000000000000000000000000000" & Trim(rowa.c_warehouse) & Trim(vp_NewItemNo)
            ilen = Len(Trim(WorkId))
            strKeyId = Mid(WorkId, ilen - 29, 30)
            rowa.c_keyid = strKeyId
            rowa.c_itemno = vp_NewItemNo
        Next

        ' The originals in the filled table are marked Deleted before the staged copies are merged
        ' back below.
        For Each dr As DataRow In dt.Rows
            If dr.RowState <> DataRowState.Deleted Then
                Dim zwarehouse As String = Trim(dr("c_itemno"))
                ' Deleted rows are skipped because reading their fields throws. Only rows whose
                ' trimmed c_itemno equals vp_OldItemNo are deleted.
                If zwarehouse = vp_OldItemNo Then
                    dr.Delete()
                End If
            End If
        Next

        ' Brings the renamed rows back into the table that TableAdapterManagerInvt saves in
        ' RunUpdate.
        Me.InventoryDataSet.Inventory.Merge(InventoryDataSetClone.Tables("Inventory"))
    End Sub
    ''' <summary>
    ''' Follows the same load, stage, rekey, delete and merge steps as SubRunInventory. Adjustment
    ''' keys also carry a stamp and a row sequence number that restarts at 1 on every call.
    ''' </summary>
    Private Sub SubRunAdjust()
        AdjustTableAdapter.FillBySubItemNo(Me.InventoryDataSet.Adjust, vp_OldItemNo)
        Dim dt As DataTable = Me.InventoryDataSet.Adjust
        Dim rcnt As Int16 = 0
        For Each row As DataRow In dt.Rows
            rcnt += 1
        Next
        Dim strRcnt As String = rcnt.ToString("N0")
        '--- Changes applied directly to Table...
        InventoryDataSetClone.Tables("Adjust").Merge(Me.InventoryDataSet.Adjust)

        ListBox1.Items.Add("Adjustments - " & vp_OldItemNo & " - " & vp_NewItemNo & " - " & strRcnt)
        vp_TotRunItems = vp_TotRunItems + rcnt
        strRcnt = vp_TotRunItems.ToString("N0")

        '--- Changes applied to cloned Table for Remark Note purposes...
        Dim dtc As DataTable =
            InventoryDataSetClone.Tables("Adjust")
        Dim i As Int16 = 0
        Dim i2 As Int16 = 0
        Dim s As String = ""
        Dim s2 As String = ""
        Dim s3 As String = ""

        ' f_GetStrDate(True) fills v_StrToDayDate. Characters 1-2, 4-5 and 9-10 of it form the
        ' six-character stamp s used in every key below.
        f_GetStrDate(True)   'Build string...
        s = Mid(v_StrToDayDate, 1, 2) & Mid(v_StrToDayDate, 4, 2) & Mid(v_StrToDayDate, 9, 2)
        ' With stamp s on the third row, "0000000" & s & "3" is 14 characters, and its last 12 are
        ' "00000" & s & "3". That block, the warehouse and the new number are then right-aligned
        ' into 30 characters, as for inventory keys.
        For Each rowa In dtc.Rows()
            s2 = i2 + 1
            i2 = i2 + 1
            s2 = "0000000" & s & Trim(s2)
            i = Len(Trim(s2))
            s2 = Mid(s2, i - 11, 12)
            Dim WorkId As String = "000000000000000000000000000000" & s2 & Trim(rowa.c_warehouse) & Trim(vp_NewItemNo)
            i = Len(Trim(WorkId))
            s3 = Mid(WorkId, i - 29, 30)
            rowa.c_keyid = s3
            rowa.c_itemno = vp_NewItemNo
        Next

        ' Every visited row counts toward vp_Waitcnt, and reaching vp_WaitcntTimes pauses the run
        ' with a modal SysTimeOut dialog. A True from f_ReturnValuesL(9, 1) afterwards ends this
        ' loop early, leaving the later originals undeleted.
        For Each dr As DataRow In dt.Rows
            vp_Waitcnt = vp_Waitcnt + 1
            If vp_Waitcnt >= vp_WaitcntTimes Then
                Using TimeOut As New SysTimeOut
                    TimeOut.TopLevel = True
                    TimeOut.ShowDialog()
                End Using
                vp_Waitcnt = 0
                If f_ReturnValuesL(9, 1) Then
                    Exit For
                End If
            End If
            If dr.RowState <> DataRowState.Deleted Then
                Dim zwarehouse As String = Trim(dr("c_itemno"))
                If zwarehouse = vp_OldItemNo Then
                    dr.Delete()
                End If
            End If
        Next
        Me.InventoryDataSet.Adjust.Merge(InventoryDataSetClone.Tables("Adjust"))
    End Sub
    ''' <summary>
    ''' Kits are filled by FillByItemKey and their lines rewritten under the new c_itemkey. Other
    ''' items are filled by FillBySubItemNo and have c_invtkeyid and c_itemno rewritten.
    ''' </summary>
    Private Sub SubRunBomKit()
        If vp_IsThisKit Then
            BomKitTableAdapter.FillByItemKey(Me.InventoryDataSet.BomKit, vp_OldItemNo)
        Else
            BomKitTableAdapter.FillBySubItemNo(Me.InventoryDataSet.BomKit, vp_OldItemNo)
        End If
        Dim dt As DataTable = Me.InventoryDataSet.BomKit
        Dim rcnt As Int16 = 0
        For Each row As DataRow In dt.Rows
            rcnt += 1
        Next
        Dim strRcnt As String = rcnt.ToString("N0")

        '--- Changes applied directly to Table...
        InventoryDataSetClone.Tables("BomKit").Merge(Me.InventoryDataSet.BomKit)
        ListBox1.Items.Add("BOM/Kits - " & vp_OldItemNo & " - " & vp_NewItemNo & " - " & strRcnt)
        vp_TotRunItems = vp_TotRunItems + rcnt
        strRcnt = vp_TotRunItems.ToString("N0")

        '--- Changes applied to cloned Table for Remark Note purposes...
        Dim dtc As DataTable =
            InventoryDataSetClone.Tables("BomKit")
        Dim s As String = ""
        Dim i As Int16 = 0
        Dim s3 As String = ""
        Dim i2 As Int16 = 0
        If vp_IsThisKit Then
            ' Kit rows get c_keyid equal to the new number plus a four-digit row count. The 7th
            ' row gives "0000" & "7", whose last four characters are "0007", so "AB-12" becomes
            ' "AB-120007".
            For Each rowa In dtc.Rows()
                i2 = i2 + 1
                s = i2
                s = "0000" & Trim(s)
                i = Len(Trim(s))
                s3 = Trim(vp_NewItemNo) & Mid(s, i - 3, 4)
                rowa.c_keyid = s3
                rowa.c_itemkey = vp_NewItemNo
            Next
        End If
        If Not vp_IsThisKit Then
            For Each rowa In dtc.Rows()
                ' Non-kit rows always use "001" in c_invtkeyid rather than the row's own
                ' warehouse, right-aligned to 30 characters.
                s = "000000000000000000000000000000" & "001" & Trim(vp_NewItemNo)
                i = Len(Trim(s))
                s3 = Mid(s, i - 29, 30)
                rowa.c_invtkeyid = s3
                rowa.c_itemno = vp_NewItemNo
            Next
        End If
        For Each dr As DataRow In dt.Rows
            vp_Waitcnt = vp_Waitcnt + 1
            If vp_Waitcnt >= vp_WaitcntTimes Then
                Using TimeOut As New SysTimeOut
                    TimeOut.TopLevel = True
                    TimeOut.ShowDialog()
                End Using
                vp_Waitcnt = 0
                If f_ReturnValuesL(9, 1) Then
                    Exit For
                End If
            End If
            ' The same kit flag picks the compared column, so the rows deleted are the ones the
            ' fill above selected.
            If vp_IsThisKit Then
                If dr.RowState <> DataRowState.Deleted Then
                    Dim zwarehouse As String = Trim(dr("c_itemkey"))
                    If zwarehouse = vp_OldItemNo Then
                        dr.Delete()
                    End If
                End If
            End If
            If Not vp_IsThisKit Then
                If dr.RowState <> DataRowState.Deleted Then
                    Dim zwarehouse As String = Trim(dr("c_itemno"))
                    If zwarehouse = vp_OldItemNo Then
                        dr.Delete()
                    End If
                End If
            End If
        Next
        Me.InventoryDataSet.BomKit.Merge(InventoryDataSetClone.Tables("BomKit"))
    End Sub
    ''' <summary>
    ''' Handles purchase order lines from the inventory dataset. Staged copies get c_invtkeyid
    ''' rebuilt from their warehouse and c_itemno set to the new number before merging back.
    ''' </summary>
    Private Sub SubRunDetailsPO()
        DetailsTableAdapterPO.FillBySubItemNo(Me.InventoryDataSet.Details, vp_OldItemNo)
        Dim dt As DataTable = Me.InventoryDataSet.Details
        Dim rcnt As Int16 = 0
        For Each row As DataRow In dt.Rows
            rcnt += 1
        Next
        Dim strRcnt As String = rcnt.ToString("N0")
        '--- Changes applied directly to Table...
        InventoryDataSetClone.Tables("Details").Merge(Me.InventoryDataSet.Details)

        ListBox1.Items.Add("PO Lines Items - " & vp_OldItemNo & " - " & vp_NewItemNo & " - " & strRcnt)
        vp_TotRunItems = vp_TotRunItems + rcnt
        strRcnt = vp_TotRunItems.ToString("N0")

        '--- Changes applied to cloned Table for Remark Note purposes...
        Dim dtc As DataTable =
            InventoryDataSetClone.Tables("Details")
        Dim i As Int16 = 0
        Dim strKeyId As String = ""
        For Each rowa In dtc.Rows
            Dim WorkId As String = "000000000000000000000000000000" & Trim(rowa.c_warehouse) & Trim(vp_NewItemNo)
            i = Len(Trim(WorkId))
            strKeyId = Mid(WorkId, i - 29, 30)
            rowa.c_invtkeyid = strKeyId
            rowa.c_itemno = vp_NewItemNo
        Next
        For Each dr As DataRow In dt.Rows
            vp_Waitcnt = vp_Waitcnt + 1
            If vp_Waitcnt < vp_WaitcntTimes Then
                Exit For
            End If
            Using TimeOut As New SysTimeOut
                TimeOut.TopLevel = True
                TimeOut.ShowDialog()
            End Using
            vp_Waitcnt = 0
            If Not f_ReturnValuesL(9, 1) Then
                Exit For
            End If
            Exit For
        Next
        Me.InventoryDataSet.Details.Merge(InventoryDataSetClone.Tables("Details"))
    End Sub
    ''' <summary>
    ''' Gives sales and AR order lines the same treatment as PO lines, but in the orders dataset,
    ''' which TableAdapterManagerOrd saves later.
    ''' </summary>
    Private Sub SubRunDetails()

        DetailsTableAdapter.FillBySubItemNo(Me.OrdersDataSet.Details, vp_OldItemNo)
        Dim dt As DataTable = Me.OrdersDataSet.Details
        Dim rcnt As Int16 = 0
        For Each row As DataRow In dt.Rows
            rcnt += 1
        Next
        Dim strRcnt As String = rcnt.ToString("N0")
        '--- Changes applied directly to Table...
        OrdersDataSetClone.Tables("Details").Merge(Me.OrdersDataSet.Details)
        ListBox1.Items.Add("SO/AR Line Items - " & vp_OldItemNo & " - " & vp_NewItemNo & " - " & strRcnt)
        vp_TotRunItems = vp_TotRunItems + rcnt
        strRcnt = vp_TotRunItems.ToString("N0")

        '--- Changes applied to cloned Table for Remark Note purposes...
        Dim dtc As DataTable =
            OrdersDataSetClone.Tables("Details")
        Dim i As Int16 = 0
        Dim strKeyId As String = ""
        For Each rowa In dtc.Rows
            Dim WorkId As String = "000000000000000000000000000000" & Trim(rowa.c_warehouse) & Trim(vp_NewItemNo)
            i = Len(Trim(WorkId))
            strKeyId = Mid(WorkId, i - 29, 30)
            rowa.c_invtkeyid = strKeyId
            rowa.c_itemno = vp_NewItemNo
        Next
        For Each dr As DataRow In dt.Rows
            vp_Waitcnt = vp_Waitcnt + 1
            If vp_Waitcnt < vp_WaitcntTimes Then
                Exit For
            End If
            Using TimeOut As New SysTimeOut
                TimeOut.TopLevel = True
                TimeOut.ShowDialog()
            End Using
            vp_Waitcnt = 0
            If Not f_ReturnValuesL(9, 1) Then
                Exit For
            End If
            Exit For
        Next
        Me.OrdersDataSet.Details.Merge(OrdersDataSetClone.Tables("Details"))

    End Sub
    ''' <summary>
    ''' For a kit, kit order lines are matched by c_itemkey and only that column changes. Otherwise,
    ''' lines using the item get c_invtkeyid rebuilt from their warehouse and c_itemno renamed.
    ''' </summary>
    Private Sub SubRunDetailKit()
        If vp_IsThisKit Then
            DetailKitTableAdapter.FillByKitItemNo(Me.OrdersDataSet.DetailKit, vp_OldItemNo)
        Else
            DetailKitTableAdapter.FillBySubItemNo(Me.OrdersDataSet.DetailKit, vp_OldItemNo)
        End If

        Dim dt As DataTable = Me.OrdersDataSet.DetailKit
        Dim rcnt As Int16 = 0
        For Each row As DataRow In dt.Rows
            rcnt += 1
        Next
        Dim strRcnt As String = rcnt.ToString("N0")
        '--- Changes applied directly to Table...
        OrdersDataSetClone.Tables("DetailKit").Merge(Me.OrdersDataSet.DetailKit)
        ListBox1.Items.Add("SO/AR Kit Line Items - " & vp_OldItemNo & " - " & vp_NewItemNo & " - " & strRcnt)
        vp_TotRunItems = vp_TotRunItems + rcnt
        strRcnt = vp_TotRunItems.ToString("N0")

        '--- Changes applied to cloned Table for Remark Note purposes...
        Dim dtc As DataTable =
            OrdersDataSetClone.Tables("DetailKit")
        Dim s As String = ""
        Dim i As Int16 = 0
        Dim s3 As String = ""
        Dim i2 As Int16 = 0
        ' In this branch only c_itemkey is written, so the rows keep their existing keys.
        If vp_IsThisKit Then
            For Each rowa In dtc.Rows
                i2 = i2 + 1
                s = i2
                s = "0000" & Trim(s)
                i = Len(Trim(s))
                s3 = Trim(vp_NewItemNo) & Mid(s, i - 3, 4)
                rowa.c_itemkey = vp_NewItemNo
            Next
        End If
        If Not vp_IsThisKit Then   'Use c_invtkeyid for Warehouse...
            For Each rowa In dtc.Rows
                s = "000000000000000000000000000000" & Trim(rowa.c_warehouse) & Trim(vp_NewItemNo)
                i = Len(Trim(s))
                s3 = Mid(s, i - 29, 30)
                rowa.c_invtkeyid = s3
                rowa.c_itemno = vp_NewItemNo
            Next
        End If

        For Each dr As DataRow In dt.Rows
            vp_Waitcnt = vp_Waitcnt + 1
            If vp_Waitcnt >= vp_WaitcntTimes Then
                Using TimeOut As New SysTimeOut
                    TimeOut.TopLevel = True
                    TimeOut.ShowDialog()
                End Using
                vp_Waitcnt = 0
                If f_ReturnValuesL(9, 1) Then
                    Exit For
                End If
            End If
            If vp_IsThisKit Then
                If dr.RowState <> DataRowState.Deleted Then
                    Dim zwarehouse As String = Trim(dr("c_itemkey"))
                    If zwarehouse = vp_OldItemNo Then
                        dr.Delete()
                    End If
                End If
            End If
            If Not vp_IsThisKit Then
                If dr.RowState <> DataRowState.Deleted Then
                    Dim zwarehouse As String = Trim(dr("c_itemno"))
                    If zwarehouse = vp_OldItemNo Then
                        dr.Delete()
                    End If
                End If
            End If
        Next
        Me.OrdersDataSet.DetailKit.Merge(OrdersDataSetClone.Tables("DetailKit"))

    End Sub
    ''' <summary>
    ''' Lost-sales rows are filled with FillByItemNo rather than FillBySubItemNo, then rekeyed by
    ''' warehouse and renamed like PO lines.
    ''' </summary>
    Private Sub SubRunLostSls()
        Me.LostSalesTableAdapter.FillByItemNo(Me.OrdersDataSet.LostSales, vp_OldItemNo)
        Dim dt As DataTable = Me.OrdersDataSet.LostSales
        Dim rcnt As Int16 = 0
        For Each row As DataRow In dt.Rows
            rcnt += 1
        Next
        Dim strRcnt As String = rcnt.ToString("N0")

        '--- Changes applied directly to Table...
        OrdersDataSetClone.Tables("LostSales").Merge(Me.OrdersDataSet.LostSales)
        ListBox1.Items.Add("Lost Sales Line Items - " & vp_OldItemNo & " - " & vp_NewItemNo & " - " & strRcnt)
        vp_TotRunItems = vp_TotRunItems + rcnt
        strRcnt = vp_TotRunItems.ToString("N0")

        '--- Changes applied to cloned Table for Remark Note purposes...
        Dim dtc As DataTable =
            OrdersDataSetClone.Tables("LostSales")
        Dim i As Int16 = 0
        Dim strKeyId As String = ""
        For Each rowa In dtc.Rows
            Dim WorkId As String = "000000000000000000000000000000" & Trim(rowa.c_warehouse) & Trim(vp_NewItemNo)
            i = Len(Trim(WorkId))
            strKeyId = Mid(WorkId, i - 29, 30)
            rowa.c_invtkeyid = strKeyId
            rowa.c_itemno = vp_NewItemNo
        Next
        For Each dr As DataRow In dt.Rows
            vp_Waitcnt = vp_Waitcnt + 1
            If vp_Waitcnt < vp_WaitcntTimes Then
                Exit For
            End If
            Using TimeOut As New SysTimeOut
                TimeOut.TopLevel = True
                TimeOut.ShowDialog()
            End Using
            vp_Waitcnt = 0
            If Not f_ReturnValuesL(9, 1) Then
                Exit For
            End If
            Exit For
        Next

        Me.OrdersDataSet.LostSales.Merge(OrdersDataSetClone.Tables("LostSales"))

    End Sub
    ''' <summary>
    ''' Renames discount rows in place on the loaded table. c_itemno changes wherever its trimmed
    ''' value equals the old number, no key is rebuilt and nothing is deleted or merged.
    ''' </summary>
    Private Sub SubRunDiscounts()
        DiscountTableAdapter.FillBySubItemNo(Me.CustomerDataSet.Discount, vp_OldItemNo)
        Dim dt As DataTable = Me.CustomerDataSet.Discount
        Dim rcnt As Int16 = 0
        For Each row As DataRow In dt.Rows
            rcnt += 1
        Next
        Dim strRcnt As String = rcnt.ToString("N0")
        '--- Changes applied directly to Table...
        CustomerDataSetClone.Tables("Discount").Merge(Me.CustomerDataSet.Discount)

        ListBox1.Items.Add("Discounts - " & vp_OldItemNo & " - " & vp_NewItemNo & " - " & strRcnt)
        vp_TotRunItems = vp_TotRunItems + rcnt
        strRcnt = vp_TotRunItems.ToString("N0")

        Dim dtc As DataTable =
            CustomerDataSetClone.Tables("Discount")

        For Each dr As DataRow In dt.Rows
            vp_Waitcnt = vp_Waitcnt + 1
            If vp_Waitcnt >= vp_WaitcntTimes Then
                Using TimeOut As New SysTimeOut
                    TimeOut.TopLevel = True
                    TimeOut.ShowDialog()
                End Using
                vp_Waitcnt = 0
                If f_ReturnValuesL(9, 1) Then
                    Exit For
                End If
            End If
            If dr.RowState <> DataRowState.Deleted Then
                Dim zwarehouse As String = Trim(dr("c_itemno"))
                If zwarehouse = vp_OldItemNo Then
                    dr("c_itemno") = vp_NewItemNo
                End If
            End If
        Next
    End Sub
    ''' <summary>
    ''' Returns False after showing a message when the new number fails f_IsItemNumberValid, starts
    ''' with "SHIPPING", or already exists as an inventory key. Each later check runs only while the
    ''' earlier ones passed.
    ''' </summary>
    Public Function v_TestItemNoID(ByVal IsGood As String) As Boolean
        v_TestItemNoID = True

        If Not ValidationUtilities.f_IsItemNumberValid(vp_NewItemNo) Then
            v_Msg = "Invalid Item Number - Must be 0 to 9, A to Z or - (must be at least two characters)"
            v_MsgIcon = 3
            p_GetOkOnly()
            v_TestItemNoID = False
        End If

        If v_TestItemNoID Then
            ' Only the first eight characters are compared, so "SHIPPINGX" is refused but
            ' "XSHIPPING" is not.
            If Mid(vp_NewItemNo, 1, 8) = "SHIPPING" Then
                v_Msg = "CANNOT Use SHIPPING at the beginning of an item number, this is for Shipping AddOns..."
                v_MsgIcon = 3
                p_GetOkOnly()
                v_TestItemNoID = False
            End If
        End If

        ' Builds the key from the first three characters of v_CompNo, right-aligned in 30
        ' characters like the keys the rename routines build.
        Dim WorkId As String = "000000000000000000000000000000" & Mid(v_CompNo, 1, 3) & Trim(vp_NewItemNo)
        Dim i As Int16 = Len(Trim(WorkId))
        If v_TestItemNoID Then
            vp_NewItemKeyID = Mid(WorkId, i - 29, 30)
            ' ClearBeforeFill replaces the Inventory table's contents here. This check must
            ' therefore run before SetEdit, which refills that table and stages changes in it.
            Me.InventoryTableAdapter.FillByKeyID(Me.InventoryDataSet.Inventory, vp_NewItemKeyID)
            ' The hidden key box shows the first row found, so a match means the target number
            ' already exists and this list item is skipped.
            If C_keyidTextBox.Text = vp_NewItemKeyID Then
                v_Msg = "Item Number already exist.. This Item will be Skipped - " & vp_OldItemNo
                v_MsgIcon = 1
                p_GetOkOnly()
                v_TestItemNoID = False
            End If
        End If

    End Function
    ''' <summary>
    ''' The bound text boxes stay on the form, only hidden, because SubRunInventory and
    ''' v_TestItemNoID read the current row through them.
    ''' </summary>
    Private Sub ReNameItem_Shown(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Shown
        Me.C_itemnoTextBox.Visible = False
        Me.C_keyidTextBox.Visible = False
        Me.C_descripTextBox.Visible = False
        Me.C_typeTextBox.Visible = False
    End Sub

    Private Sub CmdCancelEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdCancelEdit.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Locks the inputs, asks for confirmation and a password, then runs the whole list. Declining
    ''' or a wrong password re-enables the code boxes, but Rename stays disabled until SetNewItemNo
    ''' runs again.
    ''' </summary>
    Private Sub CmdApply_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdApply.Click

        CmdApply.Enabled = False
        Me.m_GetChrRemoved.Enabled = False
        Me.m_GetChrAdded.Enabled = False
        '############ Verify with User before continuing...
        v_Msg = "This will Rename All Item Numbers with (Remove-" & Trim(Me.m_GetChrRemoved.Text) & " and Add-" & Trim(Me.m_GetChrAdded.Text) & ") " & "Are you sure? Rename All Listed Item Numbers"
        v_MsgIcon = 2
        p_GetYesNo()
        If v_ans = "No" Then
            Me.m_GetChrRemoved.Enabled = True
            Me.m_GetChrAdded.Enabled = True
            Me.m_GetChrRemoved.Focus()
            Exit Sub
        End If
        '############################################################################################> REQ Password...
        Dim cDColleOrig As String
        ' GLUpdates is opened with "GetPassword". After it closes, f_ReturnValuesC(9, 1) is read
        ' as the value the typed password must equal.
        Using GetDelInfo As New GLUpdates
            Dim cDCalling As String = "GetPassword"
            GetDelInfo.ReceiveVars(cDCalling)
            GetDelInfo.TopLevel = True
            GetDelInfo.ShowDialog()
        End Using
        cDColleOrig = f_ReturnValuesC(9, 1)
        Dim strMsg As String = "Please enter the Delete Inventory Password:"
        Dim strTitle As String = "Delete Security"
        Dim strDefault As String = ""
        ' Only an entry equal to that value continues to RunUpdate.
        If InputBox(strMsg, strTitle, strDefault) = cDColleOrig Then
        Else
            v_Msg = "Invalid Password... This process requires a unique password for security reasons... Please contact Administrator for that password..."
            v_MsgIcon = 3
            p_GetOkOnly()
            Me.m_GetChrRemoved.Enabled = True
            Me.m_GetChrAdded.Enabled = True
            Me.m_GetChrRemoved.Focus()
            Exit Sub
        End If
        '####################################################################################>
        RunUpdate()

    End Sub
    ''' <summary>
    ''' Walks every SubInvtList row, derives and validates its new number, and when it is valid and
    ''' different runs SetEdit and saves. Each item is saved before the next one starts; a failing
    ''' save is reported and the loop moves on.
    ''' </summary>
    Private Sub RunUpdate()
        Dim IsChar As String = Trim(C_itemnoTextBoxSubList.Text)
        Dim LenChar As Int16 = 0
        Dim OriChar As String = Trim(Me.C_itemnoTextBoxSubList.Text)
        Dim PutChar As String = Trim(Me.m_GetChrAdded.Text)
        Dim ZapChar As String = Trim(Me.m_GetChrRemoved.Text)
        ' Sorting changes only the binding view. The loop below walks dt.Rows in table order, and
        ' Find puts the view on each row.
        SubInvtListBindingSource.Sort = "c_keyid"
        SubInvtListBindingSource.MoveFirst()

        Dim dt As DataTable = Me.InventoryDataSet.SubInvtList
        Dim lenBase As Int16 = 0
        ' Uses the shared pause counter, so a True from f_ReturnValuesL(9, 1) after a pause skips
        ' the remaining items, though the completion message still appears.
        For Each dr In dt.Rows
            vp_Waitcnt = vp_Waitcnt + 1
            If vp_Waitcnt >= vp_WaitcntTimes Then
                Using TimeOut As New SysTimeOut
                    TimeOut.TopLevel = True
                    TimeOut.ShowDialog()
                End Using
                vp_Waitcnt = 0
                If f_ReturnValuesL(9, 1) Then
                    Exit For
                End If
            End If
            vp_OldItemNo = Trim(dr.c_itemno)
            IsChar = Trim(dr.c_itemno)
            OriChar = Trim(dr.c_itemno)
            vp_OldItemNoKey = Trim(dr.c_keyid)
            ' Moving the position updates the bound preview box and the grid, which raises
            ' TextChanged and so SetNewItemNo for the row being worked on.
            Me.SubInvtListBindingSource.Position = Me.SubInvtListBindingSource.Find("c_keyid", vp_OldItemNoKey)
            lenBase = Len(ZapChar)
            ' The remove code is stripped only when the item starts with it. With remove "AB" and
            ' add "X", "AB123" becomes "123" and then "X123", while "CD5" is kept and becomes
            ' "XCD5".
            If Not ZapChar = "" Then
                IsChar = ""
                LenChar = Len(Trim(OriChar))
                If Mid(OriChar, 1, lenBase) = ZapChar Then
                    IsChar = Mid(OriChar, lenBase + 1, LenChar - lenBase)
                Else
                    IsChar = OriChar
                End If
            End If
            If Not PutChar = "" Then
                IsChar = PutChar & IsChar
            End If
            Me.m_ItemNoResult.Text = IsChar
            vp_NewItemNo = IsChar
            '################ Test if New Item Equals Old Item - if so, Set NewItem = NoSame to Eliv...>>>>>>
            If vp_NewItemNo = OriChar Then
                ' The marker makes an item whose number would not change skip SetEdit, though
                ' v_TestItemNoID still runs on the marker first.
                vp_NewItemNo = "NothingXXX"
            End If
            '################ Test if New Item Is Valid before Rename..>>>>>>>>>>>>>>>>>>>>>>>>>>>>>>>>>>>>>>>
            If v_TestItemNoID("IsGoodID") Then
                If Not vp_NewItemNo = "NothingXXX" Then
                    SetEdit()
                    ' vp_SaveAll is False when SetEdit found no inventory row, so nothing is
                    ' written for that item.
                    If vp_SaveAll Then
                        Try
                            p_ProGressBar(True, "Updating Inventory Data...", 3)
                            ' Saves in the order inventory, customer, orders. An exception skips
                            ' the remaining saves for this item, shows its message, and the loop
                            ' continues.
                            Me.TableAdapterManagerInvt.UpdateAll(Me.InventoryDataSet)
                            p_ProGressBar(False, "Updating Customer Data...", 2)
                            Me.TableAdapterManagerCust.UpdateAll(Me.CustomerDataSet)
                            p_ProGressBar(False, "Updating Orders Data...", 1)
                            Me.TableAdapterManagerOrd.UpdateAll(Me.OrdersDataSet)
                            p_ProGressBar(False, "Finalizing Update.......", 0)
                        Catch ex As Exception
                            v_WorkProGressBar.Hide()
                            MsgBox(ex.Message, MsgBoxStyle.Critical)
                        End Try
                        v_WorkProGressBar.Hide()
                    End If
                End If   '  <<< Vp_NewItemNo is not NothingXXX...
            End If

        Next

        ' After the loop, Cancel is disabled, completion is reported and the form closes itself.
        Me.CmdCancelEdit.Enabled = False
        ' Replaces the "NoGood" value stored at Load.
        p_PassValuesC(20, "Good")
        v_Msg = "Update of Rename All Item Numbers has Completed..."
        v_MsgIcon = 4
        p_GetOkOnly()
        Me.Close()

    End Sub

    ''' <summary>
    ''' Fires whenever the navigator or RunUpdate moves to another list row, which keeps the preview
    ''' in step.
    ''' </summary>
    Private Sub C_itemnoTextBoxSubList_TextChanged(sender As Object, e As EventArgs) Handles C_itemnoTextBoxSubList.TextChanged
        SetNewItemNo()
    End Sub
    ''' <summary>
    ''' Only builds a preview: it applies the same strip-then-prepend rule as RunUpdate to the
    ''' current list row and shows the result. Rename is enabled whenever either code is non-empty,
    ''' without validating the result.
    ''' </summary>
    Private Sub SetNewItemNo()
        Dim IsChar As String = Trim(Me.C_itemnoTextBoxSubList.Text)
        Dim LenChar As Int16 = 0
        Dim OriChar As String = Trim(Me.C_itemnoTextBoxSubList.Text)
        Dim PutChar As String = Trim(Me.m_GetChrAdded.Text)
        Dim ZapChar As String = Trim(Me.m_GetChrRemoved.Text)

        Dim lenBase As Int16 = Len(ZapChar)
        If Not ZapChar = "" Then
            IsChar = ""
            ' If the item equals the remove code, Mid with length zero yields an empty string, so
            ' the result is just the add code.
            LenChar = Len(Trim(OriChar))
            If Mid(OriChar, 1, lenBase) = ZapChar Then
                IsChar = Mid(OriChar, lenBase + 1, LenChar - lenBase)
            Else
                IsChar = OriChar
            End If
        End If
        If Not PutChar = "" Then
            IsChar = PutChar & IsChar
        End If
        Me.m_ItemNoResult.Text = IsChar
        Me.CmdApply.Enabled = False
        If Not ZapChar = "" Or Not PutChar = "" Then
            Me.CmdApply.Enabled = True
        End If
    End Sub
End Class
