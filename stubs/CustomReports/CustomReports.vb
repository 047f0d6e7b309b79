' Part of the stand-in for CustomReports (the maker's report library, not to be had here):
' the CustomReports form, the user's own report designs. None are to be had, so it shows the
' two header lines it is given and no rows.
Imports System.Collections.Generic

Namespace CustomReports

    Public Class CustomReports
        Inherits ReportForm

        Private m_Header1 As String = ""
        Private m_Header2 As String = ""

        Public Sub New()
            MyBase.New("Custom Reports")
        End Sub

        Public Sub ReceiveVars(header1 As String, header2 As String)
            m_Header1 = If(header1, "")
            m_Header2 = If(header2, "")
        End Sub

        Protected Overrides Sub ReadRows()
        End Sub

        Protected Overrides Function Describe() As List(Of String)
            Return New List(Of String) From {m_Header1, m_Header2, "No custom report designs are installed."}
        End Function
    End Class

End Namespace
