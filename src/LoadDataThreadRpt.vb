Partial Public Class LoadDataThreadRpt
    Inherits System.ComponentModel.Component

    ''' <summary>
    ''' Chains to the parameterless constructor first, so the components container and every field
    ''' initializer exist before this instance is registered with the designer container.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New(ByVal container As System.ComponentModel.IContainer)
        ' MyClass.New always calls this class's own parameterless constructor, even if a derived
        ' class declares one.
        MyClass.New()

        'Required for Windows.Forms Class Composition Designer support
        If (container IsNot Nothing) Then
            ' Once added, the owning container disposes this component when the container itself
            ' is disposed; a Nothing container skips registration.
            container.Add(Me)
        End If

    End Sub

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        ' In VB the field initializers below, including every data set and table adapter, run
        ' right after this base call, so each new instance builds all of them up front.
        MyBase.New()

        'This call is required by the Component Designer.
        InitializeComponent()

    End Sub

    ' The component overrides Dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block makes sure the base class is disposed even if disposing the child
        ' components throws.
        Try
            ' When disposing is False, as on a finalizer pass, the managed container is left alone
            ' and only the base cleanup runs.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Component Designer
    Private components As System.ComponentModel.IContainer

    ' NOTE: The following procedure is required by the Component Designer
    ' It can be modified using the Component Designer.  Do not modify it
    ' using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        components = New System.ComponentModel.Container
    End Sub

    ''' <summary>
    ''' Fields with no initializer start as Nothing. Callers must assign the thread and the four
    ''' data set clones before using them.
    ''' </summary>
    Public t_WorkerThread As System.Threading.Thread
    ''' <summary>
    ''' Starts as the literal "Default" until a caller sets it.
    ''' </summary>
    Public t_ThisForm As String = "Default"
    Public t_DataSetClone1 As DataSet
    Public t_DataSetClone2 As DataSet
    Public t_DataSetClone3 As DataSet
    Public t_DataSetClone4 As DataSet
    ''' <summary>
    ''' All twelve flags start True, so any flag the code never changes stays True.
    ''' </summary>
    Private t_DataTable1 As Boolean = True
    Private t_DataTable2 As Boolean = True
    Private t_DataTable3 As Boolean = True
    Private t_DataTable4 As Boolean = True
    Private t_DataTable5 As Boolean = True
    Private t_DataTable6 As Boolean = True
    Private t_DataTable7 As Boolean = True
    Private t_DataTable8 As Boolean = True
    Private t_DataTable9 As Boolean = True
    Private t_DataTable10 As Boolean = True
    Private t_DataTable11 As Boolean = True
    Private t_DataTable12 As Boolean = True
    ''' <summary>
    ''' Stored as a negative Short, -120. Short holds -32768 to 32767, so any value assigned here
    ''' must stay in that range.
    ''' </summary>
    Private t_VoidDaysOld As Short = -120

    ' START THE DATA LOADING DATA ADAPTERS 
    Private t_CustomerDataSet As New CustomerDataSet
    ''' <summary>
    ''' Each adapter is created with its designer default settings. Creating it does not open a
    ''' connection or fill the customer data set.
    ''' </summary>
    Private t_BillingTableAdapter As New EvmeRel.CustomerDataSetTableAdapters.BillingTableAdapter
    Private t_ShipToTableAdapter As New EvmeRel.CustomerDataSetTableAdapters.ShipToTableAdapter
    Private t_DiscountTableAdapter As New EvmeRel.CustomerDataSetTableAdapters.DiscountTableAdapter
    Private t_SysDiscTableAdapter As New EvmeRel.CustomerDataSetTableAdapters.SysDiscTableAdapter
    Private t_CreditCardTableAdapter As New EvmeRel.CustomerDataSetTableAdapters.CreditCardTableAdapter
    Private t_HistoryTableAdapter As New EvmeRel.CustomerDataSetTableAdapters.HistoryTableAdapter
    Private t_SalesCallTranTableAdapter As New EvmeRel.CustomerDataSetTableAdapters.SalesCallTranTableAdapter
    Private t_PrdBalFwdTableAdapter As New EvmeRel.CustomerDataSetTableAdapters.PrdBalFwdTableAdapter


    ''' <summary>
    ''' Orders adapters are created for every instance, whether or not a given report uses them.
    ''' </summary>
    Private t_OrdersDataSet As New OrdersDataSet
    Private t_DetailKitTableAdapter As New EvmeRel.OrdersDataSetTableAdapters.DetailKitTableAdapter
    Private t_DetailsTableAdapter As New EvmeRel.OrdersDataSetTableAdapters.DetailsTableAdapter
    Private t_DistributionTableAdapter As New EvmeRel.OrdersDataSetTableAdapters.DistributionTableAdapter
    Private t_InvoiceTableAdapter As New EvmeRel.OrdersDataSetTableAdapters.InvoiceTableAdapter
    Private t_MasterTableAdapter As New EvmeRel.OrdersDataSetTableAdapters.MasterTableAdapter
    Private t_PaymentTableAdapter As New EvmeRel.OrdersDataSetTableAdapters.PaymentTableAdapter
    Private t_LostSalesTableAdapter As New EvmeRel.OrdersDataSetTableAdapters.LostSalesTableAdapter
    Private t_TempPaymentTableAdapter As New EvmeRel.OrdersDataSetTableAdapters.TempPaymentTableAdapter
    Private t_TempDistributionTableAdapter As New EvmeRel.OrdersDataSetTableAdapters.TempDistributionTableAdapter
    Private t_CalendarTableAdapter As New EvmeRel.OrdersDataSetTableAdapters.CalendarTableAdapter

    Private t_InventoryDataSet As New InventoryDataSet
    Private t_AdjustTableAdapter As New EvmeRel.InventoryDataSetTableAdapters.AdjustTableAdapter
    Private t_BomKitTableAdapter As New EvmeRel.InventoryDataSetTableAdapters.BomKitTableAdapter
    Private t_InventoryTableAdapter As New EvmeRel.InventoryDataSetTableAdapters.InventoryTableAdapter
    ''' <summary>
    ''' The inventory data set has its own MasterTableAdapter and DetailsTableAdapter, which are
    ''' different types from the orders ones with the same names. The po prefix keeps these two
    ''' fields separate from the order adapters.
    ''' </summary>
    Private t_poMasterTableAdapter As New EvmeRel.InventoryDataSetTableAdapters.MasterTableAdapter
    Private t_poDetailsTableAdapter As New EvmeRel.InventoryDataSetTableAdapters.DetailsTableAdapter
    Private t_VendorTableAdapter As New EvmeRel.InventoryDataSetTableAdapters.VendorTableAdapter

    Private t_GeneralDataSet As New GeneralDataSet
    ''' <summary>
    ''' General ledger and payables adapters fill tables in the GeneralDataSet created above them.
    ''' </summary>
    Private t_AccountsTableAdapter As New EvmeRel.GeneralDataSetTableAdapters.AccountsTableAdapter
    Private t_apDistributionTableAdapter As New EvmeRel.GeneralDataSetTableAdapters.apDistributionTableAdapter
    Private t_apMasterTableAdapter As New EvmeRel.GeneralDataSetTableAdapters.apMasterTableAdapter
    Private t_apDetailsTableAdapter As New EvmeRel.GeneralDataSetTableAdapters.apDetailsTableAdapter
    Private t_apRegisterTableAdapter As New EvmeRel.GeneralDataSetTableAdapters.apRegisterTableAdapter
    Private t_GLsystemTableAdapter As New EvmeRel.GeneralDataSetTableAdapters.GLsystemTableAdapter
    Private t_JournalTableAdapter As New EvmeRel.GeneralDataSetTableAdapters.JournalTableAdapter
    Private t_LinkCodesTableAdapter As New EvmeRel.GeneralDataSetTableAdapters.LinkCodesTableAdapter

    ''' <summary>
    ''' The system data set gets only one adapter, for terms.
    ''' </summary>
    Private t_SystemDataSet As New SystemDataSet
    Private t_TermsTableAdapter As New EvmeRel.SystemDataSetTableAdapters.TermsTableAdapter

    ' LINE ADDED Sun 5/20/12 05:01PM
    Public Event LoadDataSetComplete As LoadDataSetCompleteEventHandler
    ''' <summary>
    ''' Each event uses an explicit delegate type, so every handler must match that delegate's
    ''' signature. RaiseEvent does nothing when no handler is attached, so a screen that skips one
    ''' of these events never receives it.
    ''' </summary>
    Public Event LoadDataSetError As LoadDataSetErrorEventHandler
    Public Event UpdProgressBar As UpdProgressBarEventHandler
    Public Event LoadDataSetCancel As LoadDataSetCancelEventHandler

End Class
