Imports System.ComponentModel
Public Class TestComponent
    Inherits Component

    ''' <summary>
    ''' Holds only the most recently started worker, because each WhatThread call replaces it.
    ''' </summary>
    Public MyThread As Threading.Thread
    Private loadThread As Threading.Thread
    Public Event CalculateComplete(ByVal mInput As Decimal, ByVal mAnswer As Decimal)
    Public Event LoadInventoryComplete(ByRef filename As DataSet)
    ''' <summary>
    ''' Raised instead of LoadInventoryComplete when a load fails, carrying the error text.
    ''' </summary>
    Public Event LoadInventoryError(ByVal t_Message As String)
    ''' <summary>
    ''' Raised between table loads, carrying the caption for the next stage.
    ''' </summary>
    Public Event UpdProgressBar(ByVal t_Title As String)
    ''' <summary>
    ''' Structure-only copy of the form's data set that receives the merged rows; it must exist
    ''' before LoadInventory runs.
    ''' </summary>
    Public t_InventoryDataSetClone As DataSet

    Public varAnswer As Decimal
    Public varInput As Decimal

    Public Sub Calculate()
        ' For example, a varInput of 2 gives a varAnswer of 63.56.
        varAnswer = varInput * 31.78

        ' Handlers run on the worker thread that called Calculate, not on the form's thread.
        RaiseEvent CalculateComplete(varInput, varAnswer)
    End Sub

    Public Sub LoadInventory()

        Try
            'Load the data from Inventory table into Component
            TestForm1.InventoryDataSet.Inventory.Clear()
            TestForm1.InventoryTableAdapter.Fill(TestForm1.InventoryDataSet.Inventory)
            ' The copy is cleared before merging, so after each load it holds only the freshly filled
            ' rows.
            t_InventoryDataSetClone.Tables("Inventory").Clear()
            t_InventoryDataSetClone.Tables("Inventory").Merge(TestForm1.InventoryDataSet.Inventory)

            'Update ProgressBar
            RaiseEvent UpdProgressBar("Retrieving Inventory BOM/Kit Data....")

            'Load the data from BOMKit table into Component
            TestForm1.InventoryDataSet.BomKit.Clear()
            TestForm1.BomKitTableAdapter.Fill(TestForm1.InventoryDataSet.BomKit)
            t_InventoryDataSetClone.Tables("BomKit").Clear()
            t_InventoryDataSetClone.Tables("BomKit").Merge(TestForm1.InventoryDataSet.BomKit)

            'Update ProgressBar
            RaiseEvent UpdProgressBar("Retrieving Inventory Vendor Data....")

            'Load the data from Vendor table into Component
            TestForm1.InventoryDataSet.Vendor.Clear()
            TestForm1.VendorTableAdapter.Fill(TestForm1.InventoryDataSet.Vendor)
            t_InventoryDataSetClone.Tables("Vendor").Clear()
            t_InventoryDataSetClone.Tables("Vendor").Merge(TestForm1.InventoryDataSet.Vendor)

            ' Hands the copy to handlers only after all three tables have been merged.
            RaiseEvent LoadInventoryComplete(t_InventoryDataSetClone)
        Catch ex As Exception
            ' A failed load is handed to the form, which shows it and lets the user run it again.
            RaiseEvent LoadInventoryError(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' A ThisThread of 1 runs Calculate on a new thread, 2 runs LoadInventory, and any other value
    ''' starts nothing.
    ''' </summary>
    Public Sub WhatThread(ByVal ThisThread As Integer, ByVal tFormName As String, ByVal tClear As Boolean)

        Select Case ThisThread
            Case 1
                MyThread = New Threading.Thread(AddressOf Calculate)
                MyThread.Start()
                Exit Sub
            Case 2
                If loadThread IsNot Nothing AndAlso loadThread.IsAlive Then Exit Sub
                If tClear = True Then
                    ' Clone copies only the structure, so the first call for case 2 needs tClear
                    ' True, or LoadInventory has no copy to fill.
                    t_InventoryDataSetClone = TestForm1.InventoryDataSet.Clone
                    t_InventoryDataSetClone.Clear()
                End If

                MyThread = New Threading.Thread(AddressOf LoadInventory)
                loadThread = MyThread
                MyThread.Start()
                Exit Sub

            Case Else
        End Select

    End Sub
End Class
