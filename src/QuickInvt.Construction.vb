Imports System.ComponentModel
Imports System.Windows.Forms
Imports System.Data.Odbc
Imports System.Math

Partial Public Class QuickInvt
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer

    ''' <summary>
    ''' These running totals start at zero, so anything read before a load sees zero and not an
    ''' unset value.
    ''' </summary>
    Dim vp_CurtTotal As Decimal = 0.0
    Dim vp_LastTotal As Decimal = 0.0
    Dim vp_PrevTotal As Decimal = 0.0
    Dim vp_CurtQTotal As Decimal = 0.0
    Dim vp_LastQTotal As Decimal = 0.0
    Dim vp_MtlyAverage As Decimal = 0.0
    Dim vp_AddingNewItem As Boolean = False
    ''' <summary>
    ''' VB array bounds give the upper index, so this holds exactly one slot, NoAry(0), which starts
    ''' as Nothing.
    ''' </summary>
    Dim NoAry(0) As Object


    ''' <summary>
    ''' All of these change and validation flags start False, so a fresh form reports no pending
    ''' edits until something sets them.
    ''' </summary>
    Private vp_UpdTabItems As Boolean = False
    Private vp_InputHasChg As Boolean = False
    Private vp_InputHasChg2 As Boolean = False
    Private vp_AllowSaveAll As Boolean = False
    Private vp_ValidateEntry As Boolean = False
    Private vp_IsApplyOn As Boolean = False
    ''' <summary>
    ''' Unlike the flags above, these two start True, so code that tests them sees them set from
    ''' construction onward.
    ''' </summary>
    Private vp_IsTabActive As Boolean = True
    Private vp_IsTabLoading As Boolean = True
    ''' <summary>
    ''' Int16 limits these counters to 32767, and both start at -1 rather than 0.
    ''' </summary>
    Private vp_KeyIDCount As Int16 = -1
    Private vp_KeyIDCount2 As Int16 = -1
    Private vp_DidTextChg As Boolean = False
    ''' <summary>
    ''' A bound of 250 gives 251 string slots (indices 0 through 250), each Nothing until assigned;
    ''' writing index 251 throws IndexOutOfRangeException.
    ''' </summary>
    Private vp_DeletedCodes(250) As String
    Private vp_FillAloc As Boolean = True
    Private vp_FillAdjust As Boolean = True
    Private r_AddNewItem As Boolean = False

    ''' <summary>
    ''' The string fields below start as empty strings, not Nothing, so calling Length, Trim or
    ''' comparisons on them before a load does not throw NullReferenceException.
    ''' </summary>
    Private r_keyid As String = ""
    Private r_Warehouse As String = ""
    Private r_WarehouseNow As String = ""
    Private r_itemno As String = ""
    Private r_descrip As String = ""
    Private r_vpartno As String = ""
    Private r_auxitemno As String = ""
    ''' <summary>
    ''' The Int16 fields start at 0 and hold values from -32768 to 32767; assigning a larger number
    ''' raises OverflowException.
    ''' </summary>
    Private r_class As Int16 = 0
    Private r_location As String = ""
    Private r_nonstock As Int16 = 0
    Private r_reorder As String = ""
    Private r_uom As Int16 = 0
    Private r_eoq As String = ""
    Private r_iwidth As Int16 = 0
    Private r_type As Int16 = 0
    Private r_type2 As String = ""
    Private r_cost As String = ""
    Private r_costshp As String = ""
    Private r_vendno As String = ""
    Private r_catalog As String = ""
    Private r_dteadded As String = ""
    Private r_dteupdated As String = ""
    Private r_dteprcchg As String = ""
    Private r_active As Int16 = 0
    Private r_price1 As String = ""
    Private r_price2 As String = ""
    Private r_price3 As String = ""
    Private r_price4 As String = ""
    Private r_price5 As String = ""
    Private r_altprice1 As String = ""
    Private r_altqty1 As String = ""
    Private r_altuom1 As Int16 = 0
    Private r_altdisc1 As Int16 = 0
    Private r_altprice2 As String = ""
    Private r_altqty2 As String = ""
    Private r_altuom2 As Int16 = 0
    Private r_altdisc2 As Int16 = 0
    Private r_altprice3 As String = ""
    Private r_altqty3 As String = ""
    Private r_altuom3 As Int16 = 0
    Private r_altdisc3 As Int16 = 0
    Private r_altprice4 As String = ""
    Private r_altqty4 As String = ""
    Private r_altdisc4 As Int16 = 0
    Private r_qty1 As String = ""
    Private r_qty2 As String = ""
    Private r_qty3 As String = ""
    Private r_qty4 As String = ""
    Private r_qty5 As String = ""
    Private r_disc1 As String = ""
    Private r_disc2 As String = ""
    Private r_disc3 As String = ""
    Private r_disc4 As String = ""
    Private r_disc5 As String = ""
    Private r_waste As String = ""
    Private r_pointlock As Int16 = 0
    Private r_webtype As Int16 = 0
    Private r_taxable As Int16 = 0
    Private r_avgbox As String = ""
    Private r_color As Int16 = 0
    Private r_website As Int16 = 0
    Private r_webimage As String = ""
    Private r_altitems As String = ""
    Private r_popcode As String = ""
    Private r_mcwidth As String = ""
    Private r_mcheight As String = ""
    Private r_mcrabbet As String = ""
    Private r_misc01 As String = ""
    Private r_misc02 As String = ""
    Private r_misc03 As String = ""
    Private r_misc04 As String = ""
    Private r_misc05 As String = ""
    Private r_altvnd1 As String = ""
    Private r_altvnd2 As String = ""
    Private r_altvnd3 As String = ""
    Private r_altvpn1 As String = ""
    Private r_altvpn2 As String = ""
    Private r_altvpn3 As String = ""
    Private r_altcost1 As String = ""
    Private r_altcost2 As String = ""
    Private r_altcost3 As String = ""
    Private r_frmtype As Int16 = 0
    Private r_ml1 As String = ""
    Private r_ml2 As String = ""
    Private r_ml3 As String = ""
    Private r_lstsync As String = ""
    Private r_notes As String = ""
    Private r_discontinued As Int16 = 0
    ''' <summary>
    ''' These string fields are kept separately from the Int16 fields of the same base name, so each
    ''' pair has to be set on its own to stay in step.
    ''' </summary>
    Private r_classCB As String = ""
    Private r_uomCB As String = ""
    Private r_iwidthCB As String = ""
    Private r_typeCB As String = ""
    Private r_altuom1CB As String = ""
    Private r_altuom2CB As String = ""
    Private r_altuom3CB As String = ""
    Private r_webtypeCB As String = ""
    Private r_colorCB As String = ""
    Private r_frmtypeCB As String = ""
    Private r_pouomCB As String = ""
    Private r_pouom As Int16 = 0
    Private r_poaltqty As String = ""
    Private r_spare1 As String = ""
    Private r_spare2 As String = ""
    Private r_spare3 As Int16 = 0
    Private r_spare4 As String = ""

    Private vp_HasKitChg As Boolean = False
    Private vp_HasAdjustChg As Boolean = False
    ''' <summary>
    ''' These start as "0" rather than empty, so a Decimal or Double conversion of them gives zero
    ''' instead of throwing InvalidCastException on an empty string.
    ''' </summary>
    Private vp_LastUSuInches As String = "0"
    Private vp_LastMTuInches As String = "0"
    Private vp_LastUSuInches2 As String = "0"
    Private vp_LastMTuInches2 As String = "0"
    Private vp_LastTypeSale As String = ""
    Private vp_KitAddItem As Boolean = False
    Private vp_KitInsideKit As Boolean = False
    Private vp_KitEditKit As Boolean = False
    Private vp_GLprogCode As String = "8"
    Private vp_GLaDjustID As String = ""

    Private vp_RunType As String = "G"
    Private vp_KeyID As String = ""

    Private m_DataTablesUpd As String = "123456789012TL"

    ''' <summary>
    ''' VB runs field initializers before the rest of the constructor body, so every flag above
    ''' already has its start value when InitializeComponent creates the controls and any event it
    ''' raises reaches form code.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Try/Finally makes MyBase.Dispose run even if disposing the component container throws.
        Try
            ' When disposing is False, the call comes from finalization and other managed objects
            ' must not be touched; components is Nothing if the designer never created a
            ' container.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' The base Form call releases the window handle and child controls, so it must run on
            ' both the True and the False path.
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
