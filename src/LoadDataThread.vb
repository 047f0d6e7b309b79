Imports System.ComponentModel
Imports System.Data.SqlClient
Imports System.Threading
Imports System.ComponentModel.Component
Public Class LoadDataThread
    Inherits Component

#Region " LoadDataThread Variables Declaration & Instantiation "

    ''' <summary>
    ''' Thread created by each WhatThread call that matches a screen name; the previous reference is
    ''' simply overwritten. Every loader shares the private DataSets, the step switches and the
    ''' clone fields below. A new call should therefore wait until the running load has raised its
    ''' complete, cancel or error event; otherwise two threads would fill and clear the same tables.
    ''' </summary>
    Public t_WorkerThread As Thread
    ''' <summary>
    ''' Trimmed screen name from the last WhatThread call. It is used only in progress text, so
    ''' "Customer" produces "Loading Customer ShipTo Data....". The Select Case in WhatThread
    ''' matches the untrimmed argument instead of this field.
    ''' </summary>
    Public t_ThisForm As String = "Default"
    ''' <summary>
    ''' Receiving DataSets passed to LoadDataSetComplete. WhatThread creates them with Clone, which
    ''' copies a typed DataSet's schema but no rows, so loaders can address tables by name. They are
    ''' public and outlive a call: a call whose mode builds no new clone reuses the earlier object.
    ''' Loaders clear each table before merging into it, but tables a loader does not touch keep
    ''' their old rows.
    ''' </summary>
    Public t_DataSetClone1 As DataSet
    ''' <summary>
    ''' Second receiving DataSet. For most screens it is a schema copy of OrdersDataSet, but for
    ''' ApGlLoads it copies InventoryDataSet. The tables it holds therefore depend on which screen
    ''' started the load.
    ''' </summary>
    Public t_DataSetClone2 As DataSet
    ''' <summary>
    ''' Third receiving DataSet. Only OrderEntry, CloseGL and BusStatus create it, and for all three
    ''' it is an InventoryDataSet schema copy.
    ''' </summary>
    Public t_DataSetClone3 As DataSet
    ''' <summary>
    ''' No case in WhatThread assigns this field, so the completion event passes Nothing here unless
    ''' code outside the class has set it.
    ''' </summary>
    Public t_DataSetClone4 As DataSet

    ''' <summary>
    ''' Switches for a loader's numbered steps. WhatThread resets all of them to True, then clears
    ''' each one whose argument trims to "na", so a step runs unless it is switched off explicitly.
    ''' The number means something different in each loader: step 1 is Inventory in LoadInventory
    ''' but Billing in LoadCustomer.
    ''' </summary>
    Private t_DataTable1 As Boolean = True
    Private t_DataTable2 As Boolean = True
    Private t_DataTable3 As Boolean = True
    Private t_DataTable4 As Boolean = True
    Private t_DataTable5 As Boolean = True
    Private t_DataTable6 As Boolean = True
    Private t_DataTable7 As Boolean = True
    Private t_DataTable8 As Boolean = True
    Private t_DataTable9 As Boolean = True
    Private t_DataTable10 As Boolean = True
    Private t_DataTable11 As Boolean = True
    ''' <summary>
    ''' Set to False on every call whatever the argument is. The twelfth WhatThread argument is used
    ''' as the clone mode instead, and no loader reads this flag.
    ''' </summary>
    Private t_DataTable12 As Boolean = True
    ''' <summary>
    ''' Day offset added to the current time in LoadPayment. The value -120 puts the cutoff for the
    ''' posted-date queries 120 days before the moment the worker thread starts.
    ''' </summary>
    Private t_VoidDaysOld As Int16 = -120

    '** Customer
    Private t_CustomerDataSet As New CustomerDataSet
    ''' <summary>
    ''' Customer adapters. Each loader fills the private typed table through one of these, copies
    ''' the rows into a clone, then empties the private table. The private DataSet is thus only a
    ''' staging area, and it is empty between steps.
    ''' </summary>
    Private t_BillingTableAdapter As New CustomerDataSetTableAdapters.BillingTableAdapter
    Private t_ShipToTableAdapter As New CustomerDataSetTableAdapters.ShipToTableAdapter
    Private t_DiscountTableAdapter As New CustomerDataSetTableAdapters.DiscountTableAdapter
    Private t_CreditCardTableAdapter As New CustomerDataSetTableAdapters.CreditCardTableAdapter
    Private t_HistoryTableAdapter As New CustomerDataSetTableAdapters.HistoryTableAdapter
    Private t_SalesCallTranTableAdapter As New CustomerDataSetTableAdapters.SalesCallTranTableAdapter
    Private t_SubCustListTableAdapter As New CustomerDataSetTableAdapters.SubCustListTableAdapter

    '** Orders
    Private t_OrdersDataSet As New OrdersDataSet
    ''' <summary>
    ''' Orders adapters. LoadInventory step 4 also uses Details and DetailKit, writing them into
    ''' t_DataSetClone2; WhatThread builds that slot from OrdersDataSet only in Inventory "Sub"
    ''' mode.
    ''' </summary>
    Private t_DetailKitTableAdapter As New OrdersDataSetTableAdapters.DetailKitTableAdapter
    Private t_DetailsTableAdapter As New OrdersDataSetTableAdapters.DetailsTableAdapter
    Private t_DistributionTableAdapter As New OrdersDataSetTableAdapters.DistributionTableAdapter
    Private t_InvoiceTableAdapter As New OrdersDataSetTableAdapters.InvoiceTableAdapter
    Private t_MasterTableAdapter As New OrdersDataSetTableAdapters.MasterTableAdapter
    Private t_PaymentTableAdapter As New OrdersDataSetTableAdapters.PaymentTableAdapter
    Private t_LostSalesTableAdapter As New OrdersDataSetTableAdapters.LostSalesTableAdapter
    ''' <summary>
    ''' The temporary payment and distribution tables are filled per warehouse prefix, in
    ''' LoadPayment steps 8 and 9 only.
    ''' </summary>
    Private t_TempPaymentTableAdapter As New OrdersDataSetTableAdapters.TempPaymentTableAdapter
    Private t_TempDistributionTableAdapter As New OrdersDataSetTableAdapters.TempDistributionTableAdapter

    '** Inventory
    Private t_InventoryDataSet As New InventoryDataSet
    ''' <summary>
    ''' Inventory adapters. The po-prefixed adapters fill InventoryDataSet's own Master and Details
    ''' tables, which are separate from the Orders tables with the same names. So "Master" in
    ''' PoOrderEntry's slot 1 and "Master" in OrderEntry's slot 2 are different tables.
    ''' </summary>
    Private t_AdjustTableAdapter As New InventoryDataSetTableAdapters.AdjustTableAdapter
    Private t_BomKitTableAdapter As New InventoryDataSetTableAdapters.BomKitTableAdapter
    Private t_InventoryTableAdapter As New InventoryDataSetTableAdapters.InventoryTableAdapter
    Private t_poMasterTableAdapter As New InventoryDataSetTableAdapters.MasterTableAdapter
    Private t_poDetailsTableAdapter As New InventoryDataSetTableAdapters.DetailsTableAdapter
    Private t_VendorTableAdapter As New InventoryDataSetTableAdapters.VendorTableAdapter
    Private t_SubInvtListTableAdapter As New InventoryDataSetTableAdapters.SubInvtListTableAdapter

    '** General
    Private t_GeneralDataSet As New GeneralDataSet
    ''' <summary>
    ''' Ledger and payables adapters, used by LoadGenData and LoadBusStatus. Their rows always go
    ''' into a GeneralDataSet clone in slot 1.
    ''' </summary>
    Private t_AccountsTableAdapter As New GeneralDataSetTableAdapters.AccountsTableAdapter
    Private t_apDistributionTableAdapter As New GeneralDataSetTableAdapters.apDistributionTableAdapter
    Private t_apMasterTableAdapter As New GeneralDataSetTableAdapters.apMasterTableAdapter
    Private t_apRegisterTableAdapter As New GeneralDataSetTableAdapters.apRegisterTableAdapter
    Private t_GLsystemTableAdapter As New GeneralDataSetTableAdapters.GLsystemTableAdapter
    Private t_JournalTableAdapter As New GeneralDataSetTableAdapters.JournalTableAdapter
    Private t_LinkCodesTableAdapter As New GeneralDataSetTableAdapters.LinkCodesTableAdapter
    Private t_apDetailsTableAdapter As New GeneralDataSetTableAdapters.apDetailsTableAdapter

    '** System
    Private t_SystemDataSet As New SystemDataSet
    Private t_TermsTableAdapter As New SystemDataSetTableAdapters.TermsTableAdapter

#End Region

#Region " Worker Thread Events "

    ''' <summary>
    ''' Raised on the worker thread after the last enabled step, passing all four clone fields.
    ''' Handlers run on that thread, not the UI thread, so a handler that touches form controls must
    ''' marshal the call itself, for example with Control.Invoke.
    ''' </summary>
    Public Event LoadDataSetComplete(ByRef t_CloneName1 As DataSet, ByRef t_CloneName2 As DataSet, ByRef t_CloneName3 As DataSet, ByRef t_CloneName4 As DataSet)
    ''' <summary>
    ''' Raised instead of completion when any step throws. The argument is the table name that the
    ''' failing step had set, or "default" if the failure happened before any step named its table.
    ''' No later step runs after this event.
    ''' </summary>
    Public Event LoadDataSetError(ByRef t_TableName As String)
    ''' <summary>
    ''' Progress text only, raised on the worker thread before most steps. The first step of several
    ''' loaders raises no message at all.
    ''' </summary>
    Public Event UpdProgressBar(ByVal t_Title As String)
    ''' <summary>
    ''' Raised when v_CancelLoadDataSet is found True, either before the first step or at a check
    ''' between steps. The flag is never read during a Fill, so a running query always finishes
    ''' first. In several loaders there is no check after the final step, so a late cancel still
    ''' ends in completion.
    ''' </summary>
    Public Event LoadDataSetCancel()

#End Region

