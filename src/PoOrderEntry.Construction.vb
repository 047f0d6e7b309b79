Partial Public Class PoOrderEntry
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer

    ''' <summary>
    ''' Visual Basic sets these field initializers after the base Form constructor runs but before
    ''' the body of New, so every flag below already holds its starting value when
    ''' InitializeComponent builds the controls.
    ''' </summary>
    Private vp_DefVendNo As String = ""
    Private vp_DefVendPartNo As String = ""
    Private vp_ItemAccessSet As Boolean = False
    Private vp_AddingNewItem As Boolean = False
    Private vp_PostShipment As Boolean = False
    Private vp_PostShipment2 As Boolean = False
    Private vp_InputHasChgCell As Boolean = False
    Private vp_InputHasChgCell4 As Boolean = False
    Private vp_AddingNewOrder As Boolean = False
    Private vp_UpdTotals As Boolean = False
    Private vp_UpdLineTots As Boolean = False
    Private vp_InputHasChg As Boolean = False
    Private vp_InputHasChg2 As Boolean = False
    Private vp_InputHasChg3 As Boolean = False
    Private vp_InputHasChg4 As Boolean = False
    Private vp_AllowSaveAll As Boolean = False
    Private vp_ValidateEntry As Boolean = False
    Private vp_IsApplyOn As Boolean = False
    ''' <summary>
    ''' Unlike most flags here, this one, vp_IsTabLoading, vp_FillDetails and vp_InsideLoadSub start
    ''' True.
    ''' </summary>
    Private vp_IsTabActive As Boolean = True
    Private vp_IsTabLoading As Boolean = True
    ''' <summary>
    ''' Starts at -1 rather than 0, and as a Short it can reach only 32767.
    ''' </summary>
    Private vp_KeyIDCount As Short = -1
    ''' <summary>
    ''' Visual Basic array bounds are upper indexes, so this holds one element, index 0.
    ''' </summary>
    Private NoAry(0) As Object
    Private vp_FillDetails As Boolean = True
    Private vp_AddOn As Boolean = False
    Private vp_InsideLoad As Boolean = False
    Private vp_InsideLoadSub As Boolean = True
    Private vp_IsManualPrt As Boolean = False
    Private vp_HasDetailsChg As Boolean = False
    Private vp_LastReOrderPoint As Decimal = 0
    Private vp_GLprogCode As String = "5"
    Private vp_GLtotalCost As Decimal = 0
    ''' <summary>
    ''' An upper bound of 10000 gives 10001 slots, indexes 0 through 10000, each Nothing until
    ''' assigned.
    ''' </summary>
    Private vp_DeletedCodes(10000) As String
    ''' <summary>
    ''' Both bounds are 10, so this is an 11 by 11 grid of 121 flags, all False at start.
    ''' </summary>
    Private vp_TabsOnOff(10, 10) As Boolean
    Private vp_TimerCounter As Integer = 0
    Private vp_RunType As String = "S"
    Private vp_LoadType As String = "C"
    Private vp_TimerCall As String = "1"
    Private vp_TimerOnOff As Boolean = False
    Private vp_TimerCallPrint As Boolean = False
    Private vp_KeyIDpointer As String = ""
    Private m_DataTablesUpd As String = "123456789012TL"

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block makes MyBase.Dispose run even if disposing the component list throws.
        Try
            ' When disposing is False, the call comes from finalization, so the component list is
            ' left alone and only the base form cleans up.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
