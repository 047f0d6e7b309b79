' Part of the stand-in for CustomReports (the maker's report library, not to be had here):
' PrtBatch, the batch print form. PrtOrders hands it the rows to print already read (its
' OrdersDataSet clone, whose PrintBatch table holds one row per order header and line); it
' shows each table of that DataSet that holds rows. Asked to print on a named printer, it closes
' itself once shown (there is no printer here).
Imports System.Collections.Generic
Imports System.Data

Namespace CustomReports

    Public Class PrtBatch
        Inherits ReportForm

        Private m_Batch As DataSet
        Private m_OrdType As String = ""
        Private m_CompNo As String = ""
        Private m_AutoPrint As Boolean
        Private m_PrinterName As String = ""

        Public Sub New()
            MyBase.New("Print Batch")
        End Sub

        ''' <summary>
        ''' batch: the rows to print; ordType: the order type; compNo: the warehouse; autoPrint with
        ''' printerName: print there without asking; userLicense: the user's licence code (not used here).
        ''' </summary>
        Public Sub ReceiveVars(batch As DataSet, ordType As String, compNo As String, autoPrint As Boolean, printerName As String,
                               userLicense As String)
            m_Batch = batch
            m_OrdType = If(ordType, "")
            m_CompNo = If(compNo, "")
            m_AutoPrint = autoPrint
            m_PrinterName = If(printerName, "")
        End Sub

        Protected Overrides Sub ReadRows()
            If m_Batch Is Nothing Then Exit Sub
            For Each t As DataTable In m_Batch.Tables
                If t.Rows.Count > 0 Then
                    Dim copy As DataTable = t.Copy()
                    copy.TableName = t.TableName
                    Rows.Tables.Add(copy)
                End If
            Next
        End Sub

        Protected Overrides Function Describe() As List(Of String)
            Dim lines As New List(Of String)
            lines.Add("Batch of order type " & m_OrdType & "   warehouse " & m_CompNo)
            If m_AutoPrint Then lines.Add("Printer: " & m_PrinterName)
            For Each t As DataTable In Rows.Tables
                lines.Add(t.TableName & ": " & t.Rows.Count.ToString() & " rows")
            Next
            Return lines
        End Function

        Protected Overrides Sub OnShown(e As EventArgs)
            MyBase.OnShown(e)
            If m_AutoPrint Then Close()
        End Sub
    End Class

End Namespace