#Region " Worker Thread Public Routine(s) "

    ''' <summary>
    ''' Entry point, called from the UI side. It records the screen name, turns the string arguments
    ''' into step switches and builds empty clones according to the mode in the twelfth argument. It
    ''' then starts a background thread on the loader for that screen and returns at once. Results
    ''' arrive only through the events.
    ''' </summary>
    Public Sub WhatThread(ByVal ThisForm As String, ByVal tDataTable1 As String,
                          ByVal tDataTable2 As String, ByVal tDataTable3 As String,
                          ByVal tDataTable4 As String, ByVal tDataTable5 As String,
                          ByVal tDataTable6 As String, ByVal tDataTable7 As String,
                          ByVal tDataTable8 As String, ByVal tDataTable9 As String,
                          ByVal tDataTable10 As String, ByVal tDataTable11 As String,
                          ByVal tDataTable12 As String)

        ' Marks slot 1 of the shared running-flag array before anything else, even when the screen
        ' name turns out to be unknown. Nothing in this class sets it back.
        DeclareSystemVar.v_cThreadRunning(1) = True
        ' Every switch is reset first because the fields keep the previous call's values. Without
        ' this, a step switched off in an earlier call would stay off.
        t_DataTable1 = True
        t_DataTable2 = True
        t_DataTable3 = True
        t_DataTable4 = True
        t_DataTable5 = True
        t_DataTable6 = True
        t_DataTable7 = True
        t_DataTable8 = True
        t_DataTable9 = True
        t_DataTable10 = True
        t_DataTable11 = True
        t_DataTable12 = True

        t_ThisForm = Trim(ThisForm)
        ' Only the trimmed text "na" disables a step. Any other value, including an empty string
        ' or "Load", leaves it enabled. For example, "na" for arguments 1 to 3 and "x" for
        ' arguments 4 to 11 runs steps 4 to 11 only.
        If Trim(tDataTable1) = "na" Then
            t_DataTable1 = False
        End If
        If Trim(tDataTable2) = "na" Then
            t_DataTable2 = False
        End If
        If Trim(tDataTable3) = "na" Then
            t_DataTable3 = False
        End If
        If Trim(tDataTable4) = "na" Then
            t_DataTable4 = False
        End If
        If Trim(tDataTable5) = "na" Then
            t_DataTable5 = False
        End If
        If Trim(tDataTable6) = "na" Then
            t_DataTable6 = False
        End If
        If Trim(tDataTable7) = "na" Then
            t_DataTable7 = False
        End If
        If Trim(tDataTable8) = "na" Then
            t_DataTable8 = False
        End If
        If Trim(tDataTable9) = "na" Then
            t_DataTable9 = False
        End If
        If Trim(tDataTable10) = "na" Then
            t_DataTable10 = False
        End If
        If Trim(tDataTable11) = "na" Then
            t_DataTable11 = False
        End If
        ' The twelfth argument is not a switch: it is read below as a mode string, and only "Load"
        ' or "Sub" builds clones.
        t_DataTable12 = False

        ' Matches ThisForm as passed, not the trimmed copy, so " Customer" with a leading space
        ' falls to Case Else. Each case builds only the clones its loader writes to, starts the
        ' thread and returns.
        Select Case ThisForm

            ' "Load" builds only an Inventory clone in slot 1, and "Sub" only an Orders clone in
            ' slot 2, yet LoadInventory can write to both slots. A slot this call does not build
            ' keeps its earlier object. If that object is Nothing, the first step that uses it
            ' throws, and the load ends with LoadDataSetError.
            Case "Inventory"
                If Trim(tDataTable12) = "Load" Then
                    ' Clone gives a schema copy with no rows, so the Clear leaves an already empty
                    ' DataSet unchanged.
                    t_DataSetClone1 = t_InventoryDataSet.Clone
                    t_DataSetClone1.Clear()
                End If
                If Trim(tDataTable12) = "Sub" Then
                    t_DataSetClone2 = t_OrdersDataSet.Clone
                    t_DataSetClone2.Clear()
                End If

                ' Every case starts its thread the same way. The thread uses a single-threaded
                ' apartment, and IsBackground means it does not keep the process alive when the
                ' application exits. Start returns immediately, so the loader runs alongside the
                ' UI.
                t_WorkerThread = New Thread(AddressOf LoadInventory)
                t_WorkerThread.SetApartmentState(ApartmentState.STA)
                t_WorkerThread.IsBackground = True
                t_WorkerThread.Start()
                Return

            ' "Load" and "Sub" build the same Customer and Orders clones here, so the two modes
            ' behave alike for this screen. Any other mode value reuses whatever clones the fields
            ' already hold.
            Case "Customer"
                If Trim(tDataTable12) = "Load" Then
                    t_DataSetClone1 = t_CustomerDataSet.Clone
                    t_DataSetClone1.Clear()
                    t_DataSetClone2 = t_OrdersDataSet.Clone
                    t_DataSetClone2.Clear()
                End If
                If Trim(tDataTable12) = "Sub" Then
                    t_DataSetClone1 = t_CustomerDataSet.Clone
                    t_DataSetClone1.Clear()
                    t_DataSetClone2 = t_OrdersDataSet.Clone
                    t_DataSetClone2.Clear()
                End If

                t_WorkerThread = New Thread(AddressOf LoadCustomer)
                t_WorkerThread.SetApartmentState(ApartmentState.STA)
                t_WorkerThread.IsBackground = True
                t_WorkerThread.Start()
                Return

            ' Only a Customer clone is built, because LoadCustList writes solely to its Billing
            ' table.
            Case "CustList"
                If Trim(tDataTable12) = "Load" Then
                    t_DataSetClone1 = t_CustomerDataSet.Clone
                    t_DataSetClone1.Clear()
                End If

                t_WorkerThread = New Thread(AddressOf LoadCustList)
                t_WorkerThread.SetApartmentState(ApartmentState.STA)
                t_WorkerThread.IsBackground = True
                t_WorkerThread.Start()
                Return

            ' Same clone setup as Customer. LoadCustSingle narrows every query to one customer
            ' number.
            Case "CustSingle"
                If Trim(tDataTable12) = "Load" Then
                    t_DataSetClone1 = t_CustomerDataSet.Clone
                    t_DataSetClone1.Clear()
                    t_DataSetClone2 = t_OrdersDataSet.Clone
                    t_DataSetClone2.Clear()
                End If
                If Trim(tDataTable12) = "Sub" Then
                    t_DataSetClone1 = t_CustomerDataSet.Clone
                    t_DataSetClone1.Clear()
                    t_DataSetClone2 = t_OrdersDataSet.Clone
                    t_DataSetClone2.Clear()
                End If

                t_WorkerThread = New Thread(AddressOf LoadCustSingle)
                t_WorkerThread.SetApartmentState(ApartmentState.STA)
                t_WorkerThread.IsBackground = True
                t_WorkerThread.Start()
                Return

            ' LoadInqOnHand writes only the Inventory table of slot 1.
            Case "InqOnHand"
                If Trim(tDataTable12) = "Load" Then
                    t_DataSetClone1 = t_InventoryDataSet.Clone
                    t_DataSetClone1.Clear()
                End If

                t_WorkerThread = New Thread(AddressOf LoadInqOnHand)
                t_WorkerThread.SetApartmentState(ApartmentState.STA)
                t_WorkerThread.IsBackground = True
                t_WorkerThread.Start()
                Return

            ' Order entry needs three clones. Slot 1 gets Billing, ShipTo and SubCustList, slot 2
            ' gets Master, Details and DetailKit, and slot 3 gets Inventory, BomKit and
            ' SubInvtList.
            Case "OrderEntry"
                If Trim(tDataTable12) = "Load" Then
                    t_DataSetClone1 = t_CustomerDataSet.Clone
                    t_DataSetClone1.Clear()
                    t_DataSetClone2 = t_OrdersDataSet.Clone
                    t_DataSetClone2.Clear()
                    t_DataSetClone3 = t_InventoryDataSet.Clone
                    t_DataSetClone3.Clear()
                End If

                t_WorkerThread = New Thread(AddressOf LoadOrderEntry)
                t_WorkerThread.SetApartmentState(ApartmentState.STA)
                t_WorkerThread.IsBackground = True
                t_WorkerThread.Start()
                Return

            ' LoadPayment writes Billing into the Customer clone. Invoice, Payment, Distribution
            ' and the two temporary tables go into the Orders clone.
            Case "Payment"
                If Trim(tDataTable12) = "Load" Then
                    t_DataSetClone1 = t_CustomerDataSet.Clone
                    t_DataSetClone1.Clear()
                    t_DataSetClone2 = t_OrdersDataSet.Clone
                    t_DataSetClone2.Clear()
                End If

                t_WorkerThread = New Thread(AddressOf LoadPayment)
                t_WorkerThread.SetApartmentState(ApartmentState.STA)
                t_WorkerThread.IsBackground = True
                t_WorkerThread.Start()
                Return

            ' All tables this loader fills, including Master and Details, come from
            ' InventoryDataSet, so one Inventory clone in slot 1 is enough.
            Case "PoOrderEntry"
                If Trim(tDataTable12) = "Load" Then
                    t_DataSetClone1 = t_InventoryDataSet.Clone
                    t_DataSetClone1.Clear()
                End If

                t_WorkerThread = New Thread(AddressOf LoadPoOrderEntry)
                t_WorkerThread.SetApartmentState(ApartmentState.STA)
                t_WorkerThread.IsBackground = True
                t_WorkerThread.Start()
                Return

            ' Transfers uses the same single Inventory clone as PoOrderEntry.
            Case "Transfers"
                If Trim(tDataTable12) = "Load" Then
                    t_DataSetClone1 = t_InventoryDataSet.Clone
                    t_DataSetClone1.Clear()
                End If

                t_WorkerThread = New Thread(AddressOf LoadTransfers)
                t_WorkerThread.SetApartmentState(ApartmentState.STA)
                t_WorkerThread.IsBackground = True
                t_WorkerThread.Start()
                Return

            ' LoadCloseGL fills Customer, Orders and Inventory clones in slots 1 to 3.
            Case "CloseGL"
                If Trim(tDataTable12) = "Load" Then
                    t_DataSetClone1 = t_CustomerDataSet.Clone
                    t_DataSetClone1.Clear()
                    t_DataSetClone2 = t_OrdersDataSet.Clone
                    t_DataSetClone2.Clear()
                    t_DataSetClone3 = t_InventoryDataSet.Clone
                    t_DataSetClone3.Clear()
                End If

                t_WorkerThread = New Thread(AddressOf LoadCloseGL)
                t_WorkerThread.SetApartmentState(ApartmentState.STA)
                t_WorkerThread.IsBackground = True
                t_WorkerThread.Start()
                Return

            ' Here slot 1 is a GeneralDataSet clone and slot 2 an Inventory clone. A handler must
            ' read slot 2 differently for this screen than for the order screens.
            Case "ApGlLoads"
                If Trim(tDataTable12) = "Load" Then
                    t_DataSetClone1 = t_GeneralDataSet.Clone
                    t_DataSetClone1.Clear()
                    t_DataSetClone2 = t_InventoryDataSet.Clone
                    t_DataSetClone2.Clear()
                End If

                t_WorkerThread = New Thread(AddressOf LoadGenData)
                t_WorkerThread.SetApartmentState(ApartmentState.STA)
                t_WorkerThread.IsBackground = True
                t_WorkerThread.Start()
                Return

            ' LoadBusStatus uses General, Orders and Inventory clones. Its step 9 puts
            ' InventoryDataSet's Master table into slot 3.
            Case "BusStatus"
                If Trim(tDataTable12) = "Load" Then
                    t_DataSetClone1 = t_GeneralDataSet.Clone
                    t_DataSetClone1.Clear()
                    t_DataSetClone2 = t_OrdersDataSet.Clone
                    t_DataSetClone2.Clear()
                    t_DataSetClone3 = t_InventoryDataSet.Clone
                    t_DataSetClone3.Clear()
                End If

                t_WorkerThread = New Thread(AddressOf LoadBusStatus)
                t_WorkerThread.SetApartmentState(ApartmentState.STA)
                t_WorkerThread.IsBackground = True
                t_WorkerThread.Start()
                Return

            ' An unknown screen name starts no thread and raises no event, so a caller waiting for
            ' an event never receives one. The running flag set above also stays True.
            Case Else
                Return
        End Select

    End Sub

#End Region

