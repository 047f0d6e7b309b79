<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class PoOrderEntry
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents DataGridViewTextBoxColumn19 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn20 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn21 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn22 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn23 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CmdCancelItem As System.Windows.Forms.Button
    Friend WithEvents m_LoadTypeHeader As System.Windows.Forms.Label
    Friend WithEvents C_inhouseCheckBox As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' A LinkLabel raises LinkClicked for clicks on its link text. A handler must use that event,
    ''' since Click also fires for the non-link area.
    ''' </summary>
    Friend WithEvents m_EditShipToLink As System.Windows.Forms.LinkLabel
    Friend WithEvents Label67 As System.Windows.Forms.Label
    Friend WithEvents Label68 As System.Windows.Forms.Label

    ''' <summary>
    ''' An untyped DataSet has no typed table or column properties. Tables("name") returns Nothing
    ''' for a name it lacks, so a misspelled name fails later with NullReferenceException.
    ''' </summary>
    Private InventoryDataSetClone As DataSet
    ''' <summary>
    ''' A DataRow belongs to one DataTable. Copying rows between these DataSets and the bound ones
    ''' needs ImportRow or LoadDataRow, since adding a row already owned by another table throws
    ''' ArgumentException.
    ''' </summary>
    Private m_DataSetClone1 As DataSet
    Private m_DataSetClone2 As DataSet
    Private m_DataSetClone3 As DataSet

End Class
