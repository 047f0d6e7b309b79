Imports System.Data.SqlClient
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class OrderUpdates
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The WithEvents fields below have no initializers, so they hold Nothing until
    ''' InitializeComponent assigns them; code that touches ProgressBar1 or any adapter must run
    ''' only after this constructor returns.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Try/Finally makes sure the base Form is disposed even if disposing the component
        ' container throws.
        Try
            ' The container is released only on an explicit Dispose (disposing True), not on the
            ' finalizer path, and the Nothing check covers a form that never created a container.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' The same flag is passed on so the base Form releases its own window handle and child
            ' controls.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents BillingBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents BillingTableAdapter As EvmeRel.CustomerDataSetTableAdapters.BillingTableAdapter
    Friend WithEvents DistributionBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DistributionTableAdapter As EvmeRel.OrdersDataSetTableAdapters.DistributionTableAdapter
    Friend WithEvents DetailsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DetailsTableAdapter As EvmeRel.OrdersDataSetTableAdapters.DetailsTableAdapter
    Friend WithEvents DetailKitBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DetailKitTableAdapter As EvmeRel.OrdersDataSetTableAdapters.DetailKitTableAdapter
    Friend WithEvents SelOptionsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents SelOptionsTableAdapter As EvmeRel.SystemDataSetTableAdapters.SelOptionsTableAdapter
    Friend WithEvents InventoryDataSet As EvmeRel.InventoryDataSet
    Friend WithEvents InventoryBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents InventoryTableAdapter As EvmeRel.InventoryDataSetTableAdapters.InventoryTableAdapter
    Friend WithEvents TableAdapterManagerInvt As EvmeRel.InventoryDataSetTableAdapters.TableAdapterManager
    Friend WithEvents PrintQueueBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents PrintQueueTableAdapter As EvmeRel.OrdersDataSetTableAdapters.PrintQueueTableAdapter
    Friend WithEvents MasterBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents MasterTableAdapter As EvmeRel.OrdersDataSetTableAdapters.MasterTableAdapter
    Friend WithEvents GenLedgerDataSet As EvmeRel.GenLedgerDataSet
    Friend WithEvents WebOrdersBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents WebOrdersTableAdapter As EvmeRel.GenLedgerDataSetTableAdapters.WebOrdersTableAdapter
    Friend WithEvents TableAdapterManagerGenLdg As EvmeRel.GenLedgerDataSetTableAdapters.TableAdapterManager
    Friend WithEvents DetailsBindingSourcePO As BindingSource
    ''' <summary>
    ''' This adapter belongs to InventoryDataSet, not OrdersDataSet; both generated types are named
    ''' DetailsTableAdapter, so the PO suffix keeps the two fields apart.
    ''' </summary>
    Friend WithEvents DetailsTableAdapterPO As InventoryDataSetTableAdapters.DetailsTableAdapter
    Friend WithEvents ShipToBindingSource As BindingSource
    Friend WithEvents ShipToTableAdapter As CustomerDataSetTableAdapters.ShipToTableAdapter

    Private vp_DoWhat As String = ""
    ''' <summary>
    ''' The field initializer runs when the form is constructed, so this date is the moment the
    ''' instance was created, not when any update runs.
    ''' </summary>
    Private vp_cSentDate As DateTime = DateTime.Now
    Private vp_cSentCustNo As String = ""
    Private vp_cSentCashID As String = ""
    Private vp_cSentDiscClass As String = ""
    Private vp_cSentItemNo As String = ""
    Private vp_cSentCatalog As String = ""
    Private vp_cSentVendor As String = ""
    Private vp_cSentVendor1 As String = ""
    Private vp_cSentVendor2 As String = ""
    Private vp_cSentVendor3 As String = ""
    Private vp_cSentClass As String = ""
    Private vp_cSentItemType As String = ""
    Private vp_cReturnPrice As Decimal = 0
    ''' <summary>
    ''' Int16 limits the returned quantity to -32768 through 32767; a larger quantity assigned here
    ''' overflows.
    ''' </summary>
    Private vp_cReturnQty As Int16 = 0
    Private vp_cTextPrice As String = ""
    Private vp_cTextQty As String = ""
    Private vp_cDiscType As String = ""
    ''' <summary>
    ''' Both drill-down flags start False on every new form instance.
    ''' </summary>
    Private vp_cItemNoDrillDown As Boolean = False
    Private vp_cItemNoDrillDownLock As Boolean = False

    ''' <summary>
    ''' The three discount IDs start as "N" and vp_cReturnDiscDep starts as "None" rather than empty
    ''' strings, so a test for an empty value never matches them until they are reassigned.
    ''' </summary>
    Private vp_cReturnDiscID1 As String = "N"
    Private vp_cReturnDiscID2 As String = "N"
    Private vp_cReturnDiscID3 As String = "N"
    Private vp_cReturnDiscDep As String = "None"
    ''' <summary>
    ''' In Visual Basic the 500 is the upper bound, so the array has 501 slots, indexed 0 through
    ''' 500, and each slot starts as Nothing rather than an empty string.
    ''' </summary>
    Private vp_arUpdSalesAry(500) As String

End Class
