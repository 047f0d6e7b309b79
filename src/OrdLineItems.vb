<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class OrdLineItems
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents ItemC_qty5TextBox As System.Windows.Forms.TextBox
    Friend WithEvents ItemC_wasteTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ItemC_colorTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ItemC_typeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ItemC_warehouseTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ItemC_mcrabbetTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ItemC_mcheightTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ItemC_mcwidthTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ItemC_nonstockCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents ItemC_iwidthTextBox As System.Windows.Forms.TextBox
    ''' <summary>
    ''' A Windows Forms Timer raises Tick on the UI thread and only while Enabled is True. A Tick
    ''' handler can therefore touch these controls directly, but a slow handler freezes the form for
    ''' as long as it runs.
    ''' </summary>
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    ''' <summary>
    ''' LinkLabels raise LinkClicked when their link text is clicked. Link-specific handling for
    ''' m_SubChargeLink and m_BackToTopLink hangs off that event.
    ''' </summary>
    Friend WithEvents m_SubChargeLink As System.Windows.Forms.LinkLabel
    Friend WithEvents m_TypeSaleLabel As System.Windows.Forms.Label
    Friend WithEvents ItemC_locationTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents m_BackToTopLink As System.Windows.Forms.LinkLabel
    Friend WithEvents ItemC_popcodeTextBox As System.Windows.Forms.TextBox

    ''' <summary>
    ''' Message icon codes as Main.p_GetOkOnly reads v_MsgIcon.
    ''' </summary>
    Private NotInheritable Class ygMessageBox
        Public Enum enumIcon
            exclamation = 3
        End Enum
    End Class

End Class
