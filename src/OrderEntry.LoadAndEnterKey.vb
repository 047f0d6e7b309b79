Partial Public Class OrderEntry
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs once when the form opens. It exits early if a background load is flagged, then fills
    ''' the system lookup tables, works out the period dates from the warehouse close date, and only
    ''' then sets up the tabs and starts the order table load.
    ''' </summary>
    Private Sub OrderEntry_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Declared as Object, so c_sysid and c_lstcldate on each warehouse row are resolved by
        ' late binding at run time.
        Dim c_row As Object

        ' Only slot 1 of v_cThreadRunning is checked. When it is set, the user sees
        ' v_ThreadRunMessage with icon 1 and the form closes before any table is filled.
        If DeclareSystemVar.v_cThreadRunning(1) Then
            DeclareSystemVar.v_Msg = DeclareSystemVar.v_ThreadRunMessage
            DeclareSystemVar.v_MsgIcon = 1
            Main.p_GetOkOnly()
            Me.Close()
            ' Close does not end this handler, so Exit Sub is what stops the fills and the period
            ' calculation from running on a closing form.
            Exit Sub
        End If

        Main.p_ProGressBar(True, "Retrieving System Data...", 1)
        ' These fills must finish before the warehouse scan below, because that scan reads the
        ' rows WarehouseTableAdapter loads into SystemDataSet.Warehouse.
        LookUp1TableAdapter.Fill(Me.SystemDataSet.LookUp1)
        TermsTableAdapter.Fill(Me.SystemDataSet.Terms)
        SelOptionsTableAdapter.Fill(Me.SystemDataSet.SelOptions)
        ' Only LookUp2 rows for level "1" are loaded, not the whole table.
        LookUp2TableAdapter.FillByLevelID(Me.SystemDataSet.LookUp2, "1")
        WarehouseTableAdapter.Fill(Me.SystemDataSet.Warehouse)

        With Me.SystemDataSet.Warehouse
            For Each c_row In .Rows
                ' The first row whose c_sysid is "001" supplies the last close date, and the scan
                ' stops there. If no row matches, both period variables keep whatever values they
                ' already held.
                If c_row.c_sysid = "001" Then
                    vp_NextPeriodDate = Main.f_ReturnFilterDateTimes(False, c_row.c_lstcldate)
                    ' vp_LastPeriodDate stays at the close date. Only vp_NextPeriodDate is
                    ' advanced below.
                    vp_LastPeriodDate = Main.f_ReturnFilterDateTimes(False, c_row.c_lstcldate)
                    Exit For
                End If
            Next
        End With
        ' The search starts on the day after the last close.
        vp_NextPeriodDate = vp_NextPeriodDate.AddDays(1)
        ' Both strings begin as the period start of that same day. The Do Until therefore runs its
        ' body at least once, and v_ClosingFiscalPeriodStartDate stays fixed as the period being
        ' looked for.
        Dim v_ClosingFiscalPeriodStartDate As String = Main.f_ReturnPeriodNSD(vp_NextPeriodDate)
        Dim v_NextFiscalPeriodStartDate As String = Main.f_ReturnPeriodNSD(vp_NextPeriodDate)
        ' The loop walks forward one day at a time until f_ReturnPeriodNSD gives a different start
        ' value, then steps back one day, so vp_NextPeriodDate ends on the last day of that
        ' period. Example: if the period holding the day after close spans days D to D+27, the
        ' loop reaches D+28, sees a new start value, sets the date back to D+27 and exits.
        Do Until v_ClosingFiscalPeriodStartDate <> v_NextFiscalPeriodStartDate
            vp_NextPeriodDate = vp_NextPeriodDate.AddDays(1)
            v_NextFiscalPeriodStartDate = Main.f_ReturnPeriodNSD(vp_NextPeriodDate)
            If v_ClosingFiscalPeriodStartDate <> v_NextFiscalPeriodStartDate Then
                vp_NextPeriodDate = vp_NextPeriodDate.AddDays(-1)
            End If
        Loop

        ' The progress bar is hidden only after all fills and the period search are done.
        DeclareSystemVar.v_WorkProGressBar.Hide()
        SetActiveTabsOff()
        LoadTabValues()
        ' DataSet.Clone copies the schema of OrdersDataSet but no rows, so OrdersDataSetClone
        ' starts as an empty copy of the same tables.
        OrdersDataSetClone = Me.OrdersDataSet.Clone()
        OrdersDataSetClone.Clear()
        ' m_DataTablesUpd is set immediately before TrdLoadTables is called, so it holds this
        ' value when the order table load starts.
        m_DataTablesUpd = "123456789012TL"
        TrdLoadTables()

    End Sub

    ''' <summary>
    ''' Shared KeyPress handler that turns Enter into a move to the next field. A control gets this
    ''' behavior only if it is listed in this Handles clause, so new entry fields must be added
    ''' here.
    ''' </summary>
    Private Sub AnyText_EnterKey(ByVal sender As Object, ByVal e As KeyPressEventArgs) Handles C_termsComboBox.KeyPress, _
    C_mapcodeTextBox.KeyPress, C_deptcodeTextBox.KeyPress, _
    C_taxcodeTextBox.KeyPress, C_terrcodeTextBox.KeyPress, C_ponumTextBox.KeyPress, _
    C_routeTextBox.KeyPress, C_shipviaComboBox.KeyPress, C_colamtTextBox.KeyPress, C_comt1TextBox.KeyPress, C_comt2TextBox.KeyPress, C_comt3TextBox.KeyPress, _
    C_ups1TextBox.KeyPress, C_ups2TextBox.KeyPress, C_ups3TextBox.KeyPress, C_ups4TextBox.KeyPress, C_ups5TextBox.KeyPress, _
    DetailC_descripTextBox.KeyPress, DetailC_typesaleComboBox.KeyPress, DetailC_comt1TextBox.KeyPress, DetailC_comt2TextBox.KeyPress, DetailC_comt3TextBox.KeyPress, DetailC_qtyordTextBox.KeyPress, DetailC_funitpriceTextBox.KeyPress, _
    DetailC_discTextBox.KeyPress, DetailC_left3TextBox.KeyPress, DetailC_left2TextBox.KeyPress, DetailC_left1TextBox.KeyPress, _
    DetailC_right3TextBox.KeyPress, DetailC_right2TextBox.KeyPress, DetailC_right1TextBox.KeyPress, _
    CashC_noteTextBox.KeyPress, CashC_refnoTextBox.KeyPress, CashC_amtpaidTextBox.KeyPress, CashC_typeComboBox.KeyPress, m_TypeIDFilter.KeyPress, _
    C_DistamtpaidTextBox.KeyPress, C_DistdiscamtTextBox.KeyPress, _
    m_CutLeft3.KeyPress, m_CutLeft2.KeyPress, m_CutLeft1.KeyPress, m_CutTop3.KeyPress, m_CutTop2.KeyPress, m_CutTop1.KeyPress, _
    m_CutRight3.KeyPress, m_CutRight2.KeyPress, m_CutRight1.KeyPress, m_CutBot3.KeyPress, m_CutBot2.KeyPress, m_CutBot1.KeyPress, _
    C_orderfromTextBox.KeyPress
        ' Chr(13) is the carriage return that the Enter key produces.
        If e.KeyChar = Chr(13) Then
            ' Marking the key handled stops the control from processing the Enter character
            ' itself.
            e.Handled = True
            ' Passes the SendKeys-style "{TAB}" string to Main.SendTabKey. Moving focus then
            ' depends on that routine.
            Call Main.SendTabKey("{TAB}")
        End If
    End Sub

End Class
