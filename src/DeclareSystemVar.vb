''' <summary>
''' Gives every part of the application one shared copy of session, licence, tax, message and
''' scratch-array state. Any code can read or overwrite these Public fields, and values persist
''' between calls until reassigned. Initializers run once, when the module is first used, so the
''' defaults hold only until other code replaces them.
''' </summary>
Public Module DeclareSystemVar
    Public v_CompNo As String = "000"
    Public v_UserIDlicense As String = "001,1234567890-Work Station Name"
    Public v_UserIDlicCnt As Short = 0
    Public v_StrToDayDate As String
    Public v_ClientLicenseID As String = "12345"
    Public v_UsersOptions As String = ""
    Public v_UserDefaults As String = ""
    Public v_HasLogOn As Boolean = False
    Public v_UserSelName As String = ""
    Public v_cUserName As String = ""
    Public v_ProductVersion As String = ""
    Public v_ProGressStep As Integer = 1
    Public v_ProGress_pStep As Integer = 1
    ''' <summary>
    ''' Created once at module initialisation, so all callers share this single progress bar
    ''' instance.
    ''' </summary>
    Public v_WorkProGressBar As New ProGressBar()
    Public v_eNULL As String = "ZNULL"
    ' ===========================================================
    Public v_CancelLoadDataSet As Boolean = False
    ''' <summary>
    ''' Read from the machine once, at module initialisation; the value is not refreshed later.
    ''' </summary>
    Public v_TotalPhyMemory As ULong = My.Computer.Info.TotalPhysicalMemory '' numeric
    Public v_IsMemoryOverLimit As Boolean = False  ''' logic
    Public v_UserWareHouseAccess As String = "NNNNNN"
    Public v_WaitMaxCnt As Short = 500
    Public v_UseProSendEmail As Boolean = False
    Public v_MemUsagePrecentLimit As Decimal = 85D
    Public v_DataSetCloneCustList As DataSet
    Public v_DataSetCloneInvtList As DataSet
    ' ===========================================================
    Public v_cCurtPrd As String = ""
    Public v_cCurtYear As String = ""
    Public v_cStTax As Single = 0
    Public v_cCtTax As Single = 0
    Public v_cCyTax As Single = 0
    Public v_cCountry As String = ""
    Public v_cOutSideCut As Short = 6
    Public v_cAllowJournalPost As String = "YYYYYYYYYY"  ''' 1=AllowPost
    ''' <summary>
    ''' VB array bounds are upper indices, so this holds 51 codes, indexed 0 to 50.
    ''' </summary>
    Public v_cWarehouseCodes(50) As String  ''' WarehouseCode
    ''' <summary>
    ''' A grid of 501 rows by 11 columns; cells start as Nothing rather than as empty strings.
    ''' </summary>
    Public v_cInventoryUpdAry(500, 10) As String  ''' Inventory Update Ary
    Public v_cLostSalesUpdAry(500, 35) As String  ''' lost sales inventory Ary.
    ''' <summary>
    ''' The first bound of 1 gives only two rows (0 and 1), each with 101 columns.
    ''' </summary>
    Public v_cOrdLineItemAry(1, 100) As String  '''  Order LineItem Ary.
    Public v_cTrackOrderUpdAry(50, 15) As String  ''' Track Order Ary.
    Public v_cPrtOrderNumCodes(50) As String '''  prtOrdNumCode
    Public v_cPrtPONumCodes(50) As String  '''  prtPONumCode
    Public v_cThreadRunning(5) As Boolean ''' ThreadRunning
    Public v_cUpdVersion As Short = 0
    Public v_cWareHouseOpt(15) As Boolean '' WhseOpt()
    Public v_eMailBodyInHTML As String = ""
    Public v_Msg As String = "Message"
    Public v_ans As String = "Yes"
    Public v_MsgIcon As Integer = 1
    Public v_SaveMessage As String = ""
    Public v_ExitMessage As String = ""
    Public v_RefreshMessage As String = ""
    Public v_DataGridMessage As String = ""
    Public v_ThreadRunMessage As String = ""
    Public v_AfterOpenMessage As String = ""
    Public v_RemoteModeMessage As String = ""
    ''' <summary>
    ''' Each array holds one more slot than its bound, for example 51 strings and 26 decimals.
    ''' </summary>
    Public v_PassVarC(50) As String
    Public v_PassVarN(25) As Decimal
    Public v_PassVarI(25) As Integer
    Public v_PassVarL(10) As Boolean
    Public v_SendToAry(50) As String
    Public v_OpenFormsL(25) As Boolean
    Public v_SalesCallH(45) As String
    Public v_OrderPrice(10) As Decimal
    Public v_OrderDisc(12) As Single
    Public v_OrderQty(12) As Short
    ''' <summary>
    ''' A grid of 601 rows by 11 columns, with all cells starting as Nothing.
    ''' </summary>
    Public v_GLjournalAry(600, 10) As String
    ' =============================================================================
    '' calculated Customer Balance for Montly job
    Public v_cCalCustBalance(300) As String
    ' =============================================================================
End Module
