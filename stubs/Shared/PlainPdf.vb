' Helper shared by the stand-ins under stubs/ (ReportViewer's LocalReport.Render and the
' CustomReports stand-in): writes lines of text as a small, plain PDF file (Courier on Letter
' pages, uncompressed, one text line per PDF line), in place of the real report renderers.
Imports System.Collections.Generic
Imports System.IO
Imports System.Text

''' <summary>
''' Turns a sequence of text lines into the bytes of a minimal PDF. Lines are cut into 95-character
''' pieces and grouped 60 to a page, and each page is drawn in 9-point Courier with one text line
''' per PDF line. Escape turns tabs into spaces and other characters outside printable ASCII into ?.
''' Each object's byte offset is recorded as it is written, and those offsets build the
''' cross-reference table.
''' </summary>
Friend NotInheritable Class PlainPdf

    Private Const LinesPerPage As Integer = 60
    Private Const Columns As Integer = 95

    Private Sub New()
    End Sub

    ''' <summary>The PDF document holding the given lines; long lines are wrapped.</summary>
    Public Shared Function Build(lines As IEnumerable(Of String)) As Byte()
        Dim wrapped As New List(Of String)
        For Each line As String In lines
            Dim t As String = If(line, "")
            Do
                wrapped.Add(If(t.Length > Columns, t.Substring(0, Columns), t))
                t = If(t.Length > Columns, t.Substring(Columns), "")
            Loop While t.Length > 0
        Next
        Dim pages As New List(Of List(Of String))
        For i As Integer = 0 To Math.Max(wrapped.Count - 1, 0) Step LinesPerPage
            pages.Add(wrapped.GetRange(i, Math.Min(LinesPerPage, Math.Max(wrapped.Count - i, 0))))
        Next

        ' Objects: 1 catalog, 2 pages, 3 font, then a page and its content stream per page.
        Dim objects As New List(Of String)
        objects.Add("<< /Type /Catalog /Pages 2 0 R >>")
        Dim kids As New StringBuilder()
        For p As Integer = 0 To pages.Count - 1
            kids.Append((4 + 2 * p).ToString() & " 0 R ")
        Next
        objects.Add("<< /Type /Pages /Kids [" & kids.ToString() & "] /Count " & pages.Count.ToString() & " >>")
        objects.Add("<< /Type /Font /Subtype /Type1 /BaseFont /Courier >>")
        For p As Integer = 0 To pages.Count - 1
            objects.Add("<< /Type /Page /Parent 2 0 R /MediaBox [0 0 612 792] /Resources << /Font << /F1 3 0 R >> >> /Contents " & (5 + 2 * p).ToString() & " 0 R >>")
            Dim content As New StringBuilder()
            content.Append("BT /F1 9 Tf 11 TL 36 756 Td" & vbLf)
            For Each l As String In pages(p)
                content.Append("(" & Escape(l) & ") Tj T*" & vbLf)
            Next
            content.Append("ET" & vbLf)
            objects.Add("<< /Length " & content.Length.ToString() & " >>" & vbLf & "stream" & vbLf & content.ToString() & "endstream")
        Next

        Dim enc As Encoding = Encoding.ASCII
        Using ms As New MemoryStream()
            Dim offsets As New List(Of Long)
            Dim write = Sub(s As String)
                            Dim b As Byte() = enc.GetBytes(s)
                            ms.Write(b, 0, b.Length)
                        End Sub
            write("%PDF-1.4" & vbLf)
            For i As Integer = 0 To objects.Count - 1
                offsets.Add(ms.Position)
                write((i + 1).ToString() & " 0 obj" & vbLf & objects(i) & vbLf & "endobj" & vbLf)
            Next
            Dim xref As Long = ms.Position
            write("xref" & vbLf & "0 " & (objects.Count + 1).ToString() & vbLf & "0000000000 65535 f " & vbLf)
            For Each o As Long In offsets
                write(o.ToString("0000000000") & " 00000 n " & vbLf)
            Next
            write("trailer" & vbLf & "<< /Size " & (objects.Count + 1).ToString() & " /Root 1 0 R >>" & vbLf & "startxref" & vbLf & xref.ToString() & vbLf & "%%EOF" & vbLf)
            Return ms.ToArray()
        End Using
    End Function

    Private Shared Function Escape(s As String) As String
        Dim sb As New StringBuilder()
        For Each c As Char In s
            Select Case c
                Case "("c, ")"c, "\"c
                    sb.Append("\"c).Append(c)
                Case ChrW(32) To ChrW(126)
                    sb.Append(c)
                Case ChrW(9)
                    sb.Append(" "c)
                Case Else
                    sb.Append("?"c)
            End Select
        Next
        Return sb.ToString()
    End Function
End Class
