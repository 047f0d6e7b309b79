<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class OrderEntry
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents m_CutRight2 As System.Windows.Forms.TextBox
    Friend WithEvents m_CutRight1 As System.Windows.Forms.TextBox
    Friend WithEvents m_CutBot3 As System.Windows.Forms.TextBox
    Friend WithEvents m_CutBot2 As System.Windows.Forms.TextBox
    Friend WithEvents m_CutBot1 As System.Windows.Forms.TextBox
    Friend WithEvents DataGridViewTextBoxColumn28 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn30 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn31 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents c_discid5 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn49 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn26 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn32 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn27 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn42 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn78 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn6 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn1 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents c_aloc As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents c_footage2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents c_altqty As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents c_discid4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents c_footage As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents c_keyid As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents c_typesale As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ItemC_costshpTextBox As System.Windows.Forms.TextBox
    Friend WithEvents m_TypeIDFilterPhone As System.Windows.Forms.TextBox
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents c_locphone As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn15 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C_orderfromTextBox As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Being WithEvents, this object's events can be handled here with Handles clauses. If it
    ''' raises them from a worker thread, handlers that touch controls must marshal back to the form
    ''' with Invoke or BeginInvoke, because Windows Forms controls belong to the thread that created
    ''' them.
    ''' </summary>
    Friend WithEvents LoadDataThread1 As EvmeRel.LoadDataThread
    ''' <summary>
    ''' A Windows Forms timer raises Tick through the message loop on the UI thread, so Tick
    ''' handlers can use controls directly. A slow handler freezes the form, and ticks do not pile
    ''' up while one runs. Interval is in milliseconds, so 1000 means about one second.
    ''' </summary>
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents LinkShipLabels As System.Windows.Forms.LinkLabel
    Friend WithEvents ShipToC_misc5WarehouseTextBox As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Because this adapter lives in the orders adapter namespace, LostSales rows belong to
    ''' OrdersDataSet. They are written together with the other order tables when the Orders manager
    ''' runs UpdateAll with this adapter assigned.
    ''' </summary>
    Friend WithEvents LostSalesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents LostSalesTableAdapter As EvmeRel.OrdersDataSetTableAdapters.LostSalesTableAdapter
    Friend WithEvents LookUp2BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents LookUp2TableAdapter As EvmeRel.SystemDataSetTableAdapters.LookUp2TableAdapter
    Friend WithEvents TableAdapterManagerSys As EvmeRel.SystemDataSetTableAdapters.TableAdapterManager
    Friend WithEvents m_SelCC_Link As System.Windows.Forms.LinkLabel
    Friend WithEvents m_DefaultRoutesCmd As System.Windows.Forms.Button
    Friend WithEvents WarehouseBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents WarehouseTableAdapter As EvmeRel.SystemDataSetTableAdapters.WarehouseTableAdapter
    Friend WithEvents m_BackToTopLink As System.Windows.Forms.LinkLabel

    'Private vp_PostShipment As Boolean 'TRUE ACCESSED WHEN CLICK POST SHIPMENT ON SHIP TO FORM
    'Private vp_AddingNewOrderSet As Boolean 'AT LEAT ONE ORDER SET IN SO THAT NAV CAN BE SET UP
    'Private vp_InputHasChg As Boolean 'RETURN TRUE IF GOOD TO SAVE INPUT OR CELL CHANGE EVENT TRIGGERED FORM SAVE
    'Private vp_InputHasChg2 As Boolean 'RETURN TRUE IF GOOD TO SAVE INPUT OR CELL CHANGE EVENT TRIGGERED FROM SHIP TO FORM SAVE
    ''' <summary>
    ''' Without an initializer this holds False until code first assigns it. Any check that reads it
    ''' before that assignment sees False.
    ''' </summary>
    'Private vp_ValidateEntry As Boolean 'KEEP TRUE UNLESS WE WANT TO OMITT VALIDATION BEFORE SAVE ALL COMMAND
    'Private vp_IsApplyOn As Boolean 'KEEPS TRACK OF APPLY CMD STATUS ON DETAILS GRIDS
    'Private vp_IsTabLoading As Boolean 'SET TO TRUE IN DO SOMETHING HERE SUB KEEP FALSE UNLESS LOADING TAB CONTENTS
    'Private vp_IncMentCounter As Boolean 'SET TO TRUE INCLUDE TOTALS IN DETAILS WITH NO MENT CODES
    'Private vp_FillDetails As Boolean
    'Private vp_PaymentPosted As Boolean
    'Private vp_PaymentLoaded As Boolean 'WILL BE TRUE ONCE PAYMENT FORM IS LOADED OR SHOWN
    'Private vp_IsManualPrt As Boolean 'WHEN FORMAL PRINT CMD IS CLICKED ON CHANGE TO TRUE
    'Private vp_HasDetailsChg As Boolean 'SET TRUE IF DETAILS DATA ROW HAS CHANGED ( ADD OR EDIT ) ACCESS WITH SHOWING PAYMENT FORM TO SET COMMENTS
    'Private vp_LastMTuInches As String
    'Private vp_LastMTuInches2 As String
    'Private vp_GLprogCode As String 'will be true once order is loaded as Basis for not allowing to modify glprog code on items
    ''' <summary>
    ''' Decimal keeps base-ten amounts exact: 0.10 + 0.20 gives exactly 0.30, which Double does not.
    ''' In an expression that mixes it with a Double, the result becomes Double and loses that
    ''' exactness.
    ''' </summary>
    'Private vp_6252Amt As Decimal 'keep track of 6250 6252 di= trib amt used when (pay form)JobCosted checkbox is clicked
    'Private vp_LastConfirmDte As Date


    'USER CAN TURN BACK ONOFF SET COUNTER FOR TURNINGON AND OFF INV DURING LOADING
    'COUNTER CAN ALSO BE USED TO LIMIT USERS PROGRESSIVE KEYID ON DETAILS

    'Private vp_ShippingAuto As String 'holds shipping grp on or off P2

    ''' <summary>
    ''' Typed as the base DataSet, this field does not expose the OrdersDataSet table properties
    ''' without a cast. Tables are reached by name through Tables, and a name that matches no table
    ''' returns Nothing instead of raising an error.
    ''' </summary>
    Private OrdersDataSetClone As DataSet 'dataset clones used to pass and return changes

    ''' <summary>
    ''' Three references that can each hold their own DataSet. One DataSet can serve reads from
    ''' several threads, but writes to the same instance from different threads need locking. Any
    ''' DataSet bound to controls should be changed only on the UI thread.
    ''' </summary>
    Private m_DataSetClone1 As DataSet  'to hold datasets for 3 threading
    Private m_DataSetClone2 As DataSet
    Private m_DataSetClone3 As DataSet

End Class
