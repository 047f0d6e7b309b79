Public Class ReNameItem
    ''' <summary>
    ''' Item number and 30-character key of the item being renamed, set by ReceiveVars before the
    ''' form loads; every SubRun method fills its table by vp_OldItemNo and later compares each
    ''' row's trimmed item column against it.
    ''' </summary>
    Dim vp_OldItemNo As String = ""
    Dim vp_OldItemNoKey As String = ""
    ''' <summary>
    ''' Set by v_TestItemNoID from the trimmed entry text; it is written into every re-keyed row, so
    ''' it must not change once the Search check has passed.
    ''' </summary>
    Dim vp_NewItemNo As String = ""
    Dim vp_NewItemKeyID As String = ""
    ''' <summary>
    ''' Running count of rows found across all tables, shown as Total Records; as an Int16 it throws
    ''' an overflow past 32,767 rows.
    ''' </summary>
    Dim vp_TotRunItems As Int16 = 0
    ''' <summary>
    ''' Row counter shared by every SubRun delete loop and never reset between tables, so the
    ''' SysTimeOut pause comes every vp_WaitcntTimes rows counted over the whole run, not per table.
    ''' </summary>
    Dim vp_Waitcnt As Int16 = 0
    Dim vp_WaitcntTimes As Int16 = 100
    ''' <summary>
    ''' Set on Load when the item's c_type is Custom Kit or Finish-BOM; it decides whether BomKit
    ''' and DetailKit rows are found and rewritten by the kit's key column c_itemkey or by the
    ''' component column c_itemno.
    ''' </summary>
    Dim vp_IsThisKit As Boolean = False
    ''' <summary>
    ''' Schema-only copies of the three typed DataSets, emptied on Load; each SubRun method stages
    ''' its rows here and re-keys them because the real tables hold the old primary keys.
    ''' </summary>
    Dim OrdersDataSetClone As DataSet
    Dim InventoryDataSetClone As DataSet
    Dim CustomerDataSetClone As DataSet

    ''' <summary>
    ''' Must be called before the form is shown, since RptWork_Load fills Inventory by
    ''' vp_OldItemNoKey; the ByRef arguments are only read.
    ''' </summary>
    Public Sub ReceiveVars(ByRef cItemNo As String, ByRef cItemNoKey As String)

        vp_OldItemNo = cItemNo
        vp_OldItemNoKey = cItemNoKey

    End Sub


    Private Sub RptWork_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' InventoryTableAdapter has ClearBeforeFill set, so this leaves only the row with the old
        ' key for the bound hidden text boxes to read.
        Me.InventoryTableAdapter.FillByKeyID(Me.InventoryDataSet.Inventory, vp_OldItemNoKey)
        FormHeader.Text = "Rename Item Number Utility..."

        ' The bound C_keyidTextBox shows the c_keyid of the current Inventory row, so a mismatch
        ' means FillByKeyID found no row for the key handed to ReceiveVars, and the form closes
        ' without doing any work.
        If C_keyidTextBox.Text <> vp_OldItemNoKey Then Me.Close()
        ' Trim is needed because the bound c_type text may carry padding, which would make the
        ' equality test fail.
        If Trim(C_typeTextBox.Text) = "Custom Kit" Or Trim(C_typeTextBox.Text) = "Finish-BOM" Then vp_IsThisKit = True
        m_CurtItemNo.Text = C_itemnoTextBox.Text
        m_CurtDescript.Text = C_descripTextBox.Text
        ' Clone copies only the schema, so the Clear calls leave the staging tables empty before
        ' the first SubRun merge.
        OrdersDataSetClone = Me.OrdersDataSet.Clone
        OrdersDataSetClone.Clear()
        InventoryDataSetClone = Me.InventoryDataSet.Clone
        InventoryDataSetClone.Clear()
        CustomerDataSetClone = Me.CustomerDataSet.Clone
        Me.CustomerDataSet.Clear()

        ' Save All stays off until SetEdit has staged every change, and Rename stays off until a
        ' new number passes v_TestItemNoID.
        CmdSaveAll.Enabled = False
        CmdApply.Enabled = False
        m_Working.Text = ""
        m_RunningTotText.Text = "Total Records: 00"
        ' Slot 20 is reset so a caller reading it sees NoGood unless CmdSaveAll_Click completes
        ' and stores the new item number there.
        p_PassValuesC(20, "NoGood")
        ListBox1.Items.Clear()
        m_GetNextSearch.Enabled = False
        m_GetNextPanelOrdNo.Text = ""
        m_GetNextPanelOrdNo.Focus()

    End Sub
    Private Sub AnyText_EnterKey(sender As Object, e As KeyPressEventArgs) Handles m_GetNextPanelOrdNo.KeyPress

        ' Enter is swallowed and replaced by a Tab, so leaving the box raises Validated, which
        ' enables Search.
        If e.KeyChar = Microsoft.VisualBasic.ChrW(Keys.Enter) Then
            e.Handled = True
            Dim AnyTabKey As String = "{TAB}"
            SendTabKey(AnyTabKey)
        End If

    End Sub
    Private Sub m_GetNextPanelOrdNo_Validated(sender As Object, e As EventArgs) Handles m_GetNextPanelOrdNo.Validated

        Dim UpShift As String = ""


        m_GetNextSearch.Enabled = False
        ' Search stays disabled for an empty entry, so v_TestItemNoID never runs on a blank
        ' number.
        If f_IsStringEmpty(m_GetNextPanelOrdNo.Text) Then
            m_GetNextPanelOrdNo.Text = ""
            Exit Sub
        End If

        ' The text box already uppercases input and limits it to 15 characters; the value kept is
        ' the trimmed entry.
        UpShift = Trim(m_GetNextPanelOrdNo.Text)
        UpShift = "               " & UpShift
        m_GetNextPanelOrdNo.Text = Mid(UpShift, 1, 15)
        m_GetNextPanelOrdNo.Text = Trim(UpShift)
        m_GetNextPanelOrdNo.Refresh()

        m_GetNextSearch.Enabled = True
        m_GetNextSearch.Focus()

    End Sub
    Private Sub m_GetNextSearch_Click(sender As Object, e As EventArgs) Handles m_GetNextSearch.Click

        ' The "nothing" argument is not used by v_TestItemNoID, which reads the entry box
        ' directly.
        If v_TestItemNoID("nothing") = True Then
            CmdApply.Enabled = True


            m_GoodNumberLabel.Text = "Good Item Number, Press Rename to Process..."
            ' Locking the entry box keeps vp_NewItemNo equal to what was checked until the user
            ' answers the Rename prompt.
            m_GetNextPanelOrdNo.Enabled = False
            CmdApply.Focus()

        Else
            m_GetNextSearch.Enabled = False
            m_GetNextPanelOrdNo.Text = ""
            m_GetNextPanelOrdNo.Enabled = True
            m_GetNextPanelOrdNo.Focus()
        End If

    End Sub
    ''' <summary>
    ''' Stages the rename in memory only, one table after another, adding a line per table to
    ''' ListBox1 and growing vp_TotRunItems; nothing reaches the database until CmdSaveAll_Click
    ''' calls UpdateAll.
    ''' </summary>
    Private Sub SetEdit()

        m_Working.Text = "Working... Please Wait..."
        SubRunInventory()
        SubRunAdjust()
        SubRunBomKit()
        SubRunDetailsPO()
        SubRunDetails()
        SubRunDetailKit()
        SubRunLostSls()
        SubRunDiscounts()
        m_Working.Text = "Completed..."
        CmdSaveAll.Enabled = True

    End Sub
    ''' <summary>
    ''' Loads every Inventory row for the old item number, copies them into the clone, gives each
    ''' copy a new key and item number, marks the originals Deleted, then merges the copies back so
    ''' one UpdateAll removes the old rows and writes the renamed ones.
    ''' </summary>
    Private Sub SubRunInventory()

        'vp_TotRunItems is totals to process
        '
        'Table(Inventory) c_itemno (Item No.)
        '
        Me.InventoryTableAdapter.FillBySubItemNo(Me.InventoryDataSet.Inventory, vp_OldItemNo)
        Dim mytbl As DataTable = Me.InventoryDataSet.Inventory
        Dim taRecs As Int16 = 0
        Dim tRecs As String
        Dim tKeyid As String
        Dim CountLen As Int16 = 0
        Dim Court_ctr As String = ""
        ' Counts all loaded rows, the same figure as Rows.Count, for the list box line and the
        ' running total.
        For Each myrow In mytbl.Rows
            taRecs = taRecs + 1
        Next
        tRecs = taRecs.ToString("N0")
        ' The clone table starts empty, so after the merge it holds a copy of each loaded row with
        ' its original values.
        Me.InventoryDataSetClone.Tables("Inventory").Merge(Me.InventoryDataSet.Inventory)
        Me.ListBox1.Items.Add("Inventory - " & vp_OldItemNo & " - " & vp_NewItemNo & " - " & tRecs)
        vp_TotRunItems = vp_TotRunItems + taRecs
        tRecs = vp_TotRunItems.ToString("N0")
        m_RunningTotText.Text = "Total Records: " & Trim(tRecs)
        Dim mytblClone As DataTable = Me.InventoryDataSetClone.Tables("Inventory")    'must make the change on cloned dataset due to keyid primarykey
        For Each Myrow In mytblClone.Rows
            ' The key is the warehouse followed by the new number, left-padded with zeros and cut
            ' to the last 30 characters; warehouse 01 with item AB-100 gives 22 zeros then
            ' 01AB-100, and anything over 30 characters loses its leftmost characters.
            tKeyid = "000000000000000000000000000000" & Trim(Myrow.c_warehouse) & Trim(vp_NewItemNo)
            CountLen = Len(Trim(tKeyid))
            Court_ctr = Mid(tKeyid, CountLen - 29, 30)
            Myrow.c_keyid = Court_ctr
            Myrow.c_itemno = vp_NewItemNo
        Next
        'wait by using this, I do not have to remove the duplicate before it was loaded into the real table...
        For Each drCurrent As DataRow In mytbl.Rows
            ' Every vp_WaitcntTimes rows a modal SysTimeOut dialog is shown; if f_ReturnValuesL(9,
            ' 1) is then True the loop stops, and the remaining originals of this table are not
            ' marked Deleted.
            vp_Waitcnt = vp_Waitcnt + 1
            If vp_Waitcnt >= vp_WaitcntTimes Then
                Using SysTimeOut = New SysTimeOut
                    SysTimeOut.TopLevel = True
                    SysTimeOut.ShowDialog()
                End Using
                vp_Waitcnt = 0
                If f_ReturnValuesL(9, 1) = True Then
                    Exit For
                End If
            End If

            ' Rows already Deleted are skipped because reading their Item values would throw; only
            ' rows still carrying the old number are removed.
            If drCurrent.RowState <> DataRowState.Deleted AndAlso Trim(drCurrent.Item("c_itemno")) = vp_OldItemNo Then
                'REMOVE DUPLICATES here so the master matches history.
                'drCurrent.Delete when paired with DbDataAdapter.Update causes that row to be deleted from the Database
                drCurrent.Delete()
            End If
        Next


        ' Brings the re-keyed copies back into the real table, which then holds the deletions for
        ' the old keys and the rows under the new keys for TableAdapterManagerInvt.
        Me.InventoryDataSet.Inventory.Merge(Me.InventoryDataSetClone.Tables("Inventory"))

    End Sub
    ''' <summary>
    ''' Same staging pattern as SubRunInventory for stock adjustments, except that each adjustment
    ''' gets a new key built from a date stamp, a running counter, the warehouse and the new item
    ''' number.
    ''' </summary>
    Private Sub SubRunAdjust()

        'vp_TotRunItems is totals to process
        '
        'Table(Adjust) c_itemno (Item No.)
        'Table(Adjust) c_keyid (Item No.) 
        '
        Me.AdjustTableAdapter.FillBySubItemNo(Me.InventoryDataSet.Adjust, vp_OldItemNo)
        Dim mytbl As DataTable = Me.InventoryDataSet.Adjust
        Dim taRecs As Int16 = 0
        Dim tRecs As String
        Dim tKeyid As String
        Dim CountLen As Int16 = 0
        Dim Court_ctr As Int16 = 0
        Dim AdjustCtr As String = ""
        Dim AdjustDate As String = ""
        Dim AdjustNum As String = ""
        For Each myrow In mytbl.Rows
            taRecs = taRecs + 1
        Next
        tRecs = taRecs.ToString("N0")
        Me.InventoryDataSetClone.Tables("Adjust").Merge(Me.InventoryDataSet.Adjust)
        Me.ListBox1.Items.Add("Adjustments - " & vp_OldItemNo & " - " & vp_NewItemNo & " - " & tRecs)
        vp_TotRunItems = vp_TotRunItems + taRecs
        tRecs = vp_TotRunItems.ToString("N0")
        m_RunningTotText.Text = "Total Records: " & Trim(tRecs)

        Dim mytblClone As DataTable = Me.InventoryDataSetClone.Tables("Adjust")    'must make the change on cloned dataset due to keyid primarykey
        'c_adjust need to recreate c_adjust, setting it from today's date and a running counter
        '
        Call f_GetStrDate(True)
        ' Builds a six-character stamp from characters 1–2, 4–5 and 9–10 of the string
        ' f_GetStrDate just placed in v_StrToDayDate.
        AdjustDate = Mid(v_StrToDayDate, 1, 2) & Mid(v_StrToDayDate, 4, 2) & Mid(v_StrToDayDate, 9, 2)
        For Each Myrow In mytblClone.Rows
            ' The Int16 counter is converted to text here; counter 3 gives 0000000 plus the stamp
            ' plus 3, 14 characters, whose last 12 are 00000, the stamp and 3, while counter 25
            ' gives 0000, the stamp and 25.
            AdjustNum = Court_ctr + 1
            Court_ctr = Court_ctr + 1
            AdjustNum = "0000000" & AdjustDate & Trim(AdjustNum)
            CountLen = Len(Trim(AdjustNum))
            AdjustNum = Mid(AdjustNum, CountLen - 11, 12)     'take the last 12 characters
            '
            '
            tKeyid = "000000000000000000000000000000" & AdjustNum & Trim(Myrow.c_warehouse) & Trim(vp_NewItemNo)
            ' The 12-character adjustment number, warehouse and new item are joined, left-padded
            ' with zeros and cut to the last 30 characters, so a long warehouse and item push the
            ' front of the adjustment number out.
            CountLen = Len(Trim(tKeyid))
            AdjustCtr = Mid(tKeyid, CountLen - 29, 30)
            Myrow.c_keyid = AdjustCtr
            Myrow.c_itemno = vp_NewItemNo
        Next
        'wait by using this, I do not have to remove the duplicate before it was loaded into the real table...
        For Each drCurrent As DataRow In mytbl.Rows
            ' Uses the same shared pause counter and early exit as the Inventory delete loop.
            vp_Waitcnt = vp_Waitcnt + 1
            If vp_Waitcnt >= vp_WaitcntTimes Then
                Using SysTimeOut = New SysTimeOut
                    SysTimeOut.TopLevel = True
                    SysTimeOut.ShowDialog()
                End Using
                vp_Waitcnt = 0
                If f_ReturnValuesL(9, 1) = True Then
                    Exit For
                End If
            End If

            ' Only adjustments still under the old number are removed; their re-keyed copies
            ' arrive with the merge below.
            If drCurrent.RowState <> DataRowState.Deleted AndAlso Trim(drCurrent.Item("c_itemno")) = vp_OldItemNo Then
                'REMOVE DUPLICATES here so the master matches history.
                'drCurrent.Delete when paired with DbDataAdapter.Update causes that row to be deleted from the Database
                drCurrent.Delete()
            End If
        Next


        ' The new adjustment keys are rebuilt from today's stamp and row order, so they do not
        ' keep the old key's numbering.
        Me.InventoryDataSet.Adjust.Merge(Me.InventoryDataSetClone.Tables("Adjust"))

    End Sub
    ''' <summary>
    ''' For a kit or finished BOM, vp_IsThisKit makes this work on the kit's own lines (c_itemkey);
    ''' for any other item it works on lines where the item is a component (c_itemno and
    ''' c_invtkeyid).
    ''' </summary>
    Private Sub SubRunBomKit()

        'vp_TotRunItems is totals to process
        '
        'Table(BomKit) c_itemkey (Item Key ID)
        '
        If vp_IsThisKit = True Then
            ' Both fills pass the item number, not the key, so the filter is on the number column.
            Me.BomKitTableAdapter.FillByItemKey(Me.InventoryDataSet.BomKit, vp_OldItemNo)
        Else
            Me.BomKitTableAdapter.FillBySubItemNo(Me.InventoryDataSet.BomKit, vp_OldItemNo)
        End If


        Dim mytbl As DataTable = Me.InventoryDataSet.BomKit
        Dim taRecs As Int16 = 0
        Dim tRecs As String
        For Each myrow In mytbl.Rows
            taRecs = taRecs + 1
        Next
        tRecs = taRecs.ToString("N0")
        Me.InventoryDataSetClone.Tables("BomKit").Merge(Me.InventoryDataSet.BomKit)
        Me.ListBox1.Items.Add("BOM/Kits - " & vp_OldItemNo & " - " & vp_NewItemNo & " - " & tRecs)
        vp_TotRunItems = vp_TotRunItems + taRecs
        tRecs = vp_TotRunItems.ToString("N0")
        m_RunningTotText.Text = "Total Records: " & Trim(tRecs)
        Dim mytblClone As DataTable = Me.InventoryDataSetClone.Tables("BomKit")    'must make the change on cloned dataset due to keyid primarykey
        '
        'create the new key id and item no.
        '
        Dim Item4DiglenCtr As String = ""
        Dim ItemCountLen As Int16 = 0
        Dim ItemCourt_ctr As String = ""
        Dim Item4DiglenNum As Int16 = 0

        If vp_IsThisKit = True Then
            For Each Myrow In mytblClone.Rows
                Item4DiglenNum = Item4DiglenNum + 1
                Item4DiglenCtr = Item4DiglenNum
                Item4DiglenCtr = "0000" & Trim(Item4DiglenCtr)
                ItemCountLen = Len(Trim(Item4DiglenCtr))
                ' Kit line keys become the new item number followed by a four-digit line counter:
                ' counter 7 gives 00007, whose last four characters are 0007, so KIT9 becomes
                ' KIT90007.
                ItemCourt_ctr = Trim(vp_NewItemNo) & Mid(Item4DiglenCtr, ItemCountLen - 3, 4)
                Myrow.c_keyid = ItemCourt_ctr
                Myrow.c_itemkey = vp_NewItemNo
            Next
        End If
        '
        If vp_IsThisKit = False Then
            For Each Myrow In mytblClone.Rows
                ' For a component line the inventory link becomes the new number preceded by 1 and
                ' zero-padded to 30, so ABC gives 26 zeros then 1ABC; the BomKit row's own c_keyid
                ' is left unchanged.
                Item4DiglenCtr = "000000000000000000000000000000001" & Trim(vp_NewItemNo) '- will replace Old Item No. only and not the key value!
                ItemCountLen = Len(Trim(Item4DiglenCtr))
                ItemCourt_ctr = Mid(Item4DiglenCtr, ItemCountLen - 29, 30)
                Myrow.c_invtkeyid = ItemCourt_ctr
                Myrow.c_itemno = vp_NewItemNo
            Next
        End If

        'wait by using this, I do not have to remove the duplicate before it was loaded into the real table...
        For Each drCurrent As DataRow In mytbl.Rows
            vp_Waitcnt = vp_Waitcnt + 1
            If vp_Waitcnt >= vp_WaitcntTimes Then
                Using SysTimeOut = New SysTimeOut
                    SysTimeOut.TopLevel = True
                    SysTimeOut.ShowDialog()
                End Using
                vp_Waitcnt = 0
                If f_ReturnValuesL(9, 1) = True Then
                    Exit For
                End If
            End If
            '
            If vp_IsThisKit = True Then
                ' The column compared must match the one rewritten above: c_itemkey for kit rows
                ' and c_itemno for component rows.
                If drCurrent.RowState <> DataRowState.Deleted AndAlso Trim(drCurrent.Item("c_itemkey")) = vp_OldItemNo Then
                    'REMOVE DUPLICATES here so the master matches history.
                    'drCurrent.Delete when paired with DbDataAdapter.Update causes that row to be deleted from the Database
                    drCurrent.Delete()
                End If
            End If
            '
            If vp_IsThisKit = False Then
                If drCurrent.RowState <> DataRowState.Deleted AndAlso Trim(drCurrent.Item("c_itemno")) = vp_OldItemNo Then
                    'REMOVE DUPLICATES here so the master matches history.
                    'drCurrent.Delete when paired with DbDataAdapter.Update causes that row to be deleted from the Database
                    drCurrent.Delete()
                End If
            End If
            '

        Next


        ' Stages the rewritten BOM lines for TableAdapterManagerInvt.
        Me.InventoryDataSet.BomKit.Merge(Me.InventoryDataSetClone.Tables("BomKit"))

    End Sub
    ''' <summary>
    ''' Renames purchase order lines held in InventoryDataSet.Details, rewriting c_itemno and the
    ''' warehouse-based c_invtkeyid in the clone and merging it back.
    ''' </summary>
    Private Sub SubRunDetailsPO()

        'vp_TotRunItems is totals to process
        '
        'Table(Details) c_itemno (Item No.)
        'Table(Details) c_invtkeyid (Item Key ID)
        '
        Me.DetailsTableAdapterPO.FillBySubItemNo(Me.InventoryDataSet.Details, vp_OldItemNo)
        Dim mytbl As DataTable = Me.InventoryDataSet.Details
        Dim taRecs As Int16 = 0
        Dim tRecs As String
        Dim tKeyid As String
        Dim CountLen As Int16 = 0
        Dim Court_ctr As String = ""
        For Each myrow In mytbl.Rows
            taRecs = taRecs + 1
        Next
        tRecs = taRecs.ToString("N0")
        ' This Details table belongs to InventoryDataSet and is saved by TableAdapterManagerInvt,
        ' not the orders Details handled by SubRunDetails.
        Me.InventoryDataSetClone.Tables("Details").Merge(Me.InventoryDataSet.Details)
        Me.ListBox1.Items.Add("PO Lines Items - " & vp_OldItemNo & " - " & vp_NewItemNo & " - " & tRecs)
        vp_TotRunItems = vp_TotRunItems + taRecs
        tRecs = vp_TotRunItems.ToString("N0")
        m_RunningTotText.Text = "Total Records: " & Trim(tRecs)
        Dim mytblClone As DataTable = Me.InventoryDataSetClone.Tables("Details")    'must make the change on cloned dataset due to keyid primarykey
        For Each Myrow In mytblClone.Rows
            ' Same 30-character link as the Inventory key: warehouse plus new item, zero-padded on
            ' the left.
            tKeyid = "000000000000000000000000000000" & Trim(Myrow.c_warehouse) & Trim(vp_NewItemNo)
            CountLen = Len(Trim(tKeyid))
            Court_ctr = Mid(tKeyid, CountLen - 29, 30)
            Myrow.c_invtkeyid = Court_ctr
            Myrow.c_itemno = vp_NewItemNo
        Next
        'wait by using this, I do not have to remove the duplicate before it was loaded into the real table...
        For Each drCurrent As DataRow In mytbl.Rows
            vp_Waitcnt = vp_Waitcnt + 1
            If vp_Waitcnt < vp_WaitcntTimes Then Exit For
            Using SysTimeOut = New SysTimeOut
                SysTimeOut.TopLevel = True
                SysTimeOut.ShowDialog()
            End Using
            vp_Waitcnt = 0
            If f_ReturnValuesL(9, 1) = True Then
                Exit For
            End If
            Exit For
        Next

        ' The rewritten PO lines are merged back into InventoryDataSet.Details for
        ' TableAdapterManagerInvt to save.
        Me.InventoryDataSet.Details.Merge(Me.InventoryDataSetClone.Tables("Details"))

    End Sub
    ''' <summary>
    ''' Renames sales and AR lines in OrdersDataSet.Details, rewriting the item number and
    ''' warehouse-based inventory link in the clone and merging it back for TableAdapterManagerOrd.
    ''' </summary>
    Private Sub SubRunDetails()
        'vp_TotRunItems is totals to process
        '
        'Table(Details) c_itemno (Item No.)
        'Table(Details) c_invtkeyid (Item Key ID)
        '
        Me.DetailsTableAdapter.FillBySubItemNo(Me.OrdersDataSet.Details, vp_OldItemNo)
        Dim mytbl As DataTable = Me.OrdersDataSet.Details
        Dim taRecs As Int16 = 0
        Dim tRecs As String
        Dim tKeyid As String
        Dim CountLen As Int16 = 0
        Dim Court_ctr As String = ""
        For Each myrow In mytbl.Rows
            taRecs = taRecs + 1
        Next
        tRecs = taRecs.ToString("N0")
        ' Details in OrdersDataSetClone shares a name with the PO table but is a separate table in
        ' a separate DataSet.
        Me.OrdersDataSetClone.Tables("Details").Merge(Me.OrdersDataSet.Details)
        Me.ListBox1.Items.Add("SO/AR Line Items - " & vp_OldItemNo & " - " & vp_NewItemNo & " - " & tRecs)
        vp_TotRunItems = vp_TotRunItems + taRecs
        tRecs = vp_TotRunItems.ToString("N0")
        m_RunningTotText.Text = "Total Records: " & Trim(tRecs)
        Dim mytblClone As DataTable = Me.OrdersDataSetClone.Tables("Details")    'must make the change on cloned dataset due to keyid primarykey
        For Each Myrow In mytblClone.Rows
            ' Uses the same warehouse-plus-item link as the Inventory key, so each order line
            ' points at the renamed stock row for its warehouse.
            tKeyid = "000000000000000000000000000000" & Trim(Myrow.c_warehouse) & Trim(vp_NewItemNo)
            CountLen = Len(Trim(tKeyid))
            Court_ctr = Mid(tKeyid, CountLen - 29, 30)
            Myrow.c_invtkeyid = Court_ctr
            Myrow.c_itemno = vp_NewItemNo
        Next
        'wait by using this, I do not have to remove the duplicate before it was loaded into the real table...
        For Each drCurrent As DataRow In mytbl.Rows
            vp_Waitcnt = vp_Waitcnt + 1
            If vp_Waitcnt < vp_WaitcntTimes Then Exit For
            Using SysTimeOut = New SysTimeOut
                SysTimeOut.TopLevel = True
                SysTimeOut.ShowDialog()
            End Using
            vp_Waitcnt = 0
            If f_ReturnValuesL(9, 1) = True Then
                Exit For
            End If
            Exit For
        Next

        ' The rewritten lines go back into OrdersDataSet.Details for TableAdapterManagerOrd.
        Me.OrdersDataSet.Details.Merge(Me.OrdersDataSetClone.Tables("Details"))

    End Sub
    ''' <summary>
    ''' Renames kit component lines on orders; as in SubRunBomKit, vp_IsThisKit chooses whether rows
    ''' are found and rewritten by the kit number or by the component number.
    ''' </summary>
    Private Sub SubRunDetailKit()
        'vp_TotRunItems is totals to process
        '
        'Table(Kits) c_itemno (Item No.)
        'Table(Kits) c_invtkeyid (Item Key ID)
        '
        If vp_IsThisKit = True Then
            ' The kit fill matches the kit's own number, and the other fill matches the item as a
            ' sub-item.
            Me.DetailKitTableAdapter.FillByKitItemNo(Me.OrdersDataSet.DetailKit, vp_OldItemNo)
        Else
            Me.DetailKitTableAdapter.FillBySubItemNo(Me.OrdersDataSet.DetailKit, vp_OldItemNo)
        End If

        Dim mytbl As DataTable = Me.OrdersDataSet.DetailKit
        Dim taRecs As Int16 = 0
        Dim tRecs As String
        For Each myrow In mytbl.Rows
            taRecs = taRecs + 1
        Next
        tRecs = taRecs.ToString("N0")
        Me.OrdersDataSetClone.Tables("DetailKit").Merge(Me.OrdersDataSet.DetailKit)
        Me.ListBox1.Items.Add("SO/AR Kit Line Items - " & vp_OldItemNo & " - " & vp_NewItemNo & " - " & tRecs)
        vp_TotRunItems = vp_TotRunItems + taRecs
        tRecs = vp_TotRunItems.ToString("N0")
        m_RunningTotText.Text = "Total Records: " & Trim(tRecs)
        Dim mytblClone As DataTable = Me.OrdersDataSetClone.Tables("DetailKit")    'must make the change on cloned dataset due to keyid primarykey
        '
        'create the new key id and item no.
        '
        Dim Item4DiglenCtr As String = ""
        Dim ItemCountLen As Int16 = 0
        Dim ItemCourt_ctr As String = ""
        Dim Item4DiglenNum As Int16 = 0

        If vp_IsThisKit = True Then
            For Each Myrow In mytblClone.Rows
                Item4DiglenNum = Item4DiglenNum + 1
                Item4DiglenCtr = Item4DiglenNum
                Item4DiglenCtr = "0000" & Trim(Item4DiglenCtr)
                ItemCountLen = Len(Trim(Item4DiglenCtr))
                ItemCourt_ctr = Trim(vp_NewItemNo) & Mid(Item4DiglenCtr, ItemCountLen - 3, 4)
                Myrow.c_itemkey = vp_NewItemNo
            Next
        End If

        If vp_IsThisKit = False Then
            For Each Myrow In mytblClone.Rows
                ' Component lines get the warehouse-plus-item link used by the order details,
                ' zero-padded to 30 characters.
                Item4DiglenCtr = "000000000000000000000000000000" & Trim(Myrow.c_warehouse) & Trim(vp_NewItemNo)  '- will replace Old Item No. only and not the key value!
                ItemCountLen = Len(Trim(Item4DiglenCtr))
                ItemCourt_ctr = Mid(Item4DiglenCtr, ItemCountLen - 29, 30)
                Myrow.c_invtkeyid = ItemCourt_ctr
                Myrow.c_itemno = vp_NewItemNo
            Next
        End If
        'wait by using this, I do not have to remove the duplicate before it was loaded into the real table...
        For Each drCurrent As DataRow In mytbl.Rows
            vp_Waitcnt = vp_Waitcnt + 1
            If vp_Waitcnt >= vp_WaitcntTimes Then
                Using SysTimeOut = New SysTimeOut
                    SysTimeOut.TopLevel = True
                    SysTimeOut.ShowDialog()
                End Using
                vp_Waitcnt = 0
                If f_ReturnValuesL(9, 1) = True Then
                    Exit For
                End If
            End If

            If vp_IsThisKit = True Then
                ' Kit rows are removed by c_itemkey and component rows by c_itemno, matching the
                ' column rewritten for each case.
                If drCurrent.RowState <> DataRowState.Deleted AndAlso Trim(drCurrent.Item("c_itemkey")) = vp_OldItemNo Then
                    'REMOVE DUPLICATES here so the master matches history.
                    'drCurrent.Delete when paired with DbDataAdapter.Update causes that row to be deleted from the Database
                    drCurrent.Delete()
                End If
            End If

            If vp_IsThisKit = False Then
                If drCurrent.RowState <> DataRowState.Deleted AndAlso Trim(drCurrent.Item("c_itemno")) = vp_OldItemNo Then
                    'REMOVE DUPLICATES here so the master matches history.
                    'drCurrent.Delete when paired with DbDataAdapter.Update causes that row to be deleted from the Database
                    drCurrent.Delete()
                End If
            End If

        Next

        ' The rewritten kit lines go back into OrdersDataSet.DetailKit for TableAdapterManagerOrd.
        Me.OrdersDataSet.DetailKit.Merge(Me.OrdersDataSetClone.Tables("DetailKit"))


    End Sub
    ''' <summary>
    ''' Renames lost-sale records, filled by item number, with the same warehouse-based link rewrite
    ''' as the order details.
    ''' </summary>
    Private Sub SubRunLostSls()
        'vp_TotRunItems is totals to process
        '
        'Table(LostSales) c_itemno (Item No.)
        'Table(LostSales) c_invtkeyid (Item Key ID)
        '
        Me.LostSalesTableAdapter.FillByItemNo(Me.OrdersDataSet.LostSales, vp_OldItemNo)
        Dim mytbl As DataTable = Me.OrdersDataSet.LostSales
        Dim taRecs As Int16 = 0
        Dim tRecs As String
        Dim tKeyid As String
        Dim CountLen As Int16 = 0
        Dim Court_ctr As String = ""
        For Each myrow In mytbl.Rows
            taRecs = taRecs + 1
        Next
        tRecs = taRecs.ToString("N0")
        ' Copies the lost-sale rows into the orders clone so the item number and inventory link
        ' can be changed away from the real rows.
        Me.OrdersDataSetClone.Tables("LostSales").Merge(Me.OrdersDataSet.LostSales)
        Me.ListBox1.Items.Add("Lost Sales Line Items - " & vp_OldItemNo & " - " & vp_NewItemNo & " - " & tRecs)
        vp_TotRunItems = vp_TotRunItems + taRecs
        tRecs = vp_TotRunItems.ToString("N0")
        m_RunningTotText.Text = "Total Records: " & Trim(tRecs)
        Dim mytblClone As DataTable = Me.OrdersDataSetClone.Tables("LostSales")    'must make the change on cloned dataset due to keyid primarykey
        For Each Myrow In mytblClone.Rows
            ' Same zero-padded warehouse-plus-item link, cut to the last 30 characters.
            tKeyid = "000000000000000000000000000000" & Trim(Myrow.c_warehouse) & Trim(vp_NewItemNo)
            CountLen = Len(Trim(tKeyid))
            Court_ctr = Mid(tKeyid, CountLen - 29, 30)
            Myrow.c_invtkeyid = Court_ctr
            Myrow.c_itemno = vp_NewItemNo
        Next
        'wait by using this, I do not have to remove the duplicate before it was loaded into the real table...
        For Each drCurrent As DataRow In mytbl.Rows
            vp_Waitcnt = vp_Waitcnt + 1
            If vp_Waitcnt < vp_WaitcntTimes Then Exit For
            Using SysTimeOut = New SysTimeOut
                SysTimeOut.TopLevel = True
                SysTimeOut.ShowDialog()
            End Using
            vp_Waitcnt = 0
            If f_ReturnValuesL(9, 1) = True Then
                Exit For
            End If
            Exit For
        Next

        ' The rewritten rows go back into OrdersDataSet.LostSales for TableAdapterManagerOrd.
        Me.OrdersDataSet.LostSales.Merge(Me.OrdersDataSetClone.Tables("LostSales"))

    End Sub
    ''' <summary>
    ''' Discounts are renamed in place: no key is rebuilt and nothing is merged back from the clone,
    ''' so each matching row ends up Modified with only c_itemno changed.
    ''' </summary>
    Private Sub SubRunDiscounts()

        'vp_TotRunItems is totals to process
        '
        'Table(Discount) c_itemno (Item No.)
        'Table(Discount) c_invtkeyid (Item Key ID)
        '
        Me.DiscountTableAdapter.FillBySubItemNo(Me.CustomerDataSet.Discount, vp_OldItemNo)
        Dim mytbl As DataTable = Me.CustomerDataSet.Discount
        Dim taRecs As Int16 = 0
        Dim tRecs As String
        For Each myrow In mytbl.Rows
            taRecs = taRecs + 1
        Next
        tRecs = taRecs.ToString("N0")
        ' The clone copy is counted and shown but never edited or written back.
        Me.CustomerDataSetClone.Tables("Discount").Merge(Me.CustomerDataSet.Discount)
        Me.ListBox1.Items.Add("Discounts - " & vp_OldItemNo & " - " & vp_NewItemNo & " - " & tRecs)
        vp_TotRunItems = vp_TotRunItems + taRecs
        tRecs = vp_TotRunItems.ToString("N0")
        m_RunningTotText.Text = "Total Records: " & Trim(tRecs)

        'wait by using this, I do not have to remove the duplicate before it was loaded into the real table...
        For Each drCurrent As DataRow In mytbl.Rows
            vp_Waitcnt = vp_Waitcnt + 1
            If vp_Waitcnt >= vp_WaitcntTimes Then
                Using SysTimeOut = New SysTimeOut
                    SysTimeOut.TopLevel = True
                    SysTimeOut.ShowDialog()
                End Using
                vp_Waitcnt = 0
                If f_ReturnValuesL(9, 1) = True Then
                    Exit For
                End If
            End If

            ' Rows are changed directly in CustomerDataSet.Discount, so TableAdapterManagerCust
            ' saves them as updates rather than delete-and-insert.
            If drCurrent.RowState <> DataRowState.Deleted AndAlso Trim(drCurrent.Item("c_itemno")) = vp_OldItemNo Then
                'replace the new item number first, otherwise cannot replace unless the dataset is changed
                drCurrent.Item("c_itemno") = vp_NewItemNo
            End If
        Next

        '********* CAN NOT merge the discount record back / this will cause the discount table's ugp value with an underscore to link with SysDisc.gp
        'which currently has no underscores.

    End Sub
    ''' <summary>
    ''' Runs the checks in order (character rules, SHIPPING prefix, existing key), showing one
    ''' message for the first failure and returning False; the existence lookup runs only when the
    ''' earlier checks pass.
    ''' </summary>
    Public Function v_TestItemNoID(ByVal IsGood As String) As Boolean
        'Would abort a process if the Item Number is already been used.
        v_TestItemNoID = True
        ' f_IsItemNumberValid decides validity; the message text describes the rule it is expected
        ' to enforce.
        If f_IsItemNumberValid(m_GetNextPanelOrdNo.Text) = False Then
            v_Msg = "Invalid Item Number - Must be 0 to 9, A to Z or - (must be at least two characters)"
            v_MsgIcon = 3
            p_GetOkOnly()
            v_TestItemNoID = False
        End If

        'CANNOT Use Shipping at the beginning this is resevered for Shipping TempAdd-On
        If v_TestItemNoID = True Then
            ' The text is already uppercase, so only an exact SHIPPING prefix in capitals is
            ' caught.
            If Mid(m_GetNextPanelOrdNo.Text, 1, 8) = "SHIPPING" Then
                v_Msg = "CANNOT Use SHIPPING at the beginning of an item number, this is for Shipping AddOns..."
                v_MsgIcon = 3
                p_GetOkOnly()
                v_TestItemNoID = False
            End If
        End If

        ' The key built here is the first three characters of v_CompNo plus the new number,
        ' zero-padded to 30; prefix 001 with WIDGET-2 gives 19 zeros then 001WIDGET-2.
        Dim etKeyid As String = "000000000000000000000000000000" & Mid(v_CompNo, 1, 3) & Trim(m_GetNextPanelOrdNo.Text)
        Dim eCountLen As Int16 = Len(Trim(etKeyid))
        ' vp_NewItemNo is set even when an earlier check failed; the Search handler then clears
        ' the entry box and keeps Rename disabled.
        vp_NewItemNo = Trim(m_GetNextPanelOrdNo.Text)
        If v_TestItemNoID = True Then
            vp_NewItemKeyID = Mid(etKeyid, eCountLen - 29, 30)
            ' This replaces the Inventory table, so the old item's row loaded on Load is gone;
            ' SubRunInventory refills it by item number before staging, so this check must run
            ' before SetEdit.
            Me.InventoryTableAdapter.FillByKeyID(Me.InventoryDataSet.Inventory, vp_NewItemKeyID)
            ' The bound key text box shows the first filled row, so an equal key means an item
            ' with that key already exists.
            If C_keyidTextBox.Text = vp_NewItemKeyID Then
                v_Msg = "Item Number already exist.. please try again..."
                v_MsgIcon = 1
                p_GetOkOnly()
                v_TestItemNoID = False
            End If

        End If

    End Function
    ''' <summary>
    ''' The bound text boxes only feed the current row's values to code, so they are hidden once the
    ''' form is shown.
    ''' </summary>
    Private Sub ReNameItem_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        Me.C_itemnoTextBox.Visible = 0
        Me.C_keyidTextBox.Visible = 0
        Me.C_descripTextBox.Visible = 0
        Me.C_typeTextBox.Visible = 0
    End Sub
    Private Sub CmdCancelEdit_Click(sender As Object, e As EventArgs) Handles CmdCancelEdit.Click
        Me.Close()
    End Sub
    ''' <summary>
    ''' Rename is disabled at once so a second click cannot stage the tables twice.
    ''' </summary>
    Private Sub CmdApply_Click(sender As Object, e As EventArgs) Handles CmdApply.Click

        CmdApply.Enabled = False
        v_Msg = "This will Rename Item Number " & vp_OldItemNo & " To " & vp_NewItemNo & " Are you sure? Rename this Item Number"
        v_MsgIcon = 2
        p_GetYesNo()
        ' On No the user goes back to entering a number; Rename stays disabled until Search passes
        ' again.
        If v_ans = "No" Then
            m_GetNextSearch.Enabled = False
            m_GetNextPanelOrdNo.Enabled = True
            m_GetNextPanelOrdNo.Text = ""
            m_GetNextPanelOrdNo.Focus()
            Exit Sub
        End If
        ' On Yes, v_ans keeps that answer, and CmdSaveAll_Click later tests it before writing.
        SetEdit()

    End Sub
    ''' <summary>
    ''' Saving needs two steps: a GLUpdates dialog in GetPassword mode, then an InputBox whose
    ''' answer must equal the value GLUpdates left in slot 9 of the shared values.
    ''' </summary>
    Private Sub CmdSaveAll_Click(sender As Object, e As EventArgs) Handles CmdSaveAll.Click


        Using GLUpdates = New GLUpdates
            GLUpdates.ReceiveVars("GetPassword")
            GLUpdates.TopLevel = True
            GLUpdates.ShowDialog()
        End Using

        Dim sPasswrd As String = ""
        Dim xTitle As String = ""
        Dim xMsg As String = ""
        Dim xDefault As String = ""
        Dim xResponse As String = ""
        ' Read after the dialog closes, so it holds whatever GLUpdates stored during ShowDialog.
        sPasswrd = f_ReturnValuesC(9, 1)
        xMsg = "Please enter the Delete Inventory Password:"
        xTitle = "Delete Security"
        xDefault = ""
        xResponse = InputBox(xMsg, xTitle, xDefault)
        ' An empty InputBox answer, which Cancel also gives, passes only if the stored password is
        ' empty too.
        If Not xResponse = sPasswrd Then
            v_Msg = "Invalid Password... This process requires a unique password for security reasons... Please contact Administrator for that password..."
            v_MsgIcon = 3
            p_GetOkOnly()
            Exit Sub
        End If

        ' In this form v_ans is set only by the Yes/No prompt in CmdApply_Click, which had to
        ' answer Yes for SetEdit to run.
        If v_ans = "Yes" Then
            CmdSaveAll.Enabled = False
            Try
                'start of saving data from the data source

                p_ProGressBar(True, "Updating Inventory Data...", 3)
                ' The three managers save in order, each with its own UpdateAll call, so if a
                ' later call throws, the earlier DataSets have already been written.
                Me.TableAdapterManagerInvt.UpdateAll(Me.InventoryDataSet)    'INVENTORY COMPLETED 

                'need to update the discount database to reflect the item no. change.
                p_ProGressBar(False, "Updating Customer Data...", 2)
                Me.TableAdapterManagerCust.UpdateAll(Me.CustomerDataSet)    'DISCOUNTS UPDATES ONLY

                p_ProGressBar(False, "Updating Orders Data...", 1)
                Me.TableAdapterManagerOrd.UpdateAll(Me.OrdersDataSet)
                p_ProGressBar(False, "Finalizing Update.......", 0)



            Catch ex As Exception
                ' On failure the progress bar is hidden, the message shown and the form closed,
                ' leaving slot 20 at NoGood.
                v_WorkProGressBar.Hide()
                MsgBox(ex.Message, MsgBoxStyle.OkOnly Or MsgBoxStyle.Critical)
                Me.Close()
                Exit Sub
            End Try
            'end of saving data from the data source
            v_WorkProGressBar.Hide()
            v_Msg = "Update Has Completed..."
            v_MsgIcon = 2
            p_GetOkOnly()
            ' Slot 20 now holds the new item number so the calling inventory form can reload it.
            p_PassValuesC(20, vp_NewItemNo)     'need to update Other Inventory Form
            Me.Close()
        End If
    End Sub
    ''' <summary>
    ''' Clears the status text whenever the user returns to the entry box for another number.
    ''' </summary>
    Private Sub m_GetNextPanelOrdNo_Enter(sender As Object, e As EventArgs) Handles m_GetNextPanelOrdNo.Enter
        m_GoodNumberLabel.Text = ""
    End Sub
End Class
