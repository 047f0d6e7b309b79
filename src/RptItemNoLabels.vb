''' <summary>
''' Collects item labels to print and turns them into placeholder order lines for the label print
''' form. When an item number box loses focus, its text is left-padded into a 30-character key. When
''' the copies box loses focus, it sets the copy count and enables Search. SetEdit looks that key up
''' in inventory, stamps the copy count into the row's c_eoq, and adds the row to
''' InventoryDataSetClone, which is the running list. Build expands every accumulated row into c_eoq
''' Details rows and passes them to PrintItemLabels. Copies must be validated before Search, because
''' Search reads vp_ItemCopies.
''' </summary>
Public Class RptItemNoLabels

    ''' <summary>
    ''' Set through ReceiveVars before the form loads. Load checks it for "I" to set the header, and
    ''' Build passes it on to PrintItemLabels.
    ''' </summary>
    Private vp_ReportType As String = ""
    Private vp_InputHasChg As Boolean = False
    Private vp_ValidateEntry As Boolean = False
    ''' <summary>
    ''' Sum of copies over all accepted items. It is shown in the total label and zeroed only by
    ''' ReSet.
    ''' </summary>
    Private vp_TotRunItems As Short = 0
    ''' <summary>
    ''' Stays 0 until the copies box is validated. Search is disabled until then, so a lookup never
    ''' stamps a zero count.
    ''' </summary>
    Private vp_ItemCopies As Short = 0
    ''' <summary>
    ''' Structure-only copy that accumulates one inventory row per accepted key. It is the sole
    ''' source of rows for Build.
    ''' </summary>
    Private InventoryDataSetClone As DataSet
    Private OrdersDataSetClone As DataSet

    Public Sub ReceiveVars(ByRef cReportType As String)
        vp_ReportType = cReportType
    End Sub

    Private Sub RptWork_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        m_PrtOrderLabelCk.CheckState = CheckState.Unchecked
        m_PrtOrderLabelCk.Enabled = False
        If f_IsThisCharPresent("I", vp_ReportType) Then
            FormHeader.Text = "Item Number Labels"
        End If
        ' Clone copies tables and schema but no rows, and Clear guarantees both lists start empty.
        InventoryDataSetClone = Me.InventoryDataSet.Clone
        InventoryDataSetClone.Clear()
        OrdersDataSetClone = Me.OrdersDataSet.Clone
        OrdersDataSetClone.Clear()
        m_Working.Text = ""
        m_RunningTotText.Text = "Total Labels: 00"
        ListBox1.Items.Clear()
        vp_InputHasChg = True
        ' Only the text is set here; vp_ItemCopies changes only when the copies box is validated.
        m_CopiesTextBox.Text = "1"
        m_GetNextSearch.Enabled = False
        m_GetNextPanelOrdNo.Text = ""
        m_GetNextPanelOrdNo.Focus()
    End Sub

    Private Sub AnyText_EnterKey(sender As Object,
                                e As System.Windows.Forms.KeyPressEventArgs) Handles m_GetNextPanelOrdNo.KeyPress,
                                                                                    m_CopiesTextBox.KeyPress
        ' Enter is swallowed and turned into a Tab. Moving focus off the box is what raises its
        ' Validated handler, so Enter advances from item number to copies to Search.
        If e.KeyChar = ChrW(13) Then

            e.Handled = True

            'TAB EVENT IS CONSIDERED A CLICK EVENT - CLICK PROCESSING IS PERFORMED
            SendTabKey("{TAB}")

        End If
    End Sub

    Private Sub m_GetNextPanelOrdNo_Validated(sender As Object, e As System.EventArgs) Handles m_GetNextPanelOrdNo.Validated

        Dim vx_search As Short = 0

        m_GetNextSearch.Enabled = False
        ' Blank input leaves Search disabled and stops before any padding.
        If f_IsStringEmpty(m_GetNextPanelOrdNo.Text) Then
            m_GetNextPanelOrdNo.Text = ""
            Exit Sub
        End If

        'Must prepend type of search to text
        Dim holditem As String = Trim(m_GetNextPanelOrdNo.Text)
        ' The fixed 30-character prefix is joined to the entry and the last 30 characters are
        ' kept. For "ABC", the length is 33 and Mid starts at 4, giving 26 zeros, "1", then "ABC".
        ' A 30-character entry comes out unchanged, so validating an already padded key again
        ' yields the same key.
        holditem = "000000000000000000000000000001" & holditem
        vx_search = Len(holditem)
        m_GetNextPanelOrdNo.Text = Mid(holditem, vx_search - 29, 30)
        m_GetNextPanelOrdNo.Refresh()

        m_CopiesTextBox.Focus()

    End Sub

    Private Sub m_GetNextSearch_Click(sender As Object, e As EventArgs) Handles m_GetNextSearch.Click
        SetEdit()
    End Sub

    Private Sub SetEdit()

        Dim vx_holdOrdkey As String = Trim(m_GetNextPanelOrdNo.Text)
        Dim Fnd1 As Boolean = False
        Dim Fnd2 As Boolean = False
        Dim holditem As String = ""

        ' ClearBeforeFill is set on this adapter, so the Inventory table holds only the rows for
        ' this key after the fill.
        Me.InventoryTableAdapter.FillByKeyID(Me.InventoryDataSet.Inventory, _
                                             vx_holdOrdkey)

        With Me.InventoryDataSet.Inventory
            For Each InventoryRow As Object In .Rows
                ' Rows are late-bound Objects, so the column names are resolved at run time. Each
                ' match gets the current copy count in c_eoq; the copies box caps input at two
                ' digits, so the count is at most 99.
                If InventoryRow.c_keyid = vx_holdOrdkey Then
                    Fnd1 = True
                    InventoryRow.c_eoq = vp_ItemCopies.ToString("N0")
                    holditem = InventoryRow.c_itemno
                End If
            Next
        End With

        ' A key already in the running list is ignored without a message. The first entry's copy
        ' count is kept, and the total does not change.
        With InventoryDataSetClone.Tables("Inventory")
            For Each row As Object In .Rows
                If (row.c_keyid = vx_holdOrdkey) Then
                    Fnd2 = True
                    Exit For
                End If
            Next
        End With

        If Fnd2 = True Then
            'This inventory item is already in the array dataset - exit
            m_GetNextSearch.Enabled = False
            m_GetNextPanelOrdNo.Text = ""
            m_GetNextPanelOrdNo.Focus()
            Exit Sub
        ElseIf Fnd1 = True Then
            'This inventory item has been added to the array dataset
            Dim vx_numRunItems As Short = 0
            ' Starts from 0, so this is just the current copy count.
            vx_numRunItems = vx_numRunItems + vp_ItemCopies
            Dim vx_tempItems As String = vx_numRunItems.ToString("N0")
            ' Appends the rows just filled, including their stamped c_eoq, to the running list
            ' that Build reads.
            InventoryDataSetClone.Tables("Inventory").Merge(Me.InventoryDataSet.Inventory)
            ListBox1.Items.Add(Trim(holditem) & " - " & vx_tempItems)
            ' Example: entering one item with 3 copies and another with 5 shows "item - 3" and
            ' "item - 5", and the total becomes 8.
            vp_TotRunItems = vp_TotRunItems + vx_numRunItems
            vx_tempItems = vp_TotRunItems.ToString("N0")
            m_RunningTotText.Text = "Total Labels: " & Trim(vx_tempItems)

            m_GetNextSearch.Enabled = False
            m_GetNextPanelOrdNo.Text = ""
            m_GetNextPanelOrdNo.Focus()
            Return
        Else

            CallOrdList()

        End If

    End Sub

    Private Sub CallOrdList()

        ' The message text and icon go into shared variables that p_GetOkOnly reads when it shows
        ' the prompt.
        v_Msg = "Item Number Entered is NOT Found... Please Try Again..."
        v_MsgIcon = 3
        p_GetOkOnly()

        m_GetNextSearch.Enabled = False                    'SEARCH
        m_GetNextPanelOrdNo.Text = ""            'ENTER NEXT INV NUM
        m_GetNextPanelOrdNo.Focus()

    End Sub

    ''' <summary>
    ''' Clears the list, the total and the accumulated rows, so a Build after this produces no label
    ''' lines. The copies box is left as it is.
    ''' </summary>
    Private Sub m_GetReSet_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles m_GetReSet.Click
        m_RunningTotText.Text = "Total Labels: 00"
        vp_TotRunItems = 0
        ListBox1.Items.Clear()
        InventoryDataSetClone.Clear()
    End Sub

    Private Sub Form_Shown(sender As Object, e As EventArgs) Handles MyBase.Shown
        ' Load has already unchecked and disabled the box, and hiding it here means Build keeps
        ' its flag at "Noo".
        m_PrtOrderLabelCk.Visible = False
    End Sub

    Private Sub AnyPrintCmd_Click(sender As Object, e As EventArgs) Handles CmdBuild.Click

        Dim vx_holdButton As String = CType(sender, Button).Name
        m_Working.Text = "Loading " & Trim(FormHeader.Text) & "..."
        m_Working.Refresh()

        Dim vx_prtLabel As String = "Noo"
        If m_PrtOrderLabelCk.CheckState = CheckState.Checked Then
            vx_prtLabel = "Yes"
        End If

        'DOING A COPY OF THE PICK LIST
        OrdersDataSetClone.Clear()

        ' Empties the working Details table so it holds only the rows generated by this build.
        Me.OrdersDataSet.Clear()
        Dim re As DataRow
        ' One new row is created per label; after each Add, a fresh row replaces it for the next
        ' label.
        re = Me.OrdersDataSet.Details.NewRow()
        Dim d As DataTable
        d = Me.OrdersDataSet.Details

        Dim temp_eoq As Short = 0
        Dim temp_keyid As String = ""
        Dim i As Short = 0
        Dim vx_pos1 As Short = 0
        Dim vx_itemKeyID As String = ""

        With InventoryDataSetClone.Tables("Inventory")

            For Each row As Object In .Rows

                ' If c_eoq does not parse, TryParse sets the count to 0 and the inner loop adds
                ' nothing for that item.
                Short.TryParse(row.c_eoq, temp_eoq)

                For iter As Short = 1 To temp_eoq Step 1

                    ' The counter runs across all items, so keys are sequential for the whole
                    ' batch. For example, i = 1 gives "000001", Mid takes 5 characters from
                    ' position 2, and the key is "ITEMLAB00001".
                    i += 1
                    temp_keyid = CStr(i)
                    temp_keyid = "00000" & Trim(temp_keyid)
                    vx_pos1 = Len(Trim(temp_keyid))
                    vx_itemKeyID = "ITEMLAB" & Mid(temp_keyid, vx_pos1 - 4, 5)

                    ' Only the item number and description come from inventory; every other column
                    ' gets a fixed placeholder value.
                    re.Item("c_keyid") = vx_itemKeyID
                    re.Item("c_invno") = "12345678"
                    re.Item("c_warehouse") = "001"
                    re.Item("c_custno") = "123456"
                    re.Item("c_shipno") = "123456"
                    re.Item("c_itemno") = row.c_itemno
                    re.Item("c_descrip") = row.c_descrip
                    re.Item("c_qtyord") = "0.00"
                    re.Item("c_qtyship") = "0.00"
                    re.Item("c_qtyback") = "0.00"
                    re.Item("c_chopsize") = "na"
                    re.Item("c_aloc") = "0.00"
                    re.Item("c_aloc2") = "0.00"
                    re.Item("c_aloc3") = "0.00"
                    re.Item("c_location") = "na"
                    re.Item("c_usage") = "0.00"
                    re.Item("c_ship") = True
                    re.Item("c_footage") = "0.00"
                    re.Item("c_footage2") = "0.00"
                    re.Item("c_discamt") = "0.00"
                    re.Item("c_disc") = "0.0000"
                    re.Item("c_uom") = "na"
                    re.Item("c_class") = "na"
                    re.Item("c_type") = "na"
                    re.Item("c_typesale") = "na"
                    re.Item("c_typeorder") = "O"
                    re.Item("c_statcode") = "O"
                    re.Item("c_left1") = "0"
                    re.Item("c_left2") = "0"
                    re.Item("c_left3") = "0"
                    re.Item("c_right1") = "0"
                    re.Item("c_right2") = "0"
                    re.Item("c_right3") = "0"
                    re.Item("c_runitprice") = "0.00"
                    re.Item("c_funitprice") = "0.00"
                    re.Item("c_totprice") = "0.00"
                    re.Item("c_subtotal") = "0.00"
                    re.Item("c_sltax") = "0.00"
                    re.Item("c_totsale") = "0.00"
                    re.Item("c_salestax") = False
                    re.Item("c_sttax") = "0.00"
                    re.Item("c_cttax") = "0.00"
                    re.Item("c_cytax") = "0.00"
                    re.Item("c_taxable") = "0.00"
                    re.Item("c_wholesale") = "0.00"
                    re.Item("c_dterequire") = Date.Now
                    re.Item("c_discdep") = "na"
                    re.Item("c_comt1") = "na"
                    re.Item("c_comt2") = "na"
                    re.Item("c_comt3") = "na"
                    re.Item("c_shipfrom") = "na"
                    re.Item("c_cost") = "0.00"
                    re.Item("c_discounton") = False
                    re.Item("c_discid1") = "n"
                    re.Item("c_discid2") = "n"
                    re.Item("c_discid3") = "na"
                    re.Item("c_discid4") = "n"
                    re.Item("c_discid5") = False
                    re.Item("c_discid6") = "n"
                    re.Item("c_aprice1") = "0.00"
                    re.Item("c_aprice2") = "0.00"
                    re.Item("c_aprice3") = "0.00"
                    re.Item("c_aprice4") = "0.00"
                    re.Item("c_aprice5") = "0.00"
                    re.Item("c_aqty1") = "0"
                    re.Item("c_aqty2") = "0"
                    re.Item("c_aqty3") = "0"
                    re.Item("c_aqty4") = "0"
                    re.Item("c_aqty5") = "0"
                    re.Item("c_altqty") = "0"
                    re.Item("c_altid") = "n"
                    re.Item("c_outsidecut") = False
                    re.Item("c_sortlock") = False
                    re.Item("c_sortkey") = "na"
                    re.Item("c_itemkey") = "na"
                    re.Item("c_done") = False
                    re.Item("c_addon") = "n"
                    re.Item("c_invtkeyid") = "12345"
                    re.Item("c_dteship") = Date.Now
                    re.Item("c_done2") = False
                    re.Item("c_spare1") = "na"
                    re.Item("c_spare2") = False
                    re.Item("c_spare3") = "0.00"
                    re.Item("c_spare4") = "0"
                    d.Rows.Add(re)
                    re = Me.OrdersDataSet.Details.NewRow
                Next

            Next

        End With

        ' These rows, merged into the cleared clone, are what the print form receives.
        OrdersDataSetClone.Tables("Details").Merge(Me.OrdersDataSet.Details)

        ' The dialog is modal, and Using disposes it once it closes, before the status text is
        ' cleared.
        Using f As PrintItemLabels = New PrintItemLabels
            f.ReceiveVars(vp_ReportType, OrdersDataSetClone, vx_prtLabel)
            f.TopLevel = True
            f.ShowDialog()
        End Using

        m_Working.Text = ""

    End Sub

    Private Sub m_CopiesTextBox_Validated(sender As Object, e As EventArgs) Handles m_CopiesTextBox.Validated

        Dim vx_data As Short = 0
        ' Blank, non-numeric, zero or negative input becomes 1. The box limits input to two
        ' characters, so the count ranges from 1 to 99.
        Short.TryParse(m_CopiesTextBox.Text, vx_data)
        If vx_data <= 0 Then vx_data = 1
        vp_ItemCopies = vx_data
        m_CopiesTextBox.Text = vp_ItemCopies.ToString("N0")
        ' Search is enabled only here, so every search follows a validated copy count.
        m_GetNextSearch.Enabled = True
        m_GetNextSearch.Focus()

    End Sub

End Class