#Region " Worker Thread Push Routine(s) "

    ''' <summary>
    ''' Loads the Inventory screen. Steps 1 to 3 fetch whole tables, and step 4 fetches order
    ''' history for one item into the Orders clone. Steps 5 and 6 restrict to the warehouse prefix,
    ''' and steps 7 and 8 to a sub-item value. Steps that write the same clone table clear it first,
    ''' so the last enabled one decides what the screen receives.
    ''' </summary>
    Private Sub LoadInventory()

        '** Load DataTables - Inventory **
        Dim t_TableName As String = "default"
        ' Checked once before the Try. A cancel here skips every step and the completion event.
        If v_CancelLoadDataSet Then
            RaiseEvent LoadDataSetCancel()

        Else
            ' Every step shares this one Try, so the first exception ends the load. t_TableName is
            ' set at the start of each step so the Catch can report which table was in progress.
            Try

                ' Step 1 raises no progress message, unlike the later steps. Every step in this
                ' file follows the same pattern. It fills the private staging table, empties the
                ' target clone table so rows from an earlier load do not survive, and copies the
                ' new rows in with Merge. It then empties the staging table so the next step
                ' starts from nothing.
                If t_DataTable1 = True Then
                    t_TableName = "Inventory"
                    t_InventoryTableAdapter.Fill(t_InventoryDataSet.Inventory)
                    ' The clone table is looked up by the same name string that later goes to the
                    ' error event. The name must exist in the clone's schema; otherwise Tables
                    ' returns Nothing and the Clear throws.
                    t_DataSetClone1.Tables(t_TableName).Clear()
                    t_DataSetClone1.Tables(t_TableName).Merge(t_InventoryDataSet.Inventory)
                    t_InventoryDataSet.Inventory.Clear()
                End If
                ' Cancellation takes effect only at checks like this one, between steps.
                If v_CancelLoadDataSet Then
                    RaiseEvent LoadDataSetCancel()
                    Exit Sub
                End If

                ' Whole BomKit table into slot 1.
                If t_DataTable2 = True Then
                    RaiseEvent UpdProgressBar("Loading " & t_ThisForm & " BOM/Kit Data....")
                    t_TableName = "BomKit"
                    t_BomKitTableAdapter.Fill(t_InventoryDataSet.BomKit)
                    t_DataSetClone1.Tables(t_TableName).Clear()
                    t_DataSetClone1.Tables(t_TableName).Merge(t_InventoryDataSet.BomKit)
                    t_InventoryDataSet.BomKit.Clear()
                End If
                If v_CancelLoadDataSet Then
                    RaiseEvent LoadDataSetCancel()
                    Exit Sub
                End If

                ' Whole Adjust table. Steps 6 and 8 later overwrite the same clone table if they
                ' are enabled.
                If t_DataTable3 = True Then
                    RaiseEvent UpdProgressBar("Loading " & t_ThisForm & " Adjustment Data....")
                    t_TableName = "Adjust"
                    t_AdjustTableAdapter.Fill(t_InventoryDataSet.Adjust)
                    t_DataSetClone1.Tables(t_TableName).Clear()
                    t_DataSetClone1.Tables(t_TableName).Merge(t_InventoryDataSet.Adjust)
                    t_InventoryDataSet.Adjust.Clear()
                End If
                If v_CancelLoadDataSet Then
                    RaiseEvent LoadDataSetCancel()
                    Exit Sub
                End If


                ' Step 4 reads the item value from f_ReturnValuesC(11, 1) and passes it, with the
                ' literal "P", to both item-number queries. Both results go into slot 2, which
                ' must be the Orders clone built in "Sub" mode.
                If t_DataTable4 = True Then
                    RaiseEvent UpdProgressBar("Loading " & t_ThisForm & " Detail History Data....")
                    t_TableName = "Details"
                    Dim s_Value As String = f_ReturnValuesC(11, 1)
                    t_DetailsTableAdapter.FillByItemNo(t_OrdersDataSet.Details, s_Value, "P")
                    t_DataSetClone2.Tables(t_TableName).Clear()
                    t_DataSetClone2.Tables(t_TableName).Merge(t_OrdersDataSet.Details)
                    t_OrdersDataSet.Details.Clear()

                    ' An extra check sits between the two tables of step 4. A cancel after Details
                    ' skips DetailKit, but Details is already in the clone by then.
                    If v_CancelLoadDataSet Then
                        RaiseEvent LoadDataSetCancel()
                        Exit Sub
                    End If
                    RaiseEvent UpdProgressBar("Loading " & t_ThisForm & " DetailKit History Data....")
                    t_TableName = "DetailKit"
                    t_DetailKitTableAdapter.FillByItemNo(t_OrdersDataSet.DetailKit, s_Value, "P")
                    t_DataSetClone2.Tables(t_TableName).Clear()
                    t_DataSetClone2.Tables(t_TableName).Merge(t_OrdersDataSet.DetailKit)
                    t_OrdersDataSet.DetailKit.Clear()
                End If
                If v_CancelLoadDataSet Then
                    RaiseEvent LoadDataSetCancel()
                    Exit Sub
                End If

                ' First three characters of v_CompNo, used by steps 5 and 6. Mid returns fewer
                ' characters if the string is shorter, and an empty string if it is empty; for
                ' example "ABC9" gives "ABC".
                Dim s_WareId As String = Mid(v_CompNo, 1, 3)

                ' Writes the same "Inventory" clone table as step 1 after clearing it. With steps
                ' 1 and 5 both enabled, only the warehouse rows remain.
                If t_DataTable5 = True Then
                    RaiseEvent UpdProgressBar("Loading " & t_ThisForm & " Inventory Data....")
                    t_TableName = "Inventory"
                    t_InventoryTableAdapter.FillByWarehouse(t_InventoryDataSet.Inventory, s_WareId)
                    t_DataSetClone1.Tables(t_TableName).Clear()
                    t_DataSetClone1.Tables(t_TableName).Merge(t_InventoryDataSet.Inventory)
                    t_InventoryDataSet.Inventory.Clear()
                End If
                If v_CancelLoadDataSet Then
                    RaiseEvent LoadDataSetCancel()
                    Exit Sub
                End If

                ' Writes the same "Adjust" table as step 3, overwriting it in the same way.
                If t_DataTable6 = True Then
                    RaiseEvent UpdProgressBar("Loading " & t_ThisForm & " Adjustment Data....")
                    t_TableName = "Adjust"
                    t_AdjustTableAdapter.FillByWarehouse(t_InventoryDataSet.Adjust, s_WareId)
                    t_DataSetClone1.Tables(t_TableName).Clear()
                    t_DataSetClone1.Tables(t_TableName).Merge(t_InventoryDataSet.Adjust)
                    t_InventoryDataSet.Adjust.Clear()
                End If
                If v_CancelLoadDataSet Then
                    RaiseEvent LoadDataSetCancel()
                    Exit Sub
                End If


                ' Read again from the same slot that step 4 used, this time for steps 7 and 8. The
                ' read happens even when neither step runs.
                Dim s_SubItem As String = f_ReturnValuesC(11, 1)

                ' Third writer of the clone's Inventory table. With steps 1, 5 and 7 all enabled,
                ' the screen receives only the sub-item rows.
                If t_DataTable7 = True Then
                    RaiseEvent UpdProgressBar("Loading " & t_ThisForm & " Inventory Data....")
                    t_TableName = "Inventory"
                    t_InventoryTableAdapter.FillBySubItemNo(t_InventoryDataSet.Inventory, s_SubItem)
                    t_DataSetClone1.Tables(t_TableName).Clear()
                    t_DataSetClone1.Tables(t_TableName).Merge(t_InventoryDataSet.Inventory)
                    t_InventoryDataSet.Inventory.Clear()
                End If
                If v_CancelLoadDataSet Then
                    RaiseEvent LoadDataSetCancel()
                    Exit Sub
                End If


                ' Last step of this loader. No cancel check follows it, so a cancel made during
                ' this Fill still ends with the completion event.
                If t_DataTable8 = True Then
                    RaiseEvent UpdProgressBar("Loading " & t_ThisForm & " Adjustment Data....")
                    t_TableName = "Adjust"
                    t_AdjustTableAdapter.FillBySubItemNo(t_InventoryDataSet.Adjust, s_SubItem)
                    t_DataSetClone1.Tables(t_TableName).Clear()
                    t_DataSetClone1.Tables(t_TableName).Merge(t_InventoryDataSet.Adjust)
                    t_InventoryDataSet.Adjust.Clear()
                End If

                ' Passes all four clone fields, including slots this loader did not touch; those
                ' may still hold data from an earlier load.
                RaiseEvent LoadDataSetComplete(t_DataSetClone1, t_DataSetClone2, t_DataSetClone3, t_DataSetClone4)

            Catch ex As Exception
                ' The exception object is not passed on; the handler receives only the table name.
                RaiseEvent LoadDataSetError(t_TableName)

            End Try
        End If

    End Sub

    ''' <summary>
    ''' Loads the Customer screen. Steps 1 to 4 fetch whole customer tables into slot 1, and steps 5
    ''' and 6 fetch invoices and payments for all customers into slot 2. Steps 7 to 10 fetch history
    ''' for one customer value read from f_ReturnValuesC(11, 1). History and sales calls go to slot
    ''' 1; details, kit lines and lost sales go to slot 2.
    ''' </summary>
    Private Sub LoadCustomer()

        '** Load DataTables - Customer **
        Dim t_TableName As String = "default"
        If v_CancelLoadDataSet Then
            RaiseEvent LoadDataSetCancel()

        Else
            Try
                ' Full Billing table, with no filter and no progress message.
                If t_DataTable1 = True Then
                    t_TableName = "Billing"
                    t_BillingTableAdapter.Fill(t_CustomerDataSet.Billing)
                    t_DataSetClone1.Tables(t_TableName).Clear()
                    t_DataSetClone1.Tables(t_TableName).Merge(t_CustomerDataSet.Billing)
                    t_CustomerDataSet.Billing.Clear()
                End If
                If v_CancelLoadDataSet Then
                    RaiseEvent LoadDataSetCancel()
                    Exit Sub
                End If

                ' Whole ShipTo table into the Customer clone.
                If t_DataTable2 = True Then
                    RaiseEvent UpdProgressBar("Loading " & t_ThisForm & " ShipTo Data....")
                    t_TableName = "ShipTo"
                    t_ShipToTableAdapter.Fill(t_CustomerDataSet.ShipTo)
                    t_DataSetClone1.Tables(t_TableName).Clear()
                    t_DataSetClone1.Tables(t_TableName).Merge(t_CustomerDataSet.ShipTo)
                    t_CustomerDataSet.ShipTo.Clear()
                End If
                If v_CancelLoadDataSet Then
                    RaiseEvent LoadDataSetCancel()
                    Exit Sub
                End If

                ' Whole Discount table into the Customer clone.
                If t_DataTable3 = True Then
                    RaiseEvent UpdProgressBar("Loading " & t_ThisForm & " Discount Data....")
                    t_TableName = "Discount"
                    t_DiscountTableAdapter.Fill(t_CustomerDataSet.Discount)
                    t_DataSetClone1.Tables(t_TableName).Clear()
                    t_DataSetClone1.Tables(t_TableName).Merge(t_CustomerDataSet.Discount)
                    t_CustomerDataSet.Discount.Clear()
                End If
                If v_CancelLoadDataSet Then
                    RaiseEvent LoadDataSetCancel()
                    Exit Sub
                End If

                ' Whole CreditCard table into the Customer clone.
                If t_DataTable4 = True Then
                    RaiseEvent UpdProgressBar("Loading " & t_ThisForm & " Credit Card Data....")
                    t_TableName = "CreditCard"
                    t_CreditCardTableAdapter.Fill(t_CustomerDataSet.CreditCard)
                    t_DataSetClone1.Tables(t_TableName).Clear()
                    t_DataSetClone1.Tables(t_TableName).Merge(t_CustomerDataSet.CreditCard)
                    t_CustomerDataSet.CreditCard.Clear()
                End If
                If v_CancelLoadDataSet Then
                    RaiseEvent LoadDataSetCancel()
                    Exit Sub
                End If

                ' Invoices for all customers with the literal status "P", placed in the Orders
                ' clone in slot 2.
                If t_DataTable5 = True Then
                    RaiseEvent UpdProgressBar("Loading " & t_ThisForm & " Open Invoice Data....")
                    t_TableName = "Invoice"
                    t_InvoiceTableAdapter.FillByStatCode(t_OrdersDataSet.Invoice, "P")
                    t_DataSetClone2.Tables(t_TableName).Clear()
                    t_DataSetClone2.Tables(t_TableName).Merge(t_OrdersDataSet.Invoice)
                    t_OrdersDataSet.Invoice.Clear()
                End If
                If v_CancelLoadDataSet Then
                    RaiseEvent LoadDataSetCancel()
                    Exit Sub
                End If

                ' The balance argument is passed as the string "0.00"; how it is compared depends
                ' on the adapter's query.
                If t_DataTable6 = True Then
                    RaiseEvent UpdProgressBar("Loading " & t_ThisForm & " Open Credit Data....")
                    t_TableName = "Payment"
                    t_PaymentTableAdapter.FillByOpenBal(t_OrdersDataSet.Payment, "0.00")
                    t_DataSetClone2.Tables(t_TableName).Clear()
                    t_DataSetClone2.Tables(t_TableName).Merge(t_OrdersDataSet.Payment)
                    t_OrdersDataSet.Payment.Clear()
                End If
                If v_CancelLoadDataSet Then
                    RaiseEvent LoadDataSetCancel()
                    Exit Sub
                End If

                ' Each of steps 7 to 10 reads f_ReturnValuesC(11, 1) again into its own
                ' block-scoped s_Value, so each step uses whatever that slot holds at the moment
                ' the step runs.
                If t_DataTable7 = True Then
                    RaiseEvent UpdProgressBar("Loading " & t_ThisForm & " AR History Data....")
                    t_TableName = "History"
                    Dim s_Value As String = f_ReturnValuesC(11, 1)
                    t_HistoryTableAdapter.FillByCustNo(t_CustomerDataSet.History, s_Value)
                    t_DataSetClone1.Tables(t_TableName).Clear()
                    t_DataSetClone1.Tables(t_TableName).Merge(t_CustomerDataSet.History)
                    t_CustomerDataSet.History.Clear()
                End If
                If v_CancelLoadDataSet Then
                    RaiseEvent LoadDataSetCancel()
                    Exit Sub
                End If

                ' Step 8 covers two tables: Details first, then DetailKit with the same customer
                ' value, with a cancel check between them.
                If t_DataTable8 = True Then
                    RaiseEvent UpdProgressBar("Loading " & t_ThisForm & " Detail History Data....")
                    t_TableName = "Details"
                    Dim s_Value As String = f_ReturnValuesC(11, 1)
                    t_DetailsTableAdapter.FillByCustNo(t_OrdersDataSet.Details, s_Value)
                    t_DataSetClone2.Tables(t_TableName).Clear()
                    t_DataSetClone2.Tables(t_TableName).Merge(t_OrdersDataSet.Details)
                    t_OrdersDataSet.Details.Clear()

                    If v_CancelLoadDataSet Then
                        RaiseEvent LoadDataSetCancel()
                        Exit Sub
                    End If
                    RaiseEvent UpdProgressBar("Loading " & t_ThisForm & " DetailKit History Data....")
                    t_TableName = "DetailKit"
                    t_DetailKitTableAdapter.FillByCustNo(t_OrdersDataSet.DetailKit, s_Value)
                    t_DataSetClone2.Tables(t_TableName).Clear()
                    t_DataSetClone2.Tables(t_TableName).Merge(t_OrdersDataSet.DetailKit)
                    t_OrdersDataSet.DetailKit.Clear()
                End If
                If v_CancelLoadDataSet Then
                    RaiseEvent LoadDataSetCancel()
                    Exit Sub
                End If

                ' Sales call history goes into slot 1, the Customer clone, whereas step 10's lost
                ' sales go into slot 2.
                If t_DataTable9 = True Then
                    RaiseEvent UpdProgressBar("Loading " & t_ThisForm & " Sales Call History Data....")
                    t_TableName = "SalesCallTran"
                    Dim s_Value As String = f_ReturnValuesC(11, 1)
                    t_SalesCallTranTableAdapter.FillByCustNo(t_CustomerDataSet.SalesCallTran, s_Value)
                    t_DataSetClone1.Tables(t_TableName).Clear()
                    t_DataSetClone1.Tables(t_TableName).Merge(t_CustomerDataSet.SalesCallTran)
                    t_CustomerDataSet.SalesCallTran.Clear()
                End If
                If v_CancelLoadDataSet Then
                    RaiseEvent LoadDataSetCancel()
                    Exit Sub
                End If

                ' Last step of this loader. No cancel check separates it from completion.
                If t_DataTable10 = True Then
                    RaiseEvent UpdProgressBar("Loading " & t_ThisForm & " Lost Sales Data....")
                    t_TableName = "LostSales"
                    Dim s_Value As String = f_ReturnValuesC(11, 1)
                    t_LostSalesTableAdapter.FillByCustNo(t_OrdersDataSet.LostSales, s_Value)
                    t_DataSetClone2.Tables(t_TableName).Clear()
                    t_DataSetClone2.Tables(t_TableName).Merge(t_OrdersDataSet.LostSales)
                    t_OrdersDataSet.LostSales.Clear()
                End If

                RaiseEvent LoadDataSetComplete(t_DataSetClone1, t_DataSetClone2, t_DataSetClone3, t_DataSetClone4)

            Catch ex As Exception
                RaiseEvent LoadDataSetError(t_TableName)

            End Try
        End If

    End Sub

    ''' <summary>
    ''' Single-customer form of LoadCustomer. It runs the same ten steps into the same slots, but
    ''' every query, including Billing, ShipTo, Discount and CreditCard, is limited to one customer
    ''' number read once before the Try.
    ''' </summary>
    Private Sub LoadCustSingle()

        '** Load DataTables - Customer **
        Dim t_TableName As String = "default"

        If v_CancelLoadDataSet Then
            RaiseEvent LoadDataSetCancel()

        Else
            ' Read once, outside the Try, and shared by every step. An exception from this call is
            ' therefore not reported through LoadDataSetError.
            Dim s_CustNo As String = f_ReturnValuesC(11, 1)
            Try
                If t_DataTable1 = True Then
                    t_TableName = "Billing"
                    ' Billing rows for this customer only. The step raises no progress message,
                    ' matching LoadCustomer.
                    t_BillingTableAdapter.FillByCustNo(t_CustomerDataSet.Billing, s_CustNo)
                    t_DataSetClone1.Tables(t_TableName).Clear()
                    t_DataSetClone1.Tables(t_TableName).Merge(t_CustomerDataSet.Billing)
                    t_CustomerDataSet.Billing.Clear()
                End If
                If v_CancelLoadDataSet Then
                    RaiseEvent LoadDataSetCancel()
                    Exit Sub
                End If

                If t_DataTable2 = True Then
                    RaiseEvent UpdProgressBar("Loading " & t_ThisForm & " ShipTo Data....")
                    t_TableName = "ShipTo"
                    t_ShipToTableAdapter.FillByCustNo(t_CustomerDataSet.ShipTo, s_CustNo)
                    t_DataSetClone1.Tables(t_TableName).Clear()
                    t_DataSetClone1.Tables(t_TableName).Merge(t_CustomerDataSet.ShipTo)
                    t_CustomerDataSet.ShipTo.Clear()
                End If
                If v_CancelLoadDataSet Then
                    RaiseEvent LoadDataSetCancel()
                    Exit Sub
                End If

                If t_DataTable3 = True Then
                    RaiseEvent UpdProgressBar("Loading " & t_ThisForm & " Discount Data....")
                    t_TableName = "Discount"
                    t_DiscountTableAdapter.FillByCustNo(t_CustomerDataSet.Discount, s_CustNo)
                    t_DataSetClone1.Tables(t_TableName).Clear()
                    t_DataSetClone1.Tables(t_TableName).Merge(t_CustomerDataSet.Discount)
                    t_CustomerDataSet.Discount.Clear()
                End If
                If v_CancelLoadDataSet Then
                    RaiseEvent LoadDataSetCancel()
                    Exit Sub
                End If

                If t_DataTable4 = True Then
                    RaiseEvent UpdProgressBar("Loading " & t_ThisForm & " Credit Card Data....")
                    t_TableName = "CreditCard"
                    t_CreditCardTableAdapter.FillByCustNo(t_CustomerDataSet.CreditCard, s_CustNo)
                    t_DataSetClone1.Tables(t_TableName).Clear()
                    t_DataSetClone1.Tables(t_TableName).Merge(t_CustomerDataSet.CreditCard)
                    t_CustomerDataSet.CreditCard.Clear()
                End If
                If v_CancelLoadDataSet Then
                    RaiseEvent LoadDataSetCancel()
                    Exit Sub
                End If

                ' Invoices for this customer with status "P". LoadCustomer runs the same status
                ' filter over all customers.
                If t_DataTable5 = True Then
                    RaiseEvent UpdProgressBar("Loading " & t_ThisForm & " Open Invoice Data....")
                    t_TableName = "Invoice"
                    t_InvoiceTableAdapter.FillByCustNoStat(t_OrdersDataSet.Invoice, s_CustNo, "P")
                    t_DataSetClone2.Tables(t_TableName).Clear()
                    t_DataSetClone2.Tables(t_TableName).Merge(t_OrdersDataSet.Invoice)
                    t_OrdersDataSet.Invoice.Clear()
                End If
                If v_CancelLoadDataSet Then
                    RaiseEvent LoadDataSetCancel()
                    Exit Sub
                End If

                ' Payments for this customer with the same "0.00" balance argument that
                ' LoadCustomer uses.
                If t_DataTable6 = True Then
                    RaiseEvent UpdProgressBar("Loading " & t_ThisForm & " Open Credit Data....")
                    t_TableName = "Payment"
                    t_PaymentTableAdapter.FillByCustNoOpen(t_OrdersDataSet.Payment, s_CustNo, "0.00")
                    t_DataSetClone2.Tables(t_TableName).Clear()
                    t_DataSetClone2.Tables(t_TableName).Merge(t_OrdersDataSet.Payment)
                    t_OrdersDataSet.Payment.Clear()
                End If
                If v_CancelLoadDataSet Then
                    RaiseEvent LoadDataSetCancel()
                    Exit Sub
                End If

                If t_DataTable7 = True Then
                    RaiseEvent UpdProgressBar("Loading " & t_ThisForm & " AR History Data....")
                    t_TableName = "History"
                    t_HistoryTableAdapter.FillByCustNo(t_CustomerDataSet.History, s_CustNo)
                    t_DataSetClone1.Tables(t_TableName).Clear()
                    t_DataSetClone1.Tables(t_TableName).Merge(t_CustomerDataSet.History)
                    t_CustomerDataSet.History.Clear()
                End If
                If v_CancelLoadDataSet Then
                    RaiseEvent LoadDataSetCancel()
                    Exit Sub
                End If

                ' Details, then DetailKit for the same customer, with a cancel check between the
                ' two.
                If t_DataTable8 = True Then
                    RaiseEvent UpdProgressBar("Loading " & t_ThisForm & " Detail History Data....")
                    t_TableName = "Details"
                    t_DetailsTableAdapter.FillByCustNo(t_OrdersDataSet.Details, s_CustNo)
                    t_DataSetClone2.Tables(t_TableName).Clear()
                    t_DataSetClone2.Tables(t_TableName).Merge(t_OrdersDataSet.Details)
                    t_OrdersDataSet.Details.Clear()

                    If v_CancelLoadDataSet Then
                        RaiseEvent LoadDataSetCancel()
                        Exit Sub
                    End If
                    RaiseEvent UpdProgressBar("Loading " & t_ThisForm & " DetailKit History Data....")
                    t_TableName = "DetailKit"
                    t_DetailKitTableAdapter.FillByCustNo(t_OrdersDataSet.DetailKit, s_CustNo)
                    t_DataSetClone2.Tables(t_TableName).Clear()
                    t_DataSetClone2.Tables(t_TableName).Merge(t_OrdersDataSet.DetailKit)
                    t_OrdersDataSet.DetailKit.Clear()
                End If
                If v_CancelLoadDataSet Then
                    RaiseEvent LoadDataSetCancel()
                    Exit Sub
                End If

                If t_DataTable9 = True Then
                    RaiseEvent UpdProgressBar("Loading " & t_ThisForm & " Sales Call History Data....")
                    t_TableName = "SalesCallTran"
                    t_SalesCallTranTableAdapter.FillByCustNo(t_CustomerDataSet.SalesCallTran, s_CustNo)
                    t_DataSetClone1.Tables(t_TableName).Clear()
                    t_DataSetClone1.Tables(t_TableName).Merge(t_CustomerDataSet.SalesCallTran)
                    t_CustomerDataSet.SalesCallTran.Clear()
                End If
                If v_CancelLoadDataSet Then
                    RaiseEvent LoadDataSetCancel()
                    Exit Sub
                End If

                ' Lost sales go into the Orders clone. Completion follows directly, with no cancel
                ' check.
                If t_DataTable10 = True Then
                    RaiseEvent UpdProgressBar("Loading " & t_ThisForm & " Lost Sales Data....")
                    t_TableName = "LostSales"
                    t_LostSalesTableAdapter.FillByCustNo(t_OrdersDataSet.LostSales, s_CustNo)
                    t_DataSetClone2.Tables(t_TableName).Clear()
                    t_DataSetClone2.Tables(t_TableName).Merge(t_OrdersDataSet.LostSales)
                    t_OrdersDataSet.LostSales.Clear()
                End If

                RaiseEvent LoadDataSetComplete(t_DataSetClone1, t_DataSetClone2, t_DataSetClone3, t_DataSetClone4)

            Catch ex As Exception
                RaiseEvent LoadDataSetError(t_TableName)

            End Try
        End If

    End Sub

    ''' <summary>
    ''' Customer search. The trimmed text from f_ReturnValuesC(11, 1) feeds three alternative
    ''' Billing searches: by name, by customer number and by phone. All three write the same clone
    ''' table, so if several are enabled, the last enabled search decides the result.
    ''' </summary>
    Private Sub LoadCustList()

        '** Load DataTables - Customer **
        Dim t_TableName As String = "default"

        If v_CancelLoadDataSet Then
            RaiseEvent LoadDataSetCancel()

        Else
            Dim s_SearchVal As String = Trim(f_ReturnValuesC(11, 1))
            ' Fifty percent signs; the padding below is cut from this string.
            Dim s_Temp As String = "%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%%"
            Dim s_Use As String = ""
            Dim s_Step As Int16 = 0
            ' Length of the trimmed search text, which sets how much padding is added.
            s_Step = Len(s_SearchVal)
            Try
                If t_DataTable1 = True Then
                    t_TableName = "Billing"
                    ' Pads the name search to exactly 50 characters. For "SMI" (length 3), Mid
                    ' takes 47 percent signs, so the query receives "SMI" followed by 47 of them.
                    ' A 50-character search gets no padding. A longer one makes the Mid length
                    ' negative, Mid throws, and the Catch reports "Billing".
                    s_Use = Mid(s_Temp, 1, 50 - s_Step)
                    t_BillingTableAdapter.FillByOrdName(t_CustomerDataSet.Billing, s_SearchVal & s_Use)
                    t_DataSetClone1.Tables(t_TableName).Clear()
                    t_DataSetClone1.Tables(t_TableName).Merge(t_CustomerDataSet.Billing)
                    t_CustomerDataSet.Billing.Clear()
                End If
                If v_CancelLoadDataSet Then
                    RaiseEvent LoadDataSetCancel()
                    Exit Sub
                End If

                ' The customer-number search passes the text without padding.
                If t_DataTable2 = True Then
                    t_TableName = "Billing"
                    t_BillingTableAdapter.FillByCustNo(t_CustomerDataSet.Billing, s_SearchVal)
                    t_DataSetClone1.Tables(t_TableName).Clear()
                    t_DataSetClone1.Tables(t_TableName).Merge(t_CustomerDataSet.Billing)
                    t_CustomerDataSet.Billing.Clear()
                End If
                If v_CancelLoadDataSet Then
                    RaiseEvent LoadDataSetCancel()
                    Exit Sub
                End If

                If t_DataTable3 = True Then
                    t_TableName = "Billing"
                    ' Pads the phone search to 20 characters in the same way: "555" gets 17
                    ' percent signs. Search text of 20 characters or more gets no padding.
                    s_Use = Mid(s_Temp, 1, Math.Max(0, 20 - s_Step))
                    t_BillingTableAdapter.FillByOrdPhone(t_CustomerDataSet.Billing, s_SearchVal & s_Use)
                    t_DataSetClone1.Tables(t_TableName).Clear()
                    t_DataSetClone1.Tables(t_TableName).Merge(t_CustomerDataSet.Billing)
                    t_CustomerDataSet.Billing.Clear()
                End If
                If v_CancelLoadDataSet Then
                    RaiseEvent LoadDataSetCancel()
                    Exit Sub
                End If

                ' Completion is raised after the final cancel check, so all three enabled searches
                ' have finished.
                RaiseEvent LoadDataSetComplete(t_DataSetClone1, t_DataSetClone2, t_DataSetClone3, t_DataSetClone4)

            Catch ex As Exception
                RaiseEvent LoadDataSetError(t_TableName)

            End Try
        End If

    End Sub

    ''' <summary>
    ''' Inquiry-on-hand loader with three alternative fills of slot 1's Inventory table: all active
    ''' items, items at the warehouse prefix, or items for one sub-item value. Each step clears the
    ''' clone table first, so the last enabled step wins. No progress messages are raised.
    ''' </summary>
    Private Sub LoadInqOnHand()

        '** Load DataTables - Inquire on Hand **
        Dim t_TableName As String = "default"

        If v_CancelLoadDataSet Then
            RaiseEvent LoadDataSetCancel()

        Else
            ' Trimmed here, whereas LoadInventory passes the same slot's value untrimmed.
            Dim s_SubItem As String = Trim(f_ReturnValuesC(11, 1))
            Try
                If t_DataTable1 = True Then
                    t_TableName = "Inventory"
                    ' Passes True as the active-filter argument.
                    t_InventoryTableAdapter.FillByActive(t_InventoryDataSet.Inventory, True)
                    t_DataSetClone1.Tables(t_TableName).Clear()
                    t_DataSetClone1.Tables(t_TableName).Merge(t_InventoryDataSet.Inventory)
                    t_InventoryDataSet.Inventory.Clear()
                End If
                If v_CancelLoadDataSet Then
                    RaiseEvent LoadDataSetCancel()
                    Exit Sub
                End If

                If t_DataTable2 = True Then
                    ' The prefix is computed only inside this step, from the first three
                    ' characters of v_CompNo.
                    Dim s_WareId As String = Mid(v_CompNo, 1, 3)
                    t_TableName = "Inventory"
                    t_InventoryTableAdapter.FillByWarehouse(t_InventoryDataSet.Inventory, s_WareId)
                    t_DataSetClone1.Tables(t_TableName).Clear()
                    t_DataSetClone1.Tables(t_TableName).Merge(t_InventoryDataSet.Inventory)
                    t_InventoryDataSet.Inventory.Clear()
                End If
                If v_CancelLoadDataSet Then
                    RaiseEvent LoadDataSetCancel()
                    Exit Sub
                End If

                If t_DataTable3 = True Then
                    t_TableName = "Inventory"
                    ' Sub-item rows replace anything steps 1 and 2 put in the clone table.
                    ' Completion follows without another cancel check.
                    t_InventoryTableAdapter.FillBySubItemNo(t_InventoryDataSet.Inventory, s_SubItem)
                    t_DataSetClone1.Tables(t_TableName).Clear()
                    t_DataSetClone1.Tables(t_TableName).Merge(t_InventoryDataSet.Inventory)
                    t_InventoryDataSet.Inventory.Clear()
                End If

                RaiseEvent LoadDataSetComplete(t_DataSetClone1, t_DataSetClone2, t_DataSetClone3, t_DataSetClone4)

            Catch ex As Exception
                RaiseEvent LoadDataSetError(t_TableName)

            End Try
        End If

    End Sub

    ''' <summary>
    ''' Order entry loader. The first character of f_ReturnValuesC(12, 1) chooses which orders load:
    ''' "1" uses the warehouse prefix with status "O", "2" uses status "O" alone, and "S" loads one
    ''' invoice number. Step 7 changes how Inventory is filled and step 8 how Billing is filled.
    ''' Both later move those rows into SubInvtList and SubCustList.
    ''' </summary>
    Private Sub LoadOrderEntry()

        '** Load DataTables - Order Entry **
        Dim t_TableName As String = "default"

        If v_CancelLoadDataSet Then
            RaiseEvent LoadDataSetCancel()

        Else
            Dim s_EditOrd As String = f_ReturnValuesC(12, 1)
            Dim s_EditWType As String = Mid(s_EditOrd, 1, 1)

            ' The placeholder is passed only in the "S" branches below, where it has already been
            ' replaced, so it never reaches a query. For example, "S12345678" gives type "S" and
            ' invoice "12345678", while "1" keeps the placeholder unused.
            Dim s_EditInvNo As String = "Z0Z0Z0Z0"
            If s_EditWType = "S" Then
                ' Takes up to eight characters from position 2; a shorter value gives a shorter
                ' invoice number.
                s_EditInvNo = Mid(s_EditOrd, 2, 8)
            End If

            ' Read once, before the Try, from the logical slots. l_AllWare matters only in step 5
            ' when step 7 is on, and l_AllSub matters only in step 1 when step 8 is on.
            Dim l_AllWare As Boolean = f_ReturnValuesL(1, 1)
            Dim l_AllSub As Boolean = f_ReturnValuesL(2, 1)

            Try
                If t_DataTable1 = True Then
                    RaiseEvent UpdProgressBar("Loading " & t_ThisForm & " Billing Data....")
                    t_TableName = "Billing"

                    ' With step 8 on, Billing is filled by the sub-customer query. If l_AllSub is
                    ' True, nothing is filled, so the clone's Billing, and later SubCustList, end
                    ' up empty. With step 8 off, all active customers load.
                    If t_DataTable8 = True Then
                        ' Clearing the staging table first makes sure the empty-result case really
                        ' is empty.
                        t_CustomerDataSet.Billing.Clear()
                        If l_AllSub = False Then
                            t_BillingTableAdapter.FillBySubActive(t_CustomerDataSet.Billing, True)
                        End If
                    Else
                        t_BillingTableAdapter.FillByActive(t_CustomerDataSet.Billing, True)
                    End If

                    t_DataSetClone1.Tables(t_TableName).Clear()
                    t_DataSetClone1.Tables(t_TableName).Merge(t_CustomerDataSet.Billing)
                    t_CustomerDataSet.Billing.Clear()
                End If
                If v_CancelLoadDataSet Then
                    RaiseEvent LoadDataSetCancel()
                    Exit Sub
                End If

                If t_DataTable2 = True Then
                    RaiseEvent UpdProgressBar("Loading " & t_ThisForm & " ShipTo Data....")
                    t_TableName = "ShipTo"
                    ' All active ship-to rows, with no customer or warehouse filter.
                    t_ShipToTableAdapter.FillByActive(t_CustomerDataSet.ShipTo, True)

                    t_DataSetClone1.Tables(t_TableName).Clear()
                    t_DataSetClone1.Tables(t_TableName).Merge(t_CustomerDataSet.ShipTo)
                    t_CustomerDataSet.ShipTo.Clear()
                End If
                If v_CancelLoadDataSet Then
                    RaiseEvent LoadDataSetCancel()
                    Exit Sub
                End If

                ' Type "1" passes the warehouse prefix and "O", type "2" passes only "O", and "S"
                ' passes the invoice number. Any other first character runs no query, so the
                ' clone's Master table ends up empty.
                If t_DataTable3 = True Then
                    RaiseEvent UpdProgressBar("Loading " & t_ThisForm & " Master Orders Data....")
                    t_TableName = "Master"

                    If s_EditWType = "1" Then
                        t_MasterTableAdapter.FillByStatCode(t_OrdersDataSet.Master, Mid(v_CompNo, 1, 3), "O")
                    End If

                    If s_EditWType = "2" Then
                        t_MasterTableAdapter.FillByOnlyStat(t_OrdersDataSet.Master, "O")
                    End If

                    If s_EditWType = "S" Then
                        t_MasterTableAdapter.FillByInvNo(t_OrdersDataSet.Master, s_EditInvNo)
                    End If

                    t_DataSetClone2.Tables(t_TableName).Clear()
                    t_DataSetClone2.Tables(t_TableName).Merge(t_OrdersDataSet.Master)
                    t_OrdersDataSet.Master.Clear()
                End If
                If v_CancelLoadDataSet Then
                    RaiseEvent LoadDataSetCancel()
                    Exit Sub
                End If

                ' Detail lines follow the same three-way choice as the Master step above.
                If t_DataTable4 = True Then
                    RaiseEvent UpdProgressBar("Loading " & t_ThisForm & " Detail Line Items Data....")
                    t_TableName = "Details"

                    If s_EditWType = "1" Then
                        t_DetailsTableAdapter.FillByStatCode(t_OrdersDataSet.Details, Mid(v_CompNo, 1, 3), "O")
                    End If

                    If s_EditWType = "2" Then
                        t_DetailsTableAdapter.FillByStatOnly(t_OrdersDataSet.Details, "O")
                    End If

                    If s_EditWType = "S" Then
                        t_DetailsTableAdapter.FillByInvNo(t_OrdersDataSet.Details, s_EditInvNo)
                    End If

                    t_DataSetClone2.Tables(t_TableName).Clear()
                    t_DataSetClone2.Tables(t_TableName).Merge(t_OrdersDataSet.Details)
                    t_OrdersDataSet.Details.Clear()
                End If
                If v_CancelLoadDataSet Then
                    RaiseEvent LoadDataSetCancel()
                    Exit Sub
                End If

                ' With step 7 on, the sub-inventory query runs for the warehouse prefix unless
                ' l_AllWare is True, in which case the table stays empty. Otherwise, type "1"
                ' limits the load to active items at the warehouse prefix and every other type
                ' loads all active items. The result goes into slot 3.
                If t_DataTable5 = True Then
                    RaiseEvent UpdProgressBar("Loading " & t_ThisForm & " Inventory Data....")
                    t_TableName = "Inventory"

                    If t_DataTable7 = True Then
                        t_InventoryDataSet.Inventory.Clear()
                        If l_AllWare = False Then
                            t_InventoryTableAdapter.FillBySubInvt(t_InventoryDataSet.Inventory, Mid(v_CompNo, 1, 3), True)
                        End If
                    ElseIf s_EditWType = "1" Then
                        t_InventoryTableAdapter.FillByWareActive(t_InventoryDataSet.Inventory, Mid(v_CompNo, 1, 3), True)
                    Else
                        t_InventoryTableAdapter.FillByActive(t_InventoryDataSet.Inventory, True)
                    End If

                    t_DataSetClone3.Tables(t_TableName).Clear()
                    t_DataSetClone3.Tables(t_TableName).Merge(t_InventoryDataSet.Inventory)
                    t_InventoryDataSet.Inventory.Clear()
                End If
                If v_CancelLoadDataSet Then
                    RaiseEvent LoadDataSetCancel()
                    Exit Sub
                End If

                If t_DataTable6 = True Then
                    RaiseEvent UpdProgressBar("Loading " & t_ThisForm & " BOM/Kit Data....")
                    t_TableName = "BomKit"

                    ' Whole BomKit table into slot 3, whatever the order type.
                    t_BomKitTableAdapter.Fill(t_InventoryDataSet.BomKit)
                    t_DataSetClone3.Tables(t_TableName).Clear()
                    t_DataSetClone3.Tables(t_TableName).Merge(t_InventoryDataSet.BomKit)
                    t_InventoryDataSet.BomKit.Clear()
                End If
                If v_CancelLoadDataSet Then
                    RaiseEvent LoadDataSetCancel()
                    Exit Sub
                End If

                ' No query here. The rows step 5 placed in the clone's Inventory table are moved
                ' into SubInvtList, and Inventory is emptied, so this step depends on step 5
                ' having run earlier in the same load. With step 7 on, the screen finds inventory
                ' rows only under SubInvtList.
                If t_DataTable7 = True Then
                    RaiseEvent UpdProgressBar("Loading " & t_ThisForm & " Sub Inventory Data....")
                    t_TableName = "SubInvtList"

                    t_DataSetClone3.Tables(t_TableName).Clear()
                    t_DataSetClone3.Tables(t_TableName).Merge(t_DataSetClone3.Tables("Inventory"))
                    t_DataSetClone3.Tables("Inventory").Clear()
                End If
                If v_CancelLoadDataSet Then
                    RaiseEvent LoadDataSetCancel()
                    Exit Sub
                End If

                ' Same move for customers: step 1's Billing rows go into SubCustList and Billing
                ' is left empty. If step 1 was off, SubCustList receives whatever the clone's
                ' Billing held, which is nothing for a freshly built clone.
                If t_DataTable8 = True Then
                    RaiseEvent UpdProgressBar("Loading " & t_ThisForm & " Sub Customer Data....")
                    t_TableName = "SubCustList"

                    t_DataSetClone1.Tables(t_TableName).Clear()
                    t_DataSetClone1.Tables(t_TableName).Merge(t_DataSetClone1.Tables("Billing"))
                    t_DataSetClone1.Tables("Billing").Clear()
                End If
                If v_CancelLoadDataSet Then
                    RaiseEvent LoadDataSetCancel()
                    Exit Sub
                End If

                If v_CancelLoadDataSet Then
                    RaiseEvent LoadDataSetCancel()
                    Exit Sub
                End If

                ' Kit lines follow the same three-way choice as the Master and Details steps;
                ' any other type leaves the clone's DetailKit empty.
                If t_DataTable9 = True Then
                    RaiseEvent UpdProgressBar("Loading " & t_ThisForm & " Detail Kit Line Items Data....")
                    t_TableName = "DetailKit"

                    If s_EditWType = "S" Then
                        t_DetailKitTableAdapter.FillByInvNo(t_OrdersDataSet.DetailKit, s_EditInvNo)
                    End If

                    If s_EditWType = "1" Then
                        t_DetailKitTableAdapter.FillByStatCode(t_OrdersDataSet.DetailKit, Mid(v_CompNo, 1, 3), "O")
                    End If

                    If s_EditWType = "2" Then
                        t_DetailKitTableAdapter.FillByStatOnly(t_OrdersDataSet.DetailKit, "O")
                    End If

                    t_DataSetClone2.Tables(t_TableName).Clear()
                    t_DataSetClone2.Tables(t_TableName).Merge(t_OrdersDataSet.DetailKit)
                    t_OrdersDataSet.DetailKit.Clear()
                End If

                RaiseEvent LoadDataSetComplete(t_DataSetClone1, t_DataSetClone2, t_DataSetClone3, t_DataSetClone4)

            Catch ex As Exception
                RaiseEvent LoadDataSetError(t_TableName)

            End Try
        End If

    End Sub

    ''' <summary>
    ''' Payment screen loader. Steps 1, 4 and 10 all write Billing: active customers, customers
    ''' selected by the open-credit query, and one customer. Steps 3 and 5 both write Payment, and
    ''' steps 2 and 7 both write Invoice, so a later enabled step replaces the earlier rows. Steps 5
    ''' to 7 share a cutoff date, and steps 8 and 9 load temporary tables for the warehouse prefix.
    ''' </summary>
    Private Sub LoadPayment()

        '** Load DataTables - Payment **
        Dim DtOld As Date = Date.Now.AddDays(t_VoidDaysOld)

        ' The cutoff date above is computed once from local time when the thread starts. With
        ' t_VoidDaysOld at -120, it falls 120 days before that moment.
        Dim t_TableName As String = "default"

        If v_CancelLoadDataSet Then
            RaiseEvent LoadDataSetCancel()

        Else
            Try
                If t_DataTable1 = True Then
                    RaiseEvent UpdProgressBar("Loading " & t_ThisForm & " Billing Data....")
                    t_TableName = "Billing"
                    ' Active customers only; steps 4 and 10 overwrite them if enabled.
                    t_BillingTableAdapter.FillByActive(t_CustomerDataSet.Billing, True)
                    t_DataSetClone1.Tables(t_TableName).Clear()
                    t_DataSetClone1.Tables(t_TableName).Merge(t_CustomerDataSet.Billing)
                    t_CustomerDataSet.Billing.Clear()
                End If
                If v_CancelLoadDataSet Then
                    RaiseEvent LoadDataSetCancel()
                    Exit Sub
                End If

                If t_DataTable2 = True Then
                    RaiseEvent UpdProgressBar("Loading " & t_ThisForm & " Open Invoice Data....")
                    t_TableName = "Invoice"
                    ' Invoices with status "P" for all customers; step 7 overwrites them if
                    ' enabled.
                    t_InvoiceTableAdapter.FillByStatCode(t_OrdersDataSet.Invoice, "P")
                    t_DataSetClone2.Tables(t_TableName).Clear()
                    t_DataSetClone2.Tables(t_TableName).Merge(t_OrdersDataSet.Invoice)
                    t_OrdersDataSet.Invoice.Clear()
                End If
                If v_CancelLoadDataSet Then
                    RaiseEvent LoadDataSetCancel()
                    Exit Sub
                End If

                If t_DataTable3 = True Then
                    RaiseEvent UpdProgressBar("Loading " & t_ThisForm & " Payment Data....")
                    t_TableName = "Payment"
                    ' Payments selected with the "0.00" balance argument; step 5 overwrites them
                    ' if enabled.
                    t_PaymentTableAdapter.FillByOpenBal(t_OrdersDataSet.Payment, "0.00")
                    t_DataSetClone2.Tables(t_TableName).Clear()
                    t_DataSetClone2.Tables(t_TableName).Merge(t_OrdersDataSet.Payment)
                    t_OrdersDataSet.Payment.Clear()
                End If
                If v_CancelLoadDataSet Then
                    RaiseEvent LoadDataSetCancel()
                    Exit Sub
                End If

                ' Replaces step 1's Billing rows when both steps run. FillByOpenCrd receives the
                ' string "0.00" and True.
                If t_DataTable4 = True Then
                    RaiseEvent UpdProgressBar("Loading " & t_ThisForm & " Billing Data....")
                    t_TableName = "Billing"
                    '** Added open credit > 0.00 for all customers
                    t_BillingTableAdapter.FillByOpenCrd(t_CustomerDataSet.Billing, "0.00", True)
                    t_DataSetClone1.Tables(t_TableName).Clear()
                    t_DataSetClone1.Tables(t_TableName).Merge(t_CustomerDataSet.Billing)
                    t_CustomerDataSet.Billing.Clear()
                End If
                If v_CancelLoadDataSet Then
                    RaiseEvent LoadDataSetCancel()
                    Exit Sub
                End If

                ' Payments with status "P" from the cutoff date, replacing step 3's Payment rows.
                If t_DataTable5 = True Then
                    RaiseEvent UpdProgressBar("Loading " & t_ThisForm & " Payment Data....")
                    t_TableName = "Payment"

                    t_PaymentTableAdapter.FillByPostDate(t_OrdersDataSet.Payment, DtOld, "P")
                    t_DataSetClone2.Tables(t_TableName).Clear()
                    t_DataSetClone2.Tables(t_TableName).Merge(t_OrdersDataSet.Payment)
                    t_OrdersDataSet.Payment.Clear()
                End If
                If v_CancelLoadDataSet Then
                    RaiseEvent LoadDataSetCancel()
                    Exit Sub
                End If

                ' Distribution rows from the same cutoff date. This is the only Distribution step,
                ' so nothing overwrites it.
                If t_DataTable6 = True Then
                    RaiseEvent UpdProgressBar("Loading " & t_ThisForm & " Payment Distribution Data....")
                    t_TableName = "Distribution"

                    t_DistributionTableAdapter.FillByPostDate(t_OrdersDataSet.Distribution, DtOld)
                    t_DataSetClone2.Tables(t_TableName).Clear()
                    t_DataSetClone2.Tables(t_TableName).Merge(t_OrdersDataSet.Distribution)
                    t_OrdersDataSet.Distribution.Clear()
                End If
                If v_CancelLoadDataSet Then
                    RaiseEvent LoadDataSetCancel()
                    Exit Sub
                End If

                ' Replaces step 2's invoices with invoices selected by the cutoff date.
                If t_DataTable7 = True Then
                    RaiseEvent UpdProgressBar("Loading " & t_ThisForm & " Invoice Data....")
                    t_TableName = "Invoice"
                    t_InvoiceTableAdapter.FillByPostDate(t_OrdersDataSet.Invoice, DtOld)
                    t_DataSetClone2.Tables(t_TableName).Clear()
                    t_DataSetClone2.Tables(t_TableName).Merge(t_OrdersDataSet.Invoice)
                    t_OrdersDataSet.Invoice.Clear()
                End If
                If v_CancelLoadDataSet Then
                    RaiseEvent LoadDataSetCancel()
                    Exit Sub
                End If

                ' Temporary payment rows for the first three characters of v_CompNo.
                If t_DataTable8 = True Then
                    RaiseEvent UpdProgressBar("Loading " & t_ThisForm & " Payment Data....")
                    t_TableName = "TempPayment"
                    t_TempPaymentTableAdapter.FillByWareID(t_OrdersDataSet.TempPayment, Mid(v_CompNo, 1, 3))
                    t_DataSetClone2.Tables(t_TableName).Clear()
                    t_DataSetClone2.Tables(t_TableName).Merge(t_OrdersDataSet.TempPayment)
                    t_OrdersDataSet.TempPayment.Clear()
                End If
                If v_CancelLoadDataSet Then
                    RaiseEvent LoadDataSetCancel()
                    Exit Sub
                End If

                ' Temporary distribution rows for the same warehouse prefix.
                If t_DataTable9 = True Then
                    RaiseEvent UpdProgressBar("Loading " & t_ThisForm & " Payment Distribution Data....")
                    t_TableName = "TempDistribution"
                    t_TempDistributionTableAdapter.FillByWareID(t_OrdersDataSet.TempDistribution, Mid(v_CompNo, 1, 3))
                    t_DataSetClone2.Tables(t_TableName).Clear()
                    t_DataSetClone2.Tables(t_TableName).Merge(t_OrdersDataSet.TempDistribution)
                    t_OrdersDataSet.TempDistribution.Clear()
                End If
                If v_CancelLoadDataSet Then
                    RaiseEvent LoadDataSetCancel()
                    Exit Sub
                End If

                ' The customer number comes from slot 12, trimmed, and is read only when this step
                ' runs. Its rows replace any Billing rows from steps 1 and 4.
                If t_DataTable10 = True Then
                    RaiseEvent UpdProgressBar("Loading " & t_ThisForm & " Billing Data....")
                    t_TableName = "Billing"
                    Dim s_CustNo As String = Trim(f_ReturnValuesC(12, 1))

                    t_BillingTableAdapter.FillByCustNo(t_CustomerDataSet.Billing, s_CustNo)
                    t_DataSetClone1.Tables(t_TableName).Clear()
                    t_DataSetClone1.Tables(t_TableName).Merge(t_CustomerDataSet.Billing)
                    t_CustomerDataSet.Billing.Clear()
                End If

                RaiseEvent LoadDataSetComplete(t_DataSetClone1, t_DataSetClone2, t_DataSetClone3, t_DataSetClone4)

            Catch ex As Exception
                RaiseEvent LoadDataSetError(t_TableName)

            End Try
        End If

    End Sub

    ''' <summary>
    ''' Purchase-order entry loader; everything goes into slot 1. The trimmed f_ReturnValuesC(12, 1)
    ''' chooses the status code for the PO queries: "H" gives "P" and everything else gives "O".
    ''' Steps 3 and 4 drop the warehouse filter when v_CompNo begins with "001". Steps 6 and 7
    ''' always filter by warehouse and, if enabled, replace the rows from steps 3 and 4.
    ''' </summary>
    Private Sub LoadPoOrderEntry()

        '** Load DataTables - PO Order Entry **
        Dim t_TableName As String = "default"

        If v_CancelLoadDataSet Then
            RaiseEvent LoadDataSetCancel()

        Else

            Dim s_EditOrd As String = Trim(f_ReturnValuesC(12, 1))
            Dim s_EditType As String = "O"
            ' "C" and any unmatched value both leave the default "O".
            If s_EditOrd = "C" Then s_EditType = "O"
            If s_EditOrd = "H" Then s_EditType = "P"

            Try

                If t_DataTable1 = True Then
                    RaiseEvent UpdProgressBar("Loading " & t_ThisForm & " Inventory Data....")
                    t_TableName = "Inventory"
                    ' All active items; step 5 replaces them with active items at the warehouse
                    ' prefix when enabled.
                    t_InventoryTableAdapter.FillByActive(t_InventoryDataSet.Inventory, True)
                    t_DataSetClone1.Tables(t_TableName).Clear()
                    t_DataSetClone1.Tables(t_TableName).Merge(t_InventoryDataSet.Inventory)
                    t_InventoryDataSet.Inventory.Clear()
                End If
                If v_CancelLoadDataSet Then
                    RaiseEvent LoadDataSetCancel()
                    Exit Sub
                End If

                If t_DataTable2 = True Then
                    RaiseEvent UpdProgressBar("Loading " & t_ThisForm & " Vendor Data....")
                    t_TableName = "Vendor"
                    ' Active vendors, with no warehouse filter.
                    t_VendorTableAdapter.FillByActive(t_InventoryDataSet.Vendor, True)
                    t_DataSetClone1.Tables(t_TableName).Clear()
                    t_DataSetClone1.Tables(t_TableName).Merge(t_InventoryDataSet.Vendor)
                    t_InventoryDataSet.Vendor.Clear()
                End If
                If v_CancelLoadDataSet Then
                    RaiseEvent LoadDataSetCancel()
                    Exit Sub
                End If

                If t_DataTable3 = True Then
                    RaiseEvent UpdProgressBar("Loading " & t_ThisForm & " Master PO Orders Data....")
                    t_TableName = "Master"
                    ' Prefix "001" loads by status alone across all warehouses; any other prefix
                    ' is added as a filter.
                    If Mid(v_CompNo, 1, 3) = "001" Then
                        t_poMasterTableAdapter.FillByStatOnly(t_InventoryDataSet.Master, s_EditType)
                        t_DataSetClone1.Tables(t_TableName).Clear()
                        t_DataSetClone1.Tables(t_TableName).Merge(t_InventoryDataSet.Master)
                        t_InventoryDataSet.Master.Clear()
                    Else
                        t_poMasterTableAdapter.FillByStatCode(t_InventoryDataSet.Master, Mid(v_CompNo, 1, 3), s_EditType)
                        t_DataSetClone1.Tables(t_TableName).Clear()
                        t_DataSetClone1.Tables(t_TableName).Merge(t_InventoryDataSet.Master)
                        t_InventoryDataSet.Master.Clear()
                    End If
                End If
                If v_CancelLoadDataSet Then
                    RaiseEvent LoadDataSetCancel()
                    Exit Sub
                End If

                ' Detail lines use the same prefix rule as step 3.
                If t_DataTable4 = True Then
                    RaiseEvent UpdProgressBar("Loading " & t_ThisForm & " Detail PO Orders Data....")
                    t_TableName = "Details"
                    If Mid(v_CompNo, 1, 3) = "001" Then
                        t_poDetailsTableAdapter.FillByStatOnly(t_InventoryDataSet.Details, s_EditType)
                        t_DataSetClone1.Tables(t_TableName).Clear()
                        t_DataSetClone1.Tables(t_TableName).Merge(t_InventoryDataSet.Details)
                        t_InventoryDataSet.Details.Clear()
                    Else
                        t_poDetailsTableAdapter.FillByStatCode(t_InventoryDataSet.Details, Mid(v_CompNo, 1, 3), s_EditType)
                        t_DataSetClone1.Tables(t_TableName).Clear()
                        t_DataSetClone1.Tables(t_TableName).Merge(t_InventoryDataSet.Details)
                        t_InventoryDataSet.Details.Clear()
                    End If
                End If

                ' No cancel check separates this step from step 4.
                If t_DataTable5 = True Then
                    RaiseEvent UpdProgressBar("Loading " & t_ThisForm & " Inventory Data....")
                    t_TableName = "Inventory"
                    t_InventoryTableAdapter.FillByWareActive(t_InventoryDataSet.Inventory, Mid(v_CompNo, 1, 3), True)
                    t_DataSetClone1.Tables(t_TableName).Clear()
                    t_DataSetClone1.Tables(t_TableName).Merge(t_InventoryDataSet.Inventory)
                    t_InventoryDataSet.Inventory.Clear()
                End If
                If v_CancelLoadDataSet Then
                    RaiseEvent LoadDataSetCancel()
                    Exit Sub
                End If

                If t_DataTable6 = True Then
                    RaiseEvent UpdProgressBar("Loading " & t_ThisForm & " Master PO Orders Data....")
                    t_TableName = "Master"
                    ' Always filtered by the warehouse prefix, even for "001", and overwrites step
                    ' 3's Master rows.
                    t_poMasterTableAdapter.FillByStatCode(t_InventoryDataSet.Master, Mid(v_CompNo, 1, 3), s_EditType)
                    t_DataSetClone1.Tables(t_TableName).Clear()
                    t_DataSetClone1.Tables(t_TableName).Merge(t_InventoryDataSet.Master)
                    t_InventoryDataSet.Master.Clear()
                End If
                If v_CancelLoadDataSet Then
                    RaiseEvent LoadDataSetCancel()
                    Exit Sub
                End If

                If t_DataTable7 = True Then
                    RaiseEvent UpdProgressBar("Loading " & t_ThisForm & " Detail PO Orders Data....")
                    t_TableName = "Details"
                    ' Completion follows this step directly, with no cancel check.
                    t_poDetailsTableAdapter.FillByStatCode(t_InventoryDataSet.Details, Mid(v_CompNo, 1, 3), s_EditType)
                    t_DataSetClone1.Tables(t_TableName).Clear()
                    t_DataSetClone1.Tables(t_TableName).Merge(t_InventoryDataSet.Details)
                    t_InventoryDataSet.Details.Clear()
                End If

                RaiseEvent LoadDataSetComplete(t_DataSetClone1, t_DataSetClone2, t_DataSetClone3, t_DataSetClone4)

            Catch ex As Exception
                RaiseEvent LoadDataSetError(t_TableName)

            End Try
        End If

    End Sub

    ''' <summary>
    ''' Transfer loader; everything goes into slot 1. l_AllSub comes from logical slot 1 here,
    ''' whereas LoadOrderEntry reads slot 2. Master uses the fixed status "T". Step 5 does two
    ''' things: it switches step 1 to the sub-inventory query, and at the end it moves the inventory
    ''' rows into SubInvtList.
    ''' </summary>
    Private Sub LoadTransfers()

        '** Load DataTables - Inventory Transfers **
        Dim t_TableName As String = "default"

        If v_CancelLoadDataSet Then
            RaiseEvent LoadDataSetCancel()

        Else


            Dim l_AllSub As Boolean = f_ReturnValuesL(1, 1)
            Try

                If t_DataTable1 = True Then
                    RaiseEvent UpdProgressBar("Loading " & t_ThisForm & " Inventory Data....")
                    t_TableName = "Inventory"
                    ' With step 5 on, the clone's Inventory is filled by the sub-inventory query
                    ' for the warehouse prefix, or left empty when l_AllSub is True. With step 5
                    ' off, all active items load.
                    If t_DataTable5 = True Then
                        t_InventoryDataSet.Inventory.Clear()
                        If l_AllSub = False Then
                            t_InventoryTableAdapter.FillBySubInvt(t_InventoryDataSet.Inventory, Mid(v_CompNo, 1, 3), True)
                        End If
                    Else
                        t_InventoryTableAdapter.FillByActive(t_InventoryDataSet.Inventory, True)
                    End If

                    t_DataSetClone1.Tables(t_TableName).Clear()
                    t_DataSetClone1.Tables(t_TableName).Merge(t_InventoryDataSet.Inventory)
                    t_InventoryDataSet.Inventory.Clear()
                End If
                If v_CancelLoadDataSet Then
                    RaiseEvent LoadDataSetCancel()
                    Exit Sub
                End If

                If t_DataTable2 = True Then
                    RaiseEvent UpdProgressBar("Loading " & t_ThisForm & " Vendor Data....")
                    t_TableName = "Vendor"
                    ' Vendors with class "TF" and the flag argument False.
                    t_VendorTableAdapter.FillByClassActive(t_InventoryDataSet.Vendor, "TF", False)
                    t_DataSetClone1.Tables(t_TableName).Clear()
                    t_DataSetClone1.Tables(t_TableName).Merge(t_InventoryDataSet.Vendor)
                    t_InventoryDataSet.Vendor.Clear()
                End If
                If v_CancelLoadDataSet Then
                    RaiseEvent LoadDataSetCancel()
                    Exit Sub
                End If

                If t_DataTable3 = True Then
                    RaiseEvent UpdProgressBar("Loading " & t_ThisForm & " Master PO Orders Data....")
                    t_TableName = "Master"
                    ' Prefix "001" drops the warehouse filter, as in LoadPoOrderEntry.
                    If Mid(v_CompNo, 1, 3) = "001" Then
                        t_poMasterTableAdapter.FillByStatOnly(t_InventoryDataSet.Master, "T")
                        t_DataSetClone1.Tables(t_TableName).Clear()
                        t_DataSetClone1.Tables(t_TableName).Merge(t_InventoryDataSet.Master)
                        t_InventoryDataSet.Master.Clear()
                    Else
                        t_poMasterTableAdapter.FillByStatCode(t_InventoryDataSet.Master, Mid(v_CompNo, 1, 3), "T")
                        t_DataSetClone1.Tables(t_TableName).Clear()
                        t_DataSetClone1.Tables(t_TableName).Merge(t_InventoryDataSet.Master)
                        t_InventoryDataSet.Master.Clear()
                    End If
                End If
                If v_CancelLoadDataSet Then
                    RaiseEvent LoadDataSetCancel()
                    Exit Sub
                End If

                If t_DataTable4 = True Then
                    RaiseEvent UpdProgressBar("Loading " & t_ThisForm & " Detail PO Orders Data....")
                    t_TableName = "Details"
                    If Mid(v_CompNo, 1, 3) = "001" Then
                        ' Detail lines selected by the fixed arguments "T", "P" and False.
                        t_poDetailsTableAdapter.FillBytypeOrder(t_InventoryDataSet.Details, "T", "P", False)
                        t_DataSetClone1.Tables(t_TableName).Clear()
                        t_DataSetClone1.Tables(t_TableName).Merge(t_InventoryDataSet.Details)
                        t_InventoryDataSet.Details.Clear()
                    Else
                        t_poDetailsTableAdapter.FillBytypeOrder(t_InventoryDataSet.Details, "T", "P", False)
                        t_DataSetClone1.Tables(t_TableName).Clear()
                        t_DataSetClone1.Tables(t_TableName).Merge(t_InventoryDataSet.Details)
                        t_InventoryDataSet.Details.Clear()
                    End If
                End If
                If v_CancelLoadDataSet Then
                    RaiseEvent LoadDataSetCancel()
                    Exit Sub
                End If

                ' Moves the rows step 1 left in the clone's Inventory into SubInvtList and empties
                ' Inventory, so it must run after step 1. If step 1 was off, the list is built
                ' from whatever the clone already held.
                If t_DataTable5 = True Then
                    RaiseEvent UpdProgressBar("Loading " & t_ThisForm & " Sub Inventory Data....")
                    t_TableName = "SubInvtList"
                    t_DataSetClone1.Tables(t_TableName).Clear()
                    t_DataSetClone1.Tables(t_TableName).Merge(t_DataSetClone1.Tables("Inventory"))
                    t_DataSetClone1.Tables("Inventory").Clear()
                End If
                If v_CancelLoadDataSet Then
                    RaiseEvent LoadDataSetCancel()
                    Exit Sub
                End If

                RaiseEvent LoadDataSetComplete(t_DataSetClone1, t_DataSetClone2, t_DataSetClone3, t_DataSetClone4)

            Catch ex As Exception
                RaiseEvent LoadDataSetError(t_TableName)

            End Try
        End If

    End Sub

    ''' <summary>
    ''' GL close loader. Active customers go into slot 1; invoices, payments and a date-limited
    ''' Master go into slot 2; active items and vendors go into slot 3. Every step uses fixed
    ''' arguments and reads nothing from f_ReturnValuesC.
    ''' </summary>
    Private Sub LoadCloseGL()

        '** Load DataTables - GL Close **
        Dim t_TableName As String = "default"

        If v_CancelLoadDataSet Then
            RaiseEvent LoadDataSetCancel()

        Else
            Try
                If t_DataTable1 = True Then
                    RaiseEvent UpdProgressBar("Loading " & t_ThisForm & " Billing Data....")
                    t_TableName = "Billing"
                    ' Active customers only, into the Customer clone.
                    t_BillingTableAdapter.FillByActive(t_CustomerDataSet.Billing, True)
                    t_DataSetClone1.Tables(t_TableName).Clear()
                    t_DataSetClone1.Tables(t_TableName).Merge(t_CustomerDataSet.Billing)
                    t_CustomerDataSet.Billing.Clear()
                End If
                If v_CancelLoadDataSet Then
                    RaiseEvent LoadDataSetCancel()
                    Exit Sub
                End If

                If t_DataTable2 = True Then
                    RaiseEvent UpdProgressBar("Loading " & t_ThisForm & " Open Invoice Data....")
                    t_TableName = "Invoice"
                    ' Invoices with status "P" for all customers.
                    t_InvoiceTableAdapter.FillByStatCode(t_OrdersDataSet.Invoice, "P")
                    t_DataSetClone2.Tables(t_TableName).Clear()
                    t_DataSetClone2.Tables(t_TableName).Merge(t_OrdersDataSet.Invoice)
                    t_OrdersDataSet.Invoice.Clear()
                End If
                If v_CancelLoadDataSet Then
                    RaiseEvent LoadDataSetCancel()
                    Exit Sub
                End If

                If t_DataTable3 = True Then
                    RaiseEvent UpdProgressBar("Loading " & t_ThisForm & " Payment Data....")
                    t_TableName = "Payment"
                    ' Payments selected with the "0.00" balance argument, as on the payment
                    ' screen.
                    t_PaymentTableAdapter.FillByOpenBal(t_OrdersDataSet.Payment, "0.00")
                    t_DataSetClone2.Tables(t_TableName).Clear()
                    t_DataSetClone2.Tables(t_TableName).Merge(t_OrdersDataSet.Payment)
                    t_OrdersDataSet.Payment.Clear()
                End If
                If v_CancelLoadDataSet Then
                    RaiseEvent LoadDataSetCancel()
                    Exit Sub
                End If

                If t_DataTable4 = True Then
                    RaiseEvent UpdProgressBar("Loading " & t_ThisForm & " Inventory Data....")
                    t_TableName = "Inventory"
                    ' Active items go into slot 3, which WhatThread built from InventoryDataSet
                    ' for this screen.
                    t_InventoryTableAdapter.FillByActive(t_InventoryDataSet.Inventory, True)
                    t_DataSetClone3.Tables(t_TableName).Clear()
                    t_DataSetClone3.Tables(t_TableName).Merge(t_InventoryDataSet.Inventory)
                    t_InventoryDataSet.Inventory.Clear()
                End If
                If v_CancelLoadDataSet Then
                    RaiseEvent LoadDataSetCancel()
                    Exit Sub
                End If

                If t_DataTable5 = True Then
                    RaiseEvent UpdProgressBar("Loading " & t_ThisForm & " Vendor Data....")
                    t_TableName = "Vendor"
                    ' Active vendors, also into slot 3.
                    t_VendorTableAdapter.FillByActive(t_InventoryDataSet.Vendor, True)
                    t_DataSetClone3.Tables(t_TableName).Clear()
                    t_DataSetClone3.Tables(t_TableName).Merge(t_InventoryDataSet.Vendor)
                    t_InventoryDataSet.Vendor.Clear()
                End If
                If v_CancelLoadDataSet Then
                    RaiseEvent LoadDataSetCancel()
                    Exit Sub
                End If

                If t_DataTable6 = True Then
                    RaiseEvent UpdProgressBar("Loading " & t_ThisForm & " Master Orders Data....")
                    t_TableName = "Master"
                    ' Cutoff 121 days before now, computed only when step 6 runs: the orders no
                    ' longer open (status other than "O") shipped since then.
                    Dim DtOld As Date = Date.Now.AddDays(-121)
                    t_MasterTableAdapter.FillByPostDate(t_OrdersDataSet.Master, "O", DtOld)
                    t_DataSetClone2.Tables(t_TableName).Clear()
                    t_DataSetClone2.Tables(t_TableName).Merge(t_OrdersDataSet.Master)
                    t_OrdersDataSet.Master.Clear()
                End If
                If v_CancelLoadDataSet Then
                    RaiseEvent LoadDataSetCancel()
                    Exit Sub
                End If

                RaiseEvent LoadDataSetComplete(t_DataSetClone1, t_DataSetClone2, t_DataSetClone3, t_DataSetClone4)

            Catch ex As Exception
                RaiseEvent LoadDataSetError(t_TableName)

            End Try
        End If

    End Sub

    ''' <summary>
    ''' AP and GL loader. Payables and journal tables go into slot 1, the General clone, and active
    ''' inventory and vendors go into slot 2. Steps 1 and 7 both write apMaster, and steps 4 and 8
    ''' both write Journal ("O" and "P"), so when both steps of a pair run, the later step's rows
    ''' are delivered.
    ''' </summary>
    Private Sub LoadGenData()

        '** Load DataTables - GL Data **
        Dim t_TableName As String = "default"

        If v_CancelLoadDataSet Then
            RaiseEvent LoadDataSetCancel()

        Else
            Try

                If t_DataTable1 = True Then
                    RaiseEvent UpdProgressBar("Loading " & t_ThisForm & " AP Master Data....")
                    t_TableName = "apMaster"
                    ' apMaster rows with status "O"; step 7 replaces them if enabled.
                    t_apMasterTableAdapter.FillByStatCode(t_GeneralDataSet.apMaster, "O")
                    t_DataSetClone1.Tables(t_TableName).Clear()
                    t_DataSetClone1.Tables(t_TableName).Merge(t_GeneralDataSet.apMaster)
                    t_GeneralDataSet.apMaster.Clear()
                End If
                If v_CancelLoadDataSet Then
                    RaiseEvent LoadDataSetCancel()
                    Exit Sub
                End If

                If t_DataTable2 = True Then
                    RaiseEvent UpdProgressBar("Loading " & t_ThisForm & " AP Distribution Data....")
                    t_TableName = "apDistribution"
                    ' Whole apDistribution table, with no filter.
                    t_apDistributionTableAdapter.Fill(t_GeneralDataSet.apDistribution)
                    t_DataSetClone1.Tables(t_TableName).Clear()
                    t_DataSetClone1.Tables(t_TableName).Merge(t_GeneralDataSet.apDistribution)
                    t_GeneralDataSet.apDistribution.Clear()
                End If
                If v_CancelLoadDataSet Then
                    RaiseEvent LoadDataSetCancel()
                    Exit Sub
                End If

                If t_DataTable3 = True Then
                    RaiseEvent UpdProgressBar("Loading " & t_ThisForm & " Check Register Data....")
                    t_TableName = "apRegister"
                    ' Whole apRegister table, with no filter.
                    t_apRegisterTableAdapter.Fill(t_GeneralDataSet.apRegister)
                    t_DataSetClone1.Tables(t_TableName).Clear()
                    t_DataSetClone1.Tables(t_TableName).Merge(t_GeneralDataSet.apRegister)
                    t_GeneralDataSet.apRegister.Clear()
                End If
                If v_CancelLoadDataSet Then
                    RaiseEvent LoadDataSetCancel()
                    Exit Sub
                End If

                If t_DataTable4 = True Then
                    RaiseEvent UpdProgressBar("Loading " & t_ThisForm & " GL Journal Data....")
                    t_TableName = "Journal"
                    ' Journal rows with post code "O"; step 8 replaces them with "P" rows if
                    ' enabled.
                    t_JournalTableAdapter.FillByPostCode(t_GeneralDataSet.Journal, "O")
                    t_DataSetClone1.Tables(t_TableName).Clear()
                    t_DataSetClone1.Tables(t_TableName).Merge(t_GeneralDataSet.Journal)
                    t_GeneralDataSet.Journal.Clear()
                End If
                If v_CancelLoadDataSet Then
                    RaiseEvent LoadDataSetCancel()
                    Exit Sub
                End If

                ' Inventory goes into slot 2 here, which WhatThread builds from InventoryDataSet
                ' for ApGlLoads.
                If t_DataTable5 = True Then
                    RaiseEvent UpdProgressBar("Loading " & t_ThisForm & " Inventory Data....")
                    t_TableName = "Inventory"
                    t_InventoryTableAdapter.FillByActive(t_InventoryDataSet.Inventory, True)
                    t_DataSetClone2.Tables(t_TableName).Clear()
                    t_DataSetClone2.Tables(t_TableName).Merge(t_InventoryDataSet.Inventory)
                    t_InventoryDataSet.Inventory.Clear()
                End If
                If v_CancelLoadDataSet Then
                    RaiseEvent LoadDataSetCancel()
                    Exit Sub
                End If

                If t_DataTable6 = True Then
                    RaiseEvent UpdProgressBar("Loading " & t_ThisForm & " Vendor Data....")
                    t_TableName = "Vendor"
                    t_VendorTableAdapter.FillByActive(t_InventoryDataSet.Vendor, True)
                    t_DataSetClone2.Tables(t_TableName).Clear()
                    t_DataSetClone2.Tables(t_TableName).Merge(t_InventoryDataSet.Vendor)
                    t_InventoryDataSet.Vendor.Clear()
                End If
                If v_CancelLoadDataSet Then
                    RaiseEvent LoadDataSetCancel()
                    Exit Sub
                End If

                If t_DataTable7 = True Then
                    RaiseEvent UpdProgressBar("Loading " & t_ThisForm & " AP Master Data....")
                    t_TableName = "apMaster"
                    ' FillByOpen receives "O" and True, and its rows replace step 1's apMaster
                    ' rows.
                    t_apMasterTableAdapter.FillByOpen(t_GeneralDataSet.apMaster, "O", True)
                    t_DataSetClone1.Tables(t_TableName).Clear()
                    t_DataSetClone1.Tables(t_TableName).Merge(t_GeneralDataSet.apMaster)
                    t_GeneralDataSet.apMaster.Clear()
                End If
                If v_CancelLoadDataSet Then
                    RaiseEvent LoadDataSetCancel()
                    Exit Sub
                End If

                If t_DataTable8 = True Then
                    RaiseEvent UpdProgressBar("Loading " & t_ThisForm & " GL Journal Data....")
                    t_TableName = "Journal"
                    t_JournalTableAdapter.FillByPostCode(t_GeneralDataSet.Journal, "P")
                    t_DataSetClone1.Tables(t_TableName).Clear()
                    t_DataSetClone1.Tables(t_TableName).Merge(t_GeneralDataSet.Journal)
                    t_GeneralDataSet.Journal.Clear()
                End If
                If v_CancelLoadDataSet Then
                    RaiseEvent LoadDataSetCancel()
                    Exit Sub
                End If

                If t_DataTable9 = True Then
                    RaiseEvent UpdProgressBar("Loading " & t_ThisForm & " AP Details Data....")
                    t_TableName = "apDetails"
                    ' apDetails rows with status "O". This is the last step; the cancel check
                    ' after it can still stop completion.
                    t_apDetailsTableAdapter.FillByStatCode(t_GeneralDataSet.apDetails, "O")
                    t_DataSetClone1.Tables(t_TableName).Clear()
                    t_DataSetClone1.Tables(t_TableName).Merge(t_GeneralDataSet.apDetails)
                    t_GeneralDataSet.apDetails.Clear()
                End If
                If v_CancelLoadDataSet Then
                    RaiseEvent LoadDataSetCancel()
                    Exit Sub
                End If

                RaiseEvent LoadDataSetComplete(t_DataSetClone1, t_DataSetClone2, t_DataSetClone3, t_DataSetClone4)

            Catch ex As Exception
                RaiseEvent LoadDataSetError(t_TableName)

            End Try
        End If

    End Sub

    ''' <summary>
    ''' Business status loader. f_ReturnValuesC(12, 1) chooses the query set: "1" runs the
    ''' status-code queries, and "2" runs the period and date queries using the date from
    ''' f_ReturnValuesC(13, 1). With any other value, steps 1 to 4 and 6 to 10 run no query and
    ''' leave their clone tables empty, while step 5 always loads. Results go into slots 1
    ''' (General), 2 (Orders) and 3 (Inventory).
    ''' </summary>
    Private Sub LoadBusStatus()

        '** Load DataTables - Business Status **
        Dim t_TableName As String = "default"

        If v_CancelLoadDataSet Then
            RaiseEvent LoadDataSetCancel()

        Else
            Dim s_EditType As String = f_ReturnValuesC(12, 1)
            Dim DtOld As Date = Date.Now.AddDays(-60)
            ' The slot-13 text is converted with CType to Date at the start of the Try, so it must
            ' parse as a date under the current culture. The date then passes through
            ' f_ReturnFilterDateTimes with False to produce d_FilDt. The "2" branches use d_FilDt,
            ' and step 8 uses it in both modes.
            Try
                Dim s_FilDate As String = f_ReturnValuesC(13, 1)
                Dim d_FilDt As Date = f_ReturnFilterDateTimes(False, CType(s_FilDate, Date))

                If t_DataTable1 = True Then
                    RaiseEvent UpdProgressBar("Loading " & t_ThisForm & " AP Master Data....")
                    t_TableName = "apMaster"
                    ' Mode "1" passes status "O"; mode "2" passes "N" to FillByPrdClosed.
                    If s_EditType = "1" Then
                        t_apMasterTableAdapter.FillByStatCode(t_GeneralDataSet.apMaster, "O")
                    End If

                    If s_EditType = "2" Then
                        t_apMasterTableAdapter.FillByPrdClosed(t_GeneralDataSet.apMaster, "N")
                    End If

                    t_DataSetClone1.Tables(t_TableName).Clear()
                    t_DataSetClone1.Tables(t_TableName).Merge(t_GeneralDataSet.apMaster)
                    t_GeneralDataSet.apMaster.Clear()
                End If
                If v_CancelLoadDataSet Then
                    RaiseEvent LoadDataSetCancel()
                    Exit Sub
                End If

                If t_DataTable2 = True Then
                    RaiseEvent UpdProgressBar("Loading " & t_ThisForm & " AP Distribution Data....")
                    t_TableName = "apDistribution"
                    If s_EditType = "1" Then
                        t_apDistributionTableAdapter.Fill(t_GeneralDataSet.apDistribution)
                    End If

                    ' Mode "2" limits distribution rows by d_FilDt; mode "1" loads the whole
                    ' table.
                    If s_EditType = "2" Then
                        t_apDistributionTableAdapter.FillByDateOnly(t_GeneralDataSet.apDistribution, d_FilDt)
                    End If

                    t_DataSetClone1.Tables(t_TableName).Clear()
                    t_DataSetClone1.Tables(t_TableName).Merge(t_GeneralDataSet.apDistribution)
                    t_GeneralDataSet.apDistribution.Clear()
                End If
                If v_CancelLoadDataSet Then
                    RaiseEvent LoadDataSetCancel()
                    Exit Sub
                End If

                If t_DataTable3 = True Then
                    RaiseEvent UpdProgressBar("Loading " & t_ThisForm & " Master Orders Data....")
                    t_TableName = "Master"

                    If s_EditType = "1" Then
                        t_MasterTableAdapter.FillByOnlyStat(t_OrdersDataSet.Master, "O")
                    End If

                    ' For the Orders Master, mode "2" passes "Y" to FillByPrdClosed. Steps 1, 6
                    ' and 9 pass "N" to their own FillByPrdClosed calls.
                    If s_EditType = "2" Then
                        t_MasterTableAdapter.FillByPrdClosed(t_OrdersDataSet.Master, "Y")
                    End If

                    t_DataSetClone2.Tables(t_TableName).Clear()
                    t_DataSetClone2.Tables(t_TableName).Merge(t_OrdersDataSet.Master)
                    t_OrdersDataSet.Master.Clear()
                End If
                If v_CancelLoadDataSet Then
                    RaiseEvent LoadDataSetCancel()
                    Exit Sub
                End If

                If t_DataTable4 = True Then
                    RaiseEvent UpdProgressBar("Loading " & t_ThisForm & " Detail Line Items Data....")
                    t_TableName = "Details"

                    If s_EditType = "1" Then
                        t_DetailsTableAdapter.FillByStatOnly(t_OrdersDataSet.Details, "O")
                    End If

                    ' In mode "2", detail lines with status "P" are filtered by d_FilDt.
                    If s_EditType = "2" Then
                        t_DetailsTableAdapter.FillByPostDate(t_OrdersDataSet.Details, "P", d_FilDt)
                    End If

                    t_DataSetClone2.Tables(t_TableName).Clear()
                    t_DataSetClone2.Tables(t_TableName).Merge(t_OrdersDataSet.Details)
                    t_OrdersDataSet.Details.Clear()
                End If
                If v_CancelLoadDataSet Then
                    RaiseEvent LoadDataSetCancel()
                    Exit Sub
                End If

                ' Runs in every mode and loads two tables into slot 3, active Inventory and all of
                ' BomKit, with no cancel check between them. t_TableName switches to "BomKit"
                ' before the second Fill, so an error there reports that table.
                If t_DataTable5 = True Then
                    RaiseEvent UpdProgressBar("Loading " & t_ThisForm & " Inventory Data....")
                    t_TableName = "Inventory"
                    t_InventoryTableAdapter.FillByActive(t_InventoryDataSet.Inventory, True)
                    t_DataSetClone3.Tables(t_TableName).Clear()
                    t_DataSetClone3.Tables(t_TableName).Merge(t_InventoryDataSet.Inventory)
                    t_InventoryDataSet.Inventory.Clear()

                    RaiseEvent UpdProgressBar("Loading " & t_ThisForm & " BOM/Kit Data....")
                    t_TableName = "BomKit"
                    t_BomKitTableAdapter.Fill(t_InventoryDataSet.BomKit)
                    t_DataSetClone3.Tables(t_TableName).Clear()
                    t_DataSetClone3.Tables(t_TableName).Merge(t_InventoryDataSet.BomKit)
                    t_InventoryDataSet.BomKit.Clear()
                End If
                If v_CancelLoadDataSet Then
                    RaiseEvent LoadDataSetCancel()
                    Exit Sub
                End If

                If t_DataTable6 = True Then
                    RaiseEvent UpdProgressBar("Loading " & t_ThisForm & " Invoice Data....")
                    t_TableName = "Invoice"
                    If s_EditType = "1" Then
                        t_InvoiceTableAdapter.FillByStatCode(t_OrdersDataSet.Invoice, "P")
                    End If

                    If s_EditType = "2" Then
                        ' Mode "2" passes "N" to the invoice FillByPrdClosed; mode "1" loads
                        ' invoices with status "P".
                        t_InvoiceTableAdapter.FillByPrdClosed(t_OrdersDataSet.Invoice, "N")
                    End If
                    t_DataSetClone2.Tables(t_TableName).Clear()
                    t_DataSetClone2.Tables(t_TableName).Merge(t_OrdersDataSet.Invoice)
                    t_OrdersDataSet.Invoice.Clear()
                End If
                If v_CancelLoadDataSet Then
                    RaiseEvent LoadDataSetCancel()
                    Exit Sub
                End If

                If t_DataTable7 = True Then
                    RaiseEvent UpdProgressBar("Loading " & t_ThisForm & " Payment Data....")
                    t_TableName = "Payment"
                    If s_EditType = "1" Then
                        ' Mode "1" selects payments with the "0.00" balance argument; mode "2"
                        ' filters payments by d_FilDt.
                        t_PaymentTableAdapter.FillByOpenBal(t_OrdersDataSet.Payment, "0.00")
                    End If

                    If s_EditType = "2" Then
                        t_PaymentTableAdapter.FillByDateOnly(t_OrdersDataSet.Payment, d_FilDt)
                    End If

                    t_DataSetClone2.Tables(t_TableName).Clear()
                    t_DataSetClone2.Tables(t_TableName).Merge(t_OrdersDataSet.Payment)
                    t_OrdersDataSet.Payment.Clear()
                End If
                If v_CancelLoadDataSet Then
                    RaiseEvent LoadDataSetCancel()
                    Exit Sub
                End If

                ' Both modes call FillByPostDate with d_FilDt, so Distribution is date-filtered
                ' either way.
                If t_DataTable8 = True Then
                    RaiseEvent UpdProgressBar("Loading " & t_ThisForm & " Payment Data....")
                    t_TableName = "Distribution"
                    If s_EditType = "1" Then
                        t_DistributionTableAdapter.FillByPostDate(t_OrdersDataSet.Distribution, d_FilDt)
                    End If

                    If s_EditType = "2" Then
                        t_DistributionTableAdapter.FillByPostDate(t_OrdersDataSet.Distribution, d_FilDt)
                    End If

                    t_DataSetClone2.Tables(t_TableName).Clear()
                    t_DataSetClone2.Tables(t_TableName).Merge(t_OrdersDataSet.Distribution)
                    t_OrdersDataSet.Distribution.Clear()
                End If
                If v_CancelLoadDataSet Then
                    RaiseEvent LoadDataSetCancel()
                    Exit Sub
                End If

                ' Purchase Master from InventoryDataSet into slot 3: mode "1" uses status "O", and
                ' mode "2" uses FillByPrdClosed with "N". This table is separate from the Orders
                ' Master in slot 2.
                If t_DataTable9 = True Then
                    RaiseEvent UpdProgressBar("Loading " & t_ThisForm & " Master PO Orders Data....")
                    t_TableName = "Master"

                    If s_EditType = "1" Then
                        t_poMasterTableAdapter.FillByStatOnly(t_InventoryDataSet.Master, "O")
                    End If

                    If s_EditType = "2" Then
                        t_poMasterTableAdapter.FillByPrdClosed(t_InventoryDataSet.Master, "N")
                    End If

                    t_DataSetClone3.Tables(t_TableName).Clear()
                    t_DataSetClone3.Tables(t_TableName).Merge(t_InventoryDataSet.Master)
                    t_InventoryDataSet.Master.Clear()
                End If
                If v_CancelLoadDataSet Then
                    RaiseEvent LoadDataSetCancel()
                    Exit Sub
                End If

                If t_DataTable10 = True Then
                    Dim DtOld1 As Date = Date.Now.AddDays(-1095)
                    RaiseEvent UpdProgressBar("Loading " & t_ThisForm & " AP Register Data....")
                    t_TableName = "apRegister"
                    ' Only mode "2" runs a query, passing "M" and d_FilDt. In mode "1", the
                    ' clone's apRegister is cleared and stays empty.
                    If s_EditType = "2" Then
                        t_apRegisterTableAdapter.FillByPrdClosed(t_GeneralDataSet.apRegister, "M", d_FilDt)
                    End If

                    t_DataSetClone1.Tables(t_TableName).Clear()
                    t_DataSetClone1.Tables(t_TableName).Merge(t_GeneralDataSet.apRegister)
                    t_GeneralDataSet.apRegister.Clear()
                End If
                If v_CancelLoadDataSet Then
                    RaiseEvent LoadDataSetCancel()
                    Exit Sub
                End If

                ' Reached only after every enabled step and the last cancel check have passed.
                RaiseEvent LoadDataSetComplete(t_DataSetClone1, t_DataSetClone2, t_DataSetClone3, t_DataSetClone4)

            Catch ex As Exception
                RaiseEvent LoadDataSetError(t_TableName)

            End Try
        End If

    End Sub

#End Region

End Class
