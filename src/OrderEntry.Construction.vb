Partial Public Class OrderEntry
    Inherits System.Windows.Forms.Form

    Private vp_IsTermsCardNo As Boolean = False 'used for terms remove and validate
    ''' <summary>
    ''' Both period dates start at the moment the form is constructed, not at any period boundary.
    ''' </summary>
    Private vp_NextPeriodDate As Date = Date.Now()
    Private vp_LastPeriodDate As Date = Date.Now()
#Region "Dim's and Prop's"
    Private vp_AddingNewItem As Boolean = False, vp_PostShipment As Boolean = False
    Private vp_PostShipment2 As Boolean = False
    Private vp_InputHasChgCell As Boolean = False
    Private vp_AddingNewOrder As Boolean = False, vp_AddingNewOrderSet As Boolean = False
    ''' <summary>
    ''' VB array bounds are upper indexes, so this array holds one element at index 0.
    ''' </summary>
    Private NoAry(0) As Object
    Private vp_UpdTotals As Boolean = False, vp_InputHasChg As Boolean = False, vp_InputHasChg2 As Boolean = False
    Private vp_AllowSaveAll As Boolean = False, vp_ValidateEntry As Boolean = False, vp_IsApplyOn As Boolean = False

    Private vp_IsTabActive As Boolean = True, vp_IsTabLoading As Boolean = True
    ''' <summary>
    ''' Starting at -1 keeps the count below the first valid index 0 until it is incremented.
    ''' </summary>
    Private vp_KeyIDCount As Short = -1, vp_IncMentCounter As Boolean = False, vp_FillDetails As Boolean = True

    Private vp_AddOn As Boolean = False, vp_PaymentPosted As Boolean = False, vp_PaymentLoaded As Boolean = False
    Private vp_DiscPriceChg As Boolean = False, vp_IsManualPrt As Boolean = False, vp_HasDetailsChg As Boolean = False
    Private vp_LastUSuInches As String = "0", vp_LastMTuInches As String = "0"
    Private vp_LastUSuInches2 As String = "0", vp_LastMTuInches2 As String = "0"
    Private vp_LastTypeSale As String = "", vp_GLprogCode As String = "1", vp_6252Amt As Decimal = 0
    Private vp_CutMatsOn As Boolean = False
    Private vp_LastPostDte As Date = Date.Now(), vp_LastConfirmDte As Date = Date.Now()
    Private vp_ReSetFilter As Boolean = False

    ''' <summary>
    ''' An upper bound of 700 gives 701 slots, and each is Nothing until filled.
    ''' </summary>
    Private vp_DeletedCodes() As String = New String(700) {}
    ''' <summary>
    ''' An 11 by 11 grid of flags, indexed 0 to 10 in each dimension, all False at first.
    ''' </summary>
    Private vp_TabsOnOff As Boolean(,) = New Boolean(10, 10) {}
    ''' <summary>
    ''' Dimensions are 6 by 2 by 2 entries, each Nothing until assigned.
    ''' </summary>
    Private vp_ShippingUPS As String(,,) = New String(5, 1, 1) {}, vp_ShippingAuto As String = "0000"


    ''' <summary>
    ''' Three rows of 101 entries each.
    ''' </summary>
    Private vp_DiscQtyTotals As String(,) = New String(2, 100) {}
    Private vp_arHistoryAry As String(,) = New String(100, 20) {}
    Private vp_LockTermsAry As String() = New String(75) {}

    Private vp_oldTermsIndex As Short = 0
    Private vp_TimerCounter As Integer = 0
    Private vp_TimerCall As String = "1"
    Private vp_TimerOnOff As Boolean = False
    Private vp_TimerCallPrint As Boolean = False
    Private vp_KeyIDpointer As String = ""
#End Region


    Private m_DataTablesUpd As String = "123456789012TL"

    'Required by the Windows Form Designer

    ''' <summary>
    ''' Field initializers above run before this body, so all defaults are in place before
    ''' InitializeComponent builds the controls.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' When disposing is False, only the base class cleanup runs; components may be Nothing
            ' if no designer component needed a container.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' This sits in Finally so the base form is still disposed if releasing components
            ' throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub
End Class
