' Stand-in for Microsoft.Office.Interop.Outlook (the interop assembly of Microsoft Outlook),
' which is not to be had here. Only what SendEmail.vb and eMailInvQue.vb use: Application
' (Version, CreateItem), MailItem, OlItemType and OlBodyFormat. A message that is sent or saved
' is written as a text file into the outbox folder: the folder named by the environment variable
' EVMEREL_OUTBOX, or else "outbox" under the current directory.
Imports System.Collections.Generic
Imports System.IO
Imports System.Text
Imports System.Threading

Namespace Microsoft.Office.Interop.Outlook

    Public Enum OlItemType
        olMailItem = 0
    End Enum

    Public Enum OlBodyFormat
        olFormatUnspecified = 0
        olFormatPlain = 1
        olFormatHTML = 2
        olFormatRichText = 3
    End Enum

    Public Class Application
        Public ReadOnly Property Version As String
            Get
                Return "16.0.0.0"
            End Get
        End Property

        ''' <summary>A new, empty mail item (the only kind the program asks for).</summary>
        Public Function CreateItem(ItemType As OlItemType) As Object
            Return New MailItem()
        End Function
    End Class

    Public Class Attachment
        Friend Sub New(pathName As String, displayName As String)
            Me.PathName = pathName
            Me.DisplayName = displayName
        End Sub

        Public ReadOnly Property PathName As String
        Public ReadOnly Property DisplayName As String
    End Class

    Public Class Attachments
        Inherits System.Collections.ObjectModel.Collection(Of Attachment)

        ''' <summary>Attaches the file at Source (a path); Type and Position are not used.</summary>
        Public Overloads Function Add(Source As Object, Optional Type As Object = Nothing, Optional Position As Object = Nothing,
                                      Optional DisplayName As Object = Nothing) As Attachment
            Dim path As String = Convert.ToString(Source)
            Dim name As String = TryCast(DisplayName, String)
            If String.IsNullOrEmpty(name) Then name = IO.Path.GetFileName(path)
            Dim a As New Attachment(path, name)
            MyBase.Add(a)
            Return a
        End Function
    End Class

    Public Class MailItem
        Private Shared s_Count As Integer
        Private ReadOnly m_Attachments As New Attachments()

        Public Property [To] As String = ""
        Public Property CC As String = ""
        Public Property BCC As String = ""
        Public Property Subject As String = ""
        Public Property Body As String = ""
        Public Property BodyFormat As OlBodyFormat = OlBodyFormat.olFormatPlain

        Public ReadOnly Property Attachments As Attachments
            Get
                Return m_Attachments
            End Get
        End Property

        ''' <summary>Sends the message: writes it into the outbox folder as "...-sent.txt".</summary>
        Public Sub Send()
            WriteToOutbox("sent")
        End Sub

        ''' <summary>Saves the message as a draft: writes it into the outbox folder as "...-saved.txt".</summary>
        Public Sub Save()
            WriteToOutbox("saved")
        End Sub

        ''' <summary>EVMEREL_OUTBOX, or "outbox" under the current directory.</summary>
        Public Shared Function OutboxFolder() As String
            Dim folder As String = Environment.GetEnvironmentVariable("EVMEREL_OUTBOX")
            If String.IsNullOrEmpty(folder) Then folder = Path.Combine(Directory.GetCurrentDirectory(), "outbox")
            Return folder
        End Function

        Private Sub WriteToOutbox(state As String)
            Dim folder As String = OutboxFolder()
            Directory.CreateDirectory(folder)
            Dim n As Integer = Interlocked.Increment(s_Count)
            Dim file As String = Path.Combine(folder, "outlook-" & DateTime.Now.ToString("yyyyMMdd-HHmmss-fff") & "-" & n.ToString("000") & "-" & state & ".txt")
            Dim text As New StringBuilder()
            text.AppendLine("State: " & state)
            text.AppendLine("To: " & [To])
            text.AppendLine("CC: " & CC)
            text.AppendLine("BCC: " & BCC)
            text.AppendLine("Subject: " & Subject)
            text.AppendLine("BodyFormat: " & BodyFormat.ToString())
            For Each a As Attachment In m_Attachments
                text.AppendLine("Attachment: " & a.PathName)
            Next
            text.AppendLine()
            text.Append(Body)
            IO.File.WriteAllText(file, text.ToString(), Encoding.UTF8)
        End Sub
    End Class

End Namespace
