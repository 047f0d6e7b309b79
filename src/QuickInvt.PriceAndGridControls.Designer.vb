Partial Class QuickInvt
    Inherits System.Windows.Forms.Form

    Friend WithEvents C_altdisc3CheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents C_activeCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents C_altdisc2CheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents C_altdisc1CheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents C_altqty4TextBox As System.Windows.Forms.TextBox
    Friend WithEvents C_altqty3TextBox As System.Windows.Forms.TextBox
    Friend WithEvents C_altqty2TextBox As System.Windows.Forms.TextBox
    Friend WithEvents C_altqty1TextBox As System.Windows.Forms.TextBox
    Friend WithEvents C_altuom3ComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents C_altuom2ComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents C_altuom1ComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents C_uomComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents C_altprice4TextBox As System.Windows.Forms.TextBox
    Friend WithEvents C_altprice3TextBox As System.Windows.Forms.TextBox
    Friend WithEvents C_altprice2TextBox As System.Windows.Forms.TextBox
    Friend WithEvents C_altprice1TextBox As System.Windows.Forms.TextBox
    Friend WithEvents C_price5TextBox As System.Windows.Forms.TextBox
    Friend WithEvents C_price4TextBox As System.Windows.Forms.TextBox
    Friend WithEvents C_price3TextBox As System.Windows.Forms.TextBox
    Friend WithEvents C_price2TextBox As System.Windows.Forms.TextBox
    Friend WithEvents C_price1TextBox As System.Windows.Forms.TextBox
    Friend WithEvents InventoryDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn20 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn19 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C_costTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CmdForward As System.Windows.Forms.Button
    Friend WithEvents CmdBack As System.Windows.Forms.Button
    Friend WithEvents CmdResetAloc As System.Windows.Forms.Button
    Friend WithEvents m_AdjustmentOnlyCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents m_SortKeyIDCatalog As System.Windows.Forms.CheckBox
    Friend WithEvents m_SortKeyIDVendNo As System.Windows.Forms.CheckBox
    Friend WithEvents m_VendNoRadio As System.Windows.Forms.RadioButton
End Class
