Partial Public Class PurgeHist
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer

    ''' <summary>
    ''' Holds this form's counters and flags at their starting values, builds the controls in the
    ''' constructor, and on dispose releases the owned components before disposing the base form.
    ''' </summary>
    Dim vp_AllowSaveAll As Boolean = False
    Dim vp_TotCnt As Integer = 0
    Dim vp_TotPro As Integer = 0
    Dim vp_TotUpd As Integer = 0
    Dim vp_GoodUpd As Boolean = False
    Dim vp_Waitcnt As Short = 0
    Dim vp_WaitcntTimes As Short = 4
    Dim vp_TimerCounter As Integer = 0
    Dim vp_TimerCall As String = "1"
    Dim vp_TimerOnOff As Boolean = False
    Dim m_DataTablesUpd As String = "123456789012TL"

    ''' <summary>
    ''' InitializeComponent creates the controls, so it must run before any code touches them.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block disposes the base form even if releasing the components throws.
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub
End Class
