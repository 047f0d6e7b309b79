Imports Microsoft.VisualBasic.ControlChars
Imports EvmeRel.DataModule
Imports EvmeRel.CommonModule

Partial Public Class OrderEntry2
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer

    ''' <summary>
    ''' Every flag starts False except vp_IsTabActive, vp_IsTabLoading and vp_FillDetails, which
    ''' start True.
    ''' </summary>
    Private vp_AddingNewItem As Boolean = False
    Private vp_PostShipment As Boolean = False
    Private vp_PostShipment2 As Boolean = False
    Private vp_InputHasChgCell As Boolean = False
    Private vp_AddingNewOrder As Boolean = False
    Private vp_AddingNewOrderSet As Boolean = False
    ''' <summary>
    ''' A VB bound of 0 gives a one-element array, so NoAry holds a single slot at index 0.
    ''' </summary>
    Private NoAry(0) As Object
    Private vp_UpdTotals As Boolean = False
    Private vp_InputHasChg As Boolean = False
    Private vp_InputHasChg2 As Boolean = False
    Private vp_AllowSaveAll As Boolean = False

    Private vp_ValidateEntry As Boolean = False

    Private vp_IsApplyOn As Boolean = False
    Private vp_IsTabActive As Boolean = True
    Private vp_IsTabLoading As Boolean = True

    ''' <summary>
    ''' Starts at -1 rather than 0.
    ''' </summary>
    Private vp_KeyIDCount As Short = -1

    Private vp_IncMentCounter As Boolean = False
    Private vp_FillDetails As Boolean = True
    Private vp_AddOn As Boolean = False
    Private vp_PaymentPosted As Boolean = False
    Private vp_PaymentLoaded As Boolean = False
    Private vp_DiscPriceChg As Boolean = False
    Private vp_IsManualPrt As Boolean = False
    Private vp_HasDetailsChg As Boolean = False

    ''' <summary>
    ''' These measurements are kept as text, starting at "0" rather than an empty string.
    ''' </summary>
    Private vp_LastUSuInches As String = "0"
    Private vp_LastMTuInches As String = "0"
    Private vp_LastUSuInches2 As String = "0"
    Private vp_LastMTuInches2 As String = "0"
    Private vp_LastTypeSale As String = ""
    Private vp_GLprogCode As String = "1"
    Private vp_6252Amt As Decimal = 0
    Private vp_CutMatsOn As Boolean = False

    ''' <summary>
    ''' Both dates take the clock time at which this form instance is created.
    ''' </summary>
    Private vp_LastPostDte As Date = System.DateTime.Now
    Private vp_LastConfirmDte As Date = System.DateTime.Now

    Private vp_ReSetFilter As Boolean = False

    ''' <summary>
    ''' VB array sizes are upper bounds, so this holds 701 entries (0 to 700) and vp_TabsOnOff is 11
    ''' by 11.
    ''' </summary>
    Private vp_DeletedCodes(700) As String
    Private vp_TabsOnOff(10, 10) As Boolean
    ''' <summary>
    ''' The bounds give 6 tab-page slots, each with 2 by 2 entries.
    ''' </summary>
    Private vp_ShippingUPS(5, 1, 1) As String   '1st=Tab Pg , 2nd=milsec , 3rd=active/inactive
    Private vp_DiscQtyTotals(2, 100) As String
    Private vp_arHistoryAry(100, 20) As String
    Private vp_LockTermsAry(75) As String
    Private vp_oldTermsIndex As Short = 0

    Private vp_TimerCounter As Integer = 0
    Private vp_TimerCall As String = "1"
    Private vp_TimerOnOff As Boolean = False
    Private vp_TimerCallPrint As Boolean = False

    Private vp_KeyIDpointer As String = ""

    Private m_DataTablesUpd As String = "123456789012TL"

    ''' <summary>
    ''' Field initializers run before InitializeComponent, so any control events raised while the
    ''' designer builds the form already see the starting values above.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally makes the base form release its own resources even if disposing the
        ' components throws.
        Try
            ' Managed components are freed only on an explicit Dispose, and only when the designer
            ' created the container.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
