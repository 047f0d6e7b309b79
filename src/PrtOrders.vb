Imports System.ComponentModel
Imports System.Data.SqlClient

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class PrtOrders
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Try/Finally makes sure the base form is still disposed if disposing the component
        ' container throws.
        Try
            ' Components are disposed only on an explicit Dispose call (disposing is True), not
            ' during finalization, and only when the container exists.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Base disposal releases the window handle and child controls, so it runs last, after
            ' the owned components.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents TableAdapterManagerOrds As OrdersDataSetTableAdapters.TableAdapterManager
    Friend WithEvents MasterTableAdapter As OrdersDataSetTableAdapters.MasterTableAdapter
    Friend WithEvents MasterBindingSource As BindingSource
    Friend WithEvents m_Company As TextBox
    Friend WithEvents m_BillEmail As TextBox
    Friend WithEvents m_ShipEmail As TextBox
    Friend WithEvents m_Working As Label
    Friend WithEvents DetailsBindingSource As BindingSource
    Friend WithEvents DetailsTableAdapter As OrdersDataSetTableAdapters.DetailsTableAdapter
    Friend WithEvents PrintBatchBindingSource As BindingSource
    Friend WithEvents PrintBatchTableAdapter As OrdersDataSetTableAdapters.PrintBatchTableAdapter
    Friend WithEvents m_EmailInvMsg As Label
    Friend WithEvents SystemDataSet As SystemDataSet
    Friend WithEvents WarehouseBindingSource As BindingSource
    Friend WithEvents WarehouseTableAdapter As SystemDataSetTableAdapters.WarehouseTableAdapter
    Friend WithEvents TableAdapterManagerSys As SystemDataSetTableAdapters.TableAdapterManager
    Friend WithEvents GeneralDataSet As GeneralDataSet
    Friend WithEvents GLsystemBindingSource As BindingSource
    Friend WithEvents GLsystemTableAdapter As GeneralDataSetTableAdapters.GLsystemTableAdapter
    Friend WithEvents TableAdapterManager3 As GeneralDataSetTableAdapters.TableAdapterManager
    Friend WithEvents m_PrtAutoMateCheckBox As CheckBox
    Friend WithEvents C_keyidTextBox As TextBox
    Friend WithEvents DetailKitBindingSource As BindingSource
    Friend WithEvents DetailKitTableAdapter As OrdersDataSetTableAdapters.DetailKitTableAdapter
    Friend WithEvents InventoryDataSet As InventoryDataSet
    Friend WithEvents PoShipToBindingSource As BindingSource
    Friend WithEvents PoShipToTableAdapter As InventoryDataSetTableAdapters.poShipToTableAdapter
    Friend WithEvents TableAdapterManagerInvt As InventoryDataSetTableAdapters.TableAdapterManager

    ''' <summary>
    ''' The string fields start as empty strings rather than Nothing, so code can concatenate or
    ''' compare them before they are assigned without a null check.
    ''' </summary>
    Dim vp_SendTo As String = ""
    Dim vp_Sendcc As String = ""
    Dim vp_SendBcc As String = ""
    Dim vp_OrdType As String = ""
    Dim vp_OrdHeader As String = ""
    Dim vp_OrderNo As String = ""
    Dim vp_AddOn As String = ""
    ''' <summary>
    ''' NoAry(0) has an upper bound of 0, so it holds one element, not none. Holding more needs a
    ''' ReDim.
    ''' </summary>
    Dim NoAry(0) As Object
    Dim vp_CustNo As String = ""
    Dim vp_ShipNo As String = ""
    Dim vp_Company As String = ""
    Dim vp_AllowCmds As Boolean = False
    Dim vp_Subject As String = ""
    Dim vp_Attachment As String = ""
    Dim vp_IsChops As Boolean = False
    ''' <summary>
    ''' vp_WhatTypePrt starts as "S" and vp_IsZebra1 as True, and these stay in effect until other
    ''' code changes them.
    ''' </summary>
    Dim vp_WhatTypePrt As String = "S"
    Dim vp_IsZebra1 As Boolean = True
    Dim vp_AutoMatePrt As Boolean = False
    ''' <summary>
    ''' OrdersDataSetClone is only declared here and stays Nothing until it is assigned.
    ''' </summary>
    Dim OrdersDataSetClone As DataSet

    ''' <summary>
    ''' InitializeComponent must run first so every control and data component declared above exists
    ''' before any event handler uses it.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Index of the print-chop-labels option in v_cWareHouseOpt.
    ''' </summary>
    Private Enum e_cWareHouse
        c_Trac = 3
    End Enum

    ''' <summary>
    ''' Information icon code as Main.p_GetOkOnly reads v_MsgIcon.
    ''' </summary>
    Private Enum e_msgIcon
        e_vbInformation = 4
    End Enum

End Class
