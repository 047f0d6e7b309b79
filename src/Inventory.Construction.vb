Partial Public Class Inventory
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer

#Region " Inventory Variables "

    Private vp_DidAddNewItems As Boolean = False
    ''' <summary>
    ''' The running totals are Decimal and start at zero, so sums of base-10 fractions stay exact
    ''' and avoid binary floating-point rounding.
    ''' </summary>
    Private vp_CurtTotal As Decimal = 0
    Private vp_LastTotal As Decimal = 0
    Private vp_PrevTotal As Decimal = 0
    Private vp_CurtQTotal As Decimal = 0
    Private vp_LastQTotal As Decimal = 0
    Private vp_MtlyAverage As Decimal = 0
    Private vp_AddingNewItem As Boolean = False
    ''' <summary>
    ''' In Visual Basic, (0) sets the upper bound, so this array holds a single Object element that
    ''' is Nothing until assigned.
    ''' </summary>
    Private NoAry(0) As Object
    Private vp_UpdTabItems As Boolean = False
    Private vp_InputHasChg As Boolean = False
    Private vp_InputHasChg2 As Boolean = False
    Private vp_AllowSaveAll As Boolean = False
    Private vp_ValidateEntry As Boolean = False
    Private vp_IsApplyOn As Boolean = False
    ''' <summary>
    ''' This flag and vp_IsTabLoading are the only form-state flags here that start True, so the
    ''' form begins with both conditions set. The other flags start False.
    ''' </summary>
    Private vp_IsTabActive As Boolean = True
    Private vp_IsTabLoading As Boolean = True
    ''' <summary>
    ''' Both key counters start at -1 rather than zero. As Short they can hold values from -32768 to
    ''' 32767.
    ''' </summary>
    Private vp_KeyIDCount As Short = -1
    Private vp_KeyIDCount2 As Short = -1
    Private vp_DidTextChg As Boolean = False
    ''' <summary>
    ''' The upper bound is 250, so the array has 251 slots, indexes 0 through 250. Each slot is
    ''' Nothing until it is filled.
    ''' </summary>
    Private vp_DeletedCodes(250) As String
    ''' <summary>
    ''' Both fill flags start True, like vp_IsTabActive and vp_IsTabLoading.
    ''' </summary>
    Private vp_FillAloc As Boolean = True
    Private vp_FillAdjust As Boolean = True

#End Region

#Region " START Variables for Inventory and Setups "
    'AUTO GENERATE CODE FOR VARIABLES LISTED BELOW
    'Do not put program variables below
    Private r_AddNewItem As Boolean = False
    ''' <summary>
    ''' Every String field in this block starts as "" rather than Nothing, so calls such as Trim or
    ''' Length on it before a record is loaded do not throw a NullReferenceException.
    ''' </summary>
    Private r_keyid As String = ""
    Private r_Warehouse As String = ""
    Private r_WarehouseNow As String = ""
    Private r_itemno As String = ""
    Private r_descrip As String = ""
    Private r_vpartno As String = ""
    Private r_auxitemno As String = ""
    Private r_class As Short = 0
    Private r_location As String = ""
    Private r_nonstock As Short = 0
    Private r_reorder As String = ""
    Private r_uom As Short = 0
    Private r_eoq As String = ""
    Private r_iwidth As Short = 0
    Private r_type As Short = 0
    Private r_type2 As String = ""
    ''' <summary>
    ''' Cost, price, quantity and discount values are held as String. They must be converted before
    ''' any arithmetic, and the text may not be numeric.
    ''' </summary>
    Private r_cost As String = ""
    Private r_costshp As String = ""
    Private r_vendno As String = ""
    Private r_catalog As String = ""
    Private r_dteadded As String = ""
    Private r_dteupdated As String = ""
    Private r_dteprcchg As String = ""
    Private r_active As Short = 0
    Private r_price1 As String = ""
    Private r_price2 As String = ""
    Private r_price3 As String = ""
    Private r_price4 As String = ""
    Private r_price5 As String = ""
    Private r_altprice1 As String = ""
    Private r_altqty1 As String = ""
    Private r_altuom1 As Short = 0
    Private r_altdisc1 As Short = 0
    Private r_altprice2 As String = ""
    Private r_altqty2 As String = ""
    Private r_altuom2 As Short = 0
    Private r_altdisc2 As Short = 0
    Private r_altprice3 As String = ""
    Private r_altqty3 As String = ""
    Private r_altuom3 As Short = 0
    Private r_altdisc3 As Short = 0
    ''' <summary>
    ''' The fourth alternate set has a price, quantity and discount but no unit field, unlike sets 1
    ''' through 3.
    ''' </summary>
    Private r_altprice4 As String = ""
    Private r_altqty4 As String = ""
    Private r_altdisc4 As Short = 0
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
    Private r_pointlock As Short = 0
    Private r_webtype As Short = 0
    Private r_taxable As Short = 0
    Private r_avgbox As String = ""
    Private r_color As Short = 0
    Private r_website As Short = 0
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
    Private r_frmtype As Short = 0
    Private r_ml1 As String = ""
    Private r_ml2 As String = ""
    Private r_ml3 As String = ""
    Private r_lstsync As String = ""
    Private r_notes As String = ""
    Private r_discontinued As Short = 0
    ''' <summary>
    ''' Each Short field class, uom, iwidth, type, altuom1 to altuom3, webtype, color, frmtype and
    ''' pouom has a String partner here with a CB suffix. Changing either one's type or name means
    ''' checking the other.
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
    ''' <summary>
    ''' Declared after its CB partner r_pouomCB, unlike the other Short and CB pairs, and it
    ''' likewise starts at zero.
    ''' </summary>
    Private r_pouom As Short = 0
    Private r_poaltqty As String = ""
    Private r_spare1 As String = ""
    Private r_spare2 As String = ""
    Private r_spare3 As Short = 0
    Private r_spare4 As String = ""
    'STOP Auto generated code
#End Region

    Private vp_HasKitChg As Boolean = False
    Private vp_HasAdjustChg As Boolean = False
    ''' <summary>
    ''' These four values start as the text "0" instead of an empty string, so a numeric conversion
    ''' of them before they are first assigned yields zero.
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

    ''' <summary>
    ''' These String fields start with fixed non-empty text, so code that compares them sees those
    ''' values until they are reassigned.
    ''' </summary>
    Private vp_RunType As String = "G"
    Private vp_KeyID As String = ""
    Private vp_OnlyItemNo As String = "XX"
    Private m_DataTablesUpd As String = "123456789012TL"

    ''' <summary>
    ''' Visual Basic runs the field initializers above after the base Form constructor and before
    ''' this body. So every default is in place before InitializeComponent builds the controls.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Try/Finally makes sure the base Form cleanup always runs, even if disposing the
        ' component container throws.
        Try
            ' When disposing is False the call comes from finalization, so the managed container
            ' is left alone. The Nothing check covers the case where the container was never
            ' created.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' MyBase.Dispose performs the Form's own cleanup with the same disposing flag.
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
