Imports System.ComponentModel
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class ShipOrders
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents BillingC_addr3TextBox As System.Windows.Forms.TextBox
    Friend WithEvents BillingC_addr2TextBox As System.Windows.Forms.TextBox
    Friend WithEvents BillingC_addr1TextBox As System.Windows.Forms.TextBox
    Friend WithEvents BillingC_companyTextBox As System.Windows.Forms.TextBox
    ''' <summary>
    ''' LinkLabels raise LinkClicked, with the clicked link in its arguments, in addition to Click.
    ''' Handlers may use either event.
    ''' </summary>
    Friend WithEvents m_SelCC_Link As System.Windows.Forms.LinkLabel
    Friend WithEvents m_DefaultRoutesCmd As System.Windows.Forms.Button
    Friend WithEvents LinkShipLabels As System.Windows.Forms.LinkLabel
    Friend WithEvents m_ChgShipToLink As System.Windows.Forms.LinkLabel
    Friend WithEvents m_ManShipToLink As System.Windows.Forms.LinkLabel
    Friend WithEvents m_ShipToAddr4 As System.Windows.Forms.TextBox
    Friend WithEvents m_ShipToAddr3 As System.Windows.Forms.TextBox
    Friend WithEvents m_ShipToAddr2 As System.Windows.Forms.TextBox
    Friend WithEvents m_ShipToAddr1 As System.Windows.Forms.TextBox
    Friend WithEvents PoShipToBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents PoShipToTableAdapter As InventoryDataSetTableAdapters.poShipToTableAdapter
    Friend WithEvents m_DeltShipToLink As System.Windows.Forms.LinkLabel
    Friend WithEvents DataGridViewTextBoxColumn13 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn19 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn20 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn22 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn23 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn33 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn39 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn40 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn41 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn45 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn46 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn2 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn47 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn14 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn3 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn15 As System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' PaymentBindingSource and PaymentTableAdapter belong to OrdersDataSet, so
    ''' TableAdapterManagerOrds also covers payment rows if the manager is given this adapter.
    ''' </summary>
    Friend WithEvents ItemC_misc05TextBox As System.Windows.Forms.TextBox
    Friend WithEvents PaymentBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents PaymentTableAdapter As OrdersDataSetTableAdapters.PaymentTableAdapter

    '*** T H R E A D I N G   V A R I A B L E S
    '***************************************************************
    Private m_DataSetClone1 As System.Data.DataSet
    ''' <summary>
    ''' Two declarations share this line, joined by the ':' statement separator, so m_DataSetClone3
    ''' is easy to miss. DataSet fields hold references: assigning one to another shares a single
    ''' object rather than copying it. DataSet.Clone copies the schema without rows, and Copy copies
    ''' both.
    ''' </summary>
    Private m_DataSetClone2 As System.Data.DataSet                                              : Private m_DataSetClone3 As System.Data.DataSet
    '***************************************************************

End Class
