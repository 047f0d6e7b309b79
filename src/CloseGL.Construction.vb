Partial Public Class CloseGL
    Inherits System.Windows.Forms.Form

    Private vp_RunFinance As Boolean = True
    Private vp_SkipEvent As Boolean = True
    Private vp_AllowSaveAll As Boolean = False
    Private vp_InAddMode As Boolean = False
    Private vp_ValidateEntry As Boolean = False
    Private vp_SkipFilter As Boolean = True
    Private vp_HavePosted As Boolean = False
    Private vp_GLprogCode As String = "P"
    Private vp_NewInvNoID As Integer = 0
    Private vp_BusStatusNotCls As Boolean = False
    ''' <summary>
    ''' VB array bounds are inclusive upper indices, so this holds 10001 rows of 21 string columns.
    ''' </summary>
    Private vp_arHistoryAry(10000, 20) As String
    Private vp_arCustBalAry(10000) As String
    ''' <summary>
    ''' Under the same rule this is 40001 by 21, the same row count as the one-dimensional
    ''' vp_arCustFwdAry below.
    ''' </summary>
    Private vp_arPrdBalFwdAry(40000, 20) As String
    Private vp_arCustFwdAry(40000) As String
    Private vp_NewPeriod As String = "13"
    ''' <summary>
    ''' Holds a single slot, index 0, which starts as Nothing.
    ''' </summary>
    Private NoAry(0) As Object
    Private vp_Waitcnt As Int16 = 0
    Private vp_WaitcntTimes As Int16 = 1
    Private vp_DaysOldLimit As Int16 = 120
    Private vp_TimerCounter As Integer = 0
    Private vp_TimerCall As String = "1"
    Private vp_TimerOnOff As Boolean = False
    Private m_DataTablesUpd As String = "123456789012TL"

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' components is Nothing when the designer adds none; on a finalizer call, where
            ' disposing is False, managed parts are left alone.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Sitting in Finally, the base form is disposed even if the container's Dispose
            ' throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer

    ''' <summary>
    ''' Stop-sign icon code as Main.p_GetOkOnly reads v_MsgIcon.
    ''' </summary>
    Private Enum col_Msg
        [Error] = 1
    End Enum

End Class
