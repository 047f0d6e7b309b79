' Part of the stand-in for CustomReports (the maker's report library, not to be had here):
' PrintPOs, the purchase order / transfer print form. It reads the order's header and lines from
' the purchase-order tables (InventoryDataSet's Master and Details, kept apart from the sales
' orders' tables) and shows them, saying whether costs are to be printed.
Imports System.Collections.Generic

Namespace CustomReports

    Public Class PrintPOs
        Inherits ReportForm

        ''' <summary>The database tables behind InventoryDataSet's Master and Details.</summary>
        Private Const HeaderTable As String = "poMaster"
        Private Const LinesTable As String = "poDetails"

        Private m_OrderNo As String = ""
        Private m_OrdType As String = ""
        Private m_Cost As String = ""

        Public Sub New()
            MyBase.New("Print Purchase Orders")
        End Sub

        ''' <summary>orderNo/ordType: the purchase order ("P") or transfer ("T"); cost: "Y" to print costs.</summary>
        Public Sub ReceiveVars(orderNo As String, ordType As String, cost As String)
            m_OrderNo = If(orderNo, "")
            m_OrdType = If(ordType, "")
            m_Cost = If(cost, "")
        End Sub

        Protected Overrides Sub ReadRows()
            ReadTable(Rows, "Master", "SELECT * FROM [dbo].[" & HeaderTable & "] WHERE [c_invno] = @key", m_OrderNo)
            ReadTable(Rows, "Details", "SELECT * FROM [dbo].[" & LinesTable & "] WHERE [c_invno] = @key", m_OrderNo)
        End Sub

        Protected Overrides Function Describe() As List(Of String)
            Dim lines As New List(Of String)
            lines.Add(If(m_OrdType = "T", "Transfer ", "Purchase order ") & m_OrderNo & "   type " & m_OrdType)
            lines.Add("Print costs: " & m_Cost)
            Return lines
        End Function
    End Class

End Namespace
