' Test helper: a real SMTP server for the program's mail, Debian's python3-aiosmtpd on 127.0.0.1 on a
' free port, writing each message it receives as a file into a new Maildir; and the Users row's mail
' settings pointed at it.
Imports System.Data.SqlClient
Imports System.IO
Imports System.Net
Imports System.Net.Sockets

Public NotInheritable Class TestSmtp

    Private Shared server As Process
    Private Shared mailDir As String
    Private Shared hooked As Boolean

    ''' <summary>The port of the server the last Start() started.</summary>
    Public Shared Property Port As Integer

    ''' <summary>
    ''' (Re)starts the server on a free port with an empty Maildir, and sets the user's c_stmpsrv and
    ''' c_emailport (in the database TestDatabase.Fresh() made) to it.
    ''' </summary>
    Public Shared Sub Start(Optional ByVal userId As String = "001")
        StopServer()
        If Not hooked Then
            AddHandler AppDomain.CurrentDomain.ProcessExit, Sub(s, e) StopServer()
            AddHandler AppDomain.CurrentDomain.DomainUnload, Sub(s, e) StopServer()
            hooked = True
        End If
        Dim listener As New TcpListener(IPAddress.Loopback, 0)
        listener.Start()
        Port = CType(listener.LocalEndpoint, IPEndPoint).Port
        listener.Stop()
        mailDir = Path.Combine(Path.GetTempPath(), "evmerel-mail-" & Process.GetCurrentProcess().Id & "-" & Port)
        Dim info As New ProcessStartInfo("/usr/bin/python3", String.Format("-m aiosmtpd -n -l 127.0.0.1:{0} -c aiosmtpd.handlers.Mailbox ""{1}""", Port, mailDir))
        info.UseShellExecute = False
        info.RedirectStandardOutput = True
        info.RedirectStandardError = True
        server = Process.Start(info)
        Dim deadline = Date.Now.AddSeconds(20)
        Do
            Try
                Using c As New TcpClient("127.0.0.1", Port)
                End Using
                Exit Do
            Catch ex As SocketException
                If server.HasExited OrElse Date.Now > deadline Then
                    Throw New InvalidOperationException("The SMTP server did not start: " & server.StandardError.ReadToEnd())
                End If
                Threading.Thread.Sleep(100)
            End Try
        Loop
        Using vl_Con As New SqlConnection(TestDatabase.ConnectionString)
            vl_Con.Open()
            Dim vl_Cmd As New SqlCommand("UPDATE Users SET c_stmpsrv = @p0, c_emailport = @p1 WHERE c_userid = @p2", vl_Con)
            vl_Cmd.Parameters.AddWithValue("@p0", "127.0.0.1")
            vl_Cmd.Parameters.AddWithValue("@p1", Port.ToString())
            vl_Cmd.Parameters.AddWithValue("@p2", userId)
            vl_Cmd.ExecuteNonQuery()
        End Using
    End Sub

    ''' <summary>The raw text of each message received so far, oldest first.</summary>
    Public Shared Function Messages() As List(Of String)
        Dim vl_List As New List(Of String)
        Dim vl_New = Path.Combine(mailDir, "new")
        If Directory.Exists(vl_New) Then
            For Each f In Directory.GetFiles(vl_New).OrderBy(Function(x) File.GetLastWriteTimeUtc(x))
                vl_List.Add(File.ReadAllText(f))
            Next
        End If
        Return vl_List
    End Function

    ''' <summary>
    ''' A message's text with each base64 part (body, attachments) decoded in place, for asserting on
    ''' what the recipient reads.
    ''' </summary>
    Public Shared Function Decoded(ByVal raw As String) As String
        Dim vl_Out As New Text.StringBuilder()
        Dim vl_Lines = raw.Replace(vbCr, "").Split(CChar(vbLf))
        Dim vl_Base64 As Boolean = False
        Dim vl_InBody As Boolean = False
        Dim vl_Block As New Text.StringBuilder()
        For Each vl_Line In vl_Lines
            If vl_Line.StartsWith("--") Then
                vl_Base64 = False : vl_InBody = False
            ElseIf vl_Line.ToLowerInvariant().StartsWith("content-transfer-encoding: base64") Then
                vl_Base64 = True
            ElseIf vl_Line = "" AndAlso vl_Base64 AndAlso Not vl_InBody Then
                vl_InBody = True
                vl_Out.AppendLine(vl_Line)
                Continue For
            End If
            If vl_InBody AndAlso vl_Base64 AndAlso vl_Line <> "" Then
                vl_Block.Append(vl_Line)
                Continue For
            End If
            If vl_Block.Length > 0 Then
                vl_Out.AppendLine(Text.Encoding.UTF8.GetString(Convert.FromBase64String(vl_Block.ToString())))
                vl_Block.Clear()
            End If
            vl_Out.AppendLine(vl_Line)
        Next
        If vl_Block.Length > 0 Then vl_Out.AppendLine(Text.Encoding.UTF8.GetString(Convert.FromBase64String(vl_Block.ToString())))
        Return vl_Out.ToString()
    End Function

    Private Shared Sub StopServer()
        If server IsNot Nothing Then
            Try
                If Not server.HasExited Then
                    server.Kill()
                    server.WaitForExit(5000)
                End If
            Catch ex As InvalidOperationException
            End Try
            server.Dispose()
            server = Nothing
        End If
        If mailDir IsNot Nothing AndAlso Directory.Exists(mailDir) Then Directory.Delete(mailDir, True)
    End Sub

End Class
