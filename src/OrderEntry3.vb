Imports Microsoft.Reporting.WinForms
Imports System.Drawing.Printing

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class OrderEntry3
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents DataGridViewTextBoxColumn39 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn40 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn41 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn45 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn46 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn2 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn47 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn48 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn3 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn50 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents m_SelCC_Link As System.Windows.Forms.LinkLabel
    Friend WithEvents m_DefaultRoutesCmd As System.Windows.Forms.Button
    ''' <summary>
    ''' WarehouseTableAdapter is part of SystemDataSet alongside the Terms and LookUp adapters, so
    ''' refilling one of those tables does not clear the others.
    ''' </summary>
    Friend WithEvents WarehouseBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents WarehouseTableAdapter As EvmeRel.SystemDataSetTableAdapters.WarehouseTableAdapter
    Friend WithEvents m_BackToTopLink As System.Windows.Forms.LinkLabel

    'Dim vp_LastPeriodDate As Date


    Dim vp_PostShipment As Boolean ''tells me if a shipment routine has been clicked
    Dim vp_PostShipment2 As Boolean 'tells me if a shipment routine has been clicked
    Dim vp_UpdTotals As Boolean
    Dim vp_InputHasChg As Boolean 'tells me if changes have been made to the form
    Dim vp_InputHasChg2 As Boolean 'tells me if changes have been made to the form
    Dim vp_AllowSaveAll As Boolean 'tells me if SaveAll tasks have been completed
    Dim vp_ValidateEntry As Boolean 'validates that a selection from a list has been made
    Dim vp_IsApplyOn As Boolean 'verifies that an edit was made on current form

    'Dim vp_LastMTuInches As String
    'Dim vp_LastUSuInches2 As String
    'Dim vp_LastMTuInches2 As String

    'Dim vp_LastConfirmDte As Date


    ''' <summary>
    ''' Typed as a plain DataSet, so its tables and columns are reached by name strings, and a
    ''' misspelled name fails only at run time. A DataSet made by Clone has the schema but no rows;
    ''' one made by Copy has the rows too.
    ''' </summary>
    Dim OrdersDataSetClone As DataSet

    ''' <summary>
    ''' Further untyped DataSet holders that follow the same rules as OrdersDataSetClone. As fields,
    ''' they keep their tables, and the memory those tables use, until they are replaced or the form
    ''' is disposed.
    ''' </summary>
    Dim m_DataSetClone1 As DataSet
    Dim m_DataSetClone2 As DataSet
    Dim m_DataSetClone3 As DataSet

End Class
