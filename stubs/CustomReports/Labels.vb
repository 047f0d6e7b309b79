' Part of the stand-in for CustomReports (the maker's report library, not to be had here): the
' label forms DotPrtLabels (dot-matrix printer), DYMOPrtLabels (DYMO 1x2 labels) and PrintLabels
' (laser labels). Each reads the order it was asked for (Master) and its lines (Details) and
' shows the rows the labels would be printed from: "S" shipping labels, "C" chop labels.
Imports System.Collections.Generic

Namespace CustomReports

    ''' <summary>What the three label forms share.</summary>
    Public MustInherit Class LabelForm
        Inherits ReportForm

        Private m_InvNo As String = ""
        Private m_LabelType As String = ""
        Private m_User As String = ""
        Private m_CompNo As String = ""

        Protected Sub New(title As String)
            MyBase.New(title)
        End Sub

        Protected Sub Receive(invNo As String, labelType As String, user As String, compNo As String)
            m_InvNo = If(invNo, "")
            m_LabelType = If(labelType, "")
            m_User = If(user, "")
            m_CompNo = If(compNo, "")
        End Sub

        Protected Overrides Sub ReadRows()
            ReadTable(Rows, "Master", "SELECT * FROM [dbo].[Master] WHERE [c_invno] = @key", m_InvNo)
            ReadTable(Rows, "Details", "SELECT * FROM [dbo].[Details] WHERE [c_invno] = @key ORDER BY [c_sortkey]", m_InvNo)
        End Sub

        Protected Overrides Function Describe() As List(Of String)
            Dim lines As New List(Of String)
            lines.Add(If(m_LabelType = "C", "Chop labels", If(m_LabelType = "S", "Shipping labels", "Labels " & m_LabelType)) &
                      " for order " & m_InvNo)
            If m_User <> "" OrElse m_CompNo <> "" Then lines.Add("User " & m_User & "   warehouse " & m_CompNo)
            Return lines
        End Function
    End Class

    Public Class DotPrtLabels
        Inherits LabelForm

        Public Sub New()
            MyBase.New("Dot Matrix Labels")
        End Sub

        ''' <summary>invNo: the order; labelType: "S" shipping or "C" chop; user, compNo: the user and warehouse.</summary>
        Public Sub ReceiveVars(invNo As String, labelType As String, user As String, compNo As String)
            Receive(invNo, labelType, user, compNo)
        End Sub
    End Class

    Public Class DYMOPrtLabels
        Inherits LabelForm

        Public Sub New()
            MyBase.New("DYMO Labels")
        End Sub

        ''' <summary>invNo: the order; labelType: "S" shipping or "C" chop; user, compNo: the user and warehouse.</summary>
        Public Sub ReceiveVars(invNo As String, labelType As String, user As String, compNo As String)
            Receive(invNo, labelType, user, compNo)
        End Sub
    End Class

    Public Class PrintLabels
        Inherits LabelForm

        Public Sub New()
            MyBase.New("Print Labels")
        End Sub

        ''' <summary>invNo: the order; labelType: "S" shipping or "C" chop.</summary>
        Public Sub ReceiveVars(invNo As String, labelType As String)
            Receive(invNo, labelType, "", "")
        End Sub
    End Class

End Namespace
