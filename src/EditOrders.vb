<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class EditOrders
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents c_typesale As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As DataGridViewTextBoxColumn
    Friend WithEvents CmdAddOn As Button
    Friend WithEvents m_SelCC_Link As LinkLabel
    Friend WithEvents m_DefaultRoutesCmd As Button
    Friend WithEvents LinkShipLabels As LinkLabel
    Friend WithEvents C_arcodeTextBox As TextBox
    Friend WithEvents m_ChgShipToLink As LinkLabel
    Friend WithEvents m_ShipToAddr1 As TextBox
    Friend WithEvents m_ManShipToLink As LinkLabel
    Friend WithEvents m_ShipToAddr4 As TextBox
    Friend WithEvents m_ShipToAddr3 As TextBox
    Friend WithEvents m_ShipToAddr2 As TextBox
    Friend WithEvents PoShipToBindingSource As BindingSource
    Friend WithEvents PoShipToTableAdapter As InventoryDataSetTableAdapters.poShipToTableAdapter
    Friend WithEvents m_DeltShipToLink As LinkLabel
    Friend WithEvents m_LinkWebOrders As LinkLabel
    Friend WithEvents CardTranBindingSource As BindingSource
    Friend WithEvents CardTranTableAdapter As OrdersDataSetTableAdapters.CardTranTableAdapter
    Friend WithEvents DataGridViewTextBoxColumn13 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn19 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn20 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn22 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn23 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn33 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn39 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn40 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn41 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn45 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn46 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn2 As DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn47 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn14 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn3 As DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn15 As DataGridViewTextBoxColumn
    Friend WithEvents GenLedgerDataSet As GenLedgerDataSet
    Friend WithEvents WebOrdersBindingSource As BindingSource
    Friend WithEvents WebOrdersTableAdapter As GenLedgerDataSetTableAdapters.WebOrdersTableAdapter
    ''' <summary>
    ''' This manager belongs to the general ledger data set. Its UpdateAll touches only the web
    ''' orders and any other tables of that set, never the order master or details held in
    ''' OrdersDataSet.
    ''' </summary>
    Friend WithEvents TableAdapterManager As GenLedgerDataSetTableAdapters.TableAdapterManager
    Friend WithEvents ItemC_misc05TextBox As TextBox

    ''' <summary>
    ''' Fields declared with Dim at class level are Private instance fields. Every method of this
    ''' form instance shares them, and two open copies of the form keep separate values. Boolean
    ''' fields start False until code sets them.
    ''' </summary>
    'Dim vp_ItemAccessSet As Boolean, _
    'vp_IsTermsCardNo As Boolean, _
    'm_WebOrdersExist As Boolean

    ''' <summary>
    ''' vp_IsCornerSamples is a String, unlike the flags around it, and starts as Nothing. NoAry is
    ''' Nothing until code creates or assigns an array. vp_KeyIDCount is Int16 and holds at most
    ''' 32767; with VB's default integer overflow checking, adding 1 to 32767 throws
    ''' OverflowException rather than wrapping to -32768.
    ''' </summary>
    'Dim vp_IsCornerSamples As String, _
    'vp_PostShipment As Boolean, _
    'vp_PostMode As Boolean, _
    'vp_InputHasChgCell As Boolean, _
    'vp_CallOpenOrdList As Boolean, _
    'vp_AddingNewOrder As Boolean, _
    'vp_NewOrderNumber As String, _
    'vp_ReConfirmOrder As Boolean, _
    'vp_CreateConfirmOrder As Boolean, _
    'vp_AddingNewOrderAddOn As Boolean, _
    'NoAry() As Object, _
    'vp_UpdTotals As Boolean, _
    'vp_InputHasChg As Boolean, _
    'vp_AllowSaveAll As Boolean, _
    'vp_HasNotPrintedQue As Boolean, _
    'vp_ValidateEntry As Boolean, _
    'vp_IsApplyOn As Boolean, _
    'vp_KeyIDCount As Int16, _
    'vp_AddOn As Boolean, _
    'vp_DiscPriceChg As Boolean

    ''' <summary>
    ''' Decimal starts at 0 and keeps base-10 values exactly. Adding 0.10 ten times gives exactly
    ''' 1.00, where a Double sum drifts, which keeps money totals stable across repeated additions.
    ''' </summary>
    Dim vp_6252Amt As Decimal

    ''' <summary>
    ''' If these hold the result of DataSet.Clone, they carry the tables, columns and constraints
    ''' but no rows. A DataSet made with Copy also carries the rows with their RowState. Either way,
    ''' later edits to the source data set do not reach these objects.
    ''' </summary>
    Private m_DataSetClone1 As DataSet
    Private m_DataSetClone2 As DataSet
    Private m_DataSetClone3 As DataSet

End Class
