<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class SalesCallFM
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents m_SalesCallHeader002 As Label
    Friend WithEvents C_doneb6CheckBox As CheckBox
    Friend WithEvents C_doneb5CheckBox As CheckBox
    Friend WithEvents C_doneb4CheckBox As CheckBox
    Friend WithEvents C_doneb3CheckBox As CheckBox
    Friend WithEvents C_doneb2CheckBox As CheckBox
    Friend WithEvents C_doneb1CheckBox As CheckBox
    Friend WithEvents C_doneb0CheckBox As CheckBox
    Friend WithEvents C_doneb7CheckBox As CheckBox
    Friend WithEvents C_doneb9CheckBox As CheckBox
    Friend WithEvents C_doneb8CheckBox As CheckBox
    Friend WithEvents m_SalesCallHeader003 As Label
    Friend WithEvents C_donec5CheckBox As CheckBox
    Friend WithEvents C_donec4CheckBox As CheckBox
    Friend WithEvents C_donec3CheckBox As CheckBox
    Friend WithEvents C_donec2CheckBox As CheckBox
    Friend WithEvents C_donec1CheckBox As CheckBox
    Friend WithEvents C_donec0CheckBox As CheckBox
    Friend WithEvents C_donec9CheckBox As CheckBox
    Friend WithEvents C_donec8CheckBox As CheckBox
    Friend WithEvents C_donec7CheckBox As CheckBox
    Friend WithEvents C_donec6CheckBox As CheckBox
    ''' <summary>
    ''' Unlike the toolstrip buttons, an ordinary Button takes focus when clicked. With
    ''' CausesValidation left True, the edited control's Validating and Validated events therefore
    ''' run before the Click handler.
    ''' </summary>
    Friend WithEvents CmdSlsCallCancel As Button
    Friend WithEvents CmdSlsCallApply As Button
    Friend WithEvents CmdSlsCallNew As Button
    Friend WithEvents m_TypeIDFilterTerr As TextBox
    Friend WithEvents m_SalesCallHeader004 As Label

    ''' <summary>
    ''' Boolean fields in VB start False when the form object is constructed. Every flag in this
    ''' group reads False until code sets it, including during the first events raised while the
    ''' form loads.
    ''' </summary>
    Private vp_UpdTabItems As Boolean
    Private vp_InputHasChg As Boolean
    Private vp_InputHasChg2 As Boolean
    Private vp_NewTranPosted As Boolean
    Private vp_AllowSaveAll As Boolean
    Private vp_ValidateEntry As Boolean
    Private vp_IsApplyOn As Boolean
    Private vp_IsTabActive As Boolean
    Private vp_IsTabLoading As Boolean
    ''' <summary>
    ''' String fields start as Nothing, not as an empty string. VB's = operator treats Nothing as
    ''' equal to "", but calling .Length or .Trim() on it throws NullReferenceException.
    ''' </summary>
    Private vp_LastSalesManCode As String

    ''' <summary>
    ''' These three Boolean flags also start False when the form is constructed.
    ''' </summary>
    Private vp_FillLostSales As Boolean
    Private vp_FillSales As Boolean
    Private vp_FillHistory As Boolean
    ''' <summary>
    ''' An array declared without bounds is Nothing until it is assigned or ReDim'd. Length, UBound
    ''' and For Each on it throw until then, whereas UBound on a zero-length array returns -1.
    ''' </summary>
    Private vp_HistoryCodes() As String
    ''' <summary>
    ''' This string starts as Nothing, like vp_LastSalesManCode, and the same = versus .Length rule
    ''' applies.
    ''' </summary>
    Private vp_KeyCustNo As String

    ''' <summary>
    ''' This is declared as a plain DataSet, so the typed table and column properties of
    ''' CustomerDataSet are not available through it. Its tables must be reached with Tables(name).
    ''' If it is filled with DataSet.Copy, its rows are independent, and edits to it never reach the
    ''' bound CustomerDataSet. DataSet.Clone copies only the schema, with no rows.
    ''' </summary>
    Private CustomerDataSetClone As DataSet

    ''' <summary>
    ''' These two fields start as Nothing and follow the same plain DataSet rule. Each needs
    ''' assigning before its Tables collection is used.
    ''' </summary>
    Private m_DataSetClone1 As DataSet
    Private m_DataSetClone2 As DataSet
    ''' <summary>
    ''' This string starts as Nothing. Any split or search on it before assignment throws.
    ''' </summary>
    Private m_DataTablesUpd As String

End Class
