Imports Microsoft.Reporting.WinForms
Partial Public Class TestForm1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' InitializeComponent must run before the form's controls are touched; the field initializers
    ''' below have already run by this point.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form 覆寫 Dispose 以清除元件清單。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' The Finally block makes sure the base form releases its own resources even if
            ' disposing the component container throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    '為 Windows Form 設計工具的必要項
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' This captures the startup folder once, when the form instance is created.
    ''' </summary>
    Dim vp_AppStartUpPath As String = Application.StartupPath
    Dim vp_LoadPath1 As String = ""
    Dim vp_SavePath1 As String = ""
    Dim vp_ReportType As String = ""
    Dim vp_RptName As String = ""
    Dim vAnswer As String = ""
End Class
