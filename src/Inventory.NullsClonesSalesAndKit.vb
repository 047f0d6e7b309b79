Imports System.Data.SqlClient
Imports Microsoft.Reporting.WinForms
Imports CustomReports

Partial Public Class Inventory
    Inherits System.Windows.Forms.Form

#Region "program control subs"
    ''' <summary>
    ''' Called with True before a save and with False after a load. True writes the v_eNULL marker
    ''' into every blank optional field and rebuilds the size code. False turns each marker back
    ''' into DBNull.Value.ToString, which is an empty string, and splits the stored size code back
    ''' into its two limit boxes.
    ''' </summary>
    Private Sub p_SetStrToNull(ByVal DoWhat As Boolean)
        If DoWhat Then
            If f_IsStringEmpty(C_vpartnoTextBox.Text) Then C_vpartnoTextBox.Text = v_eNULL
            If f_IsStringEmpty(C_auxitemnoTextBox.Text) Then C_auxitemnoTextBox.Text = v_eNULL
            If f_IsStringEmpty(C_locationTextBox.Text) Then C_locationTextBox.Text = v_eNULL
            If f_IsStringEmpty(C_vendnoTextBox.Text) Then C_vendnoTextBox.Text = v_eNULL
            If f_IsStringEmpty(C_catalogTextBox.Text) Then C_catalogTextBox.Text = v_eNULL
            If f_IsStringEmpty(C_webimageTextBox.Text) Then C_webimageTextBox.Text = v_eNULL
            If f_IsStringEmpty(C_altitemsTextBox.Text) Then C_altitemsTextBox.Text = v_eNULL

            C_popcodeTextBox.Text = ""
            ' And binds tighter than Or, so Moulding always builds a size code, while Standard
            ' Unit builds one only when f_IsGreaterThanZeroDec accepts the alternate price 4. Any
            ' other class leaves the code blank.
            If Trim(C_classComboBox.Text) = "Moulding" Or Trim(C_classComboBox.Text) = "Standard Unit" And f_IsGreaterThanZeroDec(C_altprice4TextBox.Text) Then
                Dim i_StringLn As Int16 = 0
                ' Each limit is trimmed and left-padded with spaces to three characters. For
                ' example "7" becomes "  7" and "12" becomes " 12". A blank left limit becomes three
                ' spaces when the right limit is filled, any other blank limit stays blank, and
                ' text longer than three characters is cut later by Mid.
                m_LeftLimitChr.Text = Trim(m_LeftLimitChr.Text)
                i_StringLn = Len(m_LeftLimitChr.Text)
                Select Case i_StringLn
                    Case 0
                        If Len(Trim(m_RightLimitChr.Text)) > 0 Then m_LeftLimitChr.Text = "   "
                    Case 1
                        m_LeftLimitChr.Text = "  " & m_LeftLimitChr.Text
                    Case 2 : m_LeftLimitChr.Text = " " & m_LeftLimitChr.Text
                End Select

                m_RightLimitChr.Text = Trim(m_RightLimitChr.Text)
                i_StringLn = Len(m_RightLimitChr.Text)
                Select Case i_StringLn
                    Case 1
                        m_RightLimitChr.Text = "  " & m_RightLimitChr.Text
                    Case 2 : m_RightLimitChr.Text = " " & m_RightLimitChr.Text
                End Select

                ' The six-character code is the two padded limits joined together. Left "12" and
                ' right "8" give " 12  8".
                C_popcodeTextBox.Text = Mid(m_LeftLimitChr.Text, 1, 3) & Mid(m_RightLimitChr.Text, 1, 3)
            End If
            ' When both limits are blank, the joined code is empty and gets the marker like any
            ' other empty field.
            If f_IsStringEmpty(C_popcodeTextBox.Text) Then C_popcodeTextBox.Text = v_eNULL
            If f_IsStringEmpty(C_mcwidthTextBox.Text) Then C_mcwidthTextBox.Text = v_eNULL
            If f_IsStringEmpty(C_mcheightTextBox.Text) Then C_mcheightTextBox.Text = v_eNULL
            If f_IsStringEmpty(C_mcrabbetTextBox.Text) Then C_mcrabbetTextBox.Text = v_eNULL
            If f_IsStringEmpty(C_misc01TextBox.Text) Then C_misc01TextBox.Text = v_eNULL
            If f_IsStringEmpty(C_misc02TextBox.Text) Then C_misc02TextBox.Text = v_eNULL
            If f_IsStringEmpty(C_misc03TextBox.Text) Then C_misc03TextBox.Text = v_eNULL
            If f_IsStringEmpty(C_misc04TextBox.Text) Then C_misc04TextBox.Text = v_eNULL
            If f_IsStringEmpty(C_misc05TextBox.Text) Then C_misc05TextBox.Text = v_eNULL
            If f_IsStringEmpty(C_altvnd1TextBox.Text) Then C_altvnd1TextBox.Text = v_eNULL
            If f_IsStringEmpty(C_altvnd2TextBox.Text) Then C_altvnd2TextBox.Text = v_eNULL
            If f_IsStringEmpty(C_altvnd3TextBox.Text) Then C_altvnd3TextBox.Text = v_eNULL
            If f_IsStringEmpty(C_altvpn1TextBox.Text) Then C_altvpn1TextBox.Text = v_eNULL
            If f_IsStringEmpty(C_altvpn2TextBox.Text) Then C_altvpn2TextBox.Text = v_eNULL
            If f_IsStringEmpty(C_altvpn3TextBox.Text) Then C_altvpn3TextBox.Text = v_eNULL
            If f_IsStringEmpty(C_notesTextBox.Text) Then C_notesTextBox.Text = v_eNULL
        Else
            ' The marker goes back to an empty string so the text boxes show blank rather than the
            ' marker.
            If f_IsEnull(C_vpartnoTextBox.Text) Then C_vpartnoTextBox.Text = DBNull.Value.ToString
            If f_IsEnull(C_auxitemnoTextBox.Text) Then C_auxitemnoTextBox.Text = DBNull.Value.ToString
            If f_IsEnull(C_locationTextBox.Text) Then C_locationTextBox.Text = DBNull.Value.ToString
            If f_IsEnull(C_vendnoTextBox.Text) Then C_vendnoTextBox.Text = DBNull.Value.ToString
            If f_IsEnull(C_catalogTextBox.Text) Then C_catalogTextBox.Text = DBNull.Value.ToString
            If f_IsEnull(C_webimageTextBox.Text) Then C_webimageTextBox.Text = DBNull.Value.ToString
            If f_IsEnull(C_altitemsTextBox.Text) Then C_altitemsTextBox.Text = DBNull.Value.ToString

            If f_IsEnull(C_popcodeTextBox.Text) Then C_popcodeTextBox.Text = DBNull.Value.ToString
            ' Characters 1 to 3 hold the left limit and 4 to 6 the right one. Mid returns an empty
            ' string when the code is shorter, so a blank code clears both boxes. The padding
            ' spaces stay here and are trimmed again on the next save.
            m_LeftLimitChr.Text = Mid(C_popcodeTextBox.Text, 1, 3)
            m_RightLimitChr.Text = Mid(C_popcodeTextBox.Text, 4, 3)

            If f_IsEnull(C_mcwidthTextBox.Text) Then C_mcwidthTextBox.Text = DBNull.Value.ToString
            If f_IsEnull(C_mcheightTextBox.Text) Then C_mcheightTextBox.Text = DBNull.Value.ToString
            If f_IsEnull(C_mcrabbetTextBox.Text) Then C_mcrabbetTextBox.Text = DBNull.Value.ToString
            If f_IsEnull(C_misc01TextBox.Text) Then C_misc01TextBox.Text = DBNull.Value.ToString
            If f_IsEnull(C_misc02TextBox.Text) Then C_misc02TextBox.Text = DBNull.Value.ToString
            If f_IsEnull(C_misc03TextBox.Text) Then C_misc03TextBox.Text = DBNull.Value.ToString
            If f_IsEnull(C_misc04TextBox.Text) Then C_misc04TextBox.Text = DBNull.Value.ToString
            If f_IsEnull(C_misc05TextBox.Text) Then C_misc05TextBox.Text = DBNull.Value.ToString
            If f_IsEnull(C_altvnd1TextBox.Text) Then C_altvnd1TextBox.Text = DBNull.Value.ToString
            If f_IsEnull(C_altvnd2TextBox.Text) Then C_altvnd2TextBox.Text = DBNull.Value.ToString
            If f_IsEnull(C_altvnd3TextBox.Text) Then C_altvnd3TextBox.Text = DBNull.Value.ToString
            If f_IsEnull(C_altvpn1TextBox.Text) Then C_altvpn1TextBox.Text = DBNull.Value.ToString
            If f_IsEnull(C_altvpn2TextBox.Text) Then C_altvpn2TextBox.Text = DBNull.Value.ToString
            If f_IsEnull(C_altvpn3TextBox.Text) Then C_altvpn3TextBox.Text = DBNull.Value.ToString
            If f_IsEnull(C_notesTextBox.Text) Then C_notesTextBox.Text = DBNull.Value.ToString
        End If
    End Sub

    ''' <summary>
    ''' "S" snapshots this item's kit rows into InventoryClone before an edit and resets the kit
    ''' change flag. "R" restores the snapshot when kit lines changed and then flags every row added
    ''' since the snapshot. Any other value, or "R" with no change, just drops the snapshot and
    ''' resets the flag.
    ''' </summary>
    Private Sub CloneKits(ByVal DoWhat As String, ByVal s_ItemKey As String)
        Dim s_searchKey As String = s_ItemKey
        Dim dtFrom As DataTable = Me.InventoryDataSet.BomKit
        Dim dtTo As DataTable = InventoryClone.Tables("BomKit")
        If DoWhat = "S" Then
            vp_HasKitChg = False
            ' Leftover rows from an earlier item are cleared so the snapshot holds only this
            ' item's rows.
            InventoryClone.Tables("BomKit").Clear()
            For Each dr In dtFrom.Rows
                If dr.c_itemkey = s_searchKey _
                    Then dtTo.ImportRow(dr)
            Next
        Else
            If DoWhat = "R" And vp_HasKitChg = True Then
                Dim s_Search As String = ""
                ' The snapshot rows are merged back into the live table first, so edited lines get
                ' their saved values back before new lines are looked for.
                dtFrom.Merge(dtTo)
                Dim b_DetFound As Boolean = False
                ' A row of this item whose c_keyid is missing from the snapshot was added after it
                ' was taken. For example, with snapshot keys A and B and live keys A, B and C,
                ' only C gets c_sortlock set. DelAnyCanRecs then deletes it.
                For Each dr In dtFrom.Rows
                    If dr.c_itemkey = s_searchKey Then
                        b_DetFound = True
                        s_Search = dr.c_keyid
                        For Each dr2 In dtTo.Rows
                            If dr2.c_keyid = s_Search Then
                                b_DetFound = False : Exit For
                            End If
                        Next
                        If b_DetFound Then
                            dr.c_sortlock = True
                        End If
                    End If
                Next
            End If
            InventoryClone.Tables("BomKit").Clear()
            vp_HasKitChg = False
        End If
    End Sub

    ''' <summary>
    ''' Works like CloneKits for stock adjustments. Rows are matched on item number and on the
    ''' current warehouse text, so the warehouse must not change between the "S" and "R" calls. Rows
    ''' added after the snapshot are tagged by setting c_userid to "zze".
    ''' </summary>
    Private Sub CloneAdjust(ByVal DoWhat As String, ByVal s_ItemKey As String)
        Dim s_searchKey As String = s_ItemKey
        Dim dtFrom As DataTable = Me.InventoryDataSet.Adjust
        Dim dtTo As DataTable = InventoryClone.Tables("Adjust")
        If DoWhat = "S" Then
            vp_HasAdjustChg = False
            InventoryClone.Tables("Adjust").Clear()
            For Each dr In dtFrom.Rows
                If dr.c_itemno = s_searchKey _
                    And dr.c_warehouse = C_warehouseTextBox.Text _
                    Then dtTo.ImportRow(dr)
            Next
        Else
            If DoWhat = "R" And vp_HasAdjustChg = True Then
                Dim s_Search As String = ""
                dtFrom.Merge(dtTo)
                Dim b_DetFound As Boolean = False
                For Each dr In dtFrom.Rows
                    If dr.c_itemno = s_searchKey _
                        And dr.c_warehouse = C_warehouseTextBox.Text _
                        Then
                        b_DetFound = True
                        s_Search = dr.c_keyid
                        For Each dr2 In dtTo.Rows
                            If dr2.c_keyid = s_Search Then
                                b_DetFound = False : Exit For
                            End If
                        Next
                        If b_DetFound Then
                            dr.c_userid = "zze"
                        End If
                    End If
                Next
            End If
            InventoryClone.Tables("Adjust").Clear()
            vp_HasAdjustChg = False
        End If
    End Sub

    ''' <summary>
    ''' Deletes the rows that CloneKits and CloneAdjust flagged: kit rows with c_sortlock set, and
    ''' adjustment rows whose c_userid is "zze".
    ''' </summary>
    Private Sub DelAnyCanRecs()
        Dim dt As DataTable = Me.InventoryDataSet.BomKit
        Dim b_Cont As Boolean = True
        ' Deleting an added row takes it out of Rows and breaks the running For Each. So each pass
        ' deletes one row, leaves the loop and scans again until a pass deletes nothing.
        While b_Cont
            b_Cont = False
            For Each dr As DataRow In dt.Rows
                ' Fields of a row already marked Deleted cannot be read, so such rows are skipped.
                If dr.RowState <> DataRowState.Deleted Then
                    If dr("c_sortlock") = True Then
                        dr.Delete() : b_Cont = True
                        Exit For
                    End If
                End If
            Next
        End While

        ' Adjustment rows are cleaned only when vp_FillAdjust is False.
        If vp_FillAdjust = False Then
            dt = Me.InventoryDataSet.Adjust
            b_Cont = True
            While b_Cont
                b_Cont = False
                For Each dr As DataRow In dt.Rows
                    If dr.RowState <> DataRowState.Deleted Then
                        If dr("c_userid") = "zze" Then
                            dr.Delete() : b_Cont = True
                            Exit For
                        End If
                    End If
                Next
            End While
        End If
    End Sub

#End Region

    ''' <summary>
    ''' Opens the GLUpdates dialog modally with "PostJournal" plus vp_GLprogCode as its parameter.
    ''' Using disposes it after it closes.
    ''' </summary>
    Private Sub SubUpdJournal()
        Using SubView = New GLUpdates
            Dim s_Params As String = "PostJournal" & vp_GLprogCode
            SubView.ReceiveVars(s_Params) : SubView.ShowDialog()
        End Using
    End Sub

#Region "Sales"

    Private Sub SalesCmdSetFilter_Click(sender As Object, e As EventArgs) Handles SalesCmdSetFilter.Click
        ' The filter is rebuilt only while vp_InputHasChg is set.
        If vp_InputHasChg Then SalesSetFilter()
    End Sub

    Private Sub SalesItemNoFilter_TextChanged(sender As Object, e As EventArgs) Handles SalesItemNoFilter.TextChanged
        If vp_InputHasChg Then SalesSetFilter()
    End Sub

    ''' <summary>
    ''' Builds a DataView row filter for posted sales (status "P") in this item's warehouse, using
    ''' the first three characters of the warehouse. The filter covers the picked date range and,
    ''' when given, a c_shipno prefix. It then totals the rows left in the grid.
    ''' </summary>
    Private Sub SalesSetFilter()
        Dim DateFrom, DateTo As DateTime, s_Date As Boolean
        Dim s_num As String, s_stat As String, s_whse As String
        s_Date = True
        ' The True and False flags tell f_ReturnFilterDateTimes whether it is building the start
        ' or the end bound of the range.
        DateFrom = f_ReturnFilterDateTimes(s_Date, SalesFrom_DateTimePicker.Value)
        s_Date = False
        DateTo = f_ReturnFilterDateTimes(s_Date, SalesTo_DateTimePicker.Value)
        ' Single quotes are doubled so they stay inside the filter's string literal, and % turns
        ' the text into a prefix match. For example, AB'1 becomes AB''1%.
        s_num = Replace(Trim(SalesItemNoFilter.Text), "'", "''") & "%"
        s_stat = "P"
        s_whse = Mid(C_warehouseTextBox.Text, 1, 3)
        Dim s_filter As String = "(" & "c_statcode LIKE '" & s_stat & "' AND " _
                                    & "c_shipno LIKE '" & s_num & "' AND " _
                                    & "c_dteship >= '" & DateFrom & "' AND " _
                                    & "c_dteship <= '" & DateTo & "' AND " _
                                    & "c_warehouse LIKE '" & s_whse & "'" _
                                    & ")"
        Dim s_filter2 As String = "(" & "c_statcode LIKE '" & s_stat & "' AND " _
                                    & "c_dteship >= '" & DateFrom & "' AND " _
                                    & "c_dteship <= '" & DateTo & "' AND " _
                                    & "c_warehouse LIKE '" & s_whse & "'" _
                                    & ")"
        ' A blank item filter uses the second filter, which has no c_shipno clause at all.
        If Trim(SalesItemNoFilter.Text) = "" Then
            DetailsBindingSource.Filter = s_filter2
        Else
            DetailsBindingSource.Filter = s_filter
        End If

        ' Total up the amounts shown
        Dim decTotAmt As Decimal = 0
        Dim decTotQty As Decimal = 0
        Dim decAmt As Decimal = 0
        Dim decQty As Decimal = 0

        ' Totals come from the grid rows after filtering, so they match what is shown. Quantity is
        ' read by position from cell 5 and amount from cell 8. A value that fails to parse adds 0.
        For i As Integer = 0 To DetailsDataGridView.RowCount - 1
            Decimal.TryParse(DetailsDataGridView.Rows(i).Cells(5).Value, decQty)
            Decimal.TryParse(DetailsDataGridView.Rows(i).Cells(8).Value, decAmt)
            decTotQty += decQty : decTotAmt += decAmt
        Next
        ' For example, quantities 2 and 3.5 show as 5.50.
        m_TotSalesAmt.Text = decTotAmt.ToString("N2") : m_TotSalesQty.Text = decTotQty.ToString("N2")

    End Sub

    ''' <summary>
    ''' Opens the lost-sales inquiry modally for the current item number and description, passing
    ''' the fixed option "I" and "na" for the sale-by value.
    ''' </summary>
    Private Sub CmdLostSales_Click(sender As Object, e As EventArgs) Handles CmdLostSales.Click
        Dim s_ReturnOption As String = "I"
        Dim s_saleBy As String = "na"
        Dim s_ItemKey As String = C_itemnoTextBox.Text
        Dim s_descrip As String = C_descripTextBox.Text
        Using lostview = New InqLostSales
            lostview.ReceiveVars(s_ReturnOption, s_saleBy, s_ItemKey, s_descrip)
            lostview.TopLevel = True
            lostview.ShowDialog()
        End Using
    End Sub
