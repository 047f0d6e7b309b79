' SQL Server stand-in (stub, not the product's code). SQL Server cannot run here, so this small
' console program answers Mono's System.Data.SqlClient on 127.0.0.1 in TDS 7.4 and hands each
' statement to SQLite (Microsoft.Data.Sqlite), which keeps the data in one database file.
'
'   dotnet stubs/SqlServer/bin/SqlServer.dll PORT DBFILE SCHEMA.sql INSTALL.sql
'
' When DBFILE does not exist it is made from SCHEMA.sql, then INSTALL.sql (T-SQL scripts).
' Strings compare as SQL Server's default collation does (case-insensitive, trailing spaces
' ignored); nchar values come back blank-padded; result columns carry the declared types.
Imports System.IO
Imports System.Net
Imports System.Net.Sockets
Imports System.Threading
Imports Microsoft.Data.Sqlite

Public Module Program

    Public DbFile As String

    Public Function Main(args As String()) As Integer
        If args.Length <> 4 Then
            Console.Error.WriteLine("usage: dotnet SqlServer.dll PORT DBFILE SCHEMA.sql INSTALL.sql")
            Return 2
        End If
        Dim port = Integer.Parse(args(0))
        DbFile = Path.GetFullPath(args(1))
        Try
            If Not File.Exists(DbFile) Then CreateDatabase(args(2), args(3))
        Catch ex As Exception
            Console.Error.WriteLine("cannot create " & DbFile & ": " & ex.Message)
            Return 1
        End Try
        Dim listener As New TcpListener(IPAddress.Loopback, port)
        listener.Start()
        Console.WriteLine("listening on 127.0.0.1:" & port)
        Console.Out.Flush()
        Do
            Dim client = listener.AcceptTcpClient()
            client.NoDelay = True
            Dim session As New TdsSession(client)
            Dim t As New Thread(AddressOf session.Run) With {.IsBackground = True}
            t.Start()
        Loop
    End Function

    Public Function OpenDb(file As String) As SqliteConnection
        Dim cn As New SqliteConnection(New SqliteConnectionStringBuilder With {.DataSource = file, .Pooling = False}.ToString())
        cn.Open()
        cn.CreateCollation("SSCI", New Comparison(Of String)(AddressOf SqlText.SsCompare))
        Return cn
    End Function

    ' Builds the database in a side file and renames it when both scripts have run.
    Private Sub CreateDatabase(schemaFile As String, installFile As String)
        Dim dir = Path.GetDirectoryName(DbFile)
        If dir <> "" Then Directory.CreateDirectory(dir)
        Dim tmp = DbFile & ".new"
        If File.Exists(tmp) Then File.Delete(tmp)
        Using cn = OpenDb(tmp)
            Using cmd = cn.CreateCommand()
                cmd.CommandText = "PRAGMA journal_mode=WAL"
                cmd.ExecuteNonQuery()
            End Using
            Using t = cn.BeginTransaction()
                For Each script In {schemaFile, installFile}
                    Dim n = 0
                    For Each stmt In SqlText.SplitScript(File.ReadAllText(script))
                        n += 1
                        Using cmd = cn.CreateCommand()
                            cmd.Transaction = t
                            cmd.CommandText = SqlText.Translate(stmt)
                            Try
                                cmd.ExecuteNonQuery()
                            Catch ex As SqliteException
                                Throw New InvalidDataException(script & ", statement " & n & ": " & ex.Message, ex)
                            End Try
                        End Using
                    Next
                Next
                NormalizeDates(cn, t)
                t.Commit()
            End Using
        End Using
        File.Move(tmp, DbFile)
    End Sub

    ' datetime values are kept as text "yyyy-MM-dd HH:mm:ss.fff" so that they compare in date order;
    ' literals in the scripts ('2024-01-31', ...) are brought to that form.
    Private Sub NormalizeDates(cn As SqliteConnection, t As SqliteTransaction)
        Dim columns As New List(Of String())
        Using cmd = cn.CreateCommand()
            cmd.Transaction = t
            cmd.CommandText = "SELECT m.name, c.name, c.type FROM sqlite_master m, pragma_table_info(m.name) c WHERE m.type = 'table'"
            Using rd = cmd.ExecuteReader()
                Do While rd.Read()
                    Dim type = ColType.FromDeclared(rd.GetString(2))
                    If type IsNot Nothing AndAlso type.Kind = "datetime" Then columns.Add({rd.GetString(0), rd.GetString(1)})
                Loop
            End Using
        End Using
        For Each c In columns
            Using cmd = cn.CreateCommand()
                cmd.Transaction = t
                cmd.CommandText = String.Format("UPDATE [{0}] SET [{1}] = strftime('%Y-%m-%d %H:%M:%f', [{1}]) WHERE typeof([{1}]) = 'text' AND strftime('%Y-%m-%d %H:%M:%f', [{1}]) IS NOT NULL", c(0), c(1))
                cmd.ExecuteNonQuery()
            End Using
        Next
    End Sub

End Module
