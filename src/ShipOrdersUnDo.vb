Imports System.Data
Imports System.Data.OleDb
Imports System.Data.SqlClient
Imports System.Threading
Imports System.ComponentModel
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class ShipOrdersUnDo
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents C_convquoteCheckBox As CheckBox
    Friend WithEvents LookUp2BindingSource As BindingSource
    Friend WithEvents LookUp2TableAdapter As SystemDataSetTableAdapters.LookUp2TableAdapter
    Friend WithEvents PoShipToBindingSource As BindingSource
    Friend WithEvents PoShipToTableAdapter As InventoryDataSetTableAdapters.poShipToTableAdapter
    Friend WithEvents ItemC_keyidTextBox As TextBox
    Friend WithEvents ItemC_alocTextBox As TextBox
    Friend WithEvents ItemC_onhandTextBox As TextBox
    Friend WithEvents ItemC_wasteTextBox As TextBox

    ''' <summary>
    ''' These DataSet fields start as Nothing and stay so until assigned. Any member access before
    ''' then throws NullReferenceException.
    ''' </summary>
    Private m_DataSetClone1 As DataSet
    Private m_DataSetClone2 As DataSet
    Private m_DataSetClone3 As DataSet
End Class