#End Region

#Region "Item Add and Edit Kit Items"

    ''' <summary>
    ''' Adds up cell 6 (extended price) and cell 7 (extended cost) across all kit grid rows. A cell
    ''' that fails to parse counts as 0. ItemApplyCmd_Click copies the two totals into the item's
    ''' price 4 and cost fields.
    ''' </summary>
    Private Sub TotalKit()
        Dim TotKitPrice As Decimal = 0
        Dim TotKitCost As Decimal = 0
        Dim decExtPrice As Decimal = 0
        Dim decExtCst As Decimal = 0
        For i As Integer = 0 To BomKitDataGridView.RowCount - 1
            Decimal.TryParse(BomKitDataGridView.Rows(i).Cells(6).Value, decExtPrice)
            Decimal.TryParse(BomKitDataGridView.Rows(i).Cells(7).Value, decExtCst)
            TotKitCost += decExtCst : TotKitPrice += decExtPrice
        Next
        m_TotSale.Text = TotKitPrice.ToString("N2") : m_TotCost.Text = TotKitCost.ToString("N2")
    End Sub

    Private Sub ItemAddCmd_Click(sender As Object, e As EventArgs) Handles ItemAddCmd.Click
        ' Item commands are switched into add mode before the new line is created.
        ItemCmdsOnOff(False, False, True, False)
        ItemInputOnOff(False, False, False)
        vp_KitAddItem = True
        CmdItemUnit1.CheckState = CheckState.Checked
        CmdItemUnit2.CheckState = CheckState.Unchecked
        CmdItemUnit3.CheckState = CheckState.Unchecked
        CmdItemUnit4.CheckState = CheckState.Unchecked
        CmdItemUnit5.CheckState = CheckState.Unchecked
        ' AddNew runs first so the new row is current when the key id and default line calls that
        ' follow it run. Unit 1 starts checked and the other units unchecked.
        BomKitBindingSource.AddNew()
        f_SetNewItemKeyID("SetCode")
        f_SetUpDefaultLineItem()
        ' Turns on the inventory picker grid and its search filters so a component can be chosen
        ' for the new line.
        SetItemsOnOff(True)
        KitTabControl.SelectedTab = KitSubItemsTab
    End Sub

    Private Sub ItemCancelCmd_Click(sender As Object, e As EventArgs) Handles ItemCancelCmd.Click
        vp_InputHasChg2 = False
        ' CancelEdit discards the uncommitted new line or edit without setting vp_HasKitChg.
        BomKitBindingSource.CancelEdit()
        vp_KitAddItem = False
        vp_KitEditKit = False
        ItemCmdsOnOff(True, False, False, True)
        ItemInputOnOff(False, False, False)
    End Sub

    Private Sub ItemApplyCmd_Click(sender As Object, e As EventArgs) Handles ItemApplyCmd.Click
        vp_InputHasChg2 = False
        ' The key is read before EndEdit because committing the edit can move the row in the list.
        ' Find then puts the binding source back on the same line.
        Dim s_key As String = DetailC_keyidTextBox.Text
        vp_LastTypeSale = Trim(DetailC_typesaleComboBox.Text)

        ' The sort key is rebuilt from the line type and sale type unless the sort lock is
        ' checked. For example, type M and sale type Chop give MChop.
        If DetailC_sortlockCheckBox.CheckState = CheckState.Unchecked Then
            DetailC_sortkeyTextBox.Text = Trim(DetailC_typeTextBox.Text) & Trim(DetailC_typesaleComboBox.Text)
        End If
        BomKitBindingSource.EndEdit()
        BomKitBindingSource.Position = BomKitBindingSource.Find("c_keyid", s_key)
        f_SetNewItemKeyID("AddCode")
        vp_LastUSuInches = "" : vp_LastMTuInches = ""
        ' Only Chop and Join lines carry vp_LastMTuInches2 into the two last-inch values. Every
        ' other sale type leaves them blank.
        If Trim(DetailC_typesaleComboBox.Text) = "Chop" Or Trim(DetailC_typesaleComboBox.Text) = "Join" Then
            vp_LastUSuInches = vp_LastMTuInches2 : vp_LastMTuInches = vp_LastMTuInches2
        End If
        ' Setting vp_HasKitChg is what makes a later CloneKits "R" call restore the snapshot.
        vp_HasKitChg = True : vp_KitAddItem = False : vp_KitEditKit = False
        ItemCmdsOnOff(True, False, False, True)
        ItemInputOnOff(False, False, False)
        vp_IsApplyOn = True
        ' The kit totals become the item's price 4 and cost.
        TotalKit()
        C_price4TextBox.Text = m_TotSale.Text : C_costTextBox.Text = m_TotCost.Text
    End Sub

    Private Sub ItemDeleteCmd_Click(sender As Object, e As EventArgs) Handles ItemDeleteCmd.Click
        Dim b_DelLine As Boolean = True
        v_Msg = "This will Remove this line item from Assembly... Are you sure? Delete this line item" : v_MsgIcon = 2 : p_GetYesNo()
        ' Any answer other than "No" goes ahead with the delete.
        If v_ans <> "No" Then
            If b_DelLine Then
                Try
                    f_SetNewItemKeyID("AddCode")
                    ' The sort lock box is checked on the current line just before RemoveCurrent
                    ' removes it.
                    DetailC_sortlockCheckBox.CheckState = CheckState.Checked
                    BomKitBindingSource.RemoveCurrent()
                    ItemCmdsOnOff(True, False, False, True)
                    vp_IsApplyOn = True
                    ' The kit change flag is set so a later CloneKits "R" can bring the removed
                    ' line back. Any exception from the removal is shown to the user rather than
                    ' thrown.
                    vp_HasKitChg = True
                    TotalKit()
                Catch ex As Exception
                    MsgBox(ex.Message, MsgBoxStyle.Critical)
                End Try
            End If
        End If
    End Sub

    ''' <summary>
    ''' Turns the component picker grid, its filter box and its search radio buttons on or off
    ''' together. Focus goes to the filter box when they are turned on. OnOff is passed ByRef but
    ''' never assigned.
    ''' </summary>
    Private Sub SetItemsOnOff(ByRef OnOff As Boolean)
        KitInvtDataGridView.Enabled = OnOff : m_KitFilterID.Enabled = OnOff : m_KitItemNoRadio.Enabled = OnOff
        m_KitvpnRadio.Enabled = OnOff : m_KitDescripRadio.Enabled = OnOff
        m_KitAuxRadio.Enabled = OnOff : m_KitCatalogRadio.Enabled = OnOff
        If OnOff = True Then m_KitFilterID.Focus()
    End Sub

#End Region

End Class
