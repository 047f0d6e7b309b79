Partial Class OrdItemSubKit
    Inherits System.Windows.Forms.Form

    Friend WithEvents FormHeader As System.Windows.Forms.Label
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
    Friend WithEvents Timer1 As System.Windows.Forms.Timer

    Friend WithEvents OrdersDataSet As EvmeRel.OrdersDataSet
    Friend WithEvents TableAdapterManagerOrds As EvmeRel.OrdersDataSetTableAdapters.TableAdapterManager
    Friend WithEvents m_CompanyTextBox As System.Windows.Forms.TextBox
    Friend WithEvents m_InvNoTextBox As System.Windows.Forms.TextBox
    Friend WithEvents m_TotSaleTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DetailKitDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents ShipC_subtotalTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ShipC_totpriceTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ShipC_funitpriceTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ShipC_runitpriceTextBox As System.Windows.Forms.TextBox
    Friend WithEvents InventoryDataSet As EvmeRel.InventoryDataSet
    Friend WithEvents InventoryBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents InventoryTableAdapter As EvmeRel.InventoryDataSetTableAdapters.InventoryTableAdapter
    Friend WithEvents TableAdapterManagerInvt As EvmeRel.InventoryDataSetTableAdapters.TableAdapterManager
    Friend WithEvents CustomerDataSet As EvmeRel.CustomerDataSet
    Friend WithEvents BillingBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents BillingTableAdapter As EvmeRel.CustomerDataSetTableAdapters.BillingTableAdapter
    Friend WithEvents TableAdapterManagerCust As EvmeRel.CustomerDataSetTableAdapters.TableAdapterManager
    Friend WithEvents ShipToTableAdapter As EvmeRel.CustomerDataSetTableAdapters.ShipToTableAdapter
    Friend WithEvents ShipToBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DetailC_keyidTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DetailC_invtkeyidTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DetailC_invnoTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DetailC_dteshipTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DetailC_aloc3TextBox As System.Windows.Forms.TextBox
    Friend WithEvents DetailC_costTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DetailC_taxableTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DetailC_statcodeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DetailKitBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DetailKitTableAdapter As EvmeRel.OrdersDataSetTableAdapters.DetailKitTableAdapter
    Friend WithEvents DetailC_warehouseTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DetailC_itemnoTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DetailC_descripTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DetailC_qtyordTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DetailC_chopsizeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DetailC_footage2TextBox As System.Windows.Forms.TextBox
    Friend WithEvents DetailC_uomTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DetailC_classTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DetailC_typeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DetailC_typesaleTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DetailC_comt1TextBox As System.Windows.Forms.TextBox
    Friend WithEvents DetailC_shipfromTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DetailC_qtyshipTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DetailC_qtybackTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DetailC_discid6TextBox As System.Windows.Forms.TextBox
    Friend WithEvents DetailC_aloc2TextBox As System.Windows.Forms.TextBox
    Friend WithEvents LoadDataThread1 As EvmeRel.LoadDataThread

End Class
