Partial Class Payment
    Inherits System.Windows.Forms.Form

    Friend WithEvents C_zipTextBox As System.Windows.Forms.TextBox
    Friend WithEvents C_cityTextBox As System.Windows.Forms.TextBox
    Friend WithEvents C_addr4TextBox As System.Windows.Forms.TextBox
    Friend WithEvents C_addr3TextBox As System.Windows.Forms.TextBox
    Friend WithEvents C_addr2TextBox As System.Windows.Forms.TextBox
    Friend WithEvents C_addr1TextBox As System.Windows.Forms.TextBox
    Friend WithEvents C_companyTextBox As System.Windows.Forms.TextBox
    Friend WithEvents C_custnoTextBox As System.Windows.Forms.TextBox
    Friend WithEvents C_dteupdatedTextbox As System.Windows.Forms.TextBox
    Friend WithEvents C_dteaddedTextBox As System.Windows.Forms.TextBox
    Friend WithEvents SystemDataSet As EvmeRel.SystemDataSet
    Friend WithEvents TermsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TermsTableAdapter As EvmeRel.SystemDataSetTableAdapters.TermsTableAdapter
    Friend WithEvents ShapeContainer2 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents RectangleShape3 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape2 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape1 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape4 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents C_cbalanceTextBox As System.Windows.Forms.TextBox
    Friend WithEvents C_pbalanceTextBox As System.Windows.Forms.TextBox
    Friend WithEvents C_balanceTextBox As System.Windows.Forms.TextBox
    Friend WithEvents RectangleShape5 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents CmdRefresh As System.Windows.Forms.ToolStripButton
    Friend WithEvents C_selnameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator

    Friend WithEvents HistoryBindingSource As System.Windows.Forms.BindingSource

    Friend WithEvents HistoryTableAdapter As EvmeRel.CustomerDataSetTableAdapters.HistoryTableAdapter
    Friend WithEvents OrdersDataSet As EvmeRel.OrdersDataSet
    Friend WithEvents InvoiceBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents InvoiceTableAdapter As EvmeRel.OrdersDataSetTableAdapters.InvoiceTableAdapter
    Friend WithEvents TableAdapterManagerOrders As EvmeRel.OrdersDataSetTableAdapters.TableAdapterManager
    Friend WithEvents PaymentTableAdapter As EvmeRel.OrdersDataSetTableAdapters.PaymentTableAdapter
    Friend WithEvents PaymentBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DistributionTableAdapter As EvmeRel.OrdersDataSetTableAdapters.DistributionTableAdapter
    Friend WithEvents DistributionBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CmdNewBatch As System.Windows.Forms.Button
    Friend WithEvents CmdSchCrdCard As System.Windows.Forms.Button
    Friend WithEvents CashC_cardexpdteTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CashC_batchTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CashC_cardvcodeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CashC_cardnumberTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CashC_cardnameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CashC_useridTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CashC_arcodeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CashC_noteTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CashC_typeComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents CashC_amtpaidTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CashC_dtepaidDateTimePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents CashC_refnoTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CashC_warehouseTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CashC_cashidTextBox As System.Windows.Forms.TextBox
    Friend WithEvents SelOptionsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents SelOptionsTableAdapter As EvmeRel.SystemDataSetTableAdapters.SelOptionsTableAdapter
    Friend WithEvents ShapeContainer3 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
End Class
