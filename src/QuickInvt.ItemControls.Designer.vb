Imports System.Windows.Forms

Partial Class QuickInvt
    Inherits System.Windows.Forms.Form

    Friend WithEvents LookUp1BindingSourceUOMpo As System.Windows.Forms.BindingSource
    Friend WithEvents LoadDataThread1 As LoadDataThread
    Friend WithEvents C_frmtypeComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents CmdPaste As System.Windows.Forms.Button
    Friend WithEvents C_colorComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents C_altitemsTextBox As System.Windows.Forms.TextBox
    Friend WithEvents C_auxitemnoTextBox As System.Windows.Forms.TextBox
    Friend WithEvents C_vpartnoTextBox As System.Windows.Forms.TextBox
    Friend WithEvents C_catalogTextBox As System.Windows.Forms.TextBox
    Friend WithEvents C_vendnoTextBox As System.Windows.Forms.TextBox
    Friend WithEvents C_type2TextBox As System.Windows.Forms.TextBox
    Friend WithEvents C_nonstockCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents C_taxableCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents C_locationTextBox As System.Windows.Forms.TextBox
    Friend WithEvents C_typeComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents C_iwidthComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents C_classComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents C_descripTextBox As System.Windows.Forms.TextBox
    Friend WithEvents C_itemnoTextBox As System.Windows.Forms.TextBox
    Friend WithEvents C_dteupdatedTextbox As System.Windows.Forms.TextBox
    Friend WithEvents C_dteaddedTextBox As System.Windows.Forms.TextBox
    Friend WithEvents C_discontinuedCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents C_avgboxTextBox As System.Windows.Forms.TextBox
    Friend WithEvents C_webimageTextBox As System.Windows.Forms.TextBox
    Friend WithEvents C_webtypeComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents C_websiteCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents C_wasteTextBox As System.Windows.Forms.TextBox
    Friend WithEvents C_dteprcchgTextBox As System.Windows.Forms.TextBox
    Friend WithEvents m_dtepoetaTextBox As System.Windows.Forms.TextBox
    Friend WithEvents m_pointlockCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents m_AvailableTextBox As System.Windows.Forms.TextBox
    Friend WithEvents m_alocTextBox As System.Windows.Forms.TextBox
    Friend WithEvents m_onhandTextBox As System.Windows.Forms.TextBox
    Friend WithEvents m_onorderTextBox As System.Windows.Forms.TextBox
    Friend WithEvents m_reorderTextBox As System.Windows.Forms.TextBox
    Friend WithEvents C_altdisc4CheckBox As System.Windows.Forms.CheckBox
End Class
