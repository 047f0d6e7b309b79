<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class PriceChg
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Every WithEvents field is still Nothing until InitializeComponent has built and wired the
    ''' controls. Any code added to this constructor that touches controls, binding sources or
    ''' adapters must therefore come after that call.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block makes the base Form disposal run even if disposing the component
        ' container throws. Window handles and child controls are released either way.
        Try
            ' components stays Nothing when the form hosts no designer components that need a
            ' container. On the finalizer path disposing is False, so managed objects are left
            ' alone there.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents DataGridViewTextBoxColumn51 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn52 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn53 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn54 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn55 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn56 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn59 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn62 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn65 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn44 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn45 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents RectangleShape2 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents LoadDataThread1 As LoadDataThread
    Friend WithEvents m_001ItemsTextBox As System.Windows.Forms.TextBox

    ''' <summary>
    ''' Dim at class level declares Private fields. These state flags are reachable from every
    ''' partial part of PriceChg but not from other forms, and each new form instance starts with
    ''' the values given here.
    ''' </summary>
    Dim vp_AllowSaveAll As Boolean = False
    Dim vp_ValidateEntry As Boolean = False
    Dim vp_IsApplyOn As Boolean = False
    Dim vp_IsTabActive As Boolean = True
    Dim vp_IsTabLoading As Boolean = True
    ''' <summary>
    ''' Starting at -1 rather than 0 keeps zero free as a genuine count. As a Short it holds at most
    ''' 32767; under Visual Basic's default checked integer arithmetic, going past that raises an
    ''' OverflowException rather than wrapping.
    ''' </summary>
    Dim vp_KeyIDCount As Short = -1
    Dim vp_InputHasChg As Boolean = False
    Dim vp_AddingNewItem As Boolean = False
    Dim vp_HasInvtChg As Boolean = False
    ''' <summary>
    ''' Starts as a three-character string. Any code that reads it by character position depends on
    ''' that length being kept whenever it is reassigned.
    ''' </summary>
    Dim vp_WhatCmdOn As String = "TFF"
    Dim vp_HasUpdatedInvt As Boolean = False
    ''' <summary>
    ''' Visual Basic array declarations give the upper bound, not the size. This array therefore
    ''' holds 201 entries indexed 0 to 200, each Nothing until assigned, and writing index 201
    ''' throws IndexOutOfRangeException.
    ''' </summary>
    Dim vp_DeletedCodes(200) As String
    ''' <summary>
    ''' Decimal stores base-ten amounts such as 0.10 exactly. Price arithmetic on these three values
    ''' avoids the binary rounding drift that Double would add, and all three start at zero.
    ''' </summary>
    Dim vp_GlobalRate As Decimal = 0
    Dim vp_GlobalValue As Decimal = 0
    Dim vp_GlobalReturn As Decimal = 0
    Dim vp_HasInvtUpdated As Boolean = False
    Dim vp_IsMoreWarehouse As Boolean = False
    ''' <summary>
    ''' Declared without New, so the field is Nothing until a DataSet is assigned, as is
    ''' m_DataSetClone1 below. Touching either one earlier throws NullReferenceException.
    ''' </summary>
    Dim InventoryDataSetClone As DataSet
    Dim vp_CurtItem As String = ""

    Dim m_DataTablesUpd As String = "123456789012TL"
    ''' <summary>
    ''' A DataSet assigned here is an independent object. Rows placed in it are not seen by the
    ''' bound controls unless a binding source is pointed at it.
    ''' </summary>
    Dim m_DataSetClone1 As DataSet
End Class
