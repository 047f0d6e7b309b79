Imports Microsoft.VisualBasic.PowerPacks
Imports Microsoft.VisualBasic.FileIO
Imports System
Imports CustomReports.BasicProcesses
Imports CustomReports.StringLiterals
Imports CustomReports.SQLProcesses
Imports CustomReports.TableProcesses
Imports CustomReports.ReportProcesses
Imports CustomReports.TransferProcesses
Imports CustomReports.ReportProcessesAll
Imports CustomReports.ValidationUtilities
Imports CustomReports.ConversionUtilities
Imports CustomReports.TextProcesses
Imports CustomReports.XmlProcesses
Imports CustomReports.SecurityProcesses
Imports System.Math
Imports System.Data
Imports System.Data.SqlClient
Imports System.Windows.Forms

Partial Public Class LoadDataThreadRpt
    Inherits System.ComponentModel.Component


    Private Sub LoadPurge()

        Dim varPurgeFilterDate As Date
        Dim varPurgeFilterDateNext As Date
        Dim varIsBackuped As String
        Dim varPurgeTemplateStr As String
        Dim varProcessId As String
        Dim varMaxId As String
        Dim strStatus As String
        Dim varDesiredChar As String
        Dim strDataTable As String
        Dim varMasterIdv0 As String
        Dim varThisTable As DataTable = Nothing
        Dim varJoinTable As DataTable = Nothing
        Dim varListedTable As DataTable = Nothing
        Dim varDataStructure As String
        Dim row As System.Data.DataRow
        Dim rowv0 As Object
        Dim varFoundIt As Boolean

        f_ReturnValuesC("12", "1")
        varPurgeFilterDate = f_ReturnFilterDateTimes(False, CType(f_ReturnValuesC("13", "1"), Date))
        varPurgeFilterDateNext = varPurgeFilterDate.AddDays(1.0#)

        varPurgeTemplateStr = Microsoft.VisualBasic.Trim(f_ReturnValuesC("14", "1"))

        If v_CancelLoadDataSet Then
            RaiseEvent LoadDataSetCancel()
            Exit Sub
        End If

        strDataTable = "default"

        ' Process Data Sets
        '

        Try

            ' Process Clones Inventory Set
            '
            If t_DataTable1 Then

                RaiseEvent UpdProgressBar("Loading " + t_ThisForm + " Inventory Data....")

                ' Load Inventory
                '

                strDataTable = "Inventory"


                If Mid(varPurgeTemplateStr, 1, 1) = "Y" Or Mid(varPurgeTemplateStr, 11, 1) = "Y" Then

                    'load DataSet
                    '
                    t_InventoryTableAdapter.Fill(t_InventoryDataSet.Inventory)

                End If

                t_DataSetClone1.Tables(strDataTable).Clear()
                t_DataSetClone1.Tables(strDataTable).Merge(t_InventoryDataSet.Inventory)

                'always clear
                '
                t_InventoryDataSet.Inventory.Clear()

                If v_CancelLoadDataSet Then
                    RaiseEvent LoadDataSetCancel()
                    Exit Sub
                End If

                ' Load BomKit
                '

                RaiseEvent UpdProgressBar("Loading " + t_ThisForm + " BOM/Kit Data....")

                strDataTable = "BomKit"

                If Mid(varPurgeTemplateStr, 1, 1) = "Y" Then

                    'load DataSet
                    '
                    t_BomKitTableAdapter.Fill(t_InventoryDataSet.BomKit)

                End If

                t_DataSetClone1.Tables(strDataTable).Clear()
                t_DataSetClone1.Tables(strDataTable).Merge(t_InventoryDataSet.BomKit)

                'always clear
                '
                t_InventoryDataSet.BomKit.Clear()

                If v_CancelLoadDataSet Then
                    RaiseEvent LoadDataSetCancel()
                    Exit Sub
                End If


                ' Load Inventory Master Orders PO
                '

                RaiseEvent UpdProgressBar("Loading " + t_ThisForm + " Master PO Orders Data....")

                strDataTable = "Master"

                If Mid(varPurgeTemplateStr, 4, 1) = "Y" Then

                    'load DataSet
                    '
                    t_poMasterTableAdapter.FillByPurgeDate(t_InventoryDataSet.Master, "O", varPurgeFilterDateNext)

                End If

                t_DataSetClone1.Tables(strDataTable).Clear()
                t_DataSetClone1.Tables(strDataTable).Merge(t_InventoryDataSet.Master)

                'always clear
                '
                t_InventoryDataSet.Master.Clear()

                If v_CancelLoadDataSet Then
                    RaiseEvent LoadDataSetCancel()
                    Exit Sub
                End If


                ' Load Inventory Detail Orders PO
                '

                RaiseEvent UpdProgressBar("Loading " + t_ThisForm + " Detail PO Orders Data....")

                strDataTable = "Details"

                If Mid(varPurgeTemplateStr, 4, 1) = "Y" Then

                    'load DataSet
                    '
                    t_poDetailsTableAdapter.FillByPurgeDate(t_InventoryDataSet.Details, "P", varPurgeFilterDateNext)

                End If

                t_DataSetClone1.Tables(strDataTable).Clear()
                t_DataSetClone1.Tables(strDataTable).Merge(t_InventoryDataSet.Details)

                'always clear
                '
                t_InventoryDataSet.Details.Clear()

                If v_CancelLoadDataSet Then
                    RaiseEvent LoadDataSetCancel()
                    Exit Sub
                End If


                ' Load Inventory Adjustments
                '

                RaiseEvent UpdProgressBar("Loading " + t_ThisForm + " Adjustments Data....")

                strDataTable = "Adjust"

                If Mid(varPurgeTemplateStr, 11, 1) = "Y" Then

                    'load DataSet
                    '
                    t_AdjustTableAdapter.FillByPurgeDate(t_InventoryDataSet.Adjust, varPurgeFilterDateNext)

                End If

                t_DataSetClone1.Tables(strDataTable).Clear()
                t_DataSetClone1.Tables(strDataTable).Merge(t_InventoryDataSet.Adjust)

                'always clear
                '
                t_InventoryDataSet.Adjust.Clear()

                If v_CancelLoadDataSet Then
                    RaiseEvent LoadDataSetCancel()
                    Exit Sub
                End If


                ' Load Vendor
                '

                RaiseEvent UpdProgressBar("Loading " + t_ThisForm + " Vendor Data....")

                strDataTable = "Vendor"

                If Mid(varPurgeTemplateStr, 4, 1) = "Y" Or Mid(varPurgeTemplateStr, 7, 1) = "Y" Then

                    'load DataSet
                    '
                    t_VendorTableAdapter.Fill(t_InventoryDataSet.Vendor)

                End If

                t_DataSetClone1.Tables(strDataTable).Clear()
                t_DataSetClone1.Tables(strDataTable).Merge(t_InventoryDataSet.Vendor)

                'always clear
                '
                t_InventoryDataSet.Vendor.Clear()

            End If

            If v_CancelLoadDataSet Then
                RaiseEvent LoadDataSetCancel()
                Exit Sub
            End If


            ' Process Clones Orders Set
            '
            If t_DataTable2 Then

                ' Load Master Orders
                '

                RaiseEvent UpdProgressBar("Loading " + t_ThisForm + " Master Orders Data....")

                strDataTable = "Master"

                If Mid(varPurgeTemplateStr, 2, 1) = "Y" Then

                    'load DataSet
                    '
                    t_MasterTableAdapter.FillByPurgeDate(t_OrdersDataSet.Master, "O", varPurgeFilterDateNext)

                End If

                t_DataSetClone2.Tables(strDataTable).Clear()
                t_DataSetClone2.Tables(strDataTable).Merge(t_OrdersDataSet.Master)

                'always clear
                '
                t_OrdersDataSet.Master.Clear()

                If v_CancelLoadDataSet Then
                    RaiseEvent LoadDataSetCancel()
                    Exit Sub
                End If


                ' Load Detail Orders
                '

                RaiseEvent UpdProgressBar("Loading " + t_ThisForm + " Detail Orders Data....")

                strDataTable = "Details"

                If Mid(varPurgeTemplateStr, 2, 1) = "Y" Then

                    'load DataSet
                    '
                    t_DetailsTableAdapter.FillByPurgeDate(t_OrdersDataSet.Details, "P", varPurgeFilterDateNext)

                End If

                t_DataSetClone2.Tables(strDataTable).Clear()
                t_DataSetClone2.Tables(strDataTable).Merge(t_OrdersDataSet.Details)

                'always clear
                '
                t_OrdersDataSet.Details.Clear()

                If v_CancelLoadDataSet Then
                    RaiseEvent LoadDataSetCancel()
                    Exit Sub
                End If


                ' Load DetailKit Orders
                '

                RaiseEvent UpdProgressBar("Loading " + t_ThisForm + " DetailKit Orders Data....")

                strDataTable = "DetailKit"

                If Mid(varPurgeTemplateStr, 2, 1) = "Y" Then

                    'load DataSet
                    '
                    t_DetailKitTableAdapter.Fill(t_OrdersDataSet.DetailKit)

                End If

                t_DataSetClone2.Tables(strDataTable).Clear()
                t_DataSetClone2.Tables(strDataTable).Merge(t_OrdersDataSet.DetailKit)

                'always clear
                '
                t_OrdersDataSet.DetailKit.Clear()

                If v_CancelLoadDataSet Then
                    RaiseEvent LoadDataSetCancel()
                    Exit Sub
                End If


                ' Load Invoice
                '

                RaiseEvent UpdProgressBar("Loading " + t_ThisForm + " Invoice Orders Data....")

                strDataTable = "Invoice"

                If Mid(varPurgeTemplateStr, 3, 1) = "Y" Then

                    'load DataSet
                    '
                    t_InvoiceTableAdapter.FillByPurgeDate(t_OrdersDataSet.Invoice, "C", varPurgeFilterDateNext)

                End If

                t_DataSetClone2.Tables(strDataTable).Clear()
                t_DataSetClone2.Tables(strDataTable).Merge(t_OrdersDataSet.Invoice)

                'always clear
                '
                t_OrdersDataSet.Invoice.Clear()

                If v_CancelLoadDataSet Then
                    RaiseEvent LoadDataSetCancel()
                    Exit Sub
                End If


                ' Load Payments
                '

                RaiseEvent UpdProgressBar("Loading " + t_ThisForm + " Payments Data....")

                strDataTable = "Payment"

                If Mid(varPurgeTemplateStr, 5, 1) = "Y" Then

                    'load DataSet
                    '
                    t_PaymentTableAdapter.FillByPurgeDate(t_OrdersDataSet.Payment, "0.00", varPurgeFilterDateNext)

                End If

                t_DataSetClone2.Tables(strDataTable).Clear()
                t_DataSetClone2.Tables(strDataTable).Merge(t_OrdersDataSet.Payment)

                'always clear
                '
                t_OrdersDataSet.Payment.Clear()

                If v_CancelLoadDataSet Then
                    RaiseEvent LoadDataSetCancel()
                    Exit Sub
                End If


                ' Load Distribution
                '

                RaiseEvent UpdProgressBar("Loading " + t_ThisForm + " Payment Distribution Data....")

                strDataTable = "Distribution"

                If Mid(varPurgeTemplateStr, 5, 1) = "Y" Then

                    'load DataSet
                    '
                    t_DistributionTableAdapter.FillByPurgeDate(t_OrdersDataSet.Distribution, varPurgeFilterDateNext)

                End If

                t_DataSetClone2.Tables(strDataTable).Clear()
                t_DataSetClone2.Tables(strDataTable).Merge(t_OrdersDataSet.Distribution)

                'always clear
                '
                t_OrdersDataSet.Distribution.Clear()

            End If

            If v_CancelLoadDataSet Then
                RaiseEvent LoadDataSetCancel()
                Exit Sub
            End If

            ' Process Clones Customers Set
            '
            If t_DataTable3 Then

                ' Load Billing
                '
                RaiseEvent UpdProgressBar("Loading " + t_ThisForm + " Customer Billing Data....")

                strDataTable = "Billing"

                'load DataSet
                '
                t_BillingTableAdapter.Fill(t_CustomerDataSet.Billing)

                t_DataSetClone3.Tables(strDataTable).Clear()
                t_DataSetClone3.Tables(strDataTable).Merge(t_CustomerDataSet.Billing)

                'always clear
                '
                t_CustomerDataSet.Billing.Clear()

                If v_CancelLoadDataSet Then
                    RaiseEvent LoadDataSetCancel()
                    Exit Sub
                End If


                ' Load ShipTo
                '
                RaiseEvent UpdProgressBar("Loading " + t_ThisForm + " Customer ShipTo Data....")

                strDataTable = "ShipTo"

                If Mid(varPurgeTemplateStr, 6, 1) = "Y" Then

                    'load DataSet
                    '
                    t_ShipToTableAdapter.Fill(t_CustomerDataSet.ShipTo)

                End If

                t_DataSetClone3.Tables(strDataTable).Clear()
                t_DataSetClone3.Tables(strDataTable).Merge(t_CustomerDataSet.ShipTo)

                'always clear
                '
                t_CustomerDataSet.ShipTo.Clear()

                If v_CancelLoadDataSet Then
                    RaiseEvent LoadDataSetCancel()
                    Exit Sub
                End If


                ' Load Discount
                '
                RaiseEvent UpdProgressBar("Loading " + t_ThisForm + " Customer Discounts Data....")

                strDataTable = "Discount"

                If Mid(varPurgeTemplateStr, 9, 1) = "Y" Then

                    'load DataSet
                    '
                    t_DiscountTableAdapter.Fill(t_CustomerDataSet.Discount)

                End If

                t_DataSetClone3.Tables(strDataTable).Clear()
                t_DataSetClone3.Tables(strDataTable).Merge(t_CustomerDataSet.Discount)

                'always clear
                '
                t_CustomerDataSet.Discount.Clear()

                If v_CancelLoadDataSet Then
                    RaiseEvent LoadDataSetCancel()
                    Exit Sub
                End If


                ' Load CreditCard
                '
                RaiseEvent UpdProgressBar("Loading " + t_ThisForm + " Customer Credit Card Data....")

                strDataTable = "CreditCard"

                If Mid(varPurgeTemplateStr, 8, 1) = "Y" Then

                    'load DataSet
                    '
                    t_CreditCardTableAdapter.Fill(t_CustomerDataSet.CreditCard)

                End If

                t_DataSetClone3.Tables(strDataTable).Clear()
                t_DataSetClone3.Tables(strDataTable).Merge(t_CustomerDataSet.CreditCard)

                'always clear
                '
                t_CustomerDataSet.CreditCard.Clear()

                If v_CancelLoadDataSet Then
                    RaiseEvent LoadDataSetCancel()
                    Exit Sub
                End If


                ' Load History
                '
                RaiseEvent UpdProgressBar("Loading " + t_ThisForm + " Customer AR-History Data....")

                strDataTable = "History"

                If Mid(varPurgeTemplateStr, 10, 1) = "Y" Then

                    'load DataSet
                    '
                    t_HistoryTableAdapter.FillByPurgeDate(t_CustomerDataSet.History, varPurgeFilterDateNext)

                End If

                t_DataSetClone3.Tables(strDataTable).Clear()
                t_DataSetClone3.Tables(strDataTable).Merge(t_CustomerDataSet.History)

                'always clear
                '
                t_CustomerDataSet.History.Clear()

                If v_CancelLoadDataSet Then
                    RaiseEvent LoadDataSetCancel()
                    Exit Sub
                End If


                ' Load S y s D i s c
                '
                RaiseEvent UpdProgressBar("Loading " + t_ThisForm + " Systen Discounts Data....")

                strDataTable = "SysDisc"

                If Mid(varPurgeTemplateStr, 9, 1) = "Y" Then

                    'load DataSet
                    '
                    t_SysDiscTableAdapter.Fill(t_CustomerDataSet.SysDisc)

                End If

                t_DataSetClone3.Tables(strDataTable).Clear()
                t_DataSetClone3.Tables(strDataTable).Merge(t_CustomerDataSet.SysDisc)

                'always clear
                '
                t_CustomerDataSet.SysDisc.Clear()

                If v_CancelLoadDataSet Then
                    RaiseEvent LoadDataSetCancel()
                    Exit Sub
                End If

            End If

            If v_CancelLoadDataSet Then
                RaiseEvent LoadDataSetCancel()
                Exit Sub
            End If

            ' Process Clones General Set
            '
            If t_DataTable4 Then

                ' Load apRegister
                '

                RaiseEvent UpdProgressBar("Loading " + t_ThisForm + " Checking Account Register Data....")

                strDataTable = "apRegister"

                If Mid(varPurgeTemplateStr, 12, 1) = "Y" Then

                    'load DataSet
                    '
                    t_apRegisterTableAdapter.FillByPurgeDate(t_GeneralDataSet.apRegister, True, varPurgeFilterDateNext)

                End If

                t_DataSetClone4.Tables(strDataTable).Clear()
                t_DataSetClone4.Tables(strDataTable).Merge(t_GeneralDataSet.apRegister)

                'always clear
                '
                t_GeneralDataSet.apRegister.Clear()


                If v_CancelLoadDataSet Then
                    RaiseEvent LoadDataSetCancel()
                    Exit Sub
                End If


                ' Load apMaster
                '

                RaiseEvent UpdProgressBar("Loading " + t_ThisForm + " Accounts Payable Master Data....")

                strDataTable = "apMaster"

                If Mid(varPurgeTemplateStr, 7, 1) = "Y" Then

                    'load DataSet
                    '
                    t_apMasterTableAdapter.FillByPurgeDate(t_GeneralDataSet.apMaster, "C", varPurgeFilterDateNext)

                End If

                t_DataSetClone4.Tables(strDataTable).Clear()
                t_DataSetClone4.Tables(strDataTable).Merge(t_GeneralDataSet.apMaster)

                'always clear
                '
                t_GeneralDataSet.apMaster.Clear()


                If v_CancelLoadDataSet Then
                    RaiseEvent LoadDataSetCancel()
                    Exit Sub
                End If


                ' Load apDetails
                '

                RaiseEvent UpdProgressBar("Loading " + t_ThisForm + " AP Details Data....")

                strDataTable = "apDetails"

                If Mid(varPurgeTemplateStr, 7, 1) = "Y" Then

                    'load DataSet
                    '
                    t_apDetailsTableAdapter.FillByStatCode(t_GeneralDataSet.apDetails, "C")

                End If

                t_DataSetClone4.Tables(strDataTable).Clear()
                t_DataSetClone4.Tables(strDataTable).Merge(t_GeneralDataSet.apDetails)

                'always clear
                '
                t_GeneralDataSet.apDetails.Clear()

                If v_CancelLoadDataSet Then
                    RaiseEvent LoadDataSetCancel()
                    Exit Sub
                End If


                ' Load apDistribution
                '

                RaiseEvent UpdProgressBar("Loading " + t_ThisForm + " AP Distribution Data....")

                strDataTable = "apDistribution"

                If Mid(varPurgeTemplateStr, 12, 1) = "Y" Then

                    'load DataSet
                    '
                    t_apDistributionTableAdapter.FillByPurgeDate(t_GeneralDataSet.apDistribution, varPurgeFilterDateNext)

                End If

                t_DataSetClone4.Tables(strDataTable).Clear()
                t_DataSetClone4.Tables(strDataTable).Merge(t_GeneralDataSet.apDistribution)

                'always clear
                '
                t_GeneralDataSet.apDistribution.Clear()


                If v_CancelLoadDataSet Then
                    RaiseEvent LoadDataSetCancel()
                    Exit Sub
                End If


                ' Load Journal
                '

                RaiseEvent UpdProgressBar("Loading " + t_ThisForm + " GL Journal History Data....")

                strDataTable = "Journal"

                If Mid(varPurgeTemplateStr, 12, 1) = "Y" Then

                    'load DataSet
                    '
                    t_JournalTableAdapter.FillByPurgeDate(t_GeneralDataSet.Journal, "P", varPurgeFilterDateNext)

                End If

                t_DataSetClone4.Tables(strDataTable).Clear()
                t_DataSetClone4.Tables(strDataTable).Merge(t_GeneralDataSet.Journal)

                'always clear
                '
                t_GeneralDataSet.Journal.Clear()

                If v_CancelLoadDataSet Then
                    RaiseEvent LoadDataSetCancel()
                    Exit Sub
                End If

            End If

            If v_CancelLoadDataSet Then
                RaiseEvent LoadDataSetCancel()
                Exit Sub
            End If


            ' Process temp
            '
            varProcessId = ""
            varFoundIt = False
            varMaxId = "1"
            varIsBackuped = "19"
            strStatus = ""
            varDesiredChar = ""


            ' Process Inventory BomKit
            '
            strDataTable = "ProCess " + varMaxId

            RaiseEvent UpdProgressBar("Processing " + t_ThisForm + " BOM / Kit Master (Step " + Microsoft.VisualBasic.Trim(varMaxId) + " of " + Microsoft.VisualBasic.Trim(varIsBackuped) + " )")

            ' Link dataset tables to strict data views for Master Table
            '
            varThisTable = t_DataSetClone1.Tables("Inventory")
            varListedTable = t_DataSetClone1.Tables("BomKit")

            ' Assign data view tables sort
            '
            varDesiredChar = "Inventory"
            t_DataSetClone1.Tables(varDesiredChar).DefaultView.Sort = "c_keyid"

            varDesiredChar = "BomKit"
            t_DataSetClone1.Tables(varDesiredChar).DefaultView.Sort = "c_invtkeyid"

            ' Assign starting LastKeyValue
            '
            strStatus = "dgd"

            If Mid(varPurgeTemplateStr, 1, 1) = "Y" Then

                'check on td key match
                '
                For Each row In varListedTable.Rows

                    'execute global shutdown
                    '
                    If v_CancelLoadDataSet Then
                        Exit For
                    End If

                    varFoundIt = False

                    'check row state
                    '
                    If row.RowState = System.Data.DataRowState.Deleted Then
                        Continue For
                    End If

                    'check key match
                    '
                    varProcessId = CType(row.Item("c_invtkeyid"), String)

                    If strStatus = varProcessId Then
                        Continue For
                    End If

                    'search for match
                    '
                    For Each rowv0 In varThisTable.Rows

                        If rowv0.c_keyid = varProcessId Then

                            varFoundIt = True

                            'leave one loop
                            '
                            Exit For

                        End If

                    Next

                    ' no match, set store flag to yes
                    '
                    If varFoundIt = False Then

                        'set delete flag
                        '
                        row.Item("c_itemno") = "DELETE"

                    End If

                Next  'For each row in Table

            End If

            'execute global shutdown
            '
            If v_CancelLoadDataSet Then
                RaiseEvent LoadDataSetCancel()
                Exit Sub
            End If


            ' Process Billing Sales Order Master
            '
            varMaxId = "2"
            strDataTable = "ProCess " + varMaxId

            RaiseEvent UpdProgressBar("Processing " + t_ThisForm + " Sales Order Master (Step " + Microsoft.VisualBasic.Trim(varMaxId) + " of " + Microsoft.VisualBasic.Trim(varIsBackuped) + " )")

            ' Link dataset tables to strict data views for Master Table
            '
            varThisTable = t_DataSetClone3.Tables("Billing")
            varListedTable = t_DataSetClone2.Tables("Master")

            ' Assign data view tables sort
            '
            varDesiredChar = "Billing"
            t_DataSetClone3.Tables(varDesiredChar).DefaultView.Sort = "c_custno"

            varDesiredChar = "Master"
            t_DataSetClone2.Tables(varDesiredChar).DefaultView.Sort = "c_custno"

            ' Assign starting LastKeyValue
            '
            strStatus = "dgd"

            If Mid(varPurgeTemplateStr, 2, 1) = "Y" Then

                'check on td key match
                '
                For Each row In varListedTable.Rows

                    'execute global shutdown
                    '
                    If v_CancelLoadDataSet Then
                        Exit For
                    End If

                    varFoundIt = False

                    'check row state
                    '
                    If row.RowState = System.Data.DataRowState.Deleted Then
                        Continue For
                    End If

                    ' Test for status closed
                    '
                    varMasterIdv0 = "C"

                    If f_IsThisCharPresent(varMasterIdv0, row.Item("c_statcode")) Then

                        'check if date purges
                        '
                        If Not IsDBNull(row.Item("c_dteclosed")) Then
                            If row.Item("c_dteclosed") <= varPurgeFilterDate Then

                                'set delete flag
                                '
                                row.Item("c_custno") = "DELETE"

                                Continue For

                            End If
                        End If
                    End If

                Next  'For each row in Table

            End If

            'execute global shutdown
            '
            If v_CancelLoadDataSet Then
                RaiseEvent LoadDataSetCancel()
                Exit Sub
            End If


            ' Process Invoice Master
            '
            varMaxId = "3"
            strDataTable = "ProCess " + varMaxId

            RaiseEvent UpdProgressBar("Processing " + t_ThisForm + " Invoice Master (Step " + Microsoft.VisualBasic.Trim(varMaxId) + " of " + Microsoft.VisualBasic.Trim(varIsBackuped) + " )")

            ' Link dataset tables to strict data views for Master Table
            '
            varThisTable = t_DataSetClone3.Tables("Billing")
            varListedTable = t_DataSetClone2.Tables("Invoice")

            ' Assign data view tables sort
            '
            varDesiredChar = "Billing"
            t_DataSetClone3.Tables(varDesiredChar).DefaultView.Sort = "c_custno"

            varDesiredChar = "Invoice"
            t_DataSetClone2.Tables(varDesiredChar).DefaultView.Sort = "c_custno"

            ' Assign starting LastKeyValue
            '
            strStatus = "dgd"

            If Mid(varPurgeTemplateStr, 3, 1) = "Y" Then

                'check on td key match
                '
                For Each row In varListedTable.Rows

                    'execute global shutdown
                    '
                    If v_CancelLoadDataSet Then
                        Exit For
                    End If

                    varFoundIt = False

                    'check row state
                    '
                    If row.RowState = System.Data.DataRowState.Deleted Then
                        Continue For
                    End If

                    ' Test for status closed
                    '
                    If row.Item("c_statcode") = "C" Then

                        'check if date purges
                        '
                        If Not IsDBNull(row.Item("c_dteclosed")) Then

                            If row.Item("c_dteclosed") <= varPurgeFilterDate Then

                                'set delete flag
                                '
                                row.Item("c_custno") = "DELETE"

                                Continue For

                            End If

                        End If

                    End If

                Next  'For each row in Table

            End If

            'execute global shutdown
            '
            If v_CancelLoadDataSet Then
                RaiseEvent LoadDataSetCancel()
                Exit Sub
            End If


            ' Process Inventory Master
            '
            varMaxId = "4"
            strDataTable = "ProCess " + varMaxId

            RaiseEvent UpdProgressBar("Processing " + t_ThisForm + " Purchase Order Master (Step " + Microsoft.VisualBasic.Trim(varMaxId) + " of " + Microsoft.VisualBasic.Trim(varIsBackuped) + " )")

            ' Link dataset tables to strict data views for Master Table
            '
            varThisTable = t_DataSetClone1.Tables("Vendor")
            varListedTable = t_DataSetClone1.Tables("Master")

            ' Assign data view tables sort
            '
            varDesiredChar = "Vendor"
            t_DataSetClone1.Tables(varDesiredChar).DefaultView.Sort = "c_vendno"

            varDesiredChar = "Master"
            t_DataSetClone1.Tables(varDesiredChar).DefaultView.Sort = "c_custno"

            ' Assign starting LastKeyValue
            '
            strStatus = "dgd"

            If Mid(varPurgeTemplateStr, 4, 1) = "Y" Then

                'check on td key match
                '
                For Each row In varListedTable.Rows

                    'execute global shutdown
                    '
                    If v_CancelLoadDataSet Then
                        Exit For
                    End If

                    varFoundIt = False

                    'check row state
                    '
                    If row.RowState = System.Data.DataRowState.Deleted Then
                        Continue For
                    End If

                    ' Test for status closed
                    '
                    varMasterIdv0 = "PT"
                    If f_IsThisCharPresent(varMasterIdv0, row.Item("c_statcode")) Then

                        If Not row.Item("c_custno") = "0000TF" Then

                            'check if date purges
                            '
                            If Not IsDBNull(row.Item("c_dteclosed")) Then
                                If row.Item("c_dteclosed") <= varPurgeFilterDate Then

                                    'set delete flag
                                    '
                                    row.Item("c_custno") = "DELETE"

                                    Continue For

                                End If
                            End If

                        End If

                    End If

                Next  'For each row in Table

            End If

            'execute global shutdown
            '
            If v_CancelLoadDataSet Then
                RaiseEvent LoadDataSetCancel()
                Exit Sub
            End If


            ' Process Billing Payments
            '
            varMaxId = "5"
            strDataTable = "ProCess " + varMaxId

            RaiseEvent UpdProgressBar("Processing " + t_ThisForm + " Payment Master (Step " + Microsoft.VisualBasic.Trim(varMaxId) + " of " + Microsoft.VisualBasic.Trim(varIsBackuped) + " )")

            ' Link dataset tables to strict data views for Master Table
            '
            varThisTable = t_DataSetClone3.Tables("Billing")
            varListedTable = t_DataSetClone2.Tables("Payment")

            ' Assign data view tables sort
            '
            varDesiredChar = "Billing"
            t_DataSetClone3.Tables(varDesiredChar).DefaultView.Sort = "c_custno"

            varDesiredChar = "Payment"
            t_DataSetClone2.Tables(varDesiredChar).DefaultView.Sort = "c_custno"

            ' Assign starting LastKeyValue
            '
            strStatus = "dgd"

            If Mid(varPurgeTemplateStr, 5, 1) = "Y" Then

                'check on td key match
                '
                For Each row In varListedTable.Rows

                    'execute global shutdown
                    '
                    If v_CancelLoadDataSet Then
                        Exit For
                    End If

                    varFoundIt = False

                    'check row state
                    '
                    If row.RowState = System.Data.DataRowState.Deleted Then
                        Continue For
                    End If

                    ' Test for open balance
                    '
                    If Not f_IsGreaterThanZeroDec(row.Item("c_openbal")) Then

                        'check if date purges
                        '
                        If row.Item("c_dtepaid") <= varPurgeFilterDate Then

                            'set delete flag
                            '
                            row.Item("c_custno") = "DELETE"

                            Continue For

                        End If
                    End If

                Next  'For each row in Table

            End If

            'execute global shutdown
            '
            If v_CancelLoadDataSet Then
                RaiseEvent LoadDataSetCancel()
                Exit Sub
            End If


            ' Process Billing Shipto
            '
            varMaxId = "6"
            strDataTable = "ProCess " + varMaxId

            RaiseEvent UpdProgressBar("Processing " + t_ThisForm + " ShipTo Accounts (Step " + Microsoft.VisualBasic.Trim(varMaxId) + " of " + Microsoft.VisualBasic.Trim(varIsBackuped) + " )")

            ' Link dataset tables to strict data views for Master Table
            '
            varThisTable = t_DataSetClone3.Tables("Billing")
            varListedTable = t_DataSetClone3.Tables("ShipTo")

            ' Assign data view tables sort
            '
            varDesiredChar = "Billing"
            t_DataSetClone3.Tables(varDesiredChar).DefaultView.Sort = "c_custno"

            varDesiredChar = "ShipTo"
            t_DataSetClone3.Tables(varDesiredChar).DefaultView.Sort = "c_custno"

            ' Assign starting LastKeyValue
            '
            strStatus = "dgd"

            If Mid(varPurgeTemplateStr, 6, 1) = "Y" Then

                'check on td key match
                '
                For Each row In varListedTable.Rows

                    'execute global shutdown
                    '
                    If v_CancelLoadDataSet Then
                        Exit For
                    End If

                    varFoundIt = False

                    'check row state
                    '
                    If row.RowState = System.Data.DataRowState.Deleted Then
                        Continue For
                    End If

                    If Not row.Item("c_shipno") = "Z0000Z" Then
                        varProcessId = CType(row.Item("c_custno"), String)

                        If strStatus = varProcessId Then
                            Continue For
                        End If

                        'search for match
                        '
                        For Each rowv0 In varThisTable.Rows

                            If rowv0.c_custno = varProcessId Then

                                varFoundIt = True

                                'leave one loop
                                '
                                Exit For

                            End If

                        Next

                        ' no match, set store flag to yes
                        '
                        If varFoundIt = False Then

                            'set delete flag
                            '
                            row.Item("c_custno") = "DELETE"

                        End If
                    End If


                Next  'For each row in Table

            End If

            'execute global shutdown
            '
            If v_CancelLoadDataSet Then
                RaiseEvent LoadDataSetCancel()
                Exit Sub
            End If


            ' Process Payment Distributions
            '
            varMaxId = "7"
            strDataTable = "ProCess " + varMaxId

            RaiseEvent UpdProgressBar("Processing " + t_ThisForm + " Payment Distributions (Step " + Microsoft.VisualBasic.Trim(varMaxId) + " of " + Microsoft.VisualBasic.Trim(varIsBackuped) + " )")

            ' Link dataset tables to strict data views for Master Table
            '
            varThisTable = t_DataSetClone2.Tables("Payment")
            varListedTable = t_DataSetClone2.Tables("Distribution")

            ' Assign data view tables sort
            '
            varDesiredChar = "Payment"
            t_DataSetClone2.Tables(varDesiredChar).DefaultView.Sort = "c_cashid"

            varDesiredChar = "Distribution"
            t_DataSetClone2.Tables(varDesiredChar).DefaultView.Sort = "c_cashid"

            ' Assign starting LastKeyValue
            '
            strStatus = "dgd"

            If Mid(varPurgeTemplateStr, 5, 1) = "Y" Then

                'check on td key match
                '
                For Each row In varListedTable.Rows

                    'execute global shutdown
                    '
                    If v_CancelLoadDataSet Then
                        Exit For
                    End If

                    varFoundIt = False

                    'check row state
                    '
                    If row.RowState = System.Data.DataRowState.Deleted Then
                        Continue For
                    End If

                    varProcessId = CType(row.Item("c_cashid"), String)

                    If strStatus = varProcessId Then
                        Continue For
                    End If

                    For Each rowv0 In varThisTable.Rows

                        If rowv0.c_cashid = varProcessId Then

                            If Microsoft.VisualBasic.Trim(rowv0.c_custno) = "DELETE" Then

                                'do not flag for delete if payment deleted
                                '
                                Exit For

                            Else

                                varFoundIt = True

                                'leave one loop
                                '
                                Exit For

                            End If

                        End If

                    Next

                    ' no match, set store flag to yes
                    '
                    If varFoundIt = False Then

                        'set delete flag
                        '
                        row.Item("c_cashid") = "DELETE"

                    End If

                Next  'For each row in Table

            End If

            'execute global shutdown
            '
            If v_CancelLoadDataSet Then
                RaiseEvent LoadDataSetCancel()
                Exit Sub
            End If


            ' Process Accounts Payable Master
            '
            varMaxId = "8"
            strDataTable = "ProCess " + varMaxId

            RaiseEvent UpdProgressBar("Processing " + t_ThisForm + " Accounts Payable Master (Step " + Microsoft.VisualBasic.Trim(varMaxId) + " of " + Microsoft.VisualBasic.Trim(varIsBackuped) + " )")

            ' Link dataset tables to strict data views for Master Table
            '
            varThisTable = t_DataSetClone1.Tables("Vendor")
            varListedTable = t_DataSetClone4.Tables("apMaster")

            ' Assign data view tables sort
            '
            varDesiredChar = "Vendor"
            t_DataSetClone1.Tables(varDesiredChar).DefaultView.Sort = "c_vendno"

            varDesiredChar = "apMaster"
            t_DataSetClone4.Tables(varDesiredChar).DefaultView.Sort = "c_vendno"

            ' Assign starting LastKeyValue
            '
            strStatus = "dgd"

            If Mid(varPurgeTemplateStr, 7, 1) = "Y" Then

                'check on td key match
                '
                For Each row In varListedTable.Rows

                    'execute global shutdown
                    '
                    If v_CancelLoadDataSet Then
                        Exit For
                    End If

                    varFoundIt = False

                    'check row state
                    '
                    If row.RowState = System.Data.DataRowState.Deleted Then
                        Continue For
                    End If

                    ' Test for status
                    '
                    If row.Item("c_statcode") = "C" Then

                        'check if date purges
                        '
                        If row.Item("c_dteclosed") <= varPurgeFilterDate Then

                            'set delete flag
                            '
                            row.Item("c_vendno") = "DELETE"

                            Continue For

                        End If

                    End If

                Next  'For each row in Table

            End If

            'execute global shutdown
            '
            If v_CancelLoadDataSet Then
                RaiseEvent LoadDataSetCancel()
                Exit Sub
            End If


            ' Process Customer Credit Card
            '
            varMaxId = "9"
            strDataTable = "ProCess " + varMaxId

            RaiseEvent UpdProgressBar("Processing " + t_ThisForm + " Customer Credit Card (Step " + Microsoft.VisualBasic.Trim(varMaxId) + " of " + Microsoft.VisualBasic.Trim(varIsBackuped) + " )")

            ' Link dataset tables to strict data views for Master Table
            '
            varThisTable = t_DataSetClone3.Tables("Billing")
            varListedTable = t_DataSetClone3.Tables("CreditCard")

            ' Assign data view tables sort
            '
            varDesiredChar = "Billing"
            t_DataSetClone3.Tables(varDesiredChar).DefaultView.Sort = "c_custno"

            varDesiredChar = "CreditCard"
            t_DataSetClone3.Tables(varDesiredChar).DefaultView.Sort = "c_custno"

            ' Assign starting LastKeyValue
            '
            strStatus = "dgd"

            If Mid(varPurgeTemplateStr, 8, 1) = "Y" Then

                'check on td key match
                '
                For Each row In varListedTable.Rows

                    'execute global shutdown
                    '
                    If v_CancelLoadDataSet Then
                        Exit For
                    End If

                    varFoundIt = False

                    'check row state
                    '
                    If row.RowState = System.Data.DataRowState.Deleted Then
                        Continue For
                    End If

                    varProcessId = CType(row.Item("c_custno"), String)

                    If strStatus = varProcessId Then
                        Continue For
                    End If

                    'search for match
                    '
                    For Each rowv0 In varThisTable.Rows

                        If rowv0.c_custno = varProcessId Then

                            varFoundIt = True

                            'leave one loop
                            '
                            Exit For

                        End If

                    Next

                    ' no match, set store flag to yes
                    '
                    If varFoundIt = False Then

                        'set delete flag
                        '
                        row.Item("c_custno") = "DELETE"

                    End If


                Next  'For each row in Table

            End If

            'execute global shutdown
            '
            If v_CancelLoadDataSet Then
                RaiseEvent LoadDataSetCancel()
                Exit Sub
            End If


            ' Process Discount Structures
            '
            varMaxId = "10"
            strDataTable = "ProCess " + varMaxId

            RaiseEvent UpdProgressBar("Processing " + t_ThisForm + " Discount Structure (Step " + Microsoft.VisualBasic.Trim(varMaxId) + " of " + Microsoft.VisualBasic.Trim(varIsBackuped) + " )")

            ' Link dataset tables to strict data views for Master Table
            '
            varThisTable = t_DataSetClone3.Tables("Billing")
            varListedTable = t_DataSetClone3.Tables("Discount")
            varJoinTable = t_DataSetClone3.Tables("SysDisc")

            ' Assign data view tables sort
            '
            varDesiredChar = "Billing"
            t_DataSetClone3.Tables(varDesiredChar).DefaultView.Sort = "c_custno"

            varDesiredChar = "Discount"
            t_DataSetClone3.Tables(varDesiredChar).DefaultView.Sort = "c_custno"

            varDesiredChar = "SysDisc"
            t_DataSetClone3.Tables(varDesiredChar).DefaultView.Sort = "c_custno"

            ' Assign starting LastKeyValue
            '
            strStatus = "dgd"

            If Mid(varPurgeTemplateStr, 9, 1) = "Y" Then

                'check on td key match
                '
                For Each row In varListedTable.Rows

                    'execute global shutdown
                    '
                    If v_CancelLoadDataSet Then
                        Exit For
                    End If

                    varFoundIt = False

                    'check row state
                    '
                    If row.RowState = System.Data.DataRowState.Deleted Then
                        Continue For
                    End If

                    varProcessId = CType(row.Item("c_custno"), String)

                    If Not strStatus = varProcessId Then

                        'check for sys disc only entries ...
                        '
                        If varProcessId = "GLOBAL" Or varProcessId = "ONSALE" Or Mid(varProcessId, 1, 4) = "CLSD" Then

                            'search for match in system discounts
                            '
                            For Each rowv0 In varJoinTable.Rows

                                'test for match
                                '
                                If rowv0.c_custno = varProcessId Then

                                    varFoundIt = True

                                    Exit For

                                End If

                            Next

                        Else    'proceed with keep

                            'search for match
                            '
                            For Each rowv0 In varThisTable.Rows

                                If rowv0.c_custno = varProcessId Then

                                    varFoundIt = True

                                    'leave one loop
                                    '
                                    Exit For

                                End If

                            Next

                        End If

                        ' no match, set store flag to yes
                        '
                        If varFoundIt = False Then

                            'set delete flag
                            '
                            row.Item("c_custno") = "DELETE"

                        End If
                    End If

                Next  'For each row in Table

            End If

            'execute global shutdown
            '
            If v_CancelLoadDataSet Then
                RaiseEvent LoadDataSetCancel()
                Exit Sub
            End If


            ' Process History
            '
            varMaxId = "11"
            strDataTable = "ProCess " + varMaxId

            RaiseEvent UpdProgressBar("Processing " + t_ThisForm + " AR History (Step " + Microsoft.VisualBasic.Trim(varMaxId) + " of " + Microsoft.VisualBasic.Trim(varIsBackuped) + " )")

            ' Link dataset tables to strict data views for Master Table
            '
            varThisTable = t_DataSetClone3.Tables("Billing")
            varListedTable = t_DataSetClone3.Tables("History")

            ' Assign data view tables sort
            '
            varDesiredChar = "Billing"
            t_DataSetClone3.Tables(varDesiredChar).DefaultView.Sort = "c_custno"

            varDesiredChar = "History"
            t_DataSetClone3.Tables(varDesiredChar).DefaultView.Sort = "c_custno"

            ' Assign starting LastKeyValue
            '
            strStatus = "dgd"

            If Mid(varPurgeTemplateStr, 10, 1) = "Y" Then

                'check on td key match
                '
                For Each row In varListedTable.Rows

                    'execute global shutdown
                    '
                    If v_CancelLoadDataSet Then
                        Exit For
                    End If

                    varFoundIt = False

                    'check row state
                    '
                    If row.RowState = System.Data.DataRowState.Deleted Then
                        Continue For
                    End If

                    ' Test for transaction date
                    '
                    If row.Item("c_trandte") <= varPurgeFilterDate Then
                        row.Item("c_custno") = "DELETE"
                        Continue For
                    End If

                Next  'For each row in Table

            End If

            'execute global shutdown
            '
            If v_CancelLoadDataSet Then
                RaiseEvent LoadDataSetCancel()
                Exit Sub
            End If


            ' Process Sales Order Detail
            '
            varMaxId = "12"
            strDataTable = "ProCess " + varMaxId

            RaiseEvent UpdProgressBar("Processing " + t_ThisForm + " Sales Order Detail (Step " + Microsoft.VisualBasic.Trim(varMaxId) + " of " + Microsoft.VisualBasic.Trim(varIsBackuped) + " )")

            ' Link dataset tables to strict data views for Master Table
            '
            varThisTable = t_DataSetClone2.Tables("Master")
            varListedTable = t_DataSetClone2.Tables("Details")

            ' Assign data view tables sort
            '
            varDesiredChar = "Master"
            t_DataSetClone2.Tables(varDesiredChar).DefaultView.Sort = "c_invno"

            varDesiredChar = "Details"
            t_DataSetClone2.Tables(varDesiredChar).DefaultView.Sort = "c_invno"

            ' Assign starting LastKeyValue
            '
            strStatus = "dgd"

            If Mid(varPurgeTemplateStr, 2, 1) = "Y" Then

                'check on td key match
                '
                For Each row In varListedTable.Rows

                    'execute global shutdown
                    '
                    If v_CancelLoadDataSet Then
                        Exit For
                    End If

                    varFoundIt = False

                    'check row state
                    '
                    If row.RowState = System.Data.DataRowState.Deleted Then
                        Continue For
                    End If

                    varProcessId = CType(row.Item("c_invno"), String)

                    If strStatus = varProcessId Then
                        Continue For
                    End If

                    For Each rowv0 In varThisTable.Rows

                        If rowv0.c_invno = varProcessId Then

                            If Microsoft.VisualBasic.Trim(rowv0.c_custno) = "DELETE" Then

                                'do not flag for delete if Master deleted
                                '
                                Exit For

                            Else

                                varFoundIt = True

                                'leave one loop
                                '
                                Exit For

                            End If

                        End If

                    Next

                    ' no match, set store flag to yes
                    '
                    If varFoundIt = False Then

                        'set delete flag
                        '
                        row.Item("c_invno") = "DELETE"

                    End If

                Next  'For each row in Table

            End If


            'execute global shutdown
            '
            If v_CancelLoadDataSet Then
                RaiseEvent LoadDataSetCancel()
                Exit Sub
            End If


            ' Process Sales Order DetailKit
            '
            varMaxId = "13"
            strDataTable = "ProCess " + varMaxId

            RaiseEvent UpdProgressBar("Processing " + t_ThisForm + " Sales Order Detail Kits (Step " + Microsoft.VisualBasic.Trim(varMaxId) + " of " + Microsoft.VisualBasic.Trim(varIsBackuped) + " )")

            ' Link dataset tables to strict data views for Master Table
            '
            varThisTable = t_DataSetClone2.Tables("Details")
            varListedTable = t_DataSetClone2.Tables("DetailKit")

            ' Assign data view tables sort
            '
            varDesiredChar = "Details"
            t_DataSetClone2.Tables(varDesiredChar).DefaultView.Sort = "c_invno"

            varDesiredChar = "DetailKit"
            t_DataSetClone2.Tables(varDesiredChar).DefaultView.Sort = "c_invno"

            ' Assign starting LastKeyValue
            '
            strStatus = "dgd"
            varDataStructure = ""

            If Mid(varPurgeTemplateStr, 2, 1) = "Y" Then

                'check on td key match
                '
                For Each row In varListedTable.Rows

                    Exit For

                Next

            End If

            'execute global shutdown
            '
            If v_CancelLoadDataSet Then
                RaiseEvent LoadDataSetCancel()
                Exit Sub
            End If


            ' Process Purchase Order Detail
            '
            varMaxId = "14"
            strDataTable = "ProCess " + varMaxId

            RaiseEvent UpdProgressBar("Processing " + t_ThisForm + " Purchase Order Details (Step " + Microsoft.VisualBasic.Trim(varMaxId) + " of " + Microsoft.VisualBasic.Trim(varIsBackuped) + " )")

            ' Link dataset tables to strict data views for Master Table
            '
            varThisTable = t_DataSetClone1.Tables("Master")
            varListedTable = t_DataSetClone1.Tables("Details")

            ' Assign data view tables sort
            '
            varDesiredChar = "Master"
            t_DataSetClone1.Tables(varDesiredChar).DefaultView.Sort = "c_invno"

            varDesiredChar = "Details"
            t_DataSetClone1.Tables(varDesiredChar).DefaultView.Sort = "c_invno"

            ' Assign starting LastKeyValue
            '
            strStatus = "dgd"

            If Mid(varPurgeTemplateStr, 4, 1) = "Y" Then

                'check on td key match
                '
                For Each row In varListedTable.Rows

                    'execute global shutdown
                    '
                    If v_CancelLoadDataSet Then
                        Exit For
                    End If

                    varFoundIt = False

                    'check row state
                    '
                    If row.RowState = System.Data.DataRowState.Deleted Then
                        Continue For
                    End If

                    varProcessId = CType(row.Item("c_invno"), String)

                    If strStatus = varProcessId Then
                        Continue For
                    End If

                    For Each rowv0 In varThisTable.Rows

                        If rowv0.c_invno = varProcessId Then

                            If Microsoft.VisualBasic.Trim(rowv0.c_custno) = "DELETE" Then

                                'do not flag for delete if Master deleted
                                '
                                Exit For

                            Else

                                varFoundIt = True

                                'leave one loop
                                '
                                Exit For

                            End If

                        End If

                    Next

                    ' no match, set store flag to yes
                    '
                    If varFoundIt = False Then

                        'set delete flag
                        '
                        row.Item("c_invno") = "DELETE"

                    End If

                Next  'For each row in Table

            End If

            'execute global shutdown
            '
            If v_CancelLoadDataSet Then
                RaiseEvent LoadDataSetCancel()
                Exit Sub
            End If


            ' Process Inventory Adjustments
            '
            varMaxId = "15"
            strDataTable = "ProCess " + varMaxId

            RaiseEvent UpdProgressBar("Processing " + t_ThisForm + " Inventory Adjustments (Step " + Microsoft.VisualBasic.Trim(varMaxId) + " of " + Microsoft.VisualBasic.Trim(varIsBackuped) + " )")

            ' Link dataset tables to strict data views for Master Table
            '
            varThisTable = t_DataSetClone1.Tables("Inventory")
            varListedTable = t_DataSetClone1.Tables("Adjust")

            ' Assign data view tables sort
            '
            varDesiredChar = "Inventory"
            t_DataSetClone1.Tables(varDesiredChar).DefaultView.Sort = "c_itemno"

            varDesiredChar = "Adjust"
            t_DataSetClone1.Tables(varDesiredChar).DefaultView.Sort = "c_itemno"

            ' Assign starting LastKeyValue
            '
            strStatus = "dgd"

            If Mid(varPurgeTemplateStr, 11, 1) = "Y" Then

                'check on td key match
                '
                For Each row In varListedTable.Rows

                    'execute global shutdown
                    '
                    If v_CancelLoadDataSet Then
                        Exit For
                    End If

                    varFoundIt = False

                    'check row state
                    '
                    If row.RowState = System.Data.DataRowState.Deleted Then
                        Continue For
                    End If

                    ' Test for posting date
                    '
                    If row.Item("c_postdte") <= varPurgeFilterDate Then

                        'set delete flag
                        '
                        row.Item("c_itemno") = "DELETE"

                        Continue For

                    End If

                Next  'For each row in Table

            End If

            'execute global shutdown
            '
            If v_CancelLoadDataSet Then
                RaiseEvent LoadDataSetCancel()
                Exit Sub
            End If


            ' Process Accounts Payable Distributions
            '
            varMaxId = "16"
            strDataTable = "ProCess " + varMaxId

            RaiseEvent UpdProgressBar("Processing " + t_ThisForm + " Accounts Payable Distributions (Step " + Microsoft.VisualBasic.Trim(varMaxId) + " of " + Microsoft.VisualBasic.Trim(varIsBackuped) + " )")

            ' Link dataset tables to strict data views for Master Table
            '
            varThisTable = t_DataSetClone4.Tables("apRegister")
            varListedTable = t_DataSetClone4.Tables("apDistribution")

            ' Assign data view tables sort
            '
            varDesiredChar = "apRegister"
            t_DataSetClone4.Tables(varDesiredChar).DefaultView.Sort = "c_cashid"

            varDesiredChar = "apDistribution"
            t_DataSetClone4.Tables(varDesiredChar).DefaultView.Sort = "c_cashid"

            ' Assign starting LastKeyValue
            '
            strStatus = "dgd"

            If Mid(varPurgeTemplateStr, 12, 1) = "Y" Then

                'check on td key match
                '
                For Each row In varListedTable.Rows

                    'execute global shutdown
                    '
                    If v_CancelLoadDataSet Then
                        Exit For
                    End If

                    varFoundIt = False

                    'check row state
                    '
                    If row.RowState = System.Data.DataRowState.Deleted Then
                        Continue For
                    End If

                    varProcessId = CType(row.Item("c_cashid"), String)

                    If strStatus = varProcessId Then
                        Continue For
                    End If

                    For Each rowv0 In varThisTable.Rows

                        If rowv0.c_cashid = varProcessId Then

                            varFoundIt = True

                            'leave one loop
                            '
                            Exit For

                        End If

                    Next

                    ' no match, set store flag to yes
                    '
                    If varFoundIt = False Then

                        'set delete flag
                        '
                        row.Item("c_cashid") = "DELETE"

                    End If

                Next  'For each row in Table

            End If

            'execute global shutdown
            '
            If v_CancelLoadDataSet Then
                RaiseEvent LoadDataSetCancel()
                Exit Sub
            End If


            ' Process AP Details
            '
            varMaxId = "17"
            strDataTable = "ProCess " + varMaxId

            RaiseEvent UpdProgressBar("Processing " + t_ThisForm + " AP Details (Step " + Microsoft.VisualBasic.Trim(varMaxId) + " of " + Microsoft.VisualBasic.Trim(varIsBackuped) + " )")

            ' Link dataset tables to strict data views for Master Table
            '
            varThisTable = t_DataSetClone4.Tables("apMaster")
            varListedTable = t_DataSetClone4.Tables("apDetails")

            ' Assign data view tables sort
            '
            varDesiredChar = "apMaster"
            t_DataSetClone4.Tables(varDesiredChar).DefaultView.Sort = "c_apnum"

            varDesiredChar = "apDetails"
            t_DataSetClone4.Tables(varDesiredChar).DefaultView.Sort = "c_apnum"

            ' Assign starting LastKeyValue
            '
            strStatus = "dgd"

            If Mid(varPurgeTemplateStr, 7, 1) = "Y" Then

                'check on td key match
                '
                For Each row In varListedTable.Rows

                    'execute global shutdown
                    '
                    If v_CancelLoadDataSet Then
                        Exit For
                    End If

                    varFoundIt = False

                    'check row state
                    '
                    If row.RowState = System.Data.DataRowState.Deleted Then
                        Continue For
                    End If

                    varProcessId = CType(row.Item("c_apnum"), String)

                    If strStatus = varProcessId Then
                        Continue For
                    End If

                    For Each rowv0 In varThisTable.Rows

                        If rowv0.c_apnum = varProcessId Then

                            If Microsoft.VisualBasic.Trim(rowv0.c_vendno) = "DELETE" Then

                                'do not flag for delete if vendor deleted
                                '
                                Exit For

                            Else

                                varFoundIt = True

                                'leave one loop
                                '
                                Exit For

                            End If

                        End If

                    Next

                    ' no match, set store flag to yes
                    '
                    If varFoundIt = False Then

                        'set delete flag
                        '
                        row.Item("c_apnum") = "DELETE"

                    End If

                Next  'For each row in Table

            End If

            'execute global shutdown
            '
            If v_CancelLoadDataSet Then
                RaiseEvent LoadDataSetCancel()
                Exit Sub
            End If


            ' Process AP Check Register
            '
            varMaxId = "18"
            strDataTable = "ProCess " + varMaxId

            RaiseEvent UpdProgressBar("Processing " + t_ThisForm + " AP Check Register (Step " + Microsoft.VisualBasic.Trim(varMaxId) + " of " + Microsoft.VisualBasic.Trim(varIsBackuped) + " )")

            ' Link dataset tables to strict data views for Master Table
            '
            varListedTable = t_DataSetClone4.Tables("apRegister")

            ' Assign data view tables sort
            '
            varDesiredChar = "apRegister"
            t_DataSetClone4.Tables(varDesiredChar).DefaultView.Sort = "c_cashid"

            ' Assign starting LastKeyValue
            '
            strStatus = "dgd"

            If Mid(varPurgeTemplateStr, 12, 1) = "Y" Then

                'check on td key match
                '
                For Each row In varListedTable.Rows

                    'execute global shutdown
                    '
                    If v_CancelLoadDataSet Then
                        Exit For
                    End If

                    varFoundIt = False

                    'check row state
                    '
                    If row.RowState = System.Data.DataRowState.Deleted Then
                        Continue For
                    End If

                    'test for delete records
                    '
                    If Not (row.Item("c_trantype") = "M") And Not (row.Item("c_vendno") = "000000") Then

                        'check for date, cleared status
                        '
                        If row.Item("c_cleared") = True Then

                            If row.Item("c_trandate") <= varPurgeFilterDate Then

                                'set delete flag
                                '
                                row.Item("c_vendno") = "DELETE"

                            End If

                        End If

                    End If

                Next  'For each row in Table

            End If

            'execute global shutdown
            '
            If v_CancelLoadDataSet Then
                RaiseEvent LoadDataSetCancel()
                Exit Sub
            End If


            ' Process General Journal History
            '
            varMaxId = "19"
            strDataTable = "ProCess " + varMaxId

            RaiseEvent UpdProgressBar("Processing " + t_ThisForm + " GL Journal History (Step " + Microsoft.VisualBasic.Trim(varMaxId) + " of " + Microsoft.VisualBasic.Trim(varIsBackuped) + " )")

            ' Link dataset tables to strict data views for Master Table
            '
            varListedTable = t_DataSetClone4.Tables("Journal")

            ' Assign data view tables sort
            '
            varDesiredChar = "Journal"
            t_DataSetClone4.Tables(varDesiredChar).DefaultView.Sort = "c_keyid"

            ' Assign starting LastKeyValue
            '
            strStatus = "dgd"

            If Mid(varPurgeTemplateStr, 12, 1) = "Y" Then

                'check on td key match
                '
                For Each row In varListedTable.Rows

                    'execute global shutdown
                    '
                    If v_CancelLoadDataSet Then
                        Exit For
                    End If

                    varFoundIt = False

                    'check row state
                    '
                    If row.RowState = System.Data.DataRowState.Deleted Then
                        Continue For
                    End If

                    'test for delete records
                    '
                    If row.Item("c_postcode") = "P" Then

                        'check for posting date
                        '
                        If row.Item("c_dteposted") <= varPurgeFilterDate Then

                            'set delete flag
                            '
                            row.Item("c_acctid") = "DELETE"

                        End If

                    End If

                Next  'For each row in Table

            End If

            'execute global shutdown
            '
            If v_CancelLoadDataSet Then
                RaiseEvent LoadDataSetCancel()
                Exit Sub
            End If

            ' Here is the load completed event
            '
            RaiseEvent LoadDataSetComplete(t_DataSetClone1, t_DataSetClone2, t_DataSetClone3, t_DataSetClone4)

        Catch ex As Exception
            RaiseEvent LoadDataSetError(strDataTable)
        End Try

    End Sub

End Class
