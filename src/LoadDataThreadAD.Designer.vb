Imports System.Threading


Class LoadDataThreadAD
    Inherits System.ComponentModel.Component

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New(ByVal container As System.ComponentModel.IContainer)
        MyClass.New()
        'Required for Windows.Forms Class Composition Designer support
        If (container IsNot Nothing) Then
            container.Add(Me)
        End If
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        MyBase.New()
        'This call is required by the Component Designer.
        InitializeComponent()
    End Sub

    'Component overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Component Designer
    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        components = New System.ComponentModel.Container()
    End Sub

    Public t_WorkerThread As System.Threading.Thread
    Public t_ThisForm As String = "Default"
    Public t_DataSetClone1 As DataSet
    Public t_DataSetClone2 As DataSet
    Public t_DataSetClone3 As DataSet
    Public t_DataSetClone4 As DataSet
    '
    'Par 1 in whatThread is can be "Customer" "Inventory" "Payables" "..." 
    'Par 2 are the tables and can be in any order.
    '
    Dim t_DataTable1 As Boolean = True
    Dim t_DataTable2 As Boolean = True
    Dim t_DataTable3 As Boolean = True
    Dim t_DataTable4 As Boolean = True
    Dim t_DataTable5 As Boolean = True
    Dim t_DataTable6 As Boolean = True
    Dim t_DataTable7 As Boolean = True
    Dim t_DataTable8 As Boolean = True
    Dim t_DataTable9 As Boolean = True
    Dim t_DataTable10 As Boolean = True
    Dim t_DataTable11 As Boolean = True
    Dim t_DataTable12 As Boolean = True
    '
    'CUSTOMER
    '
    Dim t_CustomerDataSet As New CustomerDataSet
    Dim t_BillingTableAdapter As New CustomerDataSetTableAdapters.BillingTableAdapter
    Dim t_ShipToTableAdapter As New CustomerDataSetTableAdapters.ShipToTableAdapter
    Dim t_DiscountTableAdapter As New CustomerDataSetTableAdapters.DiscountTableAdapter
    Dim t_CreditCardTableAdapter As New CustomerDataSetTableAdapters.CreditCardTableAdapter
    Dim t_HistoryTableAdapter As New CustomerDataSetTableAdapters.HistoryTableAdapter
    Dim t_PrdBalFwdTableAdapter As New CustomerDataSetTableAdapters.PrdBalFwdTableAdapter
    Dim t_OrdersDataSet As New OrdersDataSet
    Dim t_DetailKitTableAdapter As New OrdersDataSetTableAdapters.DetailKitTableAdapter
    Dim t_DetailsTableAdapter As New OrdersDataSetTableAdapters.DetailsTableAdapter
    Dim t_DistributionTableAdapter As New OrdersDataSetTableAdapters.DistributionTableAdapter
    Dim t_InvoiceTableAdapter As New OrdersDataSetTableAdapters.InvoiceTableAdapter
    Dim t_MasterTableAdapter As New OrdersDataSetTableAdapters.MasterTableAdapter
    Dim t_PaymentTableAdapter As New OrdersDataSetTableAdapters.PaymentTableAdapter
    Dim t_PrintQueueTableAdapter As New OrdersDataSetTableAdapters.PrintQueueTableAdapter
    Dim t_LostSalesTableAdapter As New OrdersDataSetTableAdapters.LostSalesTableAdapter
    'INVENTORY PO FILLS
    Dim t_InventoryDataSet As New InventoryDataSet
    Dim t_AdjustTableAdapter As New InventoryDataSetTableAdapters.AdjustTableAdapter
    Dim t_BomKitTableAdapter As New InventoryDataSetTableAdapters.BomKitTableAdapter
    Dim t_InventoryTableAdapter As New InventoryDataSetTableAdapters.InventoryTableAdapter
    Dim t_VendorTableAdapter As New InventoryDataSetTableAdapters.VendorTableAdapter
    Dim t_poMasterTableAdapter As New InventoryDataSetTableAdapters.MasterTableAdapter
    Dim t_poDetailsTableAdapter As New InventoryDataSetTableAdapters.DetailsTableAdapter
    'PAYABLES
    Dim t_GeneralDataSet As New GeneralDataSet
    Dim t_apRegisterTableAdapter As New GeneralDataSetTableAdapters.apRegisterTableAdapter
    Dim t_apDistributionTableAdapter As New GeneralDataSetTableAdapters.apDistributionTableAdapter
    Dim t_apMasterTableAdapter As New GeneralDataSetTableAdapters.apMasterTableAdapter
    Dim t_apDetailsTableAdapter As New GeneralDataSetTableAdapters.apDetailsTableAdapter
    Dim t_JournalTableAdapter As New GeneralDataSetTableAdapters.JournalTableAdapter
    Dim t_TrackOrderTableAdapter As New GeneralDataSetTableAdapters.TrackOrderTableAdapter
    '

    Public Event LoadDataSetComplete(ByRef t_CloneName1 As DataSet, ByRef t_CloneName2 As DataSet, ByRef t_CloneName3 As DataSet, ByRef t_CloneName4 As DataSet)
    Public Event LoadDataSetError(ByRef t_TableName As String)
    Public Event UpdProgressBar(t_Title As String)
    Public Event LoadDataSetCancel()

    Sub WhatThread(ByVal ThisForm As String, ByVal tDataTable1 As String, ByVal tDataTable2 As String, ByVal tDataTable3 As String,
                   ByVal tDataTable4 As String, ByVal tDataTable5 As String, ByVal tDataTable6 As String, ByVal tDataTable7 As String,
                   ByVal tDataTable8 As String, ByVal tDataTable9 As String, ByVal tDataTable10 As String, ByVal tDataTable11 As String,
                   ByVal tDataTable12 As String)
        'Par 1 in whatThread is can be "Customer" "Inventory" "Payables" "..." 
        'Par 2 are the tables and can be in any order. Can be: Billing, OnOrders, History, etc which are passed from each form.
        '
        t_DataTable1 = True : t_DataTable2 = True : t_DataTable3 = True : t_DataTable4 = True
        t_DataTable5 = True : t_DataTable6 = True : t_DataTable7 = True : t_DataTable8 = True : t_DataTable9 = True
        t_DataTable10 = True : t_DataTable11 = True : t_DataTable12 = True
        t_ThisForm = Trim(ThisForm)
        '
        If Trim(tDataTable1) = "na" Then t_DataTable1 = False
        If Trim(tDataTable2) = "na" Then t_DataTable2 = False
        If Trim(tDataTable3) = "na" Then t_DataTable3 = False
        If Trim(tDataTable4) = "na" Then t_DataTable4 = False
        If Trim(tDataTable5) = "na" Then t_DataTable5 = False
        If Trim(tDataTable6) = "na" Then t_DataTable6 = False
        If Trim(tDataTable7) = "na" Then t_DataTable7 = False
        If Trim(tDataTable8) = "na" Then t_DataTable8 = False
        If Trim(tDataTable9) = "na" Then t_DataTable9 = False
        If Trim(tDataTable10) = "na" Then t_DataTable10 = False
        If Trim(tDataTable11) = "na" Then t_DataTable11 = False
        t_DataTable12 = False
        '
        Select Case ThisForm
            Case "Inventory"
                If Trim(tDataTable12) = "Load" Then
                    t_DataSetClone1 = t_InventoryDataSet.Clone()
                    t_DataSetClone1.Clear()
                End If
                If Trim(tDataTable12) = "Sub" Then
                    t_DataSetClone2 = t_OrdersDataSet.Clone() 'SOMETHING TO START THE TIMER INV->CUST
                    t_DataSetClone2.Clear()
                End If
                '
                t_WorkerThread = New System.Threading.Thread(AddressOf LoadInventory) : t_WorkerThread.SetApartmentState(ApartmentState.STA) : t_WorkerThread.IsBackground = True : t_WorkerThread.Start()
                '
            Case "Customer"
                If Trim(tDataTable12) = "Load" Then
                    t_DataSetClone1 = t_CustomerDataSet.Clone()
                    t_DataSetClone1.Clear()
                    t_DataSetClone2 = t_OrdersDataSet.Clone()
                    t_DataSetClone2.Clear()
                End If
                t_WorkerThread = New System.Threading.Thread(AddressOf LoadCustomer) : t_WorkerThread.SetApartmentState(ApartmentState.STA) : t_WorkerThread.IsBackground = True : t_WorkerThread.Start()
                '
            Case "Payables"
                If Trim(tDataTable12) = "Load" Then
                    t_DataSetClone1 = t_GeneralDataSet.Clone()
                    t_DataSetClone1.Clear()
                End If
                t_WorkerThread = New System.Threading.Thread(AddressOf LoadPayables) : t_WorkerThread.SetApartmentState(ApartmentState.STA) : t_WorkerThread.IsBackground = True : t_WorkerThread.Start()
        End Select
    End Sub

    Private Sub LoadInventory()
        Dim t_TableName As String = "default"
        '
        If v_CancelLoadDataSet = True Then : RaiseEvent LoadDataSetCancel() : Exit Sub : End If 'GET OUT OF THIS SUBROUTINE
        Try
            If t_DataTable1 = True Then : t_TableName = "Inventory"
                t_InventoryTableAdapter.Fill(t_InventoryDataSet.Inventory)
                t_DataSetClone1.Tables(t_TableName).Clear()
                t_DataSetClone1.Tables(t_TableName).Merge(t_InventoryDataSet.Inventory)
                t_InventoryDataSet.Inventory.Clear()
            End If
            If v_CancelLoadDataSet = True Then : RaiseEvent LoadDataSetCancel() : Exit Sub : End If 'GET OUT OF THIS SUBROUTINE
            If t_DataTable2 = True Then
                RaiseEvent UpdProgressBar("Loading " & t_ThisForm & " BOM/Kit Data....")
                t_TableName = "BomKit"
                t_BomKitTableAdapter.Fill(t_InventoryDataSet.BomKit)
                t_DataSetClone1.Tables(t_TableName).Clear()
                t_DataSetClone1.Tables(t_TableName).Merge(t_InventoryDataSet.BomKit)
                t_InventoryDataSet.BomKit.Clear()
            End If
            If v_CancelLoadDataSet = True Then : RaiseEvent LoadDataSetCancel() : Exit Sub : End If 'GET OUT OF THIS SUBROUTINE
            If t_DataTable3 = True Then
                RaiseEvent UpdProgressBar("Loading " & t_ThisForm & " Adjustment Data....")
                t_TableName = "Adjust"
                t_AdjustTableAdapter.Fill(t_InventoryDataSet.Adjust)
                t_DataSetClone1.Tables(t_TableName).Clear()
                t_DataSetClone1.Tables(t_TableName).Merge(t_InventoryDataSet.Adjust)
                t_InventoryDataSet.Adjust.Clear()
            End If
            If v_CancelLoadDataSet = True Then : RaiseEvent LoadDataSetCancel() : Exit Sub : End If 'GET OUT OF THIS SUBROUTINE
            If t_DataTable4 = True Then
                RaiseEvent UpdProgressBar("Loading " & t_ThisForm & " Master PO Orders Data....")
                t_TableName = "Master"
                t_poMasterTableAdapter.Fill(t_InventoryDataSet.Master)
                t_DataSetClone1.Tables(t_TableName).Clear()
                t_DataSetClone1.Tables(t_TableName).Merge(t_InventoryDataSet.Master)
                t_InventoryDataSet.Master.Clear()
            End If
            If v_CancelLoadDataSet = True Then : RaiseEvent LoadDataSetCancel() : Exit Sub : End If 'GET OUT OF THIS SUBROUTINE
            If t_DataTable5 = True Then
                RaiseEvent UpdProgressBar("Loading " & t_ThisForm & " Detail PO Orders Data....")
                t_TableName = "Details"
                t_poDetailsTableAdapter.Fill(t_InventoryDataSet.Details)
                t_DataSetClone1.Tables(t_TableName).Clear()
                t_DataSetClone1.Tables(t_TableName).Merge(t_InventoryDataSet.Details)
                t_InventoryDataSet.Details.Clear()
            End If
            If v_CancelLoadDataSet = True Then : RaiseEvent LoadDataSetCancel() : Exit Sub : End If 'GET OUT OF THIS SUBROUTINE
            If t_DataTable6 = True Then
                t_TableName = "Inventory"
                t_InventoryTableAdapter.FillByWarehouse(t_InventoryDataSet.Inventory, "001") 'FILLS INVENTORY FILE from WAREHOUSE 001
                t_DataSetClone1.Tables(t_TableName).Clear()
                t_DataSetClone1.Tables(t_TableName).Merge(t_InventoryDataSet.Inventory)
                '
                Dim t_ToWarehouse As String = f_ReturnValuesC(9, 1) '09  TO WAREHOUSE
                '
                Dim t_OldTable As DataTable = t_DataSetClone1.Tables("Inventory")
                Dim t_NewTable As DataTable = t_InventoryDataSet.Inventory
                Dim t_NewTableRow As DataRow = t_InventoryDataSet.Inventory.NewRow()
                Dim t_Length As Int16 = 0
                Dim t_ThisKeyId As String = ""
                'PREPOPULATE DEFAULTS - AN ITEM ADDING NEW WAREHOUSE FOR FIRST TIME ADDED SO THE ITEM AT THIS WAREHOUSE JUST GETS CREATED AND DEFAULTED.
                For Each dr As DataRow In t_OldTable.Rows
                    Dim t_NewKeyId As String = "000000000000000000000000000000" & t_ToWarehouse & Trim(dr.Item("c_itemno"))
                    t_Length = Len(Trim(t_NewKeyId))
                    t_ThisKeyId = Mid(t_NewKeyId, t_Length - 29, 30)
                    t_NewTableRow("c_keyid") = t_ThisKeyId
                    t_NewTableRow("c_warehouse") = t_ToWarehouse
                    t_NewTableRow("c_itemno") = dr.Item("c_itemno")
                    t_NewTableRow("c_descrip") = dr.Item("c_descrip")
                    t_NewTableRow("c_vpartno") = dr.Item("c_vpartno")
                    t_NewTableRow("c_auxitemno") = dr.Item("c_auxitemno")
                    t_NewTableRow("c_class") = dr.Item("c_class")
                    t_NewTableRow("c_location") = dr.Item("c_location")
                    t_NewTableRow("c_nonstock") = dr.Item("c_nonstock")
                    t_NewTableRow("c_reorder") = dr.Item("c_reorder")
                    t_NewTableRow("c_onorder") = "0.00"
                    t_NewTableRow("c_onhand") = "0.00"
                    t_NewTableRow("c_aloc") = "0.00"
                    t_NewTableRow("c_uom") = dr.Item("c_uom")
                    t_NewTableRow("c_eoq") = dr.Item("c_eoq")
                    t_NewTableRow("c_iwidth") = dr.Item("c_iwidth")
                    t_NewTableRow("c_type") = dr.Item("c_type")
                    t_NewTableRow("c_type2") = dr.Item("c_type2")
                    t_NewTableRow("c_cost") = dr.Item("c_cost")
                    t_NewTableRow("c_costshp") = dr.Item("c_costshp")
                    t_NewTableRow("c_vendno") = dr.Item("c_vendno")
                    t_NewTableRow("c_catalog") = dr.Item("c_catalog")
                    t_NewTableRow("c_dteadded") = dr.Item("c_dteadded")
                    t_NewTableRow("c_dteupdated") = dr.Item("c_dteupdated")
                    t_NewTableRow("c_dtepoeta") = dr.Item("c_dtepoeta")
                    t_NewTableRow("c_dtelstpo") = dr.Item("c_dtelstpo")
                    t_NewTableRow("c_dteprcchg") = dr.Item("c_dteprcchg")
                    t_NewTableRow("c_active") = dr.Item("c_active")
                    t_NewTableRow("c_price1") = dr.Item("c_price1")
                    t_NewTableRow("c_price2") = dr.Item("c_price2")
                    t_NewTableRow("c_price3") = dr.Item("c_price3")
                    t_NewTableRow("c_price4") = dr.Item("c_price4")
                    t_NewTableRow("c_price5") = dr.Item("c_price5")
                    t_NewTableRow("c_altprice1") = dr.Item("c_altprice1")
                    t_NewTableRow("c_altqty1") = dr.Item("c_altqty1")
                    t_NewTableRow("c_altuom1") = dr.Item("c_altuom1")
                    t_NewTableRow("c_altdisc1") = dr.Item("c_altdisc1")
                    t_NewTableRow("c_altprice2") = dr.Item("c_altprice2")
                    t_NewTableRow("c_altqty2") = dr.Item("c_altqty2")
                    t_NewTableRow("c_altuom2") = dr.Item("c_altuom2")
                    t_NewTableRow("c_altdisc2") = dr.Item("c_altdisc2")
                    t_NewTableRow("c_altprice3") = dr.Item("c_altprice3")
                    t_NewTableRow("c_altqty3") = dr.Item("c_altqty3")
                    t_NewTableRow("c_altuom3") = dr.Item("c_altuom3")
                    t_NewTableRow("c_altdisc3") = dr.Item("c_altdisc3")
                    t_NewTableRow("c_altprice4") = dr.Item("c_altprice4")
                    t_NewTableRow("c_altqty4") = dr.Item("c_altqty4")
                    t_NewTableRow("c_altdisc4") = dr.Item("c_altdisc4")
                    t_NewTableRow("c_curtq01") = "0.00"
                    t_NewTableRow("c_curtq02") = "0.00"
                    t_NewTableRow("c_curtq03") = "0.00"
                    t_NewTableRow("c_curtq04") = "0.00"
                    t_NewTableRow("c_curtq05") = "0.00"
                    t_NewTableRow("c_curtq06") = "0.00"
                    t_NewTableRow("c_curtq07") = "0.00"
                    t_NewTableRow("c_curtq08") = "0.00"
                    t_NewTableRow("c_curtq09") = "0.00"
                    t_NewTableRow("c_curtq10") = "0.00"
                    t_NewTableRow("c_curtq11") = "0.00"
                    t_NewTableRow("c_curtq12") = "0.00"
                    t_NewTableRow("c_curtq13") = "0.00"
                    t_NewTableRow("c_lastq01") = "0.00"
                    t_NewTableRow("c_lastq02") = "0.00"
                    t_NewTableRow("c_lastq03") = "0.00"
                    t_NewTableRow("c_lastq04") = "0.00"
                    t_NewTableRow("c_lastq05") = "0.00"
                    t_NewTableRow("c_lastq06") = "0.00"
                    t_NewTableRow("c_lastq07") = "0.00"
                    t_NewTableRow("c_lastq08") = "0.00"
                    t_NewTableRow("c_lastq09") = "0.00"
                    t_NewTableRow("c_lastq10") = "0.00"
                    t_NewTableRow("c_lastq11") = "0.00"
                    t_NewTableRow("c_lastq12") = "0.00"
                    t_NewTableRow("c_prevq01") = "0.00"
                    t_NewTableRow("c_prevq02") = "0.00"
                    t_NewTableRow("c_prevq03") = "0.00"
                    t_NewTableRow("c_prevq04") = "0.00"
                    t_NewTableRow("c_prevq05") = "0.00"
                    t_NewTableRow("c_prevq06") = "0.00"
                    t_NewTableRow("c_prevq07") = "0.00"
                    t_NewTableRow("c_prevq08") = "0.00"
                    t_NewTableRow("c_prevq09") = "0.00"
                    t_NewTableRow("c_prevq10") = "0.00"
                    t_NewTableRow("c_prevq11") = "0.00"
                    t_NewTableRow("c_prevq12") = "0.00"
                    t_NewTableRow("c_curt01") = "0.00"
                    t_NewTableRow("c_curt02") = "0.00"
                    t_NewTableRow("c_curt03") = "0.00"
                    t_NewTableRow("c_curt04") = "0.00"
                    t_NewTableRow("c_curt05") = "0.00"
                    t_NewTableRow("c_curt06") = "0.00"
                    t_NewTableRow("c_curt07") = "0.00"
                    t_NewTableRow("c_curt08") = "0.00"
                    t_NewTableRow("c_curt09") = "0.00"
                    t_NewTableRow("c_curt10") = "0.00"
                    t_NewTableRow("c_curt11") = "0.00"
                    t_NewTableRow("c_curt12") = "0.00"
                    t_NewTableRow("c_curt13") = "0.00"
                    t_NewTableRow("c_last01") = "0.00"
                    t_NewTableRow("c_last02") = "0.00"
                    t_NewTableRow("c_last03") = "0.00"
                    t_NewTableRow("c_last04") = "0.00"
                    t_NewTableRow("c_last05") = "0.00"
                    t_NewTableRow("c_last06") = "0.00"
                    t_NewTableRow("c_last07") = "0.00"
                    t_NewTableRow("c_last08") = "0.00"
                    t_NewTableRow("c_last09") = "0.00"
                    t_NewTableRow("c_last10") = "0.00"
                    t_NewTableRow("c_last11") = "0.00"
                    t_NewTableRow("c_last12") = "0.00"
                    t_NewTableRow("c_prev01") = "0.00"
                    t_NewTableRow("c_prev02") = "0.00"
                    t_NewTableRow("c_prev03") = "0.00"
                    t_NewTableRow("c_prev04") = "0.00"
                    t_NewTableRow("c_prev05") = "0.00"
                    t_NewTableRow("c_prev06") = "0.00"
                    t_NewTableRow("c_prev07") = "0.00"
                    t_NewTableRow("c_prev08") = "0.00"
                    t_NewTableRow("c_prev09") = "0.00"
                    t_NewTableRow("c_prev10") = "0.00"
                    t_NewTableRow("c_prev11") = "0.00"
                    t_NewTableRow("c_prev12") = "0.00"
                    t_NewTableRow("c_qty1") = dr.Item("c_qty1")
                    t_NewTableRow("c_qty2") = dr.Item("c_qty2")
                    t_NewTableRow("c_qty3") = dr.Item("c_qty3")
                    t_NewTableRow("c_qty4") = dr.Item("c_qty4")
                    t_NewTableRow("c_qty5") = dr.Item("c_qty5")
                    t_NewTableRow("c_disc1") = dr.Item("c_disc1")
                    t_NewTableRow("c_disc2") = dr.Item("c_disc2")
                    t_NewTableRow("c_disc3") = dr.Item("c_disc3")
                    t_NewTableRow("c_disc4") = dr.Item("c_disc4")
                    t_NewTableRow("c_disc5") = dr.Item("c_disc5")
                    t_NewTableRow("c_waste") = dr.Item("c_waste")
                    t_NewTableRow("c_pointlock") = dr.Item("c_pointlock")
                    t_NewTableRow("c_webtype") = dr.Item("c_webtype")
                    t_NewTableRow("c_taxable") = dr.Item("c_taxable")
                    t_NewTableRow("c_avgbox") = dr.Item("c_avgbox")
                    t_NewTableRow("c_color") = dr.Item("c_color")
                    t_NewTableRow("c_website") = dr.Item("c_website")
                    t_NewTableRow("c_webimage") = dr.Item("c_webimage")
                    t_NewTableRow("c_altitems") = dr.Item("c_altitems")
                    t_NewTableRow("c_popcode") = dr.Item("c_popcode")
                    t_NewTableRow("c_mcwidth") = dr.Item("c_mcwidth")
                    t_NewTableRow("c_mcheight") = dr.Item("c_mcheight")
                    t_NewTableRow("c_mcrabbet") = dr.Item("c_mcrabbet")
                    t_NewTableRow("c_misc01") = "ZNULL"
                    t_NewTableRow("c_misc02") = "ZNULL"
                    t_NewTableRow("c_misc03") = "ZNULL"
                    t_NewTableRow("c_misc04") = "ZNULL"
                    t_NewTableRow("c_misc05") = "ZNULL"
                    t_NewTableRow("c_altvnd1") = dr.Item("c_altvnd1")
                    t_NewTableRow("c_altvpn1") = dr.Item("c_altvpn1")
                    t_NewTableRow("c_altcost1") = dr.Item("c_altcost1")
                    t_NewTableRow("c_altvnd2") = dr.Item("c_altvnd2")
                    t_NewTableRow("c_altvpn2") = dr.Item("c_altvpn2")
                    t_NewTableRow("c_altcost2") = dr.Item("c_altcost2")
                    t_NewTableRow("c_altvnd3") = dr.Item("c_altvnd3")
                    t_NewTableRow("c_altvpn3") = dr.Item("c_altvpn3")
                    t_NewTableRow("c_altcost3") = dr.Item("c_altcost3")
                    t_NewTableRow("c_frmtype") = dr.Item("c_frmtype")
                    t_NewTableRow("c_ml1") = dr.Item("c_ml1")
                    t_NewTableRow("c_ml2") = dr.Item("c_ml2")
                    t_NewTableRow("c_ml3") = dr.Item("c_ml3")
                    t_NewTableRow("c_lstsync") = dr.Item("c_lstsync")
                    t_NewTableRow("c_notes") = dr.Item("c_notes")
                    t_NewTableRow("c_discontinued") = dr.Item("c_discontinued")
                    t_NewTableRow("c_pouom") = dr.Item("c_pouom")
                    t_NewTableRow("c_poaltqty") = dr.Item("c_poaltqty")
                    t_NewTableRow("c_spare1") = dr.Item("c_spare1")
                    t_NewTableRow("c_spare2") = dr.Item("c_spare2")
                    t_NewTableRow("c_spare3") = dr.Item("c_spare3")
                    t_NewTableRow("c_spare4") = dr.Item("c_spare4")
                    '
                    'ADD ROW TO ***INVENTORY TABLE***
                    t_NewTable.Rows.Add(t_NewTableRow)
                    'GET NEW RECORD FROM ***INVENTORY TABLE***
                    t_NewTableRow = t_InventoryDataSet.Inventory.NewRow()
                Next
                t_DataSetClone1.Tables(t_TableName).Clear()
                t_DataSetClone1.Tables(t_TableName).Merge(t_InventoryDataSet.Inventory)
                t_InventoryDataSet.Inventory.Clear()
            End If
            RaiseEvent LoadDataSetComplete(t_DataSetClone1, t_DataSetClone2, t_DataSetClone3, t_DataSetClone4)
        Catch ex As Exception
            RaiseEvent LoadDataSetError(t_TableName)
        End Try
    End Sub

    Private Sub LoadCustomer()
        Dim t_cmlstatus As String = Trim(f_ReturnValuesC(24, 1)) '24 CML STATUS CODE
        Dim t_cmlCustNo As String = Trim(f_ReturnValuesC(16, 1)) '16 CUSTOMER No
        Dim t_TableName As String = "default"
        '
        If v_CancelLoadDataSet = True Then : RaiseEvent LoadDataSetCancel() : Exit Sub : End If 'GET OUT OF THIS SUBROUTINE
        Try
            If t_DataTable1 = True Then
                RaiseEvent UpdProgressBar("Loading " & t_ThisForm & " Billing Data....")
                t_TableName = "Billing"
                t_BillingTableAdapter.Fill(t_CustomerDataSet.Billing)
                t_DataSetClone1.Tables(t_TableName).Clear()
                t_DataSetClone1.Tables(t_TableName).Merge(t_CustomerDataSet.Billing)
                t_CustomerDataSet.Billing.Clear()
            End If
            If v_CancelLoadDataSet = True Then : RaiseEvent LoadDataSetCancel() : Exit Sub : End If 'GET OUT OF THIS SUBROUTINE
            If t_DataTable2 = True Then
                RaiseEvent UpdProgressBar("Loading " & t_ThisForm & " ShipTo Data....")
                t_TableName = "ShipTo"
                t_ShipToTableAdapter.Fill(t_CustomerDataSet.ShipTo)
                t_DataSetClone1.Tables(t_TableName).Clear()
                t_DataSetClone1.Tables(t_TableName).Merge(t_CustomerDataSet.ShipTo)
                t_CustomerDataSet.ShipTo.Clear()
            End If
            If v_CancelLoadDataSet = True Then : RaiseEvent LoadDataSetCancel() : Exit Sub : End If 'GET OUT OF THIS SUBROUTINE
            If t_DataTable3 = True Then
                RaiseEvent UpdProgressBar("Loading " & t_ThisForm & " Discount Data....")
                t_TableName = "Discount"
                t_DiscountTableAdapter.Fill(t_CustomerDataSet.Discount)
                t_DataSetClone1.Tables(t_TableName).Clear()
                t_DataSetClone1.Tables(t_TableName).Merge(t_CustomerDataSet.Discount)
                t_CustomerDataSet.Discount.Clear()
            End If
            If v_CancelLoadDataSet = True Then : RaiseEvent LoadDataSetCancel() : Exit Sub : End If 'GET OUT OF THIS SUBROUTINE
            If t_DataTable4 = True Then
                RaiseEvent UpdProgressBar("Loading " & t_ThisForm & " Credit Card Data....")
                t_TableName = "CreditCard"
                t_CreditCardTableAdapter.Fill(t_CustomerDataSet.CreditCard)
                t_DataSetClone1.Tables(t_TableName).Clear()
                t_DataSetClone1.Tables(t_TableName).Merge(t_CustomerDataSet.CreditCard)
                t_CustomerDataSet.CreditCard.Clear()
            End If
            If v_CancelLoadDataSet = True Then : RaiseEvent LoadDataSetCancel() : Exit Sub : End If 'GET OUT OF THIS SUBROUTINE
            If t_DataTable5 = True Then
                RaiseEvent UpdProgressBar("Loading " & t_ThisForm & " Invoice Master Data....")
                t_TableName = "Invoice"
                If t_cmlstatus = "O" Then t_InvoiceTableAdapter.FillByStatCode(t_OrdersDataSet.Invoice, "P")
                If t_cmlstatus = "P" Then t_InvoiceTableAdapter.FillByStatCode(t_OrdersDataSet.Invoice, "C")
                If t_cmlstatus = "A" Then t_InvoiceTableAdapter.Fill(t_OrdersDataSet.Invoice)
                If t_cmlstatus = "Y" Then t_InvoiceTableAdapter.FillByPrdClosed(t_OrdersDataSet.Invoice, "N")
                t_DataSetClone2.Tables(t_TableName).Clear()
                t_DataSetClone2.Tables(t_TableName).Merge(t_OrdersDataSet.Invoice)
                t_OrdersDataSet.Invoice.Clear()
            End If
            If v_CancelLoadDataSet = True Then : RaiseEvent LoadDataSetCancel() : Exit Sub : End If 'GET OUT OF THIS SUBROUTINE
            If t_DataTable6 = True Then
                RaiseEvent UpdProgressBar("Loading " & t_ThisForm & " Payment Master Data....")
                t_TableName = "Payment"
                t_PaymentTableAdapter.Fill(t_OrdersDataSet.Payment)
                t_DataSetClone2.Tables(t_TableName).Clear()
                t_DataSetClone2.Tables(t_TableName).Merge(t_OrdersDataSet.Payment)
                t_OrdersDataSet.Payment.Clear()
                If v_CancelLoadDataSet = True Then : RaiseEvent LoadDataSetCancel() : Exit Sub : End If 'GET OUT OF THIS SUBROUTINE
                RaiseEvent UpdProgressBar("Loading " & t_ThisForm & " Payment Distribution Data....")
                t_TableName = "Distribution"
                t_DistributionTableAdapter.Fill(t_OrdersDataSet.Distribution)
                t_DataSetClone2.Tables(t_TableName).Clear()
                t_DataSetClone2.Tables(t_TableName).Merge(t_OrdersDataSet.Distribution)
                t_OrdersDataSet.Distribution.Clear()
            End If
            If v_CancelLoadDataSet = True Then : RaiseEvent LoadDataSetCancel() : Exit Sub : End If 'GET OUT OF THIS SUBROUTINE
            If t_DataTable7 = True Then
                If t_cmlstatus = "H" Then
                    RaiseEvent UpdProgressBar("Loading " & t_ThisForm & " AR History Data....")
                    t_TableName = "History"
                    t_HistoryTableAdapter.Fill(t_CustomerDataSet.History)
                    t_DataSetClone1.Tables(t_TableName).Clear()
                    t_DataSetClone1.Tables(t_TableName).Merge(t_CustomerDataSet.History)
                    t_CustomerDataSet.History.Clear()
                End If
                If t_cmlstatus = "B" Then
                    RaiseEvent UpdProgressBar("Loading " & t_ThisForm & " AR Balance Forward Data....")
                    t_TableName = "PrdBalFwd"
                    t_PrdBalFwdTableAdapter.Fill(t_CustomerDataSet.PrdBalFwd)
                    t_DataSetClone1.Tables(t_TableName).Clear()
                    t_DataSetClone1.Tables(t_TableName).Merge(t_CustomerDataSet.PrdBalFwd)
                    t_CustomerDataSet.PrdBalFwd.Clear()
                End If
                If t_cmlstatus = "C" Then
                    RaiseEvent UpdProgressBar("Loading " & t_ThisForm & " AR Balance Forward Data....")
                    t_TableName = "PrdBalFwd"
                    t_PrdBalFwdTableAdapter.FillByCustNo(t_CustomerDataSet.PrdBalFwd, t_cmlCustNo)
                    t_DataSetClone1.Tables(t_TableName).Clear()
                    t_DataSetClone1.Tables(t_TableName).Merge(t_CustomerDataSet.PrdBalFwd)
                    t_CustomerDataSet.PrdBalFwd.Clear()
                End If
            End If
            If v_CancelLoadDataSet = True Then : RaiseEvent LoadDataSetCancel() : Exit Sub : End If 'GET OUT OF THIS SUBROUTINE
            If t_DataTable8 = True Then
                RaiseEvent UpdProgressBar("Loading " & t_ThisForm & " Detail History Data....")
                t_TableName = "Details"
                Dim t_cmlDtePosted As String = Trim(f_ReturnValuesC(25, 1))
                Dim t_cmlDtePosted1 As Date = f_ReturnFilterDateTimes(True, t_cmlDtePosted)
                If t_cmlstatus = "O" Then t_DetailsTableAdapter.FillByStatOnly(t_OrdersDataSet.Details, t_cmlstatus)
                If t_cmlstatus = "P" Then t_DetailsTableAdapter.FillByPostDate(t_OrdersDataSet.Details, t_cmlstatus, t_cmlDtePosted1)
                If t_cmlstatus = "A" Then t_DetailsTableAdapter.FillByStatOnly(t_OrdersDataSet.Details, "P")
                t_DataSetClone2.Tables(t_TableName).Clear()
                t_DataSetClone2.Tables(t_TableName).Merge(t_OrdersDataSet.Details)
                t_OrdersDataSet.Details.Clear()
                If v_CancelLoadDataSet = True Then : RaiseEvent LoadDataSetCancel() : Exit Sub : End If 'GET OUT OF THIS SUBROUTINE
                RaiseEvent UpdProgressBar("Loading " & t_ThisForm & " DetailKit History Data....")
                t_TableName = "DetailKit"
                t_DetailKitTableAdapter.Fill(t_OrdersDataSet.DetailKit)
                t_DataSetClone2.Tables(t_TableName).Clear()
                t_DataSetClone2.Tables(t_TableName).Merge(t_OrdersDataSet.DetailKit)
                t_OrdersDataSet.DetailKit.Clear()
            End If
            If v_CancelLoadDataSet = True Then : RaiseEvent LoadDataSetCancel() : Exit Sub : End If 'GET OUT OF THIS SUBROUTINE
            If t_DataTable9 = True Then
                RaiseEvent UpdProgressBar("Loading " & t_ThisForm & " Sales Master Data....")
                t_TableName = "Master"
                If t_cmlstatus = "O" Then t_MasterTableAdapter.FillByOnlyStat(t_OrdersDataSet.Master, "O")
                If t_cmlstatus = "P" Then t_MasterTableAdapter.FillByNotOpen(t_OrdersDataSet.Master, "O")
                If t_cmlstatus = "A" Then t_MasterTableAdapter.Fill(t_OrdersDataSet.Master)
                If t_cmlstatus = "N" Then t_MasterTableAdapter.FillByOnlyStat(t_OrdersDataSet.Master, "P")
                If t_cmlstatus = "R" Then
                    Dim t_DateDesired As Date = f_ReturnMidNightOrDay(True, Trim(f_ReturnValuesC(23, 1))) '23 this date 
                    t_DateDesired = t_DateDesired.AddDays(-5)
                    t_MasterTableAdapter.FillByPostDate(t_OrdersDataSet.Master, "O", t_DateDesired)
                End If
                t_DataSetClone2.Tables(t_TableName).Clear()
                t_DataSetClone2.Tables(t_TableName).Merge(t_OrdersDataSet.Master)
                t_OrdersDataSet.Master.Clear()
            End If
            If v_CancelLoadDataSet = True Then : RaiseEvent LoadDataSetCancel() : Exit Sub : End If 'GET OUT OF THIS SUBROUTINE
            If t_DataTable10 = True Then
                RaiseEvent UpdProgressBar("Loading " & t_ThisForm & " Print Queue Data....")
                t_TableName = "PrintQueue"
                t_PrintQueueTableAdapter.Fill(t_OrdersDataSet.PrintQueue)
                t_DataSetClone2.Tables(t_TableName).Clear()
                t_DataSetClone2.Tables(t_TableName).Merge(t_OrdersDataSet.PrintQueue)
                t_OrdersDataSet.PrintQueue.Clear()
            End If
            If v_CancelLoadDataSet = True Then : RaiseEvent LoadDataSetCancel() : Exit Sub : End If 'GET OUT OF THIS SUBROUTINE
            If t_DataTable11 = True Then
                RaiseEvent UpdProgressBar("Loading " & t_ThisForm & " Lost Sales Data....")
                t_TableName = "LostSales"
                t_LostSalesTableAdapter.Fill(t_OrdersDataSet.LostSales)
                t_DataSetClone2.Tables(t_TableName).Clear()
                t_DataSetClone2.Tables(t_TableName).Merge(t_OrdersDataSet.LostSales)
                t_OrdersDataSet.LostSales.Clear()
            End If
            RaiseEvent LoadDataSetComplete(t_DataSetClone1, t_DataSetClone2, t_DataSetClone3, t_DataSetClone4)
        Catch ex As Exception
            RaiseEvent LoadDataSetError(t_TableName)
        End Try
    End Sub

    Private Sub LoadPayables()
        Dim t_TableName As String = "default"
        '
        If v_CancelLoadDataSet = True Then : RaiseEvent LoadDataSetCancel() : Exit Sub : End If 'GET OUT OF THIS SUBROUTINE
        Try
            If t_DataTable1 = True Then
                RaiseEvent UpdProgressBar("Loading " & t_ThisForm & " AP Register Data....")
                t_TableName = "apRegister"
                t_apRegisterTableAdapter.Fill(t_GeneralDataSet.apRegister)
                t_DataSetClone1.Tables(t_TableName).Clear()
                t_DataSetClone1.Tables(t_TableName).Merge(t_GeneralDataSet.apRegister)
                t_GeneralDataSet.apRegister.Clear()
            End If
            If v_CancelLoadDataSet = True Then : RaiseEvent LoadDataSetCancel() : Exit Sub : End If 'GET OUT OF THIS SUBROUTINE
            If t_DataTable2 = True Then
                RaiseEvent UpdProgressBar("Loading " & t_ThisForm & " AP Distribution Data....")
                t_TableName = "apDistribution"
                t_apDistributionTableAdapter.Fill(t_GeneralDataSet.apDistribution)
                t_DataSetClone1.Tables(t_TableName).Clear()
                t_DataSetClone1.Tables(t_TableName).Merge(t_GeneralDataSet.apDistribution)
                t_GeneralDataSet.apDistribution.Clear()
            End If
            If v_CancelLoadDataSet = True Then : RaiseEvent LoadDataSetCancel() : Exit Sub : End If 'GET OUT OF THIS SUBROUTINE
            If t_DataTable3 = True Then
                RaiseEvent UpdProgressBar("Loading " & t_ThisForm & " AP Master Data....")
                t_TableName = "apMaster"
                t_apMasterTableAdapter.Fill(t_GeneralDataSet.apMaster)
                t_DataSetClone1.Tables(t_TableName).Clear()
                t_DataSetClone1.Tables(t_TableName).Merge(t_GeneralDataSet.apMaster)
                t_GeneralDataSet.apMaster.Clear()
            End If
            If v_CancelLoadDataSet = True Then : RaiseEvent LoadDataSetCancel() : Exit Sub : End If 'GET OUT OF THIS SUBROUTINE
            If t_DataTable4 = True Then
                RaiseEvent UpdProgressBar("Loading " & t_ThisForm & " GL Journal Data....")
                t_TableName = "Journal"
                t_JournalTableAdapter.Fill(t_GeneralDataSet.Journal)
                t_DataSetClone1.Tables(t_TableName).Clear()
                t_DataSetClone1.Tables(t_TableName).Merge(t_GeneralDataSet.Journal)
                t_GeneralDataSet.Journal.Clear()
            End If
            If v_CancelLoadDataSet = True Then : RaiseEvent LoadDataSetCancel() : Exit Sub : End If 'GET OUT OF THIS SUBROUTINE
            If t_DataTable5 = True Then
                RaiseEvent UpdProgressBar("Loading " & t_ThisForm & " GL apDetails Data....")
                t_TableName = "apDetails"
                t_apDetailsTableAdapter.Fill(t_GeneralDataSet.apDetails)
                t_DataSetClone1.Tables(t_TableName).Clear()
                t_DataSetClone1.Tables(t_TableName).Merge(t_GeneralDataSet.apDetails)
                t_GeneralDataSet.apDetails.Clear()
            End If
            If v_CancelLoadDataSet = True Then : RaiseEvent LoadDataSetCancel() : Exit Sub : End If 'GET OUT OF THIS SUBROUTINE
            If t_DataTable6 = True Then
                RaiseEvent UpdProgressBar("Loading " & t_ThisForm & " GL TrackOrders Data....")
                t_TableName = "TrackOrder"
                t_TrackOrderTableAdapter.Fill(t_GeneralDataSet.TrackOrder)
                t_DataSetClone1.Tables(t_TableName).Clear()
                t_DataSetClone1.Tables(t_TableName).Merge(t_GeneralDataSet.TrackOrder)
                t_GeneralDataSet.TrackOrder.Clear()
            End If
            RaiseEvent LoadDataSetComplete(t_DataSetClone1, t_DataSetClone2, t_DataSetClone3, t_DataSetClone4)
        Catch ex As Exception
            RaiseEvent LoadDataSetError(t_TableName)
        End Try
    End Sub

End Class
