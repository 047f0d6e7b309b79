' Stand-in for Microsoft.Reporting.WinForms (Microsoft's ReportViewer control and its local
' report renderer), which is not to be had here. Only what the program's report forms use. No
' RDLC layout is read: RefreshReport shows the report's name, the parameters set and each data
' source's rows (a snapshot taken then, one grid per data source), and Render writes the same as
' text into a plain PDF. ReportViewer.ReportData and LocalReport.Parameters expose what was shown.
Imports System.Collections
Imports System.Collections.Generic
Imports System.Collections.ObjectModel
Imports System.Collections.Specialized
Imports System.ComponentModel
Imports System.Data
Imports System.Drawing
Imports System.Linq
Imports System.Windows.Forms

Namespace Microsoft.Reporting.WinForms

    Public Enum ZoomMode
        FullPage = 0
        PageWidth = 1
        Percent = 2
    End Enum

    ''' <summary>A rendering warning; this renderer gives none.</summary>
    Public Class Warning
        Public Property Code As String = ""
        Public Property Message As String = ""
    End Class

    Public Class ReportParameter
        Private ReadOnly m_Values As New StringCollection()

        Public Sub New(name As String, value As String)
            Me.Name = name
            m_Values.Add(value)
        End Sub

        ''' <summary>A multi-value parameter (PrintCustomer passes its call-sheet header lines).</summary>
        Public Sub New(name As String, values As String())
            Me.Name = name
            m_Values.AddRange(values)
        End Sub

        Public Property Name As String

        Public ReadOnly Property Values As StringCollection
            Get
                Return m_Values
            End Get
        End Property
    End Class

    Public Class ReportDataSource
        Public Property Name As String

        ''' <summary>The rows: a BindingSource, DataTable, DataView or any list.</summary>
        Public Property Value As Object
    End Class

    Public Class ReportDataSourceCollection
        Inherits Collection(Of ReportDataSource)

        ''' <summary>The data source of that name, or Nothing.</summary>
        Default Public Overloads ReadOnly Property Item(name As String) As ReportDataSource
            Get
                Return Me.FirstOrDefault(Function(d) String.Equals(d.Name, name, StringComparison.OrdinalIgnoreCase))
            End Get
        End Property
    End Class

    Public Class ServerReport
        Public Property BearerToken As String
    End Class

    Public Class LocalReport
        Private ReadOnly m_DataSources As New ReportDataSourceCollection()
        Private ReadOnly m_Parameters As New List(Of ReportParameter)

        Public Property ReportEmbeddedResource As String = ""
        Public Property DisplayName As String = ""
        Public Property EnableExternalImages As Boolean

        Public ReadOnly Property DataSources As ReportDataSourceCollection
            Get
                Return m_DataSources
            End Get
        End Property

        ''' <summary>The parameters set so far, in the order first set.</summary>
        Public ReadOnly Property Parameters As ReadOnlyCollection(Of ReportParameter)
            Get
                Return m_Parameters.AsReadOnly()
            End Get
        End Property

        ''' <summary>Sets each parameter; one set again by name replaces the earlier value.</summary>
        Public Sub SetParameters(parameters As IEnumerable(Of ReportParameter))
            For Each p As ReportParameter In parameters
                Dim i As Integer = m_Parameters.FindIndex(Function(x) String.Equals(x.Name, p.Name, StringComparison.OrdinalIgnoreCase))
                If i >= 0 Then
                    m_Parameters(i) = p
                Else
                    m_Parameters.Add(p)
                End If
            Next
        End Sub

        ''' <summary>Nothing to reprocess here: the rows are read when the viewer refreshes or the report renders.</summary>
        Public Sub Refresh()
        End Sub

        ''' <summary>The report as a plain PDF (the only format the program asks for) with its name, parameters and rows as text.</summary>
        Public Function Render(format As String, deviceInfo As String, ByRef mimeType As String, ByRef encoding As String,
                               ByRef fileNameExtension As String, ByRef streams As String(), ByRef warnings As Warning()) As Byte()
            mimeType = "application/pdf"
            encoding = Nothing
            fileNameExtension = "pdf"
            streams = New String() {}
            warnings = New Warning() {}
            Dim lines As New List(Of String)(HeaderLines())
            For Each t As DataTable In Snapshot().Tables
                lines.Add("")
                lines.Add("== " & t.TableName & " (" & t.Rows.Count.ToString() & " rows) ==")
                lines.Add(String.Join(" | ", t.Columns.Cast(Of DataColumn)().Select(Function(c) c.ColumnName)))
                For Each r As DataRow In t.Rows
                    lines.Add(String.Join(" | ", r.ItemArray.Select(Function(v) Convert.ToString(v).Trim())))
                Next
            Next
            Return PlainPdf.Build(lines)
        End Function

        Friend Function HeaderLines() As List(Of String)
            Dim lines As New List(Of String)
            lines.Add("Report: " & DisplayName & "   (" & ReportEmbeddedResource & ")")
            For Each p As ReportParameter In m_Parameters
                lines.Add("  " & p.Name & " = " & String.Join(", ", p.Values.Cast(Of String)()))
            Next
            Return lines
        End Function

        ''' <summary>A copy of each data source's rows as they are now, one table per data source.</summary>
        Friend Function Snapshot() As DataSet
            Dim ds As New DataSet("ReportData")
            For Each source As ReportDataSource In m_DataSources
                Dim t As DataTable = Rows(source.Value)
                t.TableName = If(source.Name, "")
                If ds.Tables.Contains(t.TableName) Then t.TableName &= "_" & ds.Tables.Count.ToString()
                ds.Tables.Add(t)
            Next
            Return ds
        End Function

        Private Shared Function Rows(value As Object) As DataTable
            Dim table As DataTable = Nothing
            Dim items As IEnumerable
            If TypeOf value Is DataTable Then
                items = DirectCast(value, DataTable).DefaultView
            ElseIf TypeOf value Is IListSource Then
                items = DirectCast(value, IListSource).GetList()
            Else
                items = TryCast(value, IEnumerable)
            End If
            If items IsNot Nothing Then
                For Each item As Object In items
                    Dim view As DataRowView = TryCast(item, DataRowView)
                    If view IsNot Nothing Then
                        If table Is Nothing Then table = view.Row.Table.Clone()
                        table.ImportRow(view.Row)
                    Else
                        If table Is Nothing Then
                            table = New DataTable()
                            table.Columns.Add("Value", GetType(String))
                        End If
                        If table.Columns.Count = 1 AndAlso table.Columns(0).ColumnName = "Value" Then
                            table.Rows.Add(Convert.ToString(item))
                        End If
                    End If
                Next
            End If
            If table Is Nothing Then
                ' No rows: keep the columns when the source knows them.
                Dim bs As BindingSource = TryCast(value, BindingSource)
                Dim dt As DataTable = TryCast(value, DataTable)
                If dt Is Nothing AndAlso bs IsNot Nothing Then
                    Dim dv As DataView = TryCast(bs.List, DataView)
                    If dv IsNot Nothing Then dt = dv.Table
                End If
                table = If(dt IsNot Nothing, dt.Clone(), New DataTable())
            End If
            Return table
        End Function
    End Class

    ''' <summary>The viewer: on RefreshReport, the report's name and parameters on top and one grid per data source below.</summary>
    Public Class ReportViewer
        Inherits UserControl

        Private ReadOnly m_LocalReport As New LocalReport()
        Private ReadOnly m_ServerReport As New ServerReport()
        Private ReadOnly m_Header As New TextBox()
        Private ReadOnly m_Tabs As New TabControl()
        Private m_ReportData As DataSet

        Public Sub New()
            m_Header.Multiline = True
            m_Header.ReadOnly = True
            m_Header.ScrollBars = ScrollBars.Vertical
            m_Header.Dock = DockStyle.Top
            m_Header.Height = 80
            m_Tabs.Dock = DockStyle.Fill
            Controls.Add(m_Tabs)
            Controls.Add(m_Header)
        End Sub

        Public ReadOnly Property LocalReport As LocalReport
            Get
                Return m_LocalReport
            End Get
        End Property

        Public ReadOnly Property ServerReport As ServerReport
            Get
                Return m_ServerReport
            End Get
        End Property

        Public Property ShowBackButton As Boolean = True
        Public Property ShowDocumentMapButton As Boolean = True
        Public Property ZoomMode As ZoomMode = ZoomMode.Percent

        ''' <summary>The rows shown by the last RefreshReport (one table per data source, named as it); Nothing before.</summary>
        Public ReadOnly Property ReportData As DataSet
            Get
                Return m_ReportData
            End Get
        End Property

        Public Sub RefreshReport()
            m_ReportData = m_LocalReport.Snapshot()
            Dim lines As List(Of String) = m_LocalReport.HeaderLines()
            For Each t As DataTable In m_ReportData.Tables
                lines.Add(t.TableName & ": " & t.Rows.Count.ToString() & " rows")
            Next
            m_Header.Text = String.Join(Environment.NewLine, lines)
            m_Tabs.TabPages.Clear()
            For Each t As DataTable In m_ReportData.Tables
                Dim page As New TabPage(t.TableName)
                Dim grid As New DataGridView()
                grid.Dock = DockStyle.Fill
                grid.ReadOnly = True
                grid.AllowUserToAddRows = False
                grid.AllowUserToDeleteRows = False
                grid.DataSource = t
                page.Controls.Add(grid)
                m_Tabs.TabPages.Add(page)
            Next
        End Sub
    End Class

End Namespace
