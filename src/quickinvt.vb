<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class QuickInvt
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents m_SaveAtApply As System.Windows.Forms.CheckBox
    Friend WithEvents m_RightLimitChr As System.Windows.Forms.TextBox
    Friend WithEvents m_LeftLimitChr As System.Windows.Forms.TextBox
    Friend WithEvents C_popcodeTextBox As System.Windows.Forms.TextBox



    ''' <summary>
    ''' This and the clones below are untyped System.Data.DataSet. Their tables and columns are
    ''' reached by name strings rather than typed properties, so a misspelled name fails only at run
    ''' time.
    ''' </summary>
    Dim InventoryClone As System.Data.DataSet

    ''' <summary>
    ''' Both are untyped DataSet fields and are Nothing until assigned, so using one before that
    ''' throws a NullReferenceException.
    ''' </summary>
    Dim m_DataSetClone1, m_DataSetClone2 As System.Data.DataSet
End Class
