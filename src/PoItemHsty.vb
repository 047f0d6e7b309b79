''' <summary>
''' Lists purchase-order and transfer detail lines for one item and warehouse, with each line's
''' status and received quantity. ReceiveVars must set the item key and warehouse before the form
''' loads, because Load reads them. Load fills the Details table, LoadMaster derives each row's
''' status code, status text and received quantity, and SetFilter narrows the grid by date range,
''' direction and search key. Refresh repeats the load and reapplies the filter. vp_HasLoaded stays
''' False until loading ends, so control events raised during setup do not run SetFilter early.
''' </summary>
Public Class PoItemHsty

    '    List Purchase Order Status by Item Number

    ' Declare Variables
    Dim vp_AllowSaveAll As Boolean = False
    Dim vp_HasLoaded As Boolean = False
    Dim vp_InputHasChgCell As Boolean = True           ' BeginEdit - If Data Has Changed on Row Variable
    ''' <summary>
    ''' The value "All" makes LoadAllData fill by post date instead of by item.
    ''' </summary>
    Dim vp_ItemKeyNo As String = ""
    Dim vp_WarehouseID As String = ""
    Dim vp_GLprogCode As String = "7"
    Dim vp_FromDate As Date = DateTime.Now

    ''' <summary>
    ''' Only copies the two values into fields; neither argument is changed.
    ''' </summary>
    Public Sub ReceiveVars(ByRef cItemNo As String, ByRef cWarehouse As String)

        vp_ItemKeyNo = cItemNo
        vp_WarehouseID = cWarehouse

    End Sub

    ''' <summary>
    ''' The From date is set before LoadAllData because it supplies vp_FromDate. The To date and
    ''' checkbox are set afterwards but before SetFilter. Opened today, the default range runs from
    ''' 90 days back to 30 days ahead.
    ''' </summary>
    Private Sub HostWIP_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        p_GridCopyKeys(DetailsDataGridView)

        ' Set up Dates (Value: Mono's picker parses Text only in its own display format)
        m_From_DateTimePicker.Value = DateTime.Now.AddDays(-90)
        m_ItemNoRadio.Checked = True
        m_OrderNoRadio.Checked = False
        LoadAllData()
        vp_AllowSaveAll = False
        m_ReceiptsINCheckBox.CheckState = CheckState.Checked
        m_To_DateTimePicker.Value = DateTime.Now.AddDays(30)
        SetFilter()
        vp_HasLoaded = True

    End Sub

    Private Sub LoadAllData()

        Main.p_ProGressBar(True, "Retrieving Item Receipts History Detail Data...", 3)
        vp_FromDate = Main.f_ReturnFilterDateTimes(True, m_From_DateTimePicker.Value)
        Me.InventoryDataSet.Details.Clear()

        If vp_ItemKeyNo = "All" Then
            Me.DetailsTableAdapter.FillByPostDate(Me.InventoryDataSet.Details, vp_FromDate)
        Else
            ' No date limit applies to this fill, so an item's full history is loaded and the date
            ' range is applied only by SetFilter.
            Me.DetailsTableAdapter.FillBySubItemNo(Me.InventoryDataSet.Details, vp_ItemKeyNo)
        End If

        Main.p_ProGressBar(False, "Retrieving Order Detail Items Detail Data...", 0)
        LoadMaster()
        Main.p_ProGressBar(False, "Finalizing Load...", 0)
        v_WorkProGressBar.Hide()

    End Sub

    Private Sub CmdRefresh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdRefresh.Click

        Try
            vp_HasLoaded = False
            LoadAllData()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
            v_WorkProGressBar.Hide()
        End Try
        SetFilter()
        vp_AllowSaveAll = False
        vp_HasLoaded = True

    End Sub

    Private Sub LoadMaster()

        ' Each row gets a status code from vp_WarehouseID. It is "R" when the trimmed ship-to
        ' equals the warehouse, "S" when the ship-from equals it and the ship-to differs, and "N"
        ' otherwise. With warehouse "01", ship-to "01 " gives R, and ship-from "01" with ship-to
        ' "02" gives S. The filter only matches R or S, so N rows never show.
        For Each myrow In Me.InventoryDataSet.Details.Rows
            myrow.c_discdep = "NONE"
            myrow.c_statcode = "N"
            If Trim(myrow.c_shipno) = vp_WarehouseID Then
                myrow.c_statcode = "R"
            End If
            If myrow.c_warehouse = vp_WarehouseID And Trim(myrow.c_shipno) <> vp_WarehouseID Then
                myrow.c_statcode = "S"
            End If
            myrow.c_class = "Waiting"
            ' Completed lines show the shipped quantity as received, except "MT" lines shipped
            ' from this warehouse, which show 0. Open lines show 0 and read "In Transit" once
            ' c_done is set.
            If myrow.c_done2 = True Then
                myrow.c_class = "Completed"
                myrow.c_qtyback = myrow.c_qtyship          ' Show Received Qty in "Received Qty Column"
                If myrow.c_warehouse = vp_WarehouseID And Trim(myrow.c_typesale) = "MT" Then
                    myrow.c_qtyback = "0.00"               ' If Receiver of Shipment, Don't Show Qty
                End If
            Else
                myrow.c_qtyback = "0.00"                   ' Set Received Qty in "Received Qty Column"
                myrow.c_class = "Waiting"
                If myrow.c_done Then
                    myrow.c_class = "In Transit"
                End If
            End If
        Next

    End Sub

    Private Sub SetFilter()

        ' Set Filter using Date Controls Range

        Dim vp_From_DteTime As Date
        Dim vp_To_DteTime As Date
        Dim cStatCode As String
        Dim cFilterKey As String
        Dim cFilter As String

        vp_From_DteTime = Main.f_ReturnFilterDateTimes(True, m_From_DateTimePicker.Value)
        vp_To_DteTime = Main.f_ReturnFilterDateTimes(False, m_To_DateTimePicker.Value)

        ' Unchecked shows shipments out (S), and checked shows receipts in (R).
        cStatCode = "S"
        If m_ReceiptsINCheckBox.CheckState = CheckState.Checked Then
            cStatCode = "R"
        End If

        ' Single quotes are doubled so the key stays inside the quoted filter literal, [ ] and a
        ' * or % after the first character are bracketed so they match literally, and the
        ' trailing % makes it a prefix match. For example, AB'C becomes AB''C%.
        cFilterKey = EscapeLikeText(Trim(m_FilterKey.Text)).Replace("'", "''") & "%"
        cFilter = ""

        cFilter = "(c_statcode LIKE '" & cStatCode & "' AND c_dteship >= '" & vp_From_DteTime & "' AND c_dteship <= '" & vp_To_DteTime & "')"
        ' The key clause is added only when the search text is not blank and a radio is checked;
        ' otherwise only the code and date range apply.
        If Trim(m_FilterKey.Text) <> "" Then
            If m_ItemNoRadio.Checked = True Then
                cFilter = "(c_statcode LIKE '" & cStatCode & "' AND c_itemno LIKE '" & cFilterKey & "' AND c_dteship >= '" &
                           vp_From_DteTime & "' AND c_dteship <= '" & vp_To_DteTime & "')"
            End If
            If m_OrderNoRadio.Checked = True Then
                cFilter = "(c_statcode LIKE '" & cStatCode & "' AND c_invno LIKE '" & cFilterKey & "' AND c_dteship >= '" &
                           vp_From_DteTime & "' AND c_dteship <= '" & vp_To_DteTime & "')"
            End If
        End If

        DetailsBindingSource.Filter = cFilter

    End Sub

    ''' <summary>
    ''' Each click clears the other radio by hand, then reapplies the filter. Clicks before loading
    ''' finishes are ignored.
    ''' </summary>
    Private Sub AnyRadio_Click(sender As Object, e As EventArgs) Handles m_OrderNoRadio.Click, m_ItemNoRadio.Click
        If vp_HasLoaded = False Then Exit Sub
        Dim cBtnName As String = CType(sender, RadioButton).Name
        If cBtnName.StartsWith("m_ItemNoRadio") Then
            m_OrderNoRadio.Checked = False
        End If
        If cBtnName.StartsWith("m_OrderNoRadio") Then
            m_ItemNoRadio.Checked = False
        End If
        SetFilter()
    End Sub

    Private Sub m_FilterKey_TextChanged(sender As Object, e As EventArgs) Handles m_FilterKey.TextChanged

        If vp_HasLoaded = False Then Exit Sub
        SetFilter()

    End Sub

    Private Sub OrderEntry_Shown(sender As Object, e As EventArgs) Handles Me.Shown

        C_invnoTextBox.Visible = False
        C_companyTextBox.Visible = False
        C_routeTextBox.Visible = False
        C_shipviaTextBox.Visible = False
        ItemC_keyidTextBox.Visible = False
        ItemC_dtelstpoTextBox.Visible = False
        ItemC_onhandTextBox.Visible = False
        ItemC_onorderTextBox.Visible = False

    End Sub

    ''' <summary>
    ''' The form asks for confirmation only when vp_AllowSaveAll is True, and a No answer cancels
    ''' closing.
    ''' </summary>
    Private Sub All_FormClosing(ByVal sender As Object, ByVal e As FormClosingEventArgs) Handles Me.FormClosing

        If vp_AllowSaveAll = True Then
            v_Msg = v_ExitMessage
            v_MsgIcon = 2
            Main.p_GetYesNo()
            If v_ans = "No" Then
                e.Cancel = True
            End If
        End If

    End Sub

    Private Sub CmdSetFilter_Click(sender As Object, e As EventArgs) Handles CmdSetFilter.Click

        SetFilter()

    End Sub

    Private Sub m_OnlyShippingCheckBox_Click(sender As Object, e As EventArgs) Handles m_ReceiptsINCheckBox.Click

        If vp_HasLoaded = False Then Exit Sub
        SetFilter()

    End Sub

End Class
