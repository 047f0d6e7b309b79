Partial Public Class OrdItemSubKit
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer

    ''' <summary>
    ''' Every field below gets its starting value when the form is constructed, before
    ''' InitializeComponent runs in New, so designer code already sees these defaults.
    ''' </summary>
    Private vp_ItemAccessSet As Boolean = False
    Private vp_CallItemNo As String = ""
    Private vp_CallDescrip As String = ""
    Private vp_CallInvNo As String = ""
    Private vp_CallCustNo As String = ""
    Private vp_CallShipToNo As String = ""

    Private vp_SubKeyLetter As String = "A"
    Private vp_CallWarehouse As String = "001"
    Private vp_InputHasChgCell As Boolean = False
    ''' <summary>
    ''' A VB bound of 0 gives a one-element array whose only slot starts as Nothing.
    ''' </summary>
    Dim NoAry(0) As Object

    Private vp_UpdTotals As Boolean = False
    Private vp_InputHasChg As Boolean = False
    Dim vp_AllowSaveAll As Boolean = False
    Dim vp_ValidateEntry As Boolean = False
    ''' <summary>
    ''' Starts at -1, so it differs from any count of zero or more.
    ''' </summary>
    Private vp_KeyIDCount As Short = -1
    Private vp_DiscPriceChg As Boolean = False

    Private vp_LastUSuInches As String = "0"
    Private vp_LastMTuInches As String = "0"
    Private vp_LastUSuInches2 As String = "0"
    Private vp_LastMTuInches2 As String = "0"
    Private vp_LastTypeSale As String = ""
    ''' <summary>
    ''' Both dates take the clock time at which this form instance is created.
    ''' </summary>
    Private vp_LastPostDte As System.DateTime = Date.Now
    Private vp_LastConfirmDte As System.DateTime = Date.Now
    ''' <summary>
    ''' A VB upper bound of 700 gives 701 slots, indexed 0 through 700, each starting as Nothing.
    ''' </summary>
    Private vp_DeletedCodes(700) As String

    Dim vp_TimerCounter As Integer = 0
    Dim vp_TimerCall As String = "1"
    Dim vp_TimerOnOff As Boolean = False
    Dim vp_TimerCallPrint As Boolean = False
    Private vp_KeyIDpointer As String = ""
    Private m_DataTablesUpd As String = "123456789012TL"

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' components stays Nothing when the designer added no container components.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Runs from Finally so the base form is disposed even if components.Dispose throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub
End Class
