' Test helper: runs the SQL Server stand-in (stubs/SqlServer) on a brand-new database made from
' src/Database/schema.sql and install.sql, and points the program's connection setting at it.
Imports System.Data.SqlClient
Imports System.IO
Imports System.Net
Imports System.Net.Sockets
Imports System.Text

''' <summary>
''' Starts a separate SQL server process built from stubs/SqlServer and gives it a free loopback
''' port, a new database file in a temp folder named after this process id, and the schema and
''' install scripts. It then waits for the server to print "listening" before pointing the program's
''' settings at it. Module fields hold the one running process, its error output and the current
''' database file, so each Fresh first stops the previous server and deletes its files. Exit
''' handlers, registered once, stop the last server and remove the temp folder if it is empty.
''' </summary>
Public Module TestDatabase

    Private server As Process
    Private serverErrors As StringBuilder
    Private databaseFile As String
    ''' <summary>
    ''' Counts Fresh calls so each gets its own file name, for example EvmeRel3.db on the third
    ''' call.
    ''' </summary>
    Private started As Integer
    ''' <summary>
    ''' Keeps the exit handlers from being added more than once.
    ''' </summary>
    Private hooked As Boolean

    ' The connection string the program was pointed at by the last Fresh().
    Public Property ConnectionString As String

    ' (Re)starts the stand-in on a new database file and sets My.MySettings' connection string to it.
    Public Sub Fresh()
        StopServer()
        If Not hooked Then
            AddHandler AppDomain.CurrentDomain.ProcessExit, AddressOf OnExit
            AddHandler AppDomain.CurrentDomain.DomainUnload, AddressOf OnExit
            hooked = True
        End If
        Dim root = RepoRoot()
        Dim standIn = Path.Combine(root, "stubs", "SqlServer")
        Dim dll = Path.Combine(standIn, "bin", "SqlServer.dll")
        ' Builds only when the DLL is missing; an existing build is reused as is.
        If Not File.Exists(dll) Then RunDotnet("build """ & standIn & """ -c Release", root)
        started += 1
        Dim folder = Path.Combine(Path.GetTempPath(), "evmerel-tests-" & Process.GetCurrentProcess().Id)
        Directory.CreateDirectory(folder)
        databaseFile = Path.Combine(folder, "EvmeRel" & started & ".db")
        ' Clears files left under this name, for example by an earlier process that had the same
        ' id.
        DeleteDatabase()
        Dim port = FreePort()
        Dim info As New ProcessStartInfo("dotnet", String.Format("""{0}"" {1} ""{2}"" ""{3}"" ""{4}""", dll, port, databaseFile,
            Path.Combine(root, "src", "Database", "schema.sql"), Path.Combine(root, "src", "Database", "install.sql")))
        info.UseShellExecute = False
        info.RedirectStandardOutput = True
        info.RedirectStandardError = True
        info.WorkingDirectory = root
        serverErrors = New StringBuilder()
        server = Process.Start(info)
        ' The handler captures this run's builder, so output from an old process can never reach a
        ' later run's builder.
        Dim errors = serverErrors
        AddHandler server.ErrorDataReceived, Sub(sender, e)
                                                 If e.Data IsNot Nothing Then SyncLock errors : errors.AppendLine(e.Data) : End SyncLock
                                             End Sub
        server.BeginErrorReadLine()
        Dim firstLine = server.StandardOutput.ReadLineAsync()
        ' Waits up to 120000 ms for the first output line, and fails on a timeout, a closed stream
        ' (Nothing) or any other text.
        If Not firstLine.Wait(120000) OrElse firstLine.Result Is Nothing OrElse Not firstLine.Result.StartsWith("listening") Then
            ' Gives the process up to 2 seconds so its remaining error output is collected before
            ' it is read.
            server.WaitForExit(2000)
            Dim text As String
            SyncLock errors : text = errors.ToString() : End SyncLock
            StopServer()
            Throw New InvalidOperationException("The SQL Server stand-in did not start: " & text)
        End If
        ' Drops pooled connections to the previous server so they are not reused.
        SqlConnection.ClearAllPools()
        ConnectionString = "Data Source=127.0.0.1," & port & ";Initial Catalog=EvmeRel;User ID=evmerel;Password=evmerel;Encrypt=False;Persist Security Info=True"
        Global.EvmeRel.My.MySettings.Default("EvmeRelOrdersConnectionString") = ConnectionString
    End Sub

    ' What the stand-in wrote to its error output since the last Fresh().
    Public ReadOnly Property ServerErrorOutput As String
        Get
            If serverErrors Is Nothing Then Return ""
            SyncLock serverErrors
                Return serverErrors.ToString()
            End SyncLock
        End Get
    End Property

    Private Sub OnExit(sender As Object, e As EventArgs)
        StopServer()
        ' The folder is deleted only when nothing else remains in it.
        If databaseFile IsNot Nothing AndAlso Directory.GetFileSystemEntries(Path.GetDirectoryName(databaseFile)).Length = 0 Then
            Directory.Delete(Path.GetDirectoryName(databaseFile))
        End If
    End Sub

    Private Sub StopServer()
        SqlConnection.ClearAllPools()
        If server IsNot Nothing Then
            Try
                ' HasExited and Kill can throw InvalidOperationException once the process is gone;
                ' that is ignored so disposal and file deletion still run.
                If Not server.HasExited Then
                    server.Kill()
                    server.WaitForExit(5000)
                End If
            Catch ex As InvalidOperationException
            End Try
            server.Dispose()
            server = Nothing
        End If
        DeleteDatabase()
    End Sub

    Private Sub DeleteDatabase()
        If databaseFile Is Nothing Then Return
        ' Also removes companion files that sit next to the database file.
        For Each suffix In {"", "-wal", "-shm", ".new"}
            If File.Exists(databaseFile & suffix) Then File.Delete(databaseFile & suffix)
        Next
    End Sub

    Private Function FreePort() As Integer
        ' Port 0 lets the operating system pick an unused port, which is read back and released
        ' for the server to bind.
        Dim listener As New TcpListener(IPAddress.Loopback, 0)
        listener.Start()
        Dim port = CType(listener.LocalEndpoint, IPEndPoint).Port
        listener.Stop()
        Return port
    End Function

    ' The folder holding src/Database/schema.sql, found upwards from the test assembly (or the current folder).
    Private Function RepoRoot() As String
        ' Searches upwards from the test assembly's folder first, then from the current folder.
        Dim starts = {Path.GetDirectoryName(New Uri(GetType(TestDatabase).Assembly.CodeBase).LocalPath), Environment.CurrentDirectory}
        For Each start In starts
            Dim dir = New DirectoryInfo(start)
            Do While dir IsNot Nothing
                If File.Exists(Path.Combine(dir.FullName, "src", "Database", "schema.sql")) Then Return dir.FullName
                dir = dir.Parent
            Loop
        Next
        Throw New DirectoryNotFoundException("src/Database/schema.sql not found above " & starts(0))
    End Function

    Private Sub RunDotnet(arguments As String, folder As String)
        Dim info As New ProcessStartInfo("dotnet", arguments) With {.UseShellExecute = False, .WorkingDirectory = folder, .RedirectStandardOutput = True}
        Using p = Process.Start(info)
            ' Reads all output before waiting, so a full output pipe cannot block the child
            ' process.
            Dim output = p.StandardOutput.ReadToEnd()
            p.WaitForExit()
            If p.ExitCode <> 0 Then Throw New InvalidOperationException("dotnet " & arguments & " failed:" & vbLf & output)
        End Using
    End Sub

End Module
