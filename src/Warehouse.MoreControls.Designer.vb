Partial Class Warehouse
    Inherits System.Windows.Forms.Form

    Friend WithEvents C_shcounteraTextBox As TextBox
    Friend WithEvents C_vdcounterTextBox As TextBox
    Friend WithEvents C_vdcounteraTextBox As TextBox
    Friend WithEvents C_selnameTextBox As TextBox
    Friend WithEvents C_prtshiplabCheckBox As CheckBox
    Friend WithEvents RectangleShape2 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents C_managerTextBox As TextBox
    Friend WithEvents C_prtchoplabCheckBox As CheckBox
    Friend WithEvents C_defrouteCheckBox As CheckBox
    Friend WithEvents C_sortlocCheckBox As CheckBox
    Friend WithEvents C_addcustCheckBox As CheckBox
    Friend WithEvents C_addvendCheckBox As CheckBox
    Friend WithEvents C_hotnotesCheckBox As CheckBox
    Friend WithEvents C_locfor5CheckBox As CheckBox
    Friend WithEvents C_hidecardCheckBox As CheckBox
    Friend WithEvents C_bestdiscCheckBox As CheckBox
    Friend WithEvents RectangleShape3 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents C_sttaxTextBox As TextBox
    Friend WithEvents C_cttaxTextBox As TextBox
    Friend WithEvents C_cytaxTextBox As TextBox
    Friend WithEvents C_curtprdTextBox As TextBox
    Friend WithEvents C_wostyleComboBox As ComboBox
    Friend WithEvents SelOptionsSourceWO As BindingSource
    Friend WithEvents SelOptionsTableAdapter As SystemDataSetTableAdapters.SelOptionsTableAdapter
    Friend WithEvents C_manemailTextBox As TextBox
    Friend WithEvents C_ivstyleComboBox As ComboBox
    Friend WithEvents C_rtstyleComboBox As ComboBox
    Friend WithEvents C_rtcopyTextBox As TextBox
    Friend WithEvents C_ivcopyTextBox As TextBox
    Friend WithEvents C_wocopyTextBox As TextBox
    Friend WithEvents C_woextraCheckBox As CheckBox
    Friend WithEvents C_wocopykitTextBox As TextBox
    Friend WithEvents C_ivcopykitTextBox As TextBox
    Friend WithEvents C_kitextraCheckBox As CheckBox
    Friend WithEvents RectangleShape5 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape4 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents C_msg01TextBox As TextBox
    Friend WithEvents C_msg02TextBox As TextBox
    Friend WithEvents C_msg03TextBox As TextBox
    Friend WithEvents C_msg04TextBox As TextBox
    Friend WithEvents C_msg05TextBox As TextBox
    Friend WithEvents C_msg06TextBox As TextBox
End Class
