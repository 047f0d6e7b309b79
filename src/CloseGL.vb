<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class CloseGL
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn21 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn1 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents C_lstclyearTextBox As System.Windows.Forms.TextBox
    ''' <summary>
    ''' A BindingNavigator moves the Position of the BindingSource it is given, and every control
    ''' bound to that source follows the current row.
    ''' </summary>
    Friend WithEvents BaseBindingNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorCountItem As System.Windows.Forms.ToolStripLabel
    Friend WithEvents CmdMoveFirstRec As System.Windows.Forms.ToolStripButton
    Friend WithEvents CmdMovePrvRec As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BindingNavigatorSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents CmdMoveNextRec As System.Windows.Forms.ToolStripButton
    Friend WithEvents CmdMoveLastRec As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents CmdSaveAll As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    ''' <summary>
    ''' CmdRefresh is a ToolStripLabel rather than a ToolStripButton. Any ToolStripItem still raises
    ''' Click, so it can serve as a command.
    ''' </summary>
    Friend WithEvents CmdRefresh As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents CmdClsPeriod As System.Windows.Forms.Button
    Friend WithEvents CmdClsYear As System.Windows.Forms.Button
    Friend WithEvents UsersBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents UsersTableAdapter As EvmeRel.SystemDataSetTableAdapters.UsersTableAdapter
    ''' <summary>
    ''' The Invoice, Payment, Master and Distribution adapters come from this dataset's generated
    ''' namespace. TableAdapterManagerInv commits only this dataset's changes.
    ''' </summary>
    Friend WithEvents OrdersDataSet As EvmeRel.OrdersDataSet
    Friend WithEvents InvoiceBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents InvoiceTableAdapter As EvmeRel.OrdersDataSetTableAdapters.InvoiceTableAdapter
    Friend WithEvents TableAdapterManagerInv As EvmeRel.OrdersDataSetTableAdapters.TableAdapterManager
    Friend WithEvents TermsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TermsTableAdapter As EvmeRel.SystemDataSetTableAdapters.TermsTableAdapter
    ''' <summary>
    ''' The History, Billing and PrdBalFwd adapters come from this dataset's generated namespace.
    ''' TableAdapterManagerCust commits only this dataset's changes.
    ''' </summary>
    Friend WithEvents CustomerDataSet As EvmeRel.CustomerDataSet
    Friend WithEvents HistoryBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents HistoryTableAdapter As EvmeRel.CustomerDataSetTableAdapters.HistoryTableAdapter
    Friend WithEvents TableAdapterManagerCust As EvmeRel.CustomerDataSetTableAdapters.TableAdapterManager
    Friend WithEvents BillingBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents BillingTableAdapter As EvmeRel.CustomerDataSetTableAdapters.BillingTableAdapter
    Friend WithEvents PaymentBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents PaymentTableAdapter As EvmeRel.OrdersDataSetTableAdapters.PaymentTableAdapter
    Friend WithEvents InvC_invnoTextBox As System.Windows.Forms.TextBox
    Friend WithEvents HistoryC_keyidTextBox As System.Windows.Forms.TextBox
    ''' <summary>
    ''' The Inventory and Vendor adapters come from this dataset's generated namespace.
    ''' TableAdapterManagerInvt commits only this dataset's changes.
    ''' </summary>
    Friend WithEvents InventoryDataSet As EvmeRel.InventoryDataSet
    Friend WithEvents InventoryBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents InventoryTableAdapter As EvmeRel.InventoryDataSetTableAdapters.InventoryTableAdapter
    Friend WithEvents TableAdapterManagerInvt As EvmeRel.InventoryDataSetTableAdapters.TableAdapterManager
    Friend WithEvents VendorTableAdapter As EvmeRel.InventoryDataSetTableAdapters.VendorTableAdapter
    Friend WithEvents VendorBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents LoadDataThread1 As LoadDataThread
    ''' <summary>
    ''' A System.Windows.Forms.Timer raises Tick through the UI thread's message loop. Its handler
    ''' can therefore touch controls directly, but Tick does not fire while that thread is busy in a
    ''' long-running method.
    ''' </summary>
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents BusStatusBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents BusStatusTableAdapter As EvmeRel.GeneralDataSetTableAdapters.BusStatusTableAdapter
    Friend WithEvents LookUp2BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents LookUp2TableAdapter As EvmeRel.SystemDataSetTableAdapters.LookUp2TableAdapter
    Friend WithEvents MasterBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents MasterTableAdapter As EvmeRel.OrdersDataSetTableAdapters.MasterTableAdapter
    Friend WithEvents PrdBalFwdBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents PrdBalFwdTableAdapter As EvmeRel.CustomerDataSetTableAdapters.PrdBalFwdTableAdapter
    Friend WithEvents PrdBalC_keyidTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DistributionBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DistributionTableAdapter As EvmeRel.OrdersDataSetTableAdapters.DistributionTableAdapter

    ''' <summary>
    ''' The field's type is the untyped DataSet, so its tables and columns are reached by name at
    ''' run time rather than through typed properties. It stays Nothing until assigned.
    ''' </summary>
    Dim OrdersDataSetClone As DataSet

    ''' <summary>
    ''' These three dataset fields are Private and stay Nothing until assigned. Reading Tables
    ''' through one before it is assigned throws NullReferenceException.
    ''' </summary>
    Private m_DataSetClone1 As System.Data.DataSet
    Private m_DataSetClone2 As System.Data.DataSet
    Private m_DataSetClone3 As System.Data.DataSet

End Class
