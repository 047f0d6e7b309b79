' Part of the stand-in for CustomReports (the maker's report library, not to be had here):
' PrintOrders, the order / invoice print form. It reads the order's header (table Invoice for
' order types "I" and "S", as PrtOrders does, else Master) and its lines (Details), and shows
' them. Asked to save (the invoice e-mail run), it writes them as text into the PDF file
' Documents\Inv_<invno>.pdf, the path eMailInvQue.vb builds and attaches; asked to save or to
' print on a named printer, it closes itself once shown (there is no printer here).
Imports System.Collections.Generic
Imports System.Data
Imports System.IO

Namespace CustomReports

    Public Class PrintOrders
        Inherits ReportForm

        Private m_InvNo As String = ""
        Private m_OrdType As String = ""
        Private m_CompNo As String = ""
        Private m_SaveFile As Boolean
        Private m_AutoPrint As Boolean
        Private m_PrinterName As String = ""
        Private m_SavedFile As String = ""

        Public Sub New()
            MyBase.New("Print Orders")
        End Sub

        ''' <summary>
        ''' invNo/ordType: the order to print; compNo: the warehouse; saveFile: write
        ''' Documents\Inv_&lt;invNo&gt;.pdf; autoPrint with printerName: print there without asking;
        ''' userLicense: the user's licence code (not used here).
        ''' </summary>
        Public Sub ReceiveVars(invNo As String, ordType As String, compNo As String, saveFile As Boolean, autoPrint As Boolean,
                               printerName As String, userLicense As String)
            m_InvNo = If(invNo, "")
            m_OrdType = If(ordType, "")
            m_CompNo = If(compNo, "")
            m_SaveFile = saveFile
            m_AutoPrint = autoPrint
            m_PrinterName = If(printerName, "")
        End Sub

        ''' <summary>The PDF file written, or "" when none was.</summary>
        Public ReadOnly Property SavedFile As String
            Get
                Return m_SavedFile
            End Get
        End Property

        Private ReadOnly Property HeaderTable As String
            Get
                If m_OrdType <> "" AndAlso "IS".Contains(m_OrdType) Then Return "Invoice"
                Return "Master"
            End Get
        End Property

        Protected Overrides Sub ReadRows()
            ReadTable(Rows, HeaderTable, "SELECT * FROM [dbo].[" & HeaderTable & "] WHERE [c_invno] = @key", m_InvNo)
            ReadTable(Rows, "Details", "SELECT * FROM [dbo].[Details] WHERE [c_invno] = @key ORDER BY [c_sortkey]", m_InvNo)
            If m_SaveFile AndAlso Rows.Tables(HeaderTable).Rows.Count > 0 Then
                ' The same path eMailInvQue.vb looks for after this form closes.
                Dim path As String = Trim(Environment.GetFolderPath(Environment.SpecialFolder.Personal)) & "\Inv_" & m_InvNo & ".pdf"
                File.WriteAllBytes(path, PlainPdf.Build(DocumentLines()))
                m_SavedFile = path
            End If
        End Sub

        Private Function DocumentLines() As List(Of String)
            Dim lines As New List(Of String)
            lines.Add("Order " & m_InvNo & "   type " & m_OrdType & "   warehouse " & m_CompNo)
            For Each r As DataRow In Rows.Tables(HeaderTable).Rows
                lines.Add("")
                lines.Add(HeaderTable & ":")
                lines.AddRange(FieldLines(r))
            Next
            lines.Add("")
            lines.Add("Details (" & Rows.Tables("Details").Rows.Count.ToString() & " lines):")
            For Each r As DataRow In Rows.Tables("Details").Rows
                lines.Add("  " & RowLine(r))
            Next
            Return lines
        End Function

        Protected Overrides Function Describe() As List(Of String)
            Dim lines As New List(Of String)
            lines.Add("Order " & m_InvNo & "   type " & m_OrdType & "   warehouse " & m_CompNo)
            If m_AutoPrint Then lines.Add("Printer: " & m_PrinterName)
            If m_SaveFile Then lines.Add("Saved to: " & If(m_SavedFile = "", "(nothing: the order was not found)", m_SavedFile))
            Return lines
        End Function

        Protected Overrides Sub OnShown(e As EventArgs)
            MyBase.OnShown(e)
            If m_SaveFile OrElse m_AutoPrint Then Close()
        End Sub
    End Class

End Namespace
