Imports System.IO
Imports System.Data.SqlClient

Partial Public Class PoOrderEntry
    Inherits System.Windows.Forms.Form

#Region " Private Variables"

    '
    ' this two dim array stores the history tabs on/off info for speedup recall
    '

#End Region

    ''' <summary>
    ''' Runs only while vp_InputHasChg3 is True. The flag is cleared at the start and set again at
    ''' the end, so a second click during a load does nothing. The button is disabled here and this
    ''' method never enables it again.
    ''' </summary>
    Private Sub m_ALloadCmd_Click(sender As Object, e As EventArgs) Handles m_ALloadCmd.Click
        '
        ' If there is something in the buffer
        '

        If vp_InputHasChg3 Then
            '
            ' Setup our indicators
            '
            vp_InsideLoad = True
            vp_InsideLoadSub = True

            '
            ' Disable this button so it will not be pushed twice
            '
            vp_InputHasChg2 = False
            ' Nothing in this method enables the button again.
            m_ALloadCmd.Enabled = False

            ' Sets the tab states for the load, and the final SetTabsOnOff call sets them again
            ' once the loop ends.
            SetTabsOnOff(False, False, False, False, False, True, False)
            SetActiveTabsOff()
            ' Records tab 5 of row 2 as on in the cached tab table.
            vp_TabsOnOff(2, 5) = True

            vp_InputHasChg3 = False

            ' Working values for the current item. l_calc is the available quantity that is tested
            ' against l_reorder and l_eoq is the economic order step.
            Dim l_onhand As Decimal
            Dim l_aloc As Decimal
            Dim l_reorder As Decimal
            Dim l_eoq As Short
            Dim l_calc As Decimal
            Dim l_Oonorder As Decimal
            Dim v_alloc As Decimal
            Dim v_price As Decimal
            Dim v_tmp1 As Decimal
            Dim v_tmp2 As Decimal
            Dim v_tmp3 As Decimal
            Dim v_altqty As Integer
            Dim v_usage As Decimal
            Dim v_totsale As Decimal

            '
            ' Reset counters for reports
            '
            m_alRecCnt.Text = "0"
            ' Three progress counters: total rows in the filtered view, rows examined so far and
            ' line items added.
            m_alProCnt.Text = "0"
            m_alLoadCnt.Text = "0"

            '
            ' Set Datatable and clear consideration
            '
            Dim u_DetailsTable As DataTable
            u_DetailsTable = InventoryDataSet.Details

            Dim u_invoiceno As String
            u_invoiceno = ""
            ' Only detail rows whose c_invno matches this trimmed invoice number count for the
            ' clear pass and for the duplicate check.
            u_invoiceno = Trim(C_invnoTextBox.Text)
            '
            ' If we are clearing the line items 
            ' set them all to Active "D" for delete
            '
            Dim v_DetailRow As Object
            ' Clearing does not remove rows. It sets c_statcode to "D" on every line of this
            ' invoice not already marked, and both loops below skip rows marked that way.
            If m_CkClearLineItems.CheckState = CheckState.Checked Then
                For Each v_DetailRow In u_DetailsTable.Rows
                    If v_DetailRow.c_invno = u_invoiceno And
                  v_DetailRow.c_statcode <> "D" Then
                        v_DetailRow.c_statcode = "D"
                        vp_HasDetailsChg = True
                    End If
                Next v_DetailRow
            End If

            '
            ' Reset filters and sort order for post load processing
            '


            Dim u_buffer As String
            Dim u_drowno As Integer
            Dim r_drowno As Integer
            Dim u_dproskip As Integer
            Dim u_drecadd As Integer

            Dim u_LoadSw As Boolean

            Dim u_wait As Short

            u_buffer = ""
            ' Applied as the inventory filter. Sorting on c_itemno fixes the order in which items
            ' are examined and added.
            u_buffer = "(c_itemno NOT LIKE 'XXZXZXZX' AND " &
                         "c_warehouse NOT LIKE 'XYZ')"
            InventoryBindingSource.Filter = u_buffer
            InventoryBindingSource.Sort = "c_itemno"


            '
            ' Now determine how many records are in the edit file
            '
            u_drowno = InventoryBindingSource.Count
            ' The count is taken after the filter is set, so only visible rows are walked. The
            ' walk starts at the first row.
            InventoryBindingSource.MoveFirst()

            '
            ' define an array to be used as tempstore
            '
            Dim tmpstore(u_drowno) As Object
            ' u_dproskip counts rows examined and u_drecadd counts line items added, and both feed
            ' the progress boxes.
            u_dproskip = 0
            u_drecadd = 0
            m_alRecCnt.Text = u_drowno.ToString("N0")
            m_alRecCnt.Refresh()

            ' u_wait counts rows since the last pause dialog.
            u_LoadSw = True
            u_wait = 0


            '
            ' Now Process the items in the datasetview
            '
            For r_drowno = 0 To u_drowno - 1 Step 1
                u_dproskip = u_dproskip + 1
                m_alProCnt.Text = u_dproskip.ToString("N0")
                m_alProCnt.Refresh()
                u_wait = u_wait + 1
                ' After every v_WaitMaxCnt rows a modal SysTimeOut dialog is shown and the count
                ' restarts. If f_ReturnValuesL returns True afterwards, the loop stops early and
                ' the rows added so far are kept.
                If u_wait >= v_WaitMaxCnt Then
                    Using l_frmSysTimeOut As New SysTimeOut
                        l_frmSysTimeOut.TopLevel = True
                        l_frmSysTimeOut.ShowDialog()
                    End Using
                    u_wait = 0
                    If f_ReturnValuesL(New Integer() {9, 1}) Then
                        Exit For
                    End If
                End If

                '
                ' check and see if this record is a selected one
                ' Assume it is and remove or mark it as failed (turn switch off)
                '
                u_LoadSw = True
                '
                ' check vendor number
                '
                If (m_ALallvendorsCheckBox.CheckState) = 0 Then
                    ' Unless "all vendors" is checked (state 0 means unchecked), only the first
                    ' six characters of the item's vendor number are compared with the requested
                    ' vendor. A mismatch rejects the item unless the alternate-vendor option is on
                    ' and one of the three alternate vendors matches the same way.
                    If (m_ALvendorNumber.Text <> (Mid(ItemC_vendnoTextBox.Text, 1, 6))) Then
                        u_LoadSw = False
                        '
                        ' If we are checking alternate vendor, see if this is an alternate
                        '
                        If m_CkAltVendorsCheckbox.CheckState = CheckState.Checked Then
                            If (m_ALvendorNumber.Text = (Mid(ItemC_altvnd1TextBox.Text, 1, 6))) Then
                                u_LoadSw = True
                            End If
                            If (m_ALvendorNumber.Text = (Mid(ItemC_altvnd2TextBox.Text, 1, 6))) Then
                                u_LoadSw = True
                            End If
                            If (m_ALvendorNumber.Text = (Mid(ItemC_altvnd3TextBox.Text, 1, 6))) Then
                                u_LoadSw = True
                            End If
                        End If

                    End If
                End If
                '
                ' check stock type
                '
                If (m_CkNonStock.CheckState) = 0 Then
                    ' Non-stock items are rejected unless the non-stock option is checked.
                    If ItemC_nonstockCheckBox.CheckState = CheckState.Checked Then
                        u_LoadSw = False
                    End If
                End If
                ' Shipping items, custom frames, finished bills of material, custom kits and the
                ' Misc class are always rejected, whatever the options say. Type and class are
                ' trimmed before they are compared.
                If (ItemC_itemnoTextBox.Text.StartsWith("SHIPPING")) Then
                    u_LoadSw = False
                End If
                '
                ' if custom frame
                '
                If (Trim(ItemC_typeTextBox.Text) = "Custom Frame") Then
                    u_LoadSw = False
                End If
                '
                ' if finish bill of material or custom kit, skip it
                '
                If (Trim(ItemC_typeTextBox.Text) = "Finish-BOM" Or
                           Trim(ItemC_typeTextBox.Text) = "Custom Kit") Then
                    u_LoadSw = False
                End If
                '
                ' if class is Misc
                '
                If (Trim(ItemC_classTextBox.Text) = "Misc") Then
                    u_LoadSw = False
                End If
                '
                ' check warehouse type
                '
                If m_CkOnlyHome.CheckState = CheckState.Checked Then
                    ' With "only home" checked, the item's warehouse must match the order's
                    ' warehouse text exactly.
                    If ItemC_warehouseTextBox.Text <> C_warehouseTextBox.Text Then
                        u_LoadSw = False
                    End If
                End If
                '
                ' Check catalog
                '
                If (Mid(ItemC_catalogTextBox.Text, 1, 3) <> m_ALcatalog1TextBox.Text) Then
                    ' Characters 1-3 of the item catalog must always equal the first catalog box.
                    ' Characters 4-6 are compared only when the second box is not empty.
                    u_LoadSw = False
                End If
                If Not (f_IsStringEmpty(m_ALcatalog2TextBox.Text)) Then
                    If (Mid(ItemC_catalogTextBox.Text, 4, 3) <> m_ALcatalog2TextBox.Text) Then
                        u_LoadSw = False
                    End If
                End If
                '
                '  ReOrder Check
                '
                If u_LoadSw Then
                    ' The reorder checks run only for items that passed every filter above. If the
                    ' text does not parse, TryParse leaves the value at 0.
                    Decimal.TryParse(ItemC_reorderTextBox.Text, vp_LastReOrderPoint)
                    ' The reorder point is recalculated through SetHistory only when resetting is
                    ' requested and the item's point is not locked. vp_InsideLoadSub is cleared
                    ' only around that call.
                    If (m_CkResetReOrderPoint.CheckState) = CheckState.Checked _
                        And ItemC_pointlockCheckBox.CheckState() = CheckState.Unchecked Then
                        vp_InsideLoadSub = False
                        SetHistory()
                        vp_InsideLoadSub = True
                    End If
                    l_reorder = vp_LastReOrderPoint
                    ' With this option checked, items whose reorder point is zero are rejected.
                    If m_CkZeroReOrderPoint.CheckState = CheckState.Checked Then
                        If (CType(l_reorder, Double) = 0) Then
                            u_LoadSw = False
                        End If
                    End If

                    Decimal.TryParse(ItemC_onhandTextBox.Text, l_onhand)
                    Decimal.TryParse(ItemC_onorderTextBox.Text, l_Oonorder)
                    Decimal.TryParse(ItemC_alocTextBox.Text, l_aloc)
                    '
                    'this sets a value of 0 if there is negative numbers
                    '
                    If CType(l_Oonorder, Double) < 0 Then
                        ' Negative on-order and allocated amounts are treated as zero. On-hand is
                        ' not clamped, so a negative on-hand still lowers l_calc.
                        l_Oonorder = CType(0, Decimal)
                    End If
                    If CType(l_aloc, Double) < 0 Then
                        l_aloc = CType(0, Decimal)
                    End If
                    Short.TryParse(ItemC_eoqTextBox.Text, l_eoq)


                    ' Available quantity is on-hand, minus allocated and plus on-order only when
                    ' each option is checked. For example, on-hand 12, allocated 5 and on-order 2
                    ' with both options checked gives 9.
                    l_calc = l_onhand
                    If (m_CkConsiderAloc.CheckState) = CheckState.Checked Then
                        l_calc = l_calc - l_aloc
                    End If
                    If (m_CkConsiderOnOrder.CheckState) = CheckState.Checked Then
                        l_calc = l_calc + l_Oonorder
                    End If

                    ' With "below reorder" checked, an item is kept only when l_calc is strictly
                    ' less than the reorder point. With l_calc 9 and reorder 10 it loads; with
                    ' l_calc 10 it is rejected.
                    If m_CkBelowReOrder.CheckState = CheckState.Checked Then
                        If (CType(l_calc, Decimal)) > (CType(l_reorder, Decimal)) Then
                            u_LoadSw = False
                        End If
                        If (CType(l_calc, Decimal)) = (CType(l_reorder, Decimal)) Then
                            u_LoadSw = False
                        End If
                    End If
                End If


                If u_LoadSw Then
                    '
                    ' check to see if we are clearing line items, if we are we can bypass 
                    ' this check
                    '
                    If m_CkClearLineItems.CheckState = CheckState.Unchecked Then
                        '
                        ' check for existing record in buffer, include in select if id exists and not
                        ' marked for delete
                        '
                        For Each v_DetailRow In u_DetailsTable.Rows
                            ' Without clearing, an item is skipped when a detail row of this
                            ' invoice that is not marked "D" already has the same inventory key.
                            ' This stops a second load from adding the same item twice.
                            If v_DetailRow.c_invno = u_invoiceno And
                        v_DetailRow.c_statcode <> "D" Then
                                If v_DetailRow.c_invtkeyid = ItemC_keyidTextBox.Text Then
                                    u_LoadSw = False
                                    Exit For
                                End If
                            End If
                        Next v_DetailRow
                    End If

                    '
                    ' Add the record, buffer it, and set invno, reorder point, and account
                    '
                    If u_LoadSw = True Then
                        ' The new row is set up in this order: add it, give it its key code, apply
                        ' the default line item, then fill the detail fields from the current
                        ' item.
                        vp_AddingNewItem = True
                        DetailsBindingSource.AddNew()
                        f_SetNewItemKeyID("SetCode")
                        f_SetUpDefaultLineItem()
                        SetUpDetailVars(True)
                        ' The detail stores the reorder point used for this item.
                        DetailC_aloc3TextBox.Text = l_reorder.ToString("N2")

                        '
                        ' Now Determine the order qty 
                        '
                        Decimal.TryParse(DetailC_altqtyTextBox.Text, v_altqty)

                        '
                        ' Do this if we are filling out to the reorder point
                        '
                        v_tmp3 = 0
                        ' With the load-quantity option, whole EOQ steps are added until the
                        ' available quantity reaches the reorder point. Each step adds l_eoq order
                        ' units and l_eoq * v_altqty stock units.
                        If m_CkLoadOrdQty.CheckState = CheckState.Checked Then
                            '
                            ' if we are below re-order go up 
                            ' we need to up the qty to meet reorder point
                            '
                            If CType(l_calc, Decimal) < CType(l_reorder, Decimal) Then
                                v_tmp1 = l_calc
                                v_tmp2 = l_eoq * v_altqty
                                ' If EOQ or the alternate quantity is zero, the loop is skipped
                                ' and v_tmp3 stays 0, which becomes 1 below.
                                If CType(v_tmp2, Decimal) > 0 Then
                                    ' Example: l_calc 3, reorder 10, eoq 2, altqty 2. Each step
                                    ' adds 4 units, so stock goes 3 to 7 to 11, and v_tmp3 ends at
                                    ' 4.
                                    While CType(v_tmp1, Decimal) < CType(l_reorder, Decimal)
                                        v_tmp3 = v_tmp3 + l_eoq
                                        v_tmp1 = v_tmp1 + v_tmp2
                                    End While
                                End If
                                '
                                ' otherwise EOQ becomes order
                                '
                            Else
                                ' An item already at or above its reorder point gets one order
                                ' unit.
                                v_tmp3 = 1
                            End If
                        End If
                        Decimal.TryParse(DetailC_runitpriceTextBox.Text, v_price)
                        Decimal.TryParse(DetailC_totsaleTextBox.Text, v_totsale)
                        v_alloc = v_tmp3
                        ' Whatever the option produced, the order quantity is at least 1,
                        ' including when load quantity is unchecked.
                        If CType(v_alloc, Double) <= 0 Then v_alloc = CType(1, Decimal)
                        ' Usage is stock units: order quantity times units per order. In the
                        ' example, 4 times 2 gives 8.
                        v_usage = v_altqty * v_alloc
                        '
                        ' Check for Zero Price
                        '
                        If CType(v_price, Double) <= 0 Then
                            ' A zero or negative unit price becomes 0.5 per stock unit.
                            v_price = CType(0.5, Decimal)
                        End If
                        ' Unit price is scaled to one order unit. A price of 1.25 with altqty 2
                        ' gives 2.50, and the total sale is 4 times 2.50, or 10.00.
                        v_price = v_price * v_altqty
                        v_totsale = v_alloc * v_price
                        ' Cost per stock unit is total sale divided by usage, so 10.00 / 8 gives
                        ' 1.25.
                        If v_usage <> 0 Then
                            v_tmp1 = v_totsale / v_usage
                        Else
                            v_tmp1 = 0
                        End If
                        DetailC_qtyordTextBox.Text = v_alloc.ToString("N2")
                        DetailC_runitpriceTextBox.Text = v_price.ToString("N4")
                        DetailC_totsaleTextBox.Text = v_totsale.ToString("N4")
                        DetailC_costTextBox.Text = v_tmp1.ToString("N4")
                        DetailC_usageTextBox.Text = v_usage.ToString("N2")
                        DetailC_alocTextBox.Text = v_usage.ToString("N2")
                        ' The available quantity used in the reorder test is also stored on the
                        ' line.
                        DetailC_aprice2TextBox.Text = l_calc.ToString("N2")
                        Dim u_transkeyValue As String
                        ' The key is captured before EndEdit so the new row can be found again
                        ' afterwards.
                        u_transkeyValue = DetailC_keyidTextBox.Text

                        ' New lines start with nothing shipped or backordered.
                        DetailC_qtybackTextBox.Text = "0.00"
                        DetailC_qtyshipTextBox.Text = "0.00"
                        DetailC_discid6TextBox.Text = "Y"
                        DetailC_discid5CheckBox.CheckState = CheckState.Unchecked

                        '
                        ' Buffer Defaults for Sort Code
                        '
                        DetailC_sortkeyTextBox.Text = Trim(DetailC_typeTextBox.Text) &
                         Trim(DetailC_itemkeyTextBox.Text)
                        '
                        ' if not locked set code
                        '
                        If DetailC_sortlockCheckBox.CheckState = CheckState.Unchecked Then
                            ' An unlocked sort key is built from type plus location when warehouse
                            ' option 5 is on, and from type plus item key otherwise. A locked key
                            ' keeps the type plus item key default set just above.
                            If v_cWareHouseOpt(5) = True Then
                                DetailC_sortkeyTextBox.Text =
                                 Trim(DetailC_typeTextBox.Text) &
                                 Trim(DetailC_locationTextBox.Text)

                            Else
                                DetailC_sortkeyTextBox.Text =
                                 Trim(DetailC_typeTextBox.Text) &
                                 Trim(DetailC_itemkeyTextBox.Text)

                            End If
                        End If
                        '
                        ' Save the data
                        '
                        DetailsBindingSource.EndEdit()
                        ' EndEdit commits the new row, and Find moves the position back onto it by
                        ' key before AddCode runs.
                        DetailsBindingSource.Position = DetailsBindingSource.Find("c_keyid", u_transkeyValue)

                        If vp_AddingNewItem Then
                            f_SetNewItemKeyID("AddCode")
                        End If

                        ' These flags tell the rest of the form that details changed and totals
                        ' need updating.
                        vp_HasDetailsChg = True
                        vp_AddingNewItem = False
                        vp_IsApplyOn = True
                        vp_UpdTotals = True
                        '
                        ' Reset variables
                        '
                        u_drecadd = u_drecadd + 1
                        m_alLoadCnt.Text = u_drecadd.ToString("N0")
                        m_alLoadCnt.Refresh()
                    End If

                End If
                ' Advances only between rows. On the last row the loop exits before MoveNext, so
                ' the position stays on the final item.
                InventoryBindingSource.EndEdit()
                If r_drowno >= u_drowno - 1 Then
                    Exit For
                End If
                InventoryBindingSource.MoveNext()
            Next r_drowno

            ' Restores the tab states, then allows the next load by setting vp_InputHasChg3 again.
            SetTabsOnOff(True, True, False, True, False, True, False)
            vp_InputHasChg3 = True
            vp_InsideLoad = False
        End If

    End Sub


End Class
