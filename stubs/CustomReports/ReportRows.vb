' Part of the stand-in for CustomReports (the maker's report library, not to be had here):
' reading the rows a report form was asked to print, through the program's connection string,
' and the view every form of this stand-in shows them in (the call's values on top, one grid
' per table below).
Imports System.Collections.Generic
Imports System.Configuration
Imports System.Data
Imports System.Data.SqlClient
Imports System.Drawing
Imports System.Linq
Imports System.Windows.Forms

Namespace CustomReports

    Friend Module ReportRows

        ''' <summary>The program's connection setting (src/app.config, My Project/Settings.Designer.vb).</summary>
        Private Const SettingName As String = "EvmeRel.My.MySettings.EvmeRelOrdersConnectionString"
        ''' <summary>The value the program's settings fall back to when the config file has none.</summary>
        Private Const SettingDefault As String = "Data Source=127.0.0.1,14330;Initial Catalog=EvmeRel;User ID=evmerel;Password=evmerel;Encrypt=False"

        Friend Function ConnectionString() As String
            ' The value the running program uses (its settings object, which may have been changed
            ' in memory, e.g. by the tests), else the config file's.
            For Each asm As Reflection.Assembly In AppDomain.CurrentDomain.GetAssemblies()
                If asm.GetName().Name <> "EvmeRel" Then Continue For
                Dim settingsType As Type = asm.GetType("EvmeRel.My.MySettings")
                If settingsType Is Nothing Then Exit For
                Dim settings As Object = settingsType.GetProperty("Default").GetValue(Nothing, Nothing)
                Dim value As Object = settingsType.GetProperty("Item", New Type() {GetType(String)}).GetValue(settings, New Object() {"EvmeRelOrdersConnectionString"})
                If value IsNot Nothing AndAlso CStr(value) <> "" Then Return CStr(value)
            Next
            Dim entry As ConnectionStringSettings = ConfigurationManager.ConnectionStrings(SettingName)
            If entry IsNot Nothing AndAlso Not String.IsNullOrEmpty(entry.ConnectionString) Then Return entry.ConnectionString
            Return SettingDefault
        End Function

        ''' <summary>
        ''' Runs a SELECT whose one parameter is @key and adds its rows to rows as table tableName.
        ''' </summary>
        Friend Sub ReadTable(rows As DataSet, tableName As String, sql As String, key As String)
            Using cn As New SqlConnection(ConnectionString())
                Using cmd As New SqlCommand(sql, cn)
                    cmd.Parameters.Add("@key", SqlDbType.NVarChar).Value = If(key, "")
                    Using da As New SqlDataAdapter(cmd)
                        Dim t As New DataTable(tableName)
                        da.Fill(t)
                        rows.Tables.Add(t)
                    End Using
                End Using
            End Using
        End Sub

        ''' <summary>The row as "column: value" lines, empty values left out.</summary>
        Friend Function FieldLines(row As DataRow) As List(Of String)
            Dim lines As New List(Of String)
            For Each c As DataColumn In row.Table.Columns
                Dim v As String = Convert.ToString(row(c)).Trim()
                If v <> "" Then lines.Add("  " & c.ColumnName & ": " & v)
            Next
            Return lines
        End Function

        ''' <summary>The row on one line as "column=value" pairs, empty values left out.</summary>
        Friend Function RowLine(row As DataRow) As String
            Return String.Join("; ", row.Table.Columns.Cast(Of DataColumn)().
                               Where(Function(c) Convert.ToString(row(c)).Trim() <> "").
                               Select(Function(c) c.ColumnName & "=" & Convert.ToString(row(c)).Trim()))
        End Function
    End Module

    ''' <summary>What each form shows: a text block on top and a tab with a grid for each table.</summary>
    Friend Class RowsView
        Inherits UserControl

        Private ReadOnly m_Text As New TextBox()
        Private ReadOnly m_Tabs As New TabControl()

        Public Sub New()
            m_Text.Multiline = True
            m_Text.ReadOnly = True
            m_Text.ScrollBars = ScrollBars.Vertical
            m_Text.Dock = DockStyle.Top
            m_Text.Height = 90
            m_Tabs.Dock = DockStyle.Fill
            Controls.Add(m_Tabs)
            Controls.Add(m_Text)
            Dock = DockStyle.Fill
        End Sub

        Public Sub ShowRows(lines As IEnumerable(Of String), rows As DataSet)
            m_Text.Text = String.Join(Environment.NewLine, lines)
            m_Tabs.TabPages.Clear()
            If rows Is Nothing Then Exit Sub
            For Each t As DataTable In rows.Tables
                Dim page As New TabPage(t.TableName & " (" & t.Rows.Count.ToString() & ")")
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

    ''' <summary>The form every report of this stand-in is: the rows it read, shown in a RowsView.</summary>
    Public MustInherit Class ReportForm
        Inherits Form

        Private ReadOnly m_View As New RowsView()
        Private ReadOnly m_Rows As New DataSet("Rows")
        Private m_Error As String = ""

        Protected Sub New(title As String)
            Text = title
            Size = New Size(900, 600)
            StartPosition = FormStartPosition.CenterParent
            Controls.Add(m_View)
        End Sub

        ''' <summary>The rows this report read, one table each (e.g. "Master", "Details").</summary>
        Public ReadOnly Property Rows As DataSet
            Get
                Return m_Rows
            End Get
        End Property

        ''' <summary>The message of the error that stopped the rows being read, else "".</summary>
        Public ReadOnly Property ReadError As String
            Get
                Return m_Error
            End Get
        End Property

        ''' <summary>Reads the rows (into Rows).</summary>
        Protected MustOverride Sub ReadRows()

        ''' <summary>The lines shown above the grids.</summary>
        Protected MustOverride Function Describe() As List(Of String)

        Protected Overrides Sub OnLoad(e As EventArgs)
            Try
                ReadRows()
            Catch ex As Exception
                m_Error = ex.Message
            End Try
            Dim lines As List(Of String) = Describe()
            If m_Error <> "" Then lines.Add("Rows could not be read: " & m_Error)
            m_View.ShowRows(lines, m_Rows)
            MyBase.OnLoad(e)
        End Sub
    End Class

End Namespace
