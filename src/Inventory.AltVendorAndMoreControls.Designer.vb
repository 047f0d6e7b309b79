Partial Class Inventory
    Inherits System.Windows.Forms.Form

    Friend WithEvents C_eoqTextBox As System.Windows.Forms.TextBox
    Friend WithEvents m_MtlyAverageTextBox As System.Windows.Forms.TextBox
    Friend WithEvents m_AdjustNoteTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CmdReset As System.Windows.Forms.Button
    Friend WithEvents RectangleShape5 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents m_AvailableTextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents RectangleShape3 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents LookUp1BindingSourceUOM1 As System.Windows.Forms.BindingSource
    Friend WithEvents LookUp1BindingSourceUOM3 As System.Windows.Forms.BindingSource
    Friend WithEvents LookUp1BindingSourceUOM2 As System.Windows.Forms.BindingSource
    Friend WithEvents C_altvnd2TextBox As System.Windows.Forms.TextBox
    Friend WithEvents C_altvnd1TextBox As System.Windows.Forms.TextBox
    Friend WithEvents C_altvnd3TextBox As System.Windows.Forms.TextBox
    Friend WithEvents C_altvpn2TextBox As System.Windows.Forms.TextBox
    Friend WithEvents C_altvpn3TextBox As System.Windows.Forms.TextBox
    Friend WithEvents C_altvpn1TextBox As System.Windows.Forms.TextBox
    Friend WithEvents C_notesTextBox As System.Windows.Forms.TextBox
    Friend WithEvents C_altcost3TextBox As System.Windows.Forms.TextBox
    Friend WithEvents C_altcost2TextBox As System.Windows.Forms.TextBox
    Friend WithEvents C_altcost1TextBox As System.Windows.Forms.TextBox
    Friend WithEvents m_DefaultCost As System.Windows.Forms.TextBox
    Friend WithEvents m_DefaultVPN As System.Windows.Forms.TextBox
    Friend WithEvents m_DefultVendno As System.Windows.Forms.TextBox
    Friend WithEvents ShapeContainer5 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents RectangleShape6 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents C_frmtypeComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents SelOptionsBindingSourceMatrix As System.Windows.Forms.BindingSource
    Friend WithEvents DetailSalesTab As System.Windows.Forms.TabPage
    Friend WithEvents C_mcrabbetTextBox As System.Windows.Forms.TextBox
    Friend WithEvents C_mcheightTextBox As System.Windows.Forms.TextBox
    Friend WithEvents C_mcwidthTextBox As System.Windows.Forms.TextBox
    Friend WithEvents C_misc05TextBox As System.Windows.Forms.TextBox
    Friend WithEvents C_misc04TextBox As System.Windows.Forms.TextBox
    Friend WithEvents C_misc03TextBox As System.Windows.Forms.TextBox
    Friend WithEvents C_misc02TextBox As System.Windows.Forms.TextBox
    Friend WithEvents C_misc01TextBox As System.Windows.Forms.TextBox
    Friend WithEvents C_ml3TextBox As System.Windows.Forms.TextBox
    Friend WithEvents C_ml2TextBox As System.Windows.Forms.TextBox
    Friend WithEvents C_ml1TextBox As System.Windows.Forms.TextBox
End Class
