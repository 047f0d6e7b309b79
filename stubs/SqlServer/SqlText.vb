' SQL Server stand-in (stub, not the product's code): splits T-SQL scripts and batches into
' statements and rewrites the few T-SQL forms that SQLite does not take as they are.
Imports System.Text
Imports System.Text.RegularExpressions

Public Module SqlText

    ' Splits a script at lines that hold only GO, then each part at top-level semicolons.
    Public Function SplitScript(text As String) As List(Of String)
        Dim result As New List(Of String)
        Dim part As New StringBuilder()
        For Each line In text.Replace(vbCr, "").Split(ChrW(10))
            If line.Trim().Equals("GO", StringComparison.OrdinalIgnoreCase) Then
                result.AddRange(SplitStatements(part.ToString()))
                part.Clear()
            Else
                part.Append(line).Append(ChrW(10))
            End If
        Next
        result.AddRange(SplitStatements(part.ToString()))
        Return result
    End Function

    ' Splits a batch at semicolons outside quotes, brackets and comments; drops empty statements.
    Public Function SplitStatements(text As String) As List(Of String)
        Dim result As New List(Of String)
        Dim start = 0
        Dim i = 0
        Do While i < text.Length
            Dim c = text(i)
            If c = "'"c OrElse c = """"c OrElse c = "["c Then
                i = SkipQuoted(text, i)
                Continue Do
            ElseIf c = "-"c AndAlso i + 1 < text.Length AndAlso text(i + 1) = "-"c Then
                Dim e = text.IndexOf(ChrW(10), i)
                i = If(e < 0, text.Length, e + 1)
                Continue Do
            ElseIf c = "/"c AndAlso i + 1 < text.Length AndAlso text(i + 1) = "*"c Then
                Dim e = text.IndexOf("*/", i + 2, StringComparison.Ordinal)
                i = If(e < 0, text.Length, e + 2)
                Continue Do
            ElseIf c = ";"c Then
                AddStatement(result, text.Substring(start, i - start))
                start = i + 1
            End If
            i += 1
        Loop
        AddStatement(result, text.Substring(start))
        Return result
    End Function

    Private Sub AddStatement(list As List(Of String), s As String)
        If FirstWord(s) <> "" Then list.Add(s.Trim())
    End Sub

    ' Index just past the quoted part that starts at i ('..', "..", [..]; doubled closers stay inside).
    Private Function SkipQuoted(text As String, i As Integer) As Integer
        Dim close = If(text(i) = "["c, "]"c, text(i))
        Dim j = i + 1
        Do While j < text.Length
            If text(j) = close Then
                If j + 1 < text.Length AndAlso text(j + 1) = close Then
                    j += 2
                    Continue Do
                End If
                Return j + 1
            End If
            j += 1
        Loop
        Return text.Length
    End Function

    ' The statement's first keyword, upper case, after leading blanks and comments.
    Public Function FirstWord(s As String) As String
        Dim m = Regex.Match(s, "^(\s+|--[^\n]*(\n|$)|/\*.*?\*/)*([A-Za-z]+)", RegexOptions.Singleline)
        Return If(m.Success, m.Groups(3).Value.ToUpperInvariant(), "")
    End Function

    ' Rewrites one T-SQL statement for SQLite. Only the parts outside string literals are touched.
    Public Function Translate(stmt As String) As String
        Dim isCreateTable = Regex.IsMatch(stmt, "^(\s+|--[^\n]*(\n|$)|/\*.*?\*/)*CREATE\s+TABLE\b", RegexOptions.IgnoreCase Or RegexOptions.Singleline)
        Dim sb As New StringBuilder()
        Dim code As New StringBuilder()
        Dim limit As String = Nothing
        Dim i = 0
        Do While i <= stmt.Length
            Dim comment = i + 1 < stmt.Length AndAlso (stmt.Substring(i, 2) = "--" OrElse stmt.Substring(i, 2) = "/*")
            If i = stmt.Length OrElse stmt(i) = "'"c OrElse comment Then
                Dim part = TranslateCode(code.ToString(), isCreateTable, limit)
                code.Clear()
                If i < stmt.Length Then
                    ' N'..' is a unicode literal in T-SQL; SQLite strings are unicode already.
                    Dim m = Regex.Match(part, "(^|[^\w@#$])[Nn]$")
                    If m.Success AndAlso Not comment Then part = part.Substring(0, part.Length - 1)
                    Dim e As Integer
                    If Not comment Then
                        e = SkipQuoted(stmt, i)
                    ElseIf stmt(i) = "-"c Then
                        e = stmt.IndexOf(ChrW(10), i)
                        e = If(e < 0, stmt.Length, e + 1)
                    Else
                        e = stmt.IndexOf("*/", i + 2, StringComparison.Ordinal)
                        e = If(e < 0, stmt.Length, e + 2)
                    End If
                    sb.Append(part).Append(stmt, i, e - i)
                    i = e
                    Continue Do
                End If
                sb.Append(part)
            Else
                code.Append(stmt(i))
            End If
            i += 1
        Loop
        If limit IsNot Nothing Then sb.Append(vbLf & "LIMIT ").Append(limit)
        Return sb.ToString()
    End Function

    Private Function TranslateCode(s As String, isCreateTable As Boolean, ByRef limit As String) As String
        Const Opt = RegexOptions.IgnoreCase
        s = Regex.Replace(s, "(?<![\w\]\.])(\[dbo\]|dbo)\s*\.\s*", "", Opt)
        s = Regex.Replace(s, "\bGETDATE\s*\(\s*\)", "strftime('%Y-%m-%d %H:%M:%f','now','localtime')", Opt)
        s = Regex.Replace(s, "\bISNULL\s*\(", "IFNULL(", Opt)
        s = Regex.Replace(s, "\bSCOPE_IDENTITY\s*\(\s*\)|@@IDENTITY\b", "last_insert_rowid()", Opt)
        s = Regex.Replace(s, "\bWITH\s*\(\s*NOLOCK\s*\)", "", Opt)
        Dim top = Regex.Match(s, "\bSELECT\s+(DISTINCT\s+)?TOP\s*(\(\s*(\d+)\s*\)|(\d+))\s+", Opt)
        If top.Success AndAlso limit Is Nothing Then
            limit = top.Groups(3).Value & top.Groups(4).Value
            s = s.Remove(top.Index, top.Length).Insert(top.Index, "SELECT " & top.Groups(1).Value)
        End If
        If isCreateTable Then
            s = Regex.Replace(s, "\(\s*max\s*\)", "(2147483647)", Opt)
            ' String columns compare as SQL Server's default collation does (see SsCompare).
            s = Regex.Replace(s, "(?<![\w\[])(n?char|n?varchar|n?text|sysname)(\s*\(\s*(\d+|max)\s*\))?", "$0 COLLATE SSCI", Opt)
            s = Regex.Replace(s, "\b(NON)?CLUSTERED\b", "", Opt)
            s = Regex.Replace(s, "\b(TEXTIMAGE_)?ON\s+\[PRIMARY\]", "", Opt)
        End If
        Return s
    End Function

    ' SQL Server's default collation for this program: case-insensitive, trailing spaces ignored.
    Public Function SsCompare(x As String, y As String) As Integer
        Return String.Compare(x.TrimEnd(" "c), y.TrimEnd(" "c), StringComparison.OrdinalIgnoreCase)
    End Function

End Module
