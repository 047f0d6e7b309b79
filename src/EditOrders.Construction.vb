Partial Public Class EditOrders
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer

    Dim vp_ItemAccessSet As Boolean = False
    Dim vp_IsTermsCardNo As Boolean = False
    Dim m_WebOrdersExist As Boolean = False 'T->Web Orders docs present on hard drive

    Dim vp_IsCornerSamples As String = "N"

    Dim vp_PostShipment As Boolean = False   ':  'T->Posting a shipment
    Dim vp_PostMode As Boolean = False

    Dim vp_InputHasChgCell As Boolean = False 'T->data in input grid has changed
    Dim vp_CallOpenOrdList As Boolean = False    ':  'T->open Orders list is to be called
    Dim vp_AddingNewOrder As Boolean = False  ': 'T->customer record exists
    Dim vp_NewOrderNumber As String = "" 'save to force exit if duplicate key
    Dim vp_ReConfirmOrder As Boolean = False  ': 'T->to Reconfirm an Order
    Dim vp_CreateConfirmOrder As Boolean = False  ': 'T->to create Pro Form
    Dim vp_AddingNewOrderAddOn As Boolean = False  ': 'T->Adding Add on

    ''' <summary>
    ''' Declared as (0 To 0), so the array holds exactly one element, at index 0.
    ''' </summary>
    Private NoAry(0 To 0) As Object
    Private vp_UpdTotals As Boolean = False ': 'T->totals to be updated on move on
    Private vp_InputHasChg As Boolean = False
    Private vp_AllowSaveAll As Boolean = False
    Private vp_HasNotPrintedQue As Boolean = False
    Private vp_ValidateEntry As Boolean = False
    Private vp_IsApplyOn As Boolean = False ': 'T-> Enter apply ON
    ''' <summary>
    ''' Starts at -1, one below the lowest index of a zero-based array.
    ''' </summary>
    Private vp_KeyIDCount As Short = -1
    Private vp_AddOn As Boolean = False
    Private vp_DiscPriceChg As Boolean = False


    ''' <summary>
    ''' These inch values are kept as strings, starting as "0", not as numbers.
    ''' </summary>
    Private vp_LastUSuInches As String = "0"
    Private vp_LastMTuInches As String = "0"
    Private vp_LastUSuInches2 As String = "0"
    Private vp_LastMTuInches2 As String = "0"

    Private vp_LastTypeSale As String = ""

    Private vp_GLprogCode As String = "1"


    ''' <summary>
    ''' Field initializers run when the form is constructed, before InitializeComponent, so both
    ''' dates take the clock time at which this form instance was created.
    ''' </summary>
    Private vp_LastPostDte As Date = System.DateTime.Now
    Private vp_LastConfirmDte As Date = System.DateTime.Now
    Private vp_DefCopiesWO As Short = 1
    Private vp_DefCopiesIV As Short = 1

    Private vp_GoodInvNoAdded As Boolean = True

    ''' <summary>
    ''' Visual Basic array bounds are upper indexes, so this holds 701 entries, 0 through 700.
    ''' </summary>
    Dim vp_DeletedCodes(700) As String
    ''' <summary>
    ''' Three dimensions of 6 by 2 by 2 give 24 string slots.
    ''' </summary>
    Private vp_ShippingUPS(5, 1, 1) As String
    Private vp_ShippingAuto As String = "0000"
    ''' <summary>
    ''' Bounds (2, 100) give 3 rows of 101 entries each.
    ''' </summary>
    Private vp_DiscQtyTotals(2, 100) As String
    ''' <summary>
    ''' Bounds (100, 20) give 101 rows of 21 columns each.
    ''' </summary>
    Dim vp_arHistoryAry(100, 20) As String
    ''' <summary>
    ''' Holds 76 entries, indexes 0 through 75.
    ''' </summary>
    Dim vp_LockTermsAry(75) As String
    Dim vp_oldTermsIndex As Short = 0

    Dim vp_DoWhat As String = "C"

    Private vp_IsChops As Boolean = False
    Private vp_TimerCounter As Integer = 0 'bump on tic
    Private vp_TimerCall As String = "1"  '1->Get next item, 2->Get shipping
    Private vp_TimerOnOff As Boolean = False 'T->Tic is on
    Private vp_TimerCallPrint As Boolean = False 'T->Do printing

    Dim vp_KeyIDpointer As String = ""
    Private m_DataTablesUpd As String = "123456789012TL" 'Table is updated

    ''' <summary>
    ''' All field defaults above are already set when InitializeComponent runs.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block makes the base form's Dispose run even if disposing the component list
        ' throws.
        Try
            ' When disposing is False, only the base form's cleanup runs and the component list is
            ' left untouched.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
