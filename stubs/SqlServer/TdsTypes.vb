' SQL Server stand-in (stub, not the product's code): column types as declared in the schema,
' and how their values are written to and read from TDS 7.4 messages.
Imports System.Globalization
Imports System.IO
Imports System.Text

' One column's SQL Server type, taken from the declared type text ("nchar(3)", "decimal(14, 2)", ...).
Public Class ColType
    Public Kind As String          ' int smallint tinyint bigint bit decimal money smallmoney float real datetime nchar nvarchar nvarcharmax varbinary
    Public Length As Integer
    Public Precision As Byte = 18
    Public Scale As Byte

    Public Shared Function FromDeclared(decl As String) As ColType
        If String.IsNullOrWhiteSpace(decl) Then Return Nothing
        Dim t = decl.ToLowerInvariant().Replace(" ", "")
        Dim name = t, args As String() = {}
        Dim p = t.IndexOf("("c)
        If p >= 0 Then
            name = t.Substring(0, p)
            args = t.Substring(p + 1).TrimEnd(")"c).Split(","c)
        End If
        Dim c As New ColType()
        Select Case name
            Case "int", "integer" : c.Kind = "int"
            Case "smallint", "tinyint", "bigint", "bit", "money", "smallmoney", "float", "real"
                c.Kind = name
            Case "decimal", "numeric"
                c.Kind = "decimal"
                If args.Length > 0 Then c.Precision = CByte(args(0))
                If args.Length > 1 Then c.Scale = CByte(args(1))
            ' In this stub, datetime2, smalldatetime and date columns are all sent as plain 8-byte
            ' datetime. SQL Server sends each of them with its own TDS type.
            Case "datetime", "datetime2", "smalldatetime", "date"
                c.Kind = "datetime"
            Case "nchar", "char", "nvarchar", "varchar", "sysname"
                c.Kind = If(name = "nchar" OrElse name = "char", "nchar", "nvarchar")
                c.Length = 1
                If name = "sysname" Then c.Length = 128
                If args.Length > 0 Then
                    If args(0) = "max" Then c.Kind = "nvarcharmax" Else c.Length = CInt(args(0))
                ElseIf name.EndsWith("varchar") Then
                    c.Length = 1
                End If
                If c.Length > 4000 Then c.Kind = "nvarcharmax"
            ' Here, xml, text and ntext columns are all sent as nvarchar(max). SQL Server sends
            ' each of them as its own type.
            Case "ntext", "text", "xml"
                c.Kind = "nvarcharmax"
            ' In this stub, a uniqueidentifier column goes out as 36-character nvarchar text. SQL
            ' Server sends it as a 16-byte GUID type.
            Case "uniqueidentifier"
                c.Kind = "nvarchar" : c.Length = 36
            Case "varbinary", "binary", "image", "blob"
                c.Kind = "varbinary"
            Case Else
                Return Nothing
        End Select
        Return c
    End Function

    ' For result columns with no table column behind them (COUNT(*), expressions): from the values.
    Public Shared Function FromValues(rows As List(Of Object()), col As Integer) As ColType
        Dim kind = ""
        Dim maxLen = 1
        For Each r In rows
            Dim v = r(col)
            If TypeOf v Is String Then
                kind = "nvarchar"
                maxLen = Math.Max(maxLen, CStr(v).Length)
            ElseIf TypeOf v Is Byte() Then
                If kind = "" Then kind = "varbinary"
            ElseIf TypeOf v Is Double Then
                If kind = "" OrElse kind = "int" OrElse kind = "bigint" Then kind = "float"
            ElseIf TypeOf v Is Long Then
                If kind = "" OrElse kind = "int" Then
                    kind = If(CLng(v) > Integer.MaxValue OrElse CLng(v) < Integer.MinValue, "bigint", "int")
                End If
            End If
        Next
        ' When an expression column has only null values, or the result has no rows, it is typed
        ' int here. SQL Server types such a column from the expression, not from the rows.
        If kind = "" Then kind = "int"
        ' datetime values are kept as text (see DateText): GETDATE(), MAX(c_dte...) and the like
        If kind = "nvarchar" AndAlso rows.All(Function(r) Not TypeOf r(col) Is String OrElse
            Text.RegularExpressions.Regex.IsMatch(CStr(r(col)), "^\d{4}-\d\d-\d\d \d\d:\d\d:\d\d\.\d{3}$")) Then kind = "datetime"
        Dim c As New ColType With {.Kind = kind, .Length = Math.Max(maxLen, 1)}
        If kind = "nvarchar" AndAlso maxLen > 4000 Then c.Kind = "nvarcharmax"
        Return c
    End Function

    Public Shared ReadOnly Collation As Byte() = {&H9, &H4, &HD0, &H0, &H34}

    ' TYPE_INFO of a COLMETADATA column.
    Public Sub WriteTypeInfo(w As BinaryWriter)
        Select Case Kind
            Case "int" : w.Write(New Byte() {&H26, 4})
            Case "smallint" : w.Write(New Byte() {&H26, 2})
            Case "tinyint" : w.Write(New Byte() {&H26, 1})
            Case "bigint" : w.Write(New Byte() {&H26, 8})
            Case "bit" : w.Write(New Byte() {&H68, 1})
            Case "decimal" : w.Write(New Byte() {&H6A, 17, Precision, Scale})
            Case "money" : w.Write(New Byte() {&H6E, 8})
            Case "smallmoney" : w.Write(New Byte() {&H6E, 4})
            Case "float" : w.Write(New Byte() {&H6D, 8})
            Case "real" : w.Write(New Byte() {&H6D, 4})
            Case "datetime" : w.Write(New Byte() {&H6F, 8})
            Case "nchar", "nvarchar"
                w.Write(If(Kind = "nchar", CByte(&HEF), CByte(&HE7)))
                w.Write(CUShort(Math.Min(Length, 4000) * 2))
                w.Write(Collation)
            Case "nvarcharmax"
                w.Write(CByte(&HE7)) : w.Write(&HFFFFUS) : w.Write(Collation)
            Case "varbinary"
                ' Every varbinary, binary or image column is announced with a maximum length of
                ' 8000 bytes, whatever its declared length. SQL Server reports the declared
                ' length, gives image its own type, and streams varbinary(max) in chunks.
                w.Write(CByte(&HA5)) : w.Write(CUShort(8000))
        End Select
    End Sub

    ' One value of a ROW, converted from what SQLite holds (Long, Double, String, Byte(), DBNull).
    Public Sub WriteValue(w As BinaryWriter, v As Object)
        Dim isNull = v Is Nothing OrElse TypeOf v Is DBNull
        Select Case Kind
            Case "int", "smallint", "tinyint", "bigint", "bit", "money", "smallmoney", "float", "real", "datetime", "decimal"
                If isNull Then w.Write(CByte(0)) : Return
        End Select
        Select Case Kind
            Case "int" : w.Write(CByte(4)) : w.Write(CInt(ToLong(v)))
            Case "smallint" : w.Write(CByte(2)) : w.Write(CShort(ToLong(v)))
            Case "tinyint" : w.Write(CByte(1)) : w.Write(CByte(ToLong(v)))
            Case "bigint" : w.Write(CByte(8)) : w.Write(ToLong(v))
            Case "bit"
                Dim b As Boolean
                If TypeOf v Is String Then
                    b = CStr(v) = "1" OrElse CStr(v).Equals("true", StringComparison.OrdinalIgnoreCase)
                Else
                    b = ToDouble(v) <> 0
                End If
                w.Write(CByte(1)) : w.Write(If(b, CByte(1), CByte(0)))
            Case "decimal" : w.Write(CByte(17)) : WriteDecimal(w, ToDecimal(v), Scale, 16)
            Case "money"
                Dim n = CLng(Math.Round(ToDecimal(v) * 10000D))
                w.Write(CByte(8)) : w.Write(CInt(n >> 32)) : w.Write(CUInt(n And &HFFFFFFFFL))
            Case "smallmoney" : w.Write(CByte(4)) : w.Write(CInt(Math.Round(ToDecimal(v) * 10000D)))
            Case "float" : w.Write(CByte(8)) : w.Write(ToDouble(v))
            Case "real" : w.Write(CByte(4)) : w.Write(CSng(ToDouble(v)))
            Case "datetime"
                Dim d = ToDate(v)
                Dim ticks = CLng(Math.Round(d.TimeOfDay.TotalMilliseconds * 0.3))
                Dim days = (d.Date - New Date(1900, 1, 1)).Days
                w.Write(CByte(8)) : w.Write(days) : w.Write(CUInt(ticks))
            Case "nchar", "nvarchar"
                If isNull Then w.Write(&HFFFFUS) : Return
                Dim s = ToText(v)
                If Kind = "nchar" AndAlso s.Length < Length Then s = s.PadRight(Length)
                Dim bytes = Encoding.Unicode.GetBytes(s)
                w.Write(CUShort(bytes.Length)) : w.Write(bytes)
            Case "nvarcharmax"
                If isNull Then w.Write(&HFFFFFFFFFFFFFFFFUL) : Return
                Dim bytes = Encoding.Unicode.GetBytes(ToText(v))
                w.Write(CULng(bytes.Length))
                If bytes.Length > 0 Then w.Write(bytes.Length) : w.Write(bytes)
                w.Write(0)
            Case "varbinary"
                If isNull Then w.Write(&HFFFFUS) : Return
                Dim bytes = If(TypeOf v Is Byte(), CType(v, Byte()), Encoding.UTF8.GetBytes(ToText(v)))
                w.Write(CUShort(bytes.Length)) : w.Write(bytes)
        End Select
    End Sub

    ' Sign byte, then the magnitude (value scaled to an integer) in size bytes, little-endian.
    Public Shared Sub WriteDecimal(w As BinaryWriter, d As Decimal, scale As Integer, size As Integer)
        Dim m = Math.Round(Math.Abs(d), scale, MidpointRounding.AwayFromZero)
        For k = 1 To scale
            m *= 10D
        Next
        Dim bits = Decimal.GetBits(Decimal.Truncate(m))
        w.Write(If(d < 0, CByte(0), CByte(1)))
        w.Write(bits(0)) : w.Write(bits(1)) : w.Write(bits(2))
        For k = 12 To size - 1
            w.Write(CByte(0))
        Next
    End Sub

    Private Shared Function ToLong(v As Object) As Long
        If TypeOf v Is Long Then Return CLng(v)
        If TypeOf v Is Double Then Return CLng(Math.Round(CDbl(v)))
        Return Long.Parse(ToText(v).Trim(), CultureInfo.InvariantCulture)
    End Function

    Private Shared Function ToDouble(v As Object) As Double
        If TypeOf v Is Long OrElse TypeOf v Is Double Then Return Convert.ToDouble(v)
        Return Double.Parse(ToText(v).Trim(), CultureInfo.InvariantCulture)
    End Function

    Private Function ToDecimal(v As Object) As Decimal
        Dim d As Decimal
        If TypeOf v Is Long Then
            d = CLng(v)
        ElseIf TypeOf v Is Double Then
            d = CDec(CDbl(v))
        Else
            d = Decimal.Parse(ToText(v).Trim(), NumberStyles.Float, CultureInfo.InvariantCulture)
        End If
        Return Math.Round(d, If(Kind = "decimal", CInt(Scale), 4), MidpointRounding.AwayFromZero)
    End Function

    Public Shared Function ToDate(v As Object) As Date
        If TypeOf v Is String Then Return Date.Parse(CStr(v), CultureInfo.InvariantCulture, DateTimeStyles.None)
        ' A number is taken as a julian day (SQLite's own date number).
        Return New Date(1900, 1, 1).AddDays(ToDouble(v) - 2415020.5)
    End Function

    Private Shared Function ToText(v As Object) As String
        If TypeOf v Is Double Then Return CDbl(v).ToString("R", CultureInfo.InvariantCulture)
        If TypeOf v Is Byte() Then Return Encoding.UTF8.GetString(CType(v, Byte()))
        Return Convert.ToString(v, CultureInfo.InvariantCulture)
    End Function

    ' How datetime values are kept in SQLite: text that sorts and compares in date order.
    Public Shared Function DateText(d As Date) As String
        Return d.ToString("yyyy-MM-dd HH:mm:ss.fff", CultureInfo.InvariantCulture)
    End Function

End Class
