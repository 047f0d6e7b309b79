Partial Class Inventory
    Inherits System.Windows.Forms.Form

    Friend WithEvents SystemDataSet As SystemDataSet
    Friend WithEvents SelOptionsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents SelOptionsTableAdapter As SystemDataSetTableAdapters.SelOptionsTableAdapter
    Friend WithEvents C_iwidthComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents SelOptionsBindingSourceWidth As System.Windows.Forms.BindingSource
    Friend WithEvents C_typeComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents SelOptionsBindingSourceType As System.Windows.Forms.BindingSource
    Friend WithEvents C_locationTextBox As System.Windows.Forms.TextBox
    Friend WithEvents C_taxableCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents C_nonstockCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents C_type2TextBox As System.Windows.Forms.TextBox
    Friend WithEvents RectangleShape2 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents C_catalogTextBox As System.Windows.Forms.TextBox
    Friend WithEvents C_vendnoTextBox As System.Windows.Forms.TextBox
    Friend WithEvents C_vpartnoTextBox As System.Windows.Forms.TextBox
    Friend WithEvents C_auxitemnoTextBox As System.Windows.Forms.TextBox
    Friend WithEvents C_price2TextBox As System.Windows.Forms.TextBox
    Friend WithEvents C_price1TextBox As System.Windows.Forms.TextBox
    Friend WithEvents C_price4TextBox As System.Windows.Forms.TextBox
    Friend WithEvents C_price3TextBox As System.Windows.Forms.TextBox
    Friend WithEvents C_price5TextBox As System.Windows.Forms.TextBox
    Friend WithEvents C_altprice1TextBox As System.Windows.Forms.TextBox
    Friend WithEvents C_altprice3TextBox As System.Windows.Forms.TextBox
    Friend WithEvents C_altprice2TextBox As System.Windows.Forms.TextBox
    Friend WithEvents C_altprice4TextBox As System.Windows.Forms.TextBox
    Friend WithEvents C_uomComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents LookUp1BindingSourceUOM As System.Windows.Forms.BindingSource
    Friend WithEvents LookUp1TableAdapter As SystemDataSetTableAdapters.LookUp1TableAdapter
    Friend WithEvents C_altuom1ComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents C_altuom2ComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents C_altuom3ComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents C_altqty1TextBox As System.Windows.Forms.TextBox
    Friend WithEvents C_altqty4TextBox As System.Windows.Forms.TextBox
    Friend WithEvents C_altqty3TextBox As System.Windows.Forms.TextBox
    Friend WithEvents C_altqty2TextBox As System.Windows.Forms.TextBox
End Class
