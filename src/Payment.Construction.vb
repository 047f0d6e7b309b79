Imports Microsoft.Reporting.WinForms
Imports Microsoft.VisualBasic.PowerPacks
Imports System.Drawing.Printing
Partial Public Class Payment
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Both period dates start at the moment the form is constructed.
    ''' </summary>
    Private vp_NextPeriodDate As Date = Date.Now
    Private vp_LastPeriodDate As Date = Date.Now
    Private vp_IsTabLoading As Boolean = True
    Private vp_IsThisDist As Boolean = False
    Private vp_HasBillChanged As Boolean = False
    Private vp_DistKeyID As Int16 = 0
    Private vp_TotDiscHist As Decimal = 0
    Private vp_OldOpenCredit As Decimal = 0
    Private vp_OldCashID As String = ""
    Private vp_NewCashID As String = ""
    Private vp_GLprogCode As String = "2"
    Private vp_6252Amt As Decimal = 0
    Private vp_HasDetailsChg As Boolean = False
    ''' <summary>
    ''' VB upper bounds are inclusive, so this holds 51 by 21 strings (indices 0–50, 0–20).
    ''' </summary>
    Private vp_arHistoryAry(50, 20) As String
    ''' <summary>
    ''' An inclusive bound of 500 gives 501 slots.
    ''' </summary>
    Private vp_arCashDistAry(500) As String
    Private vp_InputHasChg As Boolean = False
    Private vp_InputHasChg2 As Boolean = False
    Private vp_AllowSaveAll As Boolean = False
    Private vp_ValidateEntry As Boolean = False
    Private vp_OnlyCustNo As String = "ZZ"
    Private vp_IsTabActive As Boolean = True
    Private vp_TimerCounter As Integer = 0
    Private vp_TimerCall As String = "1"
    Private vp_TimerOnOff As Boolean = False
    Private vp_TimerCallPrint As Boolean = False
    Private vp_KeyIDpointer As String = ""
    Private m_DataTablesUpd As String = "123456789012TL"

    ''' <summary>
    ''' Field initializers run before this body, so every field above has its default before
    ''' controls are built.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Finally makes the base form dispose even if releasing components throws.
        Try
            ' A False disposing means finalization, so managed components are left untouched.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub
End Class
