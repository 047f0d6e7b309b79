Imports System.Data.OleDb
Imports System.Drawing.Printing

Partial Public Class OrderEntry3
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer

    Dim vp_IsTermsCardNo As Boolean = False  ' @ used by IsTermSales -> Togglecard -> ssotclickcheck
    ''' <summary>
    ''' Both dates are read from Now once, when the form instance is created, so they hold the
    ''' construction time until other code assigns them.
    ''' </summary>
    Dim vp_NextPeriodDate As DateTime = Now, vp_LastPeriodDate As DateTime = Now ' @ used by TotalMonth & Clear ClinicOrderALL
    Dim vp_AddingNewItem As Boolean = False
    Dim vp_InputHasChgCell As Boolean = False '  'This cell only, has value change  Ony used when cell leave routine
    Dim vp_AddingNewOrder As Boolean = False
    Dim vp_AddingNewOrderSet As Boolean = False
    ''' <summary>
    ''' A bound of 0 gives a one-element array whose only slot, index 0, starts as Nothing.
    ''' </summary>
    Dim NoAry(0) As Object
    Dim vp_IsTabActive As Boolean = True   ' ' To see if Tab GRID is Check vp_IsTabLoading
    Dim vp_IsTabLoading As Boolean = True
    ''' <summary>
    ''' Starts at -1, below any valid array index, and as a Short it tops out at 32767.
    ''' </summary>
    Dim vp_KeyIDCount As Short = -1 ''   ' changes every time .readonly is turned on.

    Dim vp_IncMentCounter As Boolean = False    ' @ used by save & check cash only getnextorder every other time
    Dim vp_FillDetails As Boolean = True    ' @
    Dim vp_AddOn As Boolean = False   ' @ used in post shipment
    Dim vp_PaymentPosted As Boolean = False
    Dim vp_PaymentLoaded As Boolean = False

    Dim vp_DiscPriceChg As Boolean = False    '   only true if Price Changed; Show Total is True
    Dim vp_IsManualPrt As Boolean = False  '
    Dim vp_HasDetailsChg As Boolean = False ' true if details has a change

    ''' <summary>
    ''' The four measurements are kept as strings seeded with "0", so any arithmetic on them needs a
    ''' conversion first.
    ''' </summary>
    Dim vp_LastUSuInches As String = "0", vp_LastMTuInches As String = "0", vp_LastUSuInches2 As String = "0", vp_LastMTuInches2 As String = "0" 'used in line calculations on rc items
    Dim vp_LastTypeSale As String = ""   ' @ cash or regular terms sale used by importandsave / setdates

    ''' <summary>
    ''' Held as the string "1", not a number, so comparisons against it must use strings.
    ''' </summary>
    Dim vp_GLprogCode As String = "1"  'if 2 one will have entry if both will have double entry.
    ''' <summary>Credit GL Aamount 6252</summary>
    Dim vp_6252Amt As Decimal = 0   'Used to put the check cash amount for every entry so there is a $0 balance.

    Dim vp_CutMatsOn As Boolean = False
    Dim vp_LastPostDte As Date = Now, vp_LastConfirmDte As Date = Now
    Dim vp_ReSetFilter As Boolean = False  '  Is used in InputNewcrit where if forms closing set true so it reloads defaults.
    ''' <summary>
    ''' VB bounds are inclusive, so this holds 701 codes at indexes 0 to 700, and every slot starts
    ''' as Nothing.
    ''' </summary>
    Dim vp_DeletedCodes(700) As String  ' @ holds all the codes deleted so when save clinic restores it
    ''' <summary>
    ''' An 11 by 11 grid, indexes 0 to 10 in each dimension, with every entry starting False.
    ''' </summary>
    Dim vp_TabsOnOff(10, 10) As Boolean ' OrderEntry Tab - boolean value if 2nd col is true if card is on
    ''  @ to handle the 3 layers of tabs

    'total of each shipping 3 rows up to 6 checkboxes each with date and count date deposited
    Dim vp_ShippingUPS(5, 1, 1) As String
    Dim vp_ShippingAuto As String = "0000"
    'FOOTER GRID Discount Tab
    Dim vp_DiscQtyTotals(2, 100) As String ' @ 0 = grid totals 1 = usu 2= Medic

    ''' <summary>
    ''' Inclusive bounds give 101 rows by 21 columns of strings.
    ''' </summary>
    Dim vp_arHistoryAry(100, 20) As String
    ''' <summary>
    ''' Holds 76 entries, indexes 0 to 75.
    ''' </summary>
    Dim vp_LockTermsAry(75) As String  'Po Tab Lock Terms on the po
    Dim vp_oldTermsIndex As Short = 0      '@ Terms Card For saving used to set cbocustterm.selectedindex = this variable
    Dim vp_TimerCounter As Integer = 0
    Dim vp_TimerCall As String = "1"
    Dim vp_TimerOnOff As Boolean = False
    Dim vp_TimerCallPrint As Boolean = False
    Dim vp_KeyIDpointer As String = "" ' keeps track of index to vp_gfilladidselect() and gfilladidtotals() also set to "" in Set_Item()

    '' @ Order#Custnumber#Vendor#Maxcell
    Dim m_DataTablesUpd As String = "123456789012TL"

    ''' <summary>
    ''' Field initializers above run before this body, so InitializeComponent sees their starting
    ''' values.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Finally makes the base form's cleanup run even if releasing components throws.
        Try
            ' disposing is False on a finalizer pass, so contained components are released only on
            ' an explicit Dispose, and a form with no components skips this.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    ''' <summary>
    ''' Message icon codes as Main.p_GetOkOnly and p_GetYesNo read v_MsgIcon.
    ''' </summary>
    Private Enum MsgIconEn
        Alert = 1
        Question = 2
        Info = 3
    End Enum

    ''' <summary>
    ''' Shared value slots (p_PassValuesC / f_ReturnValuesC): 9 carries the journal result,
    ''' 11 the delete password.
    ''' </summary>
    Private Enum GetCartOrJournalEN
        GLjournalValue = 9
        CartTotalsValue = 11
    End Enum

    ''' <summary>
    ''' Second argument of f_ReturnValuesC, the slot the value is returned in.
    ''' </summary>
    Private Enum GetAryValueEN
        GLJournalPosTestFlag = 1
        CartOrJournalTotals = 1
    End Enum

End Class
