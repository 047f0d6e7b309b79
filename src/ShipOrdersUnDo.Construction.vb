Imports System.Drawing.Printing
Imports CoreModule.CoreModule
Imports MySharedFunctions.TheSharedFunctions

Partial Public Class ShipOrdersUnDo
  Inherits System.Windows.Forms.Form

  'Required by the Windows Form Designer

  ''' <summary>
  ''' Fixed array of 51 slots, indexes 0 through 50, because a VB array bound gives the upper index
  ''' rather than the count.
  ''' </summary>
  Dim vp_TruePrintQueAry(50) As Object
  Dim vp_ItemAccessSet As Boolean = False
  Dim vp_IsTermsCardNo As Boolean = False
  Dim vp_ReConfirmOrder As Boolean = False
  Dim vp_PostShipment As Boolean = False
  ''' <summary>
  ''' The only flag here that starts True; every other Boolean starts False.
  ''' </summary>
  Dim vp_PostMode As Boolean = True
  Dim vp_InputHasChgCell As Boolean = False
  Dim vp_CallOpenOrdList As Boolean = False
  Dim NoAry(0) As Object
  Dim vp_UpdTotals As Boolean = False
  Dim vp_InputHasChg As Boolean = False
  Dim vp_AllowSaveAll As Boolean = False
  Dim vp_HasNotPrintedQue As Boolean = False
  Dim vp_ValidateEntry As Boolean = False
  Dim vp_IsApplyOn As Boolean = False
  ''' <summary>
  ''' Starts at -1 rather than 0, the one negative starting value among these fields.
  ''' </summary>
  Dim vp_KeyIDCount As Short = -1
  Dim vp_DiscPriceChg As Boolean = False
  Dim vp_LastUSuInches As String = "0"
  Dim vp_LastMTuInches As String = "0"
  Dim vp_LastUSuInches2 As String = "0"
  Dim vp_LastMTuInches2 As String = "0"
  Dim vp_LastTypeSale As String = ""
  Dim vp_GLprogCode As String = "1"
  Dim vp_6252Amt As Decimal = 0.0D
  ''' <summary>
  ''' Date.Now is read when the form instance is built, so these dates hold the moment of
  ''' construction.
  ''' </summary>
  Dim vp_LastPostDte As Date = Date.Now
  Dim vp_LastConfirmDte As Date = Date.Now
  Dim vp_DefCopies As Short = 1
  Dim vp_DeletedCodes(700) As String
  Dim vp_ShippingUPS(5, 1, 1) As String
  ''' <summary>
  ''' 3 rows by 101 columns, with totals kept as strings.
  ''' </summary>
  Dim vp_DiscQtyTotals(2, 100) As String

  Dim vp_arHistoryAry(100, 20) As String
  Dim vp_LockTermsAry(75) As String

  Dim vp_oldTermsIndex As Short = 0
  Dim vp_DoWhat As String = "C"

  Dim vp_NextPeriodDate As Date = Date.Now
  Dim vp_LastPeriodDate As Date = Date.Now

  Dim vp_TimerCounter As Integer = 0
  Dim vp_TimerCall As String = "1"
  Dim vp_TimerOnOff As Boolean = False
  Dim vp_TimerCallPrint As Boolean = False
  Dim vp_KeyIDpointer As String = ""

  Dim m_DataTablesUpd As String = "123456789012TL"

  ''' <summary>
  ''' Field initializers run before this body, so every starting value above is already set when
  ''' InitializeComponent executes.
  ''' </summary>
  Public Sub New()
    InitializeComponent()
  End Sub

  'Form overrides dispose to clean up the component list.
  <System.Diagnostics.DebuggerNonUserCode()> _
  Protected Overrides Sub Dispose(ByVal disposing As Boolean)
    Try
      ' Skipped when disposing is False, as on a finalizer call, and when components was never
      ' created.
      If disposing AndAlso components IsNot Nothing Then
        components.Dispose()
      End If
    Finally
      ' In Finally so the base form is disposed even if components.Dispose throws.
      MyBase.Dispose(disposing)
    End Try
  End Sub

End Class
