Partial Public Class OrdLineItems
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer

    Private vp_SaveDescrip As String = ""
    Private vp_DoWhat As String = ""
    Private vp_OrderNo As String = ""
    Private vp_CutMatsOn As Boolean = False
    Private vp_InputHasChg2 As Boolean = False
    Private vp_LastUSuInches As String = "0"
    Private vp_LastMTuInches As String = "0"
    Private vp_LastUSuInches2 As String = "0"
    Private vp_LastMTuInches2 As String = "0"
    Private vp_LastTypeSale As String = ""
    Private vp_BillingDisClass As String = ""
    ''' <summary>
    ''' Read once when the window object is constructed, so it holds the construction time.
    ''' </summary>
    Private vp_DteAdded As Date = DateTime.Now
    Private vp_SalesTaxOn As Boolean = False
    Private vp_TaxCode As String = "000"
    Private vp_IsSaved As Boolean = False
    Private vp_CurrentFunitPrc As Decimal = 0.0
    ''' <summary>
    ''' VB declares this with upper bound 0, so the array holds exactly one element.
    ''' </summary>
    Private NoAry(0) As Object

    Private vp_LastMatSize As String = ""
    Private vp_TopSizeFrct As Short = 0
    Private vp_BotSizeFrct As Short = 0

    ''' <summary>
    ''' Field initializers above run before InitializeComponent, so every working value has its
    ''' start value before controls are built.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally guarantees the base form's cleanup runs even if releasing the components
        ' throws.
        Try
            ' Components are released only when disposing is True, not on the finalizer path.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
