Imports System.ComponentModel
Imports System.Data.OleDb
Imports System.Data.Odbc
Imports System.Timers

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class OrdItemSubKit
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents DataGridViewTextBoxColumn17 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents c_typesale As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' Label1 keeps the designer's default name.
    ''' </summary>
    Friend WithEvents Label1 As System.Windows.Forms.Label

    ' do not use m_DataSet - this is set to DataSetClone in DataMgr Class
    Private m_DataSetClone1 As DataSet ' used when fetching from the DB
    ''' <summary>
    ''' The clones are typed as the base DataSet, not as one of the typed DataSets above, so any of
    ''' those, or an untyped DataSet, can be assigned to them.
    ''' </summary>
    Private m_DataSetClone2 As DataSet ' used when fetching from the DB
    Private m_DataSetClone3 As DataSet ' used when fetching from the DB

End Class
