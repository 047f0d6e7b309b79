' SQL Server stand-in (stub, not the product's code): one client connection. It speaks the part of
' TDS 7.4 that Mono's System.Data.SqlClient uses (pre-login without encryption, login, SQL batches,
' sp_executesql calls, begin/commit/rollback) and runs each statement on SQLite.
Imports System.Globalization
Imports System.IO
Imports System.Net.Sockets
Imports System.Text
Imports System.Threading
Imports Microsoft.Data.Sqlite

''' <summary>
''' Serves one TCP client on its own thread. Run reads each TDS message, joining packets until one
''' carries the end-of-message bit, and dispatches on the message type. The reply tokens go into a
''' memory buffer, which is sent back in packets of at most 4096 bytes. Batches and sp_executesql
''' calls go through Execute, which splits and translates the statements and runs them on the SQLite
''' connection opened at login, inside tx once a transaction has begun. When a handler throws, its
''' partial reply is discarded and an ERROR token plus a DONE with the error bit are sent instead.
''' Declared column types are cached in shared dictionaries, guarded by locking tableTypes.
''' </summary>
Public Class TdsSession
    Private ReadOnly client As TcpClient
    Private ReadOnly stream As NetworkStream
    Private db As SqliteConnection
    Private tx As SqliteTransaction
    Private txId As Long
    Private Shared lastTxId As Long
    ' Declared column types by table, and result column types by statement text (shared by all sessions).
    Private Shared ReadOnly tableTypes As New Dictionary(Of String, Dictionary(Of String, String))(StringComparer.OrdinalIgnoreCase)
    Private Shared ReadOnly resultTypes As New Dictionary(Of String, ColType())

    Private Const PacketSize = 4096

    ' PRE-LOGIN answer: version 16.0, encryption not supported (so no TLS), no instance, no MARS.
    Private Shared ReadOnly PreloginReply As Byte() = {
        &H0, &H0, &H1A, &H0, &H6, &H1, &H0, &H20, &H0, &H1, &H2, &H0, &H21, &H0, &H1,
        &H3, &H0, &H22, &H0, &H4, &H4, &H0, &H26, &H0, &H1, &HFF,
        &H10, &H0, &H10, &H0, &H0, &H0, &H2, &H0, &H0, &H0, &H0, &H0, &H0}

    Public Sub New(c As TcpClient)
        client = c
        stream = c.GetStream()
    End Sub

    Public Sub Run()
        Try
            Do
                Dim type As Byte, status As Byte
                Dim msg = ReadMessage(type, status)
                If msg Is Nothing Then Exit Do
                If (status And &H8) <> 0 Then ResetSession()
                Dim ms As New MemoryStream()
                Dim w As New BinaryWriter(ms)
                Try
                    Select Case type
                        Case &H12 : w.Write(PreloginReply)
                        Case &H10 : Login(msg, w)
                        Case &H1 : SqlBatch(msg, w)
                        Case &H3 : Rpc(msg, w)
                        Case &HE : TransactionRequest(msg, w)
                        ' An attention request gets only a DONE with its attention bit set. Each
                        ' request here runs to completion before the next message is read, so
                        ' nothing is left to cancel, unlike SQL Server, which stops the batch that
                        ' is running.
                        Case &H6 : WriteDone(w, &HFD, &H20, 0, 0)
                        Case Else : Throw New NotSupportedException("request type " & type & " is not supported")
                    End Select
                Catch ex As Exception
                    ms.SetLength(0)
                    WriteError(w, ex)
                    WriteDone(w, &HFD, &H2, 0, 0)
                End Try
                w.Flush()
                Send(ms.ToArray())
            Loop
        Catch ex As IOException
            ' the client went away
        Catch ex As Exception
            Console.Error.WriteLine("connection: " & ex.ToString())
        Finally
            If tx IsNot Nothing Then tx.Dispose()
            If db IsNot Nothing Then db.Dispose()
            client.Close()
        End Try
    End Sub

    ' ---- packets ----

    Private Function ReadMessage(ByRef type As Byte, ByRef status As Byte) As Byte()
        Dim body As New MemoryStream()
        Dim first = True
        Do
            Dim h = ReadExact(8)
            If h Is Nothing Then Return Nothing
            If first Then type = h(0) : status = h(1) : first = False
            Dim data = ReadExact(((CInt(h(2)) << 8) Or h(3)) - 8)
            If data Is Nothing Then Return Nothing
            body.Write(data, 0, data.Length)
            If (h(1) And 1) <> 0 Then Return body.ToArray()
        Loop
    End Function

    Private Function ReadExact(n As Integer) As Byte()
        Dim buf(n - 1) As Byte
        Dim got = 0
        Do While got < n
            Dim k = stream.Read(buf, got, n - got)
            If k <= 0 Then Return Nothing
            got += k
        Loop
        Return buf
    End Function

    Private Sub Send(data As Byte())
        Dim pos = 0
        Dim id As Byte = 1
        Do
            Dim n = Math.Min(PacketSize - 8, data.Length - pos)
            Dim last = pos + n >= data.Length
            Dim h As Byte() = {4, If(last, CByte(1), CByte(0)), CByte((n + 8) >> 8), CByte((n + 8) And &HFF), 0, 0, id, 0}
            stream.Write(h, 0, 8)
            stream.Write(data, pos, n)
            pos += n
            id = CByte((id + 1) And &HFF)
            If last Then Exit Do
        Loop
        stream.Flush()
    End Sub

    ' ---- requests ----

    Private Sub Login(msg As Byte(), w As BinaryWriter)
        ' Unlike SQL Server, no user name or password is checked. Only the database name is read
        ' from the login record, and it is echoed back in the environment change. Every login
        ' opens the same database file, whatever name was asked for.
        Dim dbName = Encoding.Unicode.GetString(msg, BitConverter.ToUInt16(msg, 68), BitConverter.ToUInt16(msg, 70) * 2)
        db = Program.OpenDb(Program.DbFile)
        WriteEnv(w, 1, BVar(dbName), BVar("master"))
        WriteEnv(w, 7, BBytes(ColType.Collation), {0})
        ' The packet size is always reported as 4096, whatever size the client asked for at login,
        ' whereas SQL Server uses the size the client requests.
        WriteEnv(w, 4, BVar(PacketSize.ToString(CultureInfo.InvariantCulture)), BVar("4096"))
        Dim prog = BVar("Microsoft SQL Server")
        w.Write(CByte(&HAD))
        w.Write(CUShort(1 + 4 + prog.Length + 4))
        w.Write(CByte(1))
        w.Write(New Byte() {&H74, 0, 0, 4})
        w.Write(prog)
        w.Write(New Byte() {16, 0, &H10, 0})
        WriteDone(w, &HFD, 0, 0, 0)
    End Sub

    Private Sub SqlBatch(msg As Byte(), w As BinaryWriter)
        Dim start = BitConverter.ToInt32(msg, 0)
        Execute(Encoding.Unicode.GetString(msg, start, msg.Length - start), New List(Of KeyValuePair(Of String, Object)), w, False)
    End Sub

    ' Every parameterized command arrives as sp_executesql: @stmt, @params, then the named values.
    Private Sub Rpc(msg As Byte(), w As BinaryWriter)
        Dim r As New BinaryReader(New MemoryStream(msg))
        r.BaseStream.Position = BitConverter.ToInt32(msg, 0)
        Dim nameLen = r.ReadUInt16()
        Dim proc As String
        If nameLen = &HFFFF Then
            Dim id = r.ReadUInt16()
            proc = If(id = 10, "sp_executesql", "procedure id " & id)
        Else
            proc = Encoding.Unicode.GetString(r.ReadBytes(nameLen * 2))
        End If
        r.ReadUInt16()
        Dim values As New List(Of KeyValuePair(Of String, Object))
        Do While r.BaseStream.Position < msg.Length
            Dim name = Encoding.Unicode.GetString(r.ReadBytes(r.ReadByte() * 2))
            r.ReadByte()
            values.Add(New KeyValuePair(Of String, Object)(name, ReadParamValue(r)))
        Loop
        If Not proc.EndsWith("sp_executesql", StringComparison.OrdinalIgnoreCase) OrElse values.Count = 0 Then
            Throw New NotSupportedException("only sp_executesql calls are supported, not " & proc)
        End If
        Execute(CStr(values(0).Value), values.Skip(2).ToList(), w, True)
    End Sub

    Private Sub TransactionRequest(msg As Byte(), w As BinaryWriter)
        Dim request = BitConverter.ToUInt16(msg, BitConverter.ToInt32(msg, 0))
        Select Case request
            Case 5
                If tx Is Nothing Then tx = db.BeginTransaction()
                txId = Interlocked.Increment(lastTxId)
                WriteEnv(w, 8, BBytes(BitConverter.GetBytes(txId)), {0})
            Case 7, 8
                If tx IsNot Nothing Then
                    If request = 7 Then tx.Commit() Else tx.Rollback()
                    tx.Dispose()
                    tx = Nothing
                End If
                WriteEnv(w, If(request = 7, CByte(9), CByte(10)), {0}, BBytes(BitConverter.GetBytes(txId)))
            Case Else
                Throw New NotSupportedException("transaction request " & request & " is not supported")
        End Select
        WriteDone(w, &HFD, 0, 0, 0)
    End Sub

    ' A request that resets the connection (pooled reuse) drops its open transaction.
    Private Sub ResetSession()
        ' Only the open transaction is dropped. SQL Server's connection reset also restores
        ' session settings and drops temporary objects, which this session does not track.
        If tx IsNot Nothing Then
            tx.Rollback()
            tx.Dispose()
            tx = Nothing
        End If
    End Sub

    ' ---- statements ----

    Private Sub Execute(text As String, params As List(Of KeyValuePair(Of String, Object)), w As BinaryWriter, inProc As Boolean)
        Dim doneToken As Byte = If(inProc, CByte(&HFF), CByte(&HFD))
        Dim failed = False
        Try
            For Each stmt In SqlText.SplitStatements(text)
                w.Write(RunStatement(stmt, params, doneToken))
            Next
        Catch ex As Exception
            WriteError(w, ex)
            WriteDone(w, doneToken, &H3, 0, 0)
            failed = True
        End Try
        If inProc Then
            w.Write(CByte(&H79))
            w.Write(0)
            WriteDone(w, &HFE, If(failed, &H2US, 0US), &HE0, 0)
        Else
            WriteDone(w, &HFD, If(failed, &H2US, 0US), 0, 0)
        End If
    End Sub

    ' Runs one statement; returns its result tokens (rows and/or a DONE with the exact row count).
    Private Function RunStatement(stmt As String, params As List(Of KeyValuePair(Of String, Object)), doneToken As Byte) As Byte()
        Dim sql = SqlText.Translate(stmt)
        Dim word = SqlText.FirstWord(sql)
        Dim ms As New MemoryStream()
        Dim w As New BinaryWriter(ms)
        If word = "SET" Then
            ' session options (SET NOCOUNT and the like): nothing to do here
            WriteDone(w, doneToken, &H1, 0, 0)
            Return ms.ToArray()
        End If
        Using cmd = db.CreateCommand()
            cmd.Transaction = tx
            cmd.CommandText = sql
            For Each p In params
                cmd.Parameters.AddWithValue(p.Key, If(p.Value, DBNull.Value))
            Next
            If word = "SELECT" OrElse word = "WITH" OrElse word = "PRAGMA" OrElse word = "VALUES" Then
                Using rd = cmd.ExecuteReader()
                    Dim declared = ResultColumnTypes(rd, sql)
                    Dim rows As New List(Of Object())
                    Do While rd.Read()
                        Dim vals(rd.FieldCount - 1) As Object
                        rd.GetValues(vals)
                        rows.Add(vals)
                    Loop
                    w.Write(CByte(&H81))
                    w.Write(CUShort(rd.FieldCount))
                    Dim types(rd.FieldCount - 1) As ColType
                    For i = 0 To rd.FieldCount - 1
                        types(i) = If(declared(i), ColType.FromValues(rows, i))
                        w.Write(0UI)
                        w.Write(CUShort(&H9))
                        types(i).WriteTypeInfo(w)
                        w.Write(BVar(rd.GetName(i)))
                    Next
                    For Each row In rows
                        w.Write(CByte(&HD1))
                        For i = 0 To row.Length - 1
                            types(i).WriteValue(w, row(i))
                        Next
                    Next
                    WriteDone(w, doneToken, &H11, &HC1, rows.Count)
                End Using
            Else
                Dim n = cmd.ExecuteNonQuery()
                Select Case word
                    Case "INSERT" : WriteDone(w, doneToken, &H11, &HC3, n)
                    Case "DELETE" : WriteDone(w, doneToken, &H11, &HC4, n)
                    Case "UPDATE" : WriteDone(w, doneToken, &H11, &HC5, n)
                    Case Else
                        If word = "CREATE" OrElse word = "DROP" OrElse word = "ALTER" Then
                            SyncLock tableTypes
                                tableTypes.Clear()
                                resultTypes.Clear()
                            End SyncLock
                        End If
                        WriteDone(w, doneToken, &H1, 0, 0)
                End Select
            End If
        End Using
        w.Flush()
        Return ms.ToArray()
    End Function

    ' The declared SQL Server type behind each result column (Nothing for expressions).
    Private Function ResultColumnTypes(rd As SqliteDataReader, sql As String) As ColType()
        SyncLock tableTypes
            Dim cached As ColType() = Nothing
            If resultTypes.TryGetValue(sql, cached) Then Return cached
        End SyncLock
        Dim types(rd.FieldCount - 1) As ColType
        Dim schema = rd.GetSchemaTable()
        For i = 0 To rd.FieldCount - 1
            Dim table = TryCast(schema.Rows(i)("BaseTableName"), String)
            Dim column = TryCast(schema.Rows(i)("BaseColumnName"), String)
            If String.IsNullOrEmpty(table) OrElse String.IsNullOrEmpty(column) Then Continue For
            Dim decl As String = Nothing
            If TableColumns(table).TryGetValue(column, decl) Then types(i) = ColType.FromDeclared(decl)
        Next
        SyncLock tableTypes
            resultTypes(sql) = types
        End SyncLock
        Return types
    End Function

    Private Function TableColumns(table As String) As Dictionary(Of String, String)
        SyncLock tableTypes
            Dim cols As Dictionary(Of String, String) = Nothing
            If tableTypes.TryGetValue(table, cols) Then Return cols
        End SyncLock
        Dim result As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase)
        Using cmd = db.CreateCommand()
            cmd.Transaction = tx
            cmd.CommandText = "SELECT name, type FROM pragma_table_info(@t)"
            cmd.Parameters.AddWithValue("@t", table)
            Using rd = cmd.ExecuteReader()
                Do While rd.Read()
                    result(rd.GetString(0)) = rd.GetString(1)
                Loop
            End Using
        End Using
        SyncLock tableTypes
            tableTypes(table) = result
        End SyncLock
        Return result
    End Function

    ' ---- parameter values (RPC) ----

    ' Reads one parameter's TYPE_INFO and value; returns what SQLite is given for it.
    Private Shared Function ReadParamValue(r As BinaryReader) As Object
        Dim t = r.ReadByte()
        Select Case t
            Case &H26, &H68, &H6D, &H6E, &H6F, &H24   ' INTN BITN FLTN MONEYN DATETIMN GUID
                r.ReadByte()
                Dim len = r.ReadByte()
                If len = 0 Then Return DBNull.Value
                Dim b = r.ReadBytes(len)
                Select Case t
                    Case &H26
                        Select Case len
                            Case 1 : Return CLng(b(0))
                            Case 2 : Return CLng(BitConverter.ToInt16(b, 0))
                            Case 4 : Return CLng(BitConverter.ToInt32(b, 0))
                            Case Else : Return BitConverter.ToInt64(b, 0)
                        End Select
                    Case &H68 : Return CLng(If(b(0) <> 0, 1, 0))
                    Case &H6D : Return If(len = 4, CDbl(BitConverter.ToSingle(b, 0)), BitConverter.ToDouble(b, 0))
                    Case &H6E
                        Dim n = If(len = 4, CLng(BitConverter.ToInt32(b, 0)), (CLng(BitConverter.ToInt32(b, 0)) << 32) Or BitConverter.ToUInt32(b, 4))
                        Return CDbl(n / 10000D)
                    Case &H6F
                        If len = 4 Then
                            Return ColType.DateText(New Date(1900, 1, 1).AddDays(BitConverter.ToUInt16(b, 0)).AddMinutes(BitConverter.ToUInt16(b, 2)))
                        End If
                        Dim ms = Math.Round(BitConverter.ToUInt32(b, 4) * 10.0 / 3.0)
                        Return ColType.DateText(New Date(1900, 1, 1).AddDays(BitConverter.ToInt32(b, 0)).AddMilliseconds(ms))
                    Case Else : Return New Guid(b).ToString()
                End Select
            Case &H6A, &H6C   ' DECIMALN NUMERICN
                r.ReadByte()
                r.ReadByte()
                Dim scale = r.ReadByte()
                Dim len = r.ReadByte()
                If len = 0 Then Return DBNull.Value
                Dim sign = r.ReadByte()
                Dim mag = r.ReadBytes(len - 1)
                Dim parts(2) As Integer
                For k = 0 To Math.Min(12, mag.Length) - 1
                    parts(k \ 4) = parts(k \ 4) Or (CInt(mag(k)) << (8 * (k Mod 4)))
                Next
                Return CDbl(New Decimal(parts(0), parts(1), parts(2), sign = 0, scale))
            Case &H28   ' DATEN
                Dim len = r.ReadByte()
                If len = 0 Then Return DBNull.Value
                Dim b = r.ReadBytes(3)
                Return ColType.DateText(New Date(1, 1, 1).AddDays(b(0) Or (CInt(b(1)) << 8) Or (CInt(b(2)) << 16)))
            Case &H2A   ' DATETIME2N
                Dim scale = r.ReadByte()
                Dim len = r.ReadByte()
                If len = 0 Then Return DBNull.Value
                Dim b = r.ReadBytes(len)
                Dim time As Long = 0
                For k = len - 4 To 0 Step -1
                    time = (time << 8) Or b(k)
                Next
                Dim days = b(len - 3) Or (CInt(b(len - 2)) << 8) Or (CInt(b(len - 1)) << 16)
                Return ColType.DateText(New Date(1, 1, 1).AddDays(days).AddTicks(time * CLng(10 ^ (7 - scale))))
            Case &HE7, &HEF, &HA7, &HAF   ' NVARCHAR NCHAR VARCHAR CHAR
                Dim maxLen = r.ReadUInt16()
                r.ReadBytes(5)
                Dim b = If(maxLen = &HFFFF, ReadPlp(r), ReadUShortBytes(r))
                If b Is Nothing Then Return DBNull.Value
                Return If(t = &HE7 OrElse t = &HEF, Encoding.Unicode.GetString(b), Encoding.Latin1.GetString(b))
            Case &HA5, &HAD   ' VARBINARY BINARY
                Dim maxLen = r.ReadUInt16()
                Dim b = If(maxLen = &HFFFF, ReadPlp(r), ReadUShortBytes(r))
                Return If(b Is Nothing, DBNull.Value, CObj(b))
            Case &H63, &H23, &H22   ' NTEXT TEXT IMAGE (no text pointer in parameters)
                r.ReadInt32()
                If t <> &H22 Then r.ReadBytes(5)
                Dim len = r.ReadInt32()
                If len < 0 Then Return DBNull.Value
                Dim b = r.ReadBytes(len)
                If t = &H22 Then Return b
                Return If(t = &H63, Encoding.Unicode.GetString(b), Encoding.Latin1.GetString(b))
            Case Else
                Throw New NotSupportedException("parameter type 0x" & t.ToString("X2") & " is not supported")
        End Select
    End Function

    Private Shared Function ReadUShortBytes(r As BinaryReader) As Byte()
        Dim len = r.ReadUInt16()
        Return If(len = &HFFFF, Nothing, r.ReadBytes(len))
    End Function

    Private Shared Function ReadPlp(r As BinaryReader) As Byte()
        If r.ReadUInt64() = &HFFFFFFFFFFFFFFFFUL Then Return Nothing
        Dim ms As New MemoryStream()
        Do
            Dim n = r.ReadInt32()
            If n = 0 Then Return ms.ToArray()
            ms.Write(r.ReadBytes(n), 0, n)
        Loop
    End Function

    ' ---- tokens ----

    Private Shared Sub WriteDone(w As BinaryWriter, token As Byte, status As UShort, curCmd As UShort, count As Long)
        w.Write(token)
        w.Write(status)
        w.Write(curCmd)
        w.Write(count)
    End Sub

    Private Shared Sub WriteEnv(w As BinaryWriter, type As Byte, newValue As Byte(), oldValue As Byte())
        w.Write(CByte(&HE3))
        w.Write(CUShort(1 + newValue.Length + oldValue.Length))
        w.Write(type)
        w.Write(newValue)
        w.Write(oldValue)
    End Sub

    ' ERROR token, class 16: SqlClient raises it as SqlException.
    Private Shared Sub WriteError(w As BinaryWriter, ex As Exception)
        Dim text = ex.Message
        If text.Length > 4000 Then text = text.Substring(0, 4000)
        Dim number = 50000
        If text.Contains("no such table") Then number = 208
        If text.Contains("no such column") Then number = 207
        If text.Contains("UNIQUE constraint failed") Then number = 2627
        If text.Contains("NOT NULL constraint failed") Then number = 515
        Dim server = BVar("EVMEREL")
        Dim msg = Encoding.Unicode.GetBytes(text)
        w.Write(CByte(&HAA))
        w.Write(CUShort(4 + 1 + 1 + 2 + msg.Length + server.Length + 1 + 4))
        w.Write(number)
        w.Write(CByte(1))
        w.Write(CByte(16))
        w.Write(CUShort(text.Length))
        w.Write(msg)
        w.Write(server)
        w.Write(CByte(0))
        w.Write(1)
    End Sub

    Private Shared Function BVar(s As String) As Byte()
        Return BBytes(Encoding.Unicode.GetBytes(s), s.Length)
    End Function

    Private Shared Function BBytes(b As Byte(), Optional lengthValue As Integer = -1) As Byte()
        Dim r(b.Length) As Byte
        r(0) = CByte(If(lengthValue < 0, b.Length, lengthValue))
        b.CopyTo(r, 1)
        Return r
    End Function

End Class
