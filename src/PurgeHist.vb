#Region "Documentation"

#Region "Type / Purpose"
' -----------------------------------------------------------------------------
' Type : Code Behind (partial class)
' Form Name: PurgeHist
' Solution : Purchase Order Treking
'
' Purpose : Delete Completed Orders so data does not build up
' -----------------------------------------------------------------------------
#End Region

#End Region

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class PurgeHist
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents m_CheckDel11 As System.Windows.Forms.CheckBox
    Friend WithEvents m_CheckDel10 As System.Windows.Forms.CheckBox
    Friend WithEvents m_CheckDel9 As System.Windows.Forms.CheckBox
    Friend WithEvents m_CheckDel8 As System.Windows.Forms.CheckBox
    Friend WithEvents m_CheckDel7 As System.Windows.Forms.CheckBox
    Friend WithEvents m_CheckDel6 As System.Windows.Forms.CheckBox
    Friend WithEvents m_CheckDel5 As System.Windows.Forms.CheckBox
    Friend WithEvents m_CheckDel4 As System.Windows.Forms.CheckBox
    Friend WithEvents m_CheckDel3 As System.Windows.Forms.CheckBox
    Friend WithEvents m_CheckDel2 As System.Windows.Forms.CheckBox
    Friend WithEvents m_CheckDel1 As System.Windows.Forms.CheckBox
    Friend WithEvents Label25 As System.Windows.Forms.Label
    ''' <summary>
    ''' The picker's Value is a DateTime that carries a time of day as well as the date. Any
    ''' comparison against Value includes that time unless only its Date part is taken.
    ''' </summary>
    Friend WithEvents m_PurgeDateTimePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents ApDetailsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ApDetailsTableAdapter As EvmeRel.GeneralDataSetTableAdapters.apDetailsTableAdapter
    Friend WithEvents JournalBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents JournalTableAdapter As EvmeRel.GeneralDataSetTableAdapters.JournalTableAdapter
    Friend WithEvents TrackOrderBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TrackOrderTableAdapter As EvmeRel.GeneralDataSetTableAdapters.TrackOrderTableAdapter
    Friend WithEvents PoShipToBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents PoShipToTableAdapter As EvmeRel.InventoryDataSetTableAdapters.poShipToTableAdapter

#Region "Variables"

  ''' <summary>
  ''' These four fields are typed as the base DataSet, so they can hold any of the typed sets. Typed
  ''' tables and rows are reached only after a cast. If one is filled by DataSet.Clone it carries
  ''' schema only and no rows, while DataSet.Copy also copies the rows.
  ''' </summary>
  Private m_DataSetClone1 As DataSet
  Private m_DataSetClone2 As DataSet
  Private m_DataSetClone3 As DataSet
  Private m_DataSetClone4 As DataSet

#End Region

End Class
