Imports System
Imports System.Security.Principal
Imports System.Threading
Imports System.Data.SqlClient
Imports System.ComponentModel

Partial Public Class LoadDataThreadRpt
    Inherits Component

    'Retieve data for forms

    ''' <summary>
    ''' Prepares the clone slots for one report and starts its loader on a new thread, then returns
    ''' at once without waiting for the load to finish. The twelve string arguments only set the
    ''' table flags, through the keywords tested below.
    ''' </summary>
    Public Sub WhatThread(ByVal ThisForm As String, ByVal tDataTable1 As String, ByVal tDataTable2 As String, ByVal tDataTable3 As String, _
                          ByVal tDataTable4 As String, ByVal tDataTable5 As String, ByVal tDataTable6 As String, ByVal tDataTable7 As String, _
                          ByVal tDataTable8 As String, ByVal tDataTable9 As String, ByVal tDataTable10 As String, ByVal tDataTable11 As String, _
                          ByVal tDataTable12 As String)

        ' Raised before the flags and before the Select, so shared slot 1 reads busy even when the
        ' report name matches no case and no thread is started.
        v_cThreadRunning(1) = True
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

        ' The trimmed copy is stored for the worker, but the Select below matches the untrimmed
        ' argument, so " PrintWIP " is stored as "PrintWIP" yet starts no thread.
        t_ThisForm = Trim(ThisForm)
        ' Any other value, including an empty string, leaves the flag True; e.g. tDataTable1 = "
        ' na " trims to "na" and turns off the first table.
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
        ' Only this argument is tested against "SubUpdate"; passing "na" here leaves t_DataTable12
        ' True.
        If Trim(tDataTable12) = "SubUpdate" Then
            t_DataTable12 = False
        End If

        ' Each case clones only the slots its loader needs; slots it skips keep the clones from
        ' the previous call, or Nothing if none was ever set.
        Select Case ThisForm

            ' Customer data goes into slot 1 and orders into slot 2; CustomerAR2 below prepares
            ' the same pair and differs only in the routine it starts.
            Case Is = "CustomerAR"
                ' Clone copies structure only, so the new dataset has no rows when the Clear below
                ' runs.
                t_DataSetClone1 = t_CustomerDataSet.Clone	' Create a schema for dummy sheet.
                t_DataSetClone1.Clear()
                t_DataSetClone2 = t_OrdersDataSet.Clone	' Create a schema for dummy sheet.
                t_DataSetClone2.Clear()                         ' Clear any data in the dummy sheet.
                ' Each call overwrites t_WorkerThread, so a thread from an earlier call keeps
                ' running but can no longer be reached through this field.
                t_WorkerThread = New Thread(AddressOf LoadCustomerAR)   ' Start the worker thread.
                ' Must come before Start, because setting the apartment state of a thread that has
                ' started throws InvalidOperationException; STA lets the loader use components
                ' that need a single-threaded apartment.
                t_WorkerThread.SetApartmentState(ApartmentState.STA)
                ' A background thread does not keep the process alive, so closing the application
                ' ends any load still running.
                t_WorkerThread.IsBackground = True
                t_WorkerThread.Start()

            Case Is = "CustomerAR2"
                t_DataSetClone1 = t_CustomerDataSet.Clone	' Create a schema for dummy sheet.
                t_DataSetClone1.Clear()
                t_DataSetClone2 = t_OrdersDataSet.Clone	' Create a schema for dummy sheet.
                t_DataSetClone2.Clear()                         ' Clear any data in the dummy sheet.
                t_WorkerThread = New Thread(AddressOf LoadCustomerAR2)   ' Start the worker thread.
                t_WorkerThread.SetApartmentState(ApartmentState.STA)
                t_WorkerThread.IsBackground = True
                t_WorkerThread.Start()

            ' Inventory goes into slot 1 and orders into slot 2, the reverse kind of data from the
            ' customer cases in slot 1.
            Case Is = "InventoryAloc"
                t_DataSetClone1 = t_InventoryDataSet.Clone	' Create a schema for dummy sheet.
                t_DataSetClone1.Clear()
                t_DataSetClone2 = t_OrdersDataSet.Clone	' Create a schema for dummy sheet.
                t_DataSetClone2.Clear()                         ' Clear any data in the dummy sheet.
                t_WorkerThread = New Thread(AddressOf LoadInventoryAloc)   ' Start the worker thread.
                t_WorkerThread.SetApartmentState(ApartmentState.STA)
                t_WorkerThread.IsBackground = True
                t_WorkerThread.Start()

            ' OrphanRec and PurgeHist fill all four slots in the same order: inventory, orders,
            ' customer, general.
            Case Is = "OrphanRec"
                t_DataSetClone1 = t_InventoryDataSet.Clone  	' Create a schema for dummy sheet.
                t_DataSetClone1.Clear()
                t_DataSetClone2 = t_OrdersDataSet.Clone
                t_DataSetClone2.Clear()
                t_DataSetClone3 = t_CustomerDataSet.Clone  	' Create a schema for dummy sheet.
                t_DataSetClone3.Clear()
                t_DataSetClone4 = t_GeneralDataSet.Clone  	' Create a schema for dummy sheet.
                t_DataSetClone4.Clear()
                t_WorkerThread = New Thread(AddressOf LoadOrphanRec)   ' Start the worker thread.
                t_WorkerThread.SetApartmentState(ApartmentState.STA)
                t_WorkerThread.IsBackground = True
                t_WorkerThread.Start()

            Case Is = "PurgeHist"
                t_DataSetClone1 = t_InventoryDataSet.Clone  	' Create a schema for dummy sheet.
                t_DataSetClone1.Clear()
                t_DataSetClone2 = t_OrdersDataSet.Clone
                t_DataSetClone2.Clear()
                t_DataSetClone3 = t_CustomerDataSet.Clone  	' Create a schema for dummy sheet.
                t_DataSetClone3.Clear()
                t_DataSetClone4 = t_GeneralDataSet.Clone  	' Create a schema for dummy sheet.
                t_DataSetClone4.Clear()
                t_WorkerThread = New Thread(AddressOf LoadPurge)   ' Start the worker thread.
                t_WorkerThread.SetApartmentState(ApartmentState.STA)
                t_WorkerThread.IsBackground = True
                t_WorkerThread.Start()

            ' Customer, orders and system data fill slots 1 to 3; slot 4 keeps its earlier
            ' contents.
            Case Is = "PrintAging"
                t_DataSetClone1 = t_CustomerDataSet.Clone
                t_DataSetClone1.Clear()
                t_DataSetClone2 = t_OrdersDataSet.Clone
                t_DataSetClone2.Clear()
                t_DataSetClone3 = t_SystemDataSet.Clone
                t_DataSetClone3.Clear()
                t_WorkerThread = New Thread(AddressOf LoadPrintAging)
                t_WorkerThread.SetApartmentState(ApartmentState.STA)
                t_WorkerThread.IsBackground = True
                t_WorkerThread.Start()

            ' Only slot 1 is filled, with general data.
            Case Is = "PrintApPayments"
                t_DataSetClone1 = t_GeneralDataSet.Clone
                t_DataSetClone1.Clear()
                t_WorkerThread = New Thread(AddressOf LoadPrintApPayments)
                t_WorkerThread.SetApartmentState(ApartmentState.STA)
                t_WorkerThread.IsBackground = True
                t_WorkerThread.Start()

            ' PrintInventory and PrintTransfer both fill slot 1 only, with inventory data.
            Case Is = "PrintInventory"
                t_DataSetClone1 = t_InventoryDataSet.Clone
                t_DataSetClone1.Clear()
                t_WorkerThread = New Thread(AddressOf LoadPrintInventory)
                t_WorkerThread.SetApartmentState(ApartmentState.STA)
                t_WorkerThread.IsBackground = True
                t_WorkerThread.Start()

            ' Slot 2 is skipped here; system data goes into slot 3 and slot 2 keeps what an
            ' earlier call left.
            Case Is = "PrintPayables"
                t_DataSetClone1 = t_GeneralDataSet.Clone
                t_DataSetClone1.Clear()
                t_DataSetClone3 = t_SystemDataSet.Clone
                t_DataSetClone3.Clear()
                t_WorkerThread = New Thread(AddressOf LoadPrintPayables)
                t_WorkerThread.SetApartmentState(ApartmentState.STA)
                t_WorkerThread.IsBackground = True
                t_WorkerThread.Start()

            ' PrintPayments, PrintPaymentsQue, PrintWIP, PrintWork, LostSales, PrintSales and
            ' PrintTypeSls all put an orders clone in slot 1 and nothing else.
            Case Is = "PrintPayments"
                t_DataSetClone1 = t_OrdersDataSet.Clone
                t_DataSetClone1.Clear()
                t_WorkerThread = New Thread(AddressOf LoadPrintPayments)
                t_WorkerThread.SetApartmentState(ApartmentState.STA)
                t_WorkerThread.IsBackground = True
                t_WorkerThread.Start()

            Case Is = "PrintPaymentsQue"
                t_DataSetClone1 = t_OrdersDataSet.Clone
                t_DataSetClone1.Clear()
                t_WorkerThread = New Thread(AddressOf LoadPrintPaymentsQue)
                t_WorkerThread.SetApartmentState(ApartmentState.STA)
                t_WorkerThread.IsBackground = True
                t_WorkerThread.Start()

            Case Is = "PrintTransfer"
                t_DataSetClone1 = t_InventoryDataSet.Clone
                t_DataSetClone1.Clear()
                t_WorkerThread = New Thread(AddressOf LoadPrintTransfer)
                t_WorkerThread.SetApartmentState(ApartmentState.STA)
                t_WorkerThread.IsBackground = True
                t_WorkerThread.Start()

            Case Is = "PrintWIP"
                t_DataSetClone1 = t_OrdersDataSet.Clone
                t_DataSetClone1.Clear()
                t_WorkerThread = New Thread(AddressOf LoadPrintWIP)
                t_WorkerThread.SetApartmentState(ApartmentState.STA)
                t_WorkerThread.IsBackground = True
                t_WorkerThread.Start()

            Case Is = "PrintWork"
                t_DataSetClone1 = t_OrdersDataSet.Clone
                t_DataSetClone1.Clear()
                t_WorkerThread = New Thread(AddressOf LoadPrintWork)
                t_WorkerThread.SetApartmentState(ApartmentState.STA)
                t_WorkerThread.IsBackground = True
                t_WorkerThread.Start()

            ' Here system data goes into slot 2, not slot 3 as in PrintAging and PrintPayables.
            Case Is = "PrintCust"
                t_DataSetClone1 = t_CustomerDataSet.Clone
                t_DataSetClone1.Clear()
                t_DataSetClone2 = t_SystemDataSet.Clone
                t_DataSetClone2.Clear()
                t_WorkerThread = New Thread(AddressOf LoadPrintCust)
                t_WorkerThread.SetApartmentState(ApartmentState.STA)
                t_WorkerThread.IsBackground = True
                t_WorkerThread.Start()

            ' Prepares the same customer and orders pair as CustomerAR, in the same slots.
            Case Is = "SlsCallSheet"
                t_DataSetClone1 = t_CustomerDataSet.Clone
                t_DataSetClone1.Clear()
                t_DataSetClone2 = t_OrdersDataSet.Clone
                t_DataSetClone2.Clear()
                t_WorkerThread = New Thread(AddressOf LoadSlsCallSheet)
                t_WorkerThread.SetApartmentState(ApartmentState.STA)
                t_WorkerThread.IsBackground = True
                t_WorkerThread.Start()

            Case Is = "LostSales"
                t_DataSetClone1 = t_OrdersDataSet.Clone
                t_DataSetClone1.Clear()
                t_WorkerThread = New Thread(AddressOf LoadLostSales)
                t_WorkerThread.SetApartmentState(ApartmentState.STA)
                t_WorkerThread.IsBackground = True
                t_WorkerThread.Start()

            ' The only case that fills slot 2 without slot 1; slot 1 keeps whatever an earlier
            ' call left.
            Case Is = "PrintInvLedger"
                t_DataSetClone2 = t_OrdersDataSet.Clone
                t_DataSetClone2.Clear()
                t_WorkerThread = New Thread(AddressOf LoadPrtInvLedger)
                t_WorkerThread.SetApartmentState(ApartmentState.STA)
                t_WorkerThread.IsBackground = True
                t_WorkerThread.Start()

            Case Is = "PrintSales"
                t_DataSetClone1 = t_OrdersDataSet.Clone
                t_DataSetClone1.Clear()
                t_WorkerThread = New Thread(AddressOf LoadPrintSales)
                t_WorkerThread.SetApartmentState(ApartmentState.STA)
                t_WorkerThread.IsBackground = True
                t_WorkerThread.Start()

            ' Callers must pass the Case string PrintTypeSls; the routine it starts is named
            ' LoadPrintTypeSale.
            Case Is = "PrintTypeSls"
                t_DataSetClone1 = t_OrdersDataSet.Clone
                t_DataSetClone1.Clear()
                t_WorkerThread = New Thread(AddressOf LoadPrintTypeSale)
                t_WorkerThread.SetApartmentState(ApartmentState.STA)
                t_WorkerThread.IsBackground = True
                ' After Start the loader runs alongside the caller; WhatThread never sets
                ' v_cThreadRunning(1) back to False.
                t_WorkerThread.Start()

        End Select

    End Sub

End Class
