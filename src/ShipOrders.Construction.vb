Imports CommonCode.Login
Imports CommonCode.SharedData
Imports System.ComponentModel
Imports CommonCode.PublicFuncs
Imports CommonCode.ProgressBox
Imports Microsoft.Reporting.WinForms
Imports CustomReports.MTHQUAL

Partial Public Class ShipOrders
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer

#Region "I/O Declarations"

   ''' <summary>
   ''' VB array bounds are inclusive, so this holds 51 slots, indexes 0 through 50.
   ''' </summary>
   Private vp_TruePrintQueAry(50) As Object ' print quee values
   Private vp_ItemAccessSet As Boolean = False 'Has Item Access been set Yes/No? variable
   Private vp_IsTermsCardNo As Boolean = False ' is it a CREDIT CARD # for terms? value
   Private vp_ReConfirmOrder As Boolean = False ' Are we confirming a order that has been already? value
   Private vp_PostShipment As Boolean = False ' Post shipped orders? value
   Private vp_PostMode As Boolean = True 'is the 'Post Mode Selected (shiors only) Y/N? value
   Private vp_InputHasChgCell As Boolean = False 'Has the input cell been changed or not? Variable
   Private vp_CallOpenOrdList As Boolean = False 'Should ShipOrders Call Open Order List
   Private NoAry(0) As Object
   Private vp_UpdTotals As Boolean = False
   Private vp_InputHasChg As Boolean = False 'Has the input been changed or not? variable
   Private vp_AllowSaveAll As Boolean = False  'Can the User save to the Data Table 'value'
   Private vp_HasNotPrintedQue As Boolean = False
   Private vp_ValidateEntry As Boolean = False
   Private vp_IsApplyOn As Boolean = False ' Is the ApplyCommand OnOff turned on? Yes/No, variable
   ''' <summary>
   ''' Starts at -1, one below the first zero-based index, so no record position is set until the
   ''' count is moved.
   ''' </summary>
   Private vp_KeyIDCount As Short = -1 'Keeps track of what number record is being displayed to the user?
   Private vp_DiscPriceChg As Boolean = False
   ''' <summary>
   ''' These four last-measurement fields are held as strings rather than numbers, so any arithmetic
   ''' on them needs a conversion first.
   ''' </summary>
   Private vp_LastUSuInches As String = "0"
   Private vp_LastMTuInches As String = "0"
   Private vp_LastUSuInches2 As String = "0"
   Private vp_LastMTuInches2 As String = "0"
   Private vp_LastTypeSale As String = ""
   Private vp_GLprogCode As String = "1"
   Private vp_6252Amt As Decimal = 0
   ''' <summary>
   ''' Both last-date fields start at the moment the form is constructed, not at a stored date.
   ''' </summary>
   Private vp_LastPostDte As Date = Date.Now
   Private vp_LastConfirmDte As Date = Date.Now
   Private vp_DefCopies As Short = 1
   Private vp_CallOpenCredits As Boolean = False
   Private vp_OpenCreditBalance As Decimal = 0
   ''' <summary>
   ''' Holds 701 entries, indexes 0 through 700.
   ''' </summary>
   Private vp_DeletedCodes(700) As String
   ''' <summary>
   ''' Dimensions 6 x 2 x 2; the last two indexes are inclusive upper bounds of 1.
   ''' </summary>
   Private vp_ShippingUPS(5, 1, 1) As String '1=Code num; 2= $ of shipping cost
   ''' <summary>
   ''' Dimensions 3 x 101, and money and quantity totals are kept as strings.
   ''' </summary>
   Private vp_DiscQtyTotals(2, 100) As String '1 = $ total disc; 2= qty total GP
   ''' <summary>
   ''' Dimensions 101 x 21, with periods stored as YYYYMM text such as 201704.
   ''' </summary>
   Private vp_arHistoryAry(100, 20) As String '2=201704 (YYYYMM)
   Private vp_LockTermsAry(75) As String
   Private vp_oldTermsIndex As Short = 0
   Private vp_DoWhat As String = "C"

   Private vp_NextPeriodDate As Date = Date.Now
   Private vp_LastPeriodDate As Date = Date.Now
   ''' <summary>
   ''' The counter is an Integer while the matching call value below is a String.
   ''' </summary>
   Private vp_TimerCounter As Integer = 0    'Holds a multiple variable in seconds before activating an action such open screen queries
   Private vp_TimerCall As String = "1"    'Holds a multiple variable in seconds before activating an action such open screen queries
   Private vp_TimerOnOff As Boolean = False
   Private vp_TimerCallPrint As Boolean = False

   Private vp_KeyIDpointer As String = ""
   ''' <summary>
   ''' Each character of this string is a separate flag for a data table to update.
   ''' </summary>
   Private m_DataTablesUpd As String = "123456789012TL" 'What data tables should be updated

#End Region

    ''' <summary>
    ''' InitializeComponent builds the designer-defined controls, so it must run before any code
    ''' touches them.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' Owned components are released only on an explicit Dispose, not during finalization.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Kept in Finally so the base form is always disposed, even if releasing the
            ' components throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    ''' <summary>
    ''' Index of the default-route option (c_defroute) in v_cWareHouseOpt: when set, the route
    ''' box is left blank.
    ''' </summary>
    Private Enum Sop
        Firefly = 4
    End Enum

End Class
